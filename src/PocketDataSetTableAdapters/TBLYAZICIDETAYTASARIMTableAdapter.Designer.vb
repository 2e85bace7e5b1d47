Namespace PocketDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class TBLYAZICIDETAYTASARIMTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As System.Data.SqlServerCe.SqlCeConnection
        
        Private _commandCollection() As System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TBLYAZICIDETAYTASARIM"
            tableMapping.ColumnMappings.Add("Noid", "Noid")
            tableMapping.ColumnMappings.Add("TasarimNo", "TasarimNo")
            tableMapping.ColumnMappings.Add("S1Bosluk", "S1Bosluk")
            tableMapping.ColumnMappings.Add("S2Bosluk", "S2Bosluk")
            tableMapping.ColumnMappings.Add("S3Bosluk", "S3Bosluk")
            tableMapping.ColumnMappings.Add("S4Bosluk", "S4Bosluk")
            tableMapping.ColumnMappings.Add("S5Bosluk", "S5Bosluk")
            tableMapping.ColumnMappings.Add("S6Bosluk", "S6Bosluk")
            tableMapping.ColumnMappings.Add("S7Bosluk", "S7Bosluk")
            tableMapping.ColumnMappings.Add("S8Bosluk", "S8Bosluk")
            tableMapping.ColumnMappings.Add("S9Bosluk", "S9Bosluk")
            tableMapping.ColumnMappings.Add("S10Bosluk", "S10Bosluk")
            tableMapping.ColumnMappings.Add("S11Bosluk", "S11Bosluk")
            tableMapping.ColumnMappings.Add("S1Baslik", "S1Baslik")
            tableMapping.ColumnMappings.Add("S2Baslik", "S2Baslik")
            tableMapping.ColumnMappings.Add("S3Baslik", "S3Baslik")
            tableMapping.ColumnMappings.Add("S4Baslik", "S4Baslik")
            tableMapping.ColumnMappings.Add("S5Baslik", "S5Baslik")
            tableMapping.ColumnMappings.Add("S6Baslik", "S6Baslik")
            tableMapping.ColumnMappings.Add("S7Baslik", "S7Baslik")
            tableMapping.ColumnMappings.Add("S8Baslik", "S8Baslik")
            tableMapping.ColumnMappings.Add("S9Baslik", "S9Baslik")
            tableMapping.ColumnMappings.Add("S10Baslik", "S10Baslik")
            tableMapping.ColumnMappings.Add("S11Baslik", "S11Baslik")
            tableMapping.ColumnMappings.Add("S1Veri", "S1Veri")
            tableMapping.ColumnMappings.Add("S2Veri", "S2Veri")
            tableMapping.ColumnMappings.Add("S3Veri", "S3Veri")
            tableMapping.ColumnMappings.Add("S4Veri", "S4Veri")
            tableMapping.ColumnMappings.Add("S5Veri", "S5Veri")
            tableMapping.ColumnMappings.Add("S6Veri", "S6Veri")
            tableMapping.ColumnMappings.Add("S7Veri", "S7Veri")
            tableMapping.ColumnMappings.Add("S8Veri", "S8Veri")
            tableMapping.ColumnMappings.Add("S9Veri", "S9Veri")
            tableMapping.ColumnMappings.Add("S10Veri", "S10Veri")
            tableMapping.ColumnMappings.Add("S11Veri", "S11Veri")
            tableMapping.ColumnMappings.Add("S1Uzunluk", "S1Uzunluk")
            tableMapping.ColumnMappings.Add("S2Uzunluk", "S2Uzunluk")
            tableMapping.ColumnMappings.Add("S3Uzunluk", "S3Uzunluk")
            tableMapping.ColumnMappings.Add("S4Uzunluk", "S4Uzunluk")
            tableMapping.ColumnMappings.Add("S5Uzunluk", "S5Uzunluk")
            tableMapping.ColumnMappings.Add("S6Uzunluk", "S6Uzunluk")
            tableMapping.ColumnMappings.Add("S7Uzunluk", "S7Uzunluk")
            tableMapping.ColumnMappings.Add("S8Uzunluk", "S8Uzunluk")
            tableMapping.ColumnMappings.Add("S9Uzunluk", "S9Uzunluk")
            tableMapping.ColumnMappings.Add("S10Uzunluk", "S10Uzunluk")
            tableMapping.ColumnMappings.Add("S11Uzunluk", "S11Uzunluk")
            tableMapping.ColumnMappings.Add("KalemSayisi", "KalemSayisi")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TBLYAZICIDETAYTASARIM] WHERE (([Noid] = @p1))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Noid", System.Data.DataRowVersion.Original, Nothing))
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TBLYAZICIDETAYTASARIM] ([TasarimNo], [S1Bosluk], [S2Bosluk], [S3Bosl"& _
                "uk], [S4Bosluk], [S5Bosluk], [S6Bosluk], [S7Bosluk], [S8Bosluk], [S9Bosluk], [S10"& _
                "Bosluk], [S11Bosluk], [S1Baslik], [S2Baslik], [S3Baslik], [S4Baslik], [S5Baslik]"& _
                ", [S6Baslik], [S7Baslik], [S8Baslik], [S9Baslik], [S10Baslik], [S11Baslik], [S1Ve"& _
                "ri], [S2Veri], [S3Veri], [S4Veri], [S5Veri], [S6Veri], [S7Veri], [S8Veri], [S9Ve"& _
                "ri], [S10Veri], [S11Veri], [S1Uzunluk], [S2Uzunluk], [S3Uzunluk], [S4Uzunluk], ["& _
                "S5Uzunluk], [S6Uzunluk], [S7Uzunluk], [S8Uzunluk], [S9Uzunluk], [S10Uzunluk], [S"& _
                "11Uzunluk], [KalemSayisi]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, "& _
                "@p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p"& _
                "23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36"& _
                ", @p37, @p38, @p39, @p40, @p41, @p42, @p43, @p44, @p45, @p46)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TasarimNo", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S1Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S2Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S3Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p5", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S4Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p6", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S5Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p7", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S6Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p8", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S7Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p9", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S8Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p10", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S9Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p11", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S10Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p12", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S11Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p13", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S1Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p14", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S2Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p15", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S3Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p16", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S4Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p17", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S5Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p18", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S6Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p19", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S7Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p20", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S8Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p21", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S9Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p22", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S10Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p23", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S11Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p24", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S1Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p25", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S2Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p26", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S3Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p27", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S4Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p28", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S5Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p29", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S6Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p30", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S7Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p31", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S8Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p32", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S9Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p33", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S10Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p34", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S11Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p35", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S1Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p36", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S2Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p37", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S3Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p38", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S4Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p39", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S5Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p40", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S6Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p41", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S7Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p42", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S8Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p43", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S9Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p44", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S10Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p45", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S11Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p46", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KalemSayisi", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TBLYAZICIDETAYTASARIM] SET [TasarimNo] = @p1, [S1Bosluk] = @p2, [S2Bosluk"& _
                "] = @p3, [S3Bosluk] = @p4, [S4Bosluk] = @p5, [S5Bosluk] = @p6, [S6Bosluk] = @p7,"& _
                " [S7Bosluk] = @p8, [S8Bosluk] = @p9, [S9Bosluk] = @p10, [S10Bosluk] = @p11, [S11"& _
                "Bosluk] = @p12, [S1Baslik] = @p13, [S2Baslik] = @p14, [S3Baslik] = @p15, [S4Basli"& _
                "k] = @p16, [S5Baslik] = @p17, [S6Baslik] = @p18, [S7Baslik] = @p19, [S8Baslik] = "& _
                "@p20, [S9Baslik] = @p21, [S10Baslik] = @p22, [S11Baslik] = @p23, [S1Veri] = @p24,"& _
                " [S2Veri] = @p25, [S3Veri] = @p26, [S4Veri] = @p27, [S5Veri] = @p28, [S6Veri] = "& _
                "@p29, [S7Veri] = @p30, [S8Veri] = @p31, [S9Veri] = @p32, [S10Veri] = @p33, [S11Ve"& _
                "ri] = @p34, [S1Uzunluk] = @p35, [S2Uzunluk] = @p36, [S3Uzunluk] = @p37, [S4Uzunlu"& _
                "k] = @p38, [S5Uzunluk] = @p39, [S6Uzunluk] = @p40, [S7Uzunluk] = @p41, [S8Uzunluk"& _
                "] = @p42, [S9Uzunluk] = @p43, [S10Uzunluk] = @p44, [S11Uzunluk] = @p45, [KalemSay"& _
                "isi] = @p46 WHERE (([Noid] = @p47))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TasarimNo", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S1Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S2Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S3Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p5", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S4Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p6", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S5Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p7", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S6Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p8", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S7Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p9", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S8Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p10", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S9Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p11", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S10Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p12", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S11Bosluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p13", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S1Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p14", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S2Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p15", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S3Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p16", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S4Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p17", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S5Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p18", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S6Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p19", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S7Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p20", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S8Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p21", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S9Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p22", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S10Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p23", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S11Baslik", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p24", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S1Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p25", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S2Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p26", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S3Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p27", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S4Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p28", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S5Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p29", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S6Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p30", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S7Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p31", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S8Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p32", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S9Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p33", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S10Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p34", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S11Veri", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p35", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S1Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p36", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S2Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p37", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S3Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p38", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S4Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p39", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S5Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p40", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S6Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p41", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S7Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p42", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S8Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p43", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S9Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p44", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S10Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p45", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "S11Uzunluk", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p46", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KalemSayisi", System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter("@p47", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Noid", System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = ("Data Source =" _
                        & (System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.GetName().CodeBase) + "\PocketData.sdf;"))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [Noid], [TasarimNo], [S1Bosluk], [S2Bosluk], [S3Bosluk], [S4Bosluk], [S5Bo"& _
                "sluk], [S6Bosluk], [S7Bosluk], [S8Bosluk], [S9Bosluk], [S10Bosluk], [S11Bosluk], "& _
                "[S1Baslik], [S2Baslik], [S3Baslik], [S4Baslik], [S5Baslik], [S6Baslik], [S7Baslik"& _
                "], [S8Baslik], [S9Baslik], [S10Baslik], [S11Baslik], [S1Veri], [S2Veri], [S3Veri]"& _
                ", [S4Veri], [S5Veri], [S6Veri], [S7Veri], [S8Veri], [S9Veri], [S10Veri], [S11Veri"& _
                "], [S1Uzunluk], [S2Uzunluk], [S3Uzunluk], [S4Uzunluk], [S5Uzunluk], [S6Uzunluk], "& _
                "[S7Uzunluk], [S8Uzunluk], [S9Uzunluk], [S10Uzunluk], [S11Uzunluk], [KalemSayisi]"& _
                " FROM [TBLYAZICIDETAYTASARIM]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PocketDataSet.TBLYAZICIDETAYTASARIMDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PocketDataSet.TBLYAZICIDETAYTASARIMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PocketDataSet.TBLYAZICIDETAYTASARIMDataTable = New PocketDataSet.TBLYAZICIDETAYTASARIMDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PocketDataSet.TBLYAZICIDETAYTASARIMDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PocketDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TBLYAZICIDETAYTASARIM")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal p1 As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal p1 As System.Nullable(Of Integer), ByVal p2 As System.Nullable(Of Integer), ByVal p3 As System.Nullable(Of Integer), ByVal p4 As System.Nullable(Of Integer), ByVal p5 As System.Nullable(Of Integer), ByVal p6 As System.Nullable(Of Integer), ByVal p7 As System.Nullable(Of Integer), ByVal p8 As System.Nullable(Of Integer), ByVal p9 As System.Nullable(Of Integer), ByVal p10 As System.Nullable(Of Integer), ByVal p11 As System.Nullable(Of Integer), ByVal p12 As System.Nullable(Of Integer), ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As String, ByVal p18 As String, ByVal p19 As String, ByVal p20 As String, ByVal p21 As String, ByVal p22 As String, ByVal p23 As String, ByVal p24 As String, ByVal p25 As String, ByVal p26 As String, ByVal p27 As String, ByVal p28 As String, ByVal p29 As String, ByVal p30 As String, ByVal p31 As String, ByVal p32 As String, ByVal p33 As String, ByVal p34 As String, ByVal p35 As System.Nullable(Of Integer), ByVal p36 As System.Nullable(Of Integer), ByVal p37 As System.Nullable(Of Integer), ByVal p38 As System.Nullable(Of Integer), ByVal p39 As System.Nullable(Of Integer), ByVal p40 As System.Nullable(Of Integer), ByVal p41 As System.Nullable(Of Integer), ByVal p42 As System.Nullable(Of Integer), ByVal p43 As System.Nullable(Of Integer), ByVal p44 As System.Nullable(Of Integer), ByVal p45 As System.Nullable(Of Integer), ByVal p46 As System.Nullable(Of Integer)) As Integer
            If (p1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (p3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (p4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (p5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (p6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (p7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (p8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(p8.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (p9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(p9.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (p10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(p10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (p11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(p11.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (p12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(p12.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (p13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(p13,String)
            End If
            If (p14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(p14,String)
            End If
            If (p15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(p15,String)
            End If
            If (p16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(p16,String)
            End If
            If (p17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(p17,String)
            End If
            If (p18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(p18,String)
            End If
            If (p19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(p19,String)
            End If
            If (p20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(p20,String)
            End If
            If (p21 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(p21,String)
            End If
            If (p22 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(p22,String)
            End If
            If (p23 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(p23,String)
            End If
            If (p24 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(p24,String)
            End If
            If (p25 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(p25,String)
            End If
            If (p26 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(p26,String)
            End If
            If (p27 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(p27,String)
            End If
            If (p28 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(p28,String)
            End If
            If (p29 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(p29,String)
            End If
            If (p30 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(p30,String)
            End If
            If (p31 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(p31,String)
            End If
            If (p32 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(p32,String)
            End If
            If (p33 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(p33,String)
            End If
            If (p34 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(p34,String)
            End If
            If (p35.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(p35.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = System.DBNull.Value
            End If
            If (p36.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(p36.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = System.DBNull.Value
            End If
            If (p37.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(p37.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = System.DBNull.Value
            End If
            If (p38.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(p38.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = System.DBNull.Value
            End If
            If (p39.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(p39.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = System.DBNull.Value
            End If
            If (p40.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(p40.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = System.DBNull.Value
            End If
            If (p41.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(p41.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = System.DBNull.Value
            End If
            If (p42.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(p42.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = System.DBNull.Value
            End If
            If (p43.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(p43.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = System.DBNull.Value
            End If
            If (p44.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(p44.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = System.DBNull.Value
            End If
            If (p45.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(p45.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = System.DBNull.Value
            End If
            If (p46.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(p46.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal p1 As System.Nullable(Of Integer), ByVal p2 As System.Nullable(Of Integer), ByVal p3 As System.Nullable(Of Integer), ByVal p4 As System.Nullable(Of Integer), ByVal p5 As System.Nullable(Of Integer), ByVal p6 As System.Nullable(Of Integer), ByVal p7 As System.Nullable(Of Integer), ByVal p8 As System.Nullable(Of Integer), ByVal p9 As System.Nullable(Of Integer), ByVal p10 As System.Nullable(Of Integer), ByVal p11 As System.Nullable(Of Integer), ByVal p12 As System.Nullable(Of Integer), ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As String, ByVal p18 As String, ByVal p19 As String, ByVal p20 As String, ByVal p21 As String, ByVal p22 As String, ByVal p23 As String, ByVal p24 As String, ByVal p25 As String, ByVal p26 As String, ByVal p27 As String, ByVal p28 As String, ByVal p29 As String, ByVal p30 As String, ByVal p31 As String, ByVal p32 As String, ByVal p33 As String, ByVal p34 As String, ByVal p35 As System.Nullable(Of Integer), ByVal p36 As System.Nullable(Of Integer), ByVal p37 As System.Nullable(Of Integer), ByVal p38 As System.Nullable(Of Integer), ByVal p39 As System.Nullable(Of Integer), ByVal p40 As System.Nullable(Of Integer), ByVal p41 As System.Nullable(Of Integer), ByVal p42 As System.Nullable(Of Integer), ByVal p43 As System.Nullable(Of Integer), ByVal p44 As System.Nullable(Of Integer), ByVal p45 As System.Nullable(Of Integer), ByVal p46 As System.Nullable(Of Integer), ByVal p47 As Integer) As Integer
            If (p1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (p3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (p4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (p5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (p6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (p7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (p8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (p9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(p9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (p10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(p10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (p11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(p11.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (p12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(p12.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (p13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p13,String)
            End If
            If (p14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p14,String)
            End If
            If (p15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(p15,String)
            End If
            If (p16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(p16,String)
            End If
            If (p17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(p17,String)
            End If
            If (p18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(p18,String)
            End If
            If (p19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(p19,String)
            End If
            If (p20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(p20,String)
            End If
            If (p21 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(p21,String)
            End If
            If (p22 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(p22,String)
            End If
            If (p23 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(p23,String)
            End If
            If (p24 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(p24,String)
            End If
            If (p25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(p25,String)
            End If
            If (p26 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(p26,String)
            End If
            If (p27 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(p27,String)
            End If
            If (p28 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(p28,String)
            End If
            If (p29 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(p29,String)
            End If
            If (p30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(p30,String)
            End If
            If (p31 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(p31,String)
            End If
            If (p32 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(p32,String)
            End If
            If (p33 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(p33,String)
            End If
            If (p34 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(p34,String)
            End If
            If (p35.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(p35.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = System.DBNull.Value
            End If
            If (p36.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(p36.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = System.DBNull.Value
            End If
            If (p37.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(p37.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = System.DBNull.Value
            End If
            If (p38.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(p38.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = System.DBNull.Value
            End If
            If (p39.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(p39.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = System.DBNull.Value
            End If
            If (p40.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(p40.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = System.DBNull.Value
            End If
            If (p41.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(p41.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = System.DBNull.Value
            End If
            If (p42.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(p42.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = System.DBNull.Value
            End If
            If (p43.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(p43.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = System.DBNull.Value
            End If
            If (p44.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(p44.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = System.DBNull.Value
            End If
            If (p45.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(p45.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = System.DBNull.Value
            End If
            If (p46.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(p46.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(p47,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
