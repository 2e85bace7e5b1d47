Namespace PocketDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class TBLYAZICIALTTASARIMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TBLYAZICIALTTASARIM"
            tableMapping.ColumnMappings.Add("Noid", "Noid")
            tableMapping.ColumnMappings.Add("TasarimNo", "TasarimNo")
            tableMapping.ColumnMappings.Add("SayfaAltBosluk", "SayfaAltBosluk")
            tableMapping.ColumnMappings.Add("A1Bosluk", "A1Bosluk")
            tableMapping.ColumnMappings.Add("A2Bosluk", "A2Bosluk")
            tableMapping.ColumnMappings.Add("A3Bosluk", "A3Bosluk")
            tableMapping.ColumnMappings.Add("A4Bosluk", "A4Bosluk")
            tableMapping.ColumnMappings.Add("A5Bosluk", "A5Bosluk")
            tableMapping.ColumnMappings.Add("A6Bosluk", "A6Bosluk")
            tableMapping.ColumnMappings.Add("A7Bosluk", "A7Bosluk")
            tableMapping.ColumnMappings.Add("A8Bosluk", "A8Bosluk")
            tableMapping.ColumnMappings.Add("A9Bosluk", "A9Bosluk")
            tableMapping.ColumnMappings.Add("A10Bosluk", "A10Bosluk")
            tableMapping.ColumnMappings.Add("A1Baslik", "A1Baslik")
            tableMapping.ColumnMappings.Add("A2Baslik", "A2Baslik")
            tableMapping.ColumnMappings.Add("A3Baslik", "A3Baslik")
            tableMapping.ColumnMappings.Add("A4Baslik", "A4Baslik")
            tableMapping.ColumnMappings.Add("A5Baslik", "A5Baslik")
            tableMapping.ColumnMappings.Add("A6Baslik", "A6Baslik")
            tableMapping.ColumnMappings.Add("A7Baslik", "A7Baslik")
            tableMapping.ColumnMappings.Add("A8Baslik", "A8Baslik")
            tableMapping.ColumnMappings.Add("A9Baslik", "A9Baslik")
            tableMapping.ColumnMappings.Add("A10Baslik", "A10Baslik")
            tableMapping.ColumnMappings.Add("A1BaslikUzunluk", "A1BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A2BaslikUzunluk", "A2BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A3BaslikUzunluk", "A3BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A4BaslikUzunluk", "A4BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A5BaslikUzunluk", "A5BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A6BaslikUzunluk", "A6BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A7BaslikUzunluk", "A7BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A8BaslikUzunluk", "A8BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A9BaslikUzunluk", "A9BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A10BaslikUzunluk", "A10BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A1Veri", "A1Veri")
            tableMapping.ColumnMappings.Add("A2Veri", "A2Veri")
            tableMapping.ColumnMappings.Add("A3Veri", "A3Veri")
            tableMapping.ColumnMappings.Add("A4Veri", "A4Veri")
            tableMapping.ColumnMappings.Add("A5Veri", "A5Veri")
            tableMapping.ColumnMappings.Add("A6Veri", "A6Veri")
            tableMapping.ColumnMappings.Add("A7Veri", "A7Veri")
            tableMapping.ColumnMappings.Add("A8Veri", "A8Veri")
            tableMapping.ColumnMappings.Add("A9Veri", "A9Veri")
            tableMapping.ColumnMappings.Add("A10Veri", "A10Veri")
            tableMapping.ColumnMappings.Add("A1VeriUzunluk", "A1VeriUzunluk")
            tableMapping.ColumnMappings.Add("A2VeriUzunluk", "A2VeriUzunluk")
            tableMapping.ColumnMappings.Add("A3VeriUzunluk", "A3VeriUzunluk")
            tableMapping.ColumnMappings.Add("A4VeriUzunluk", "A4VeriUzunluk")
            tableMapping.ColumnMappings.Add("A5VeriUzunluk", "A5VeriUzunluk")
            tableMapping.ColumnMappings.Add("A6VeriUzunluk", "A6VeriUzunluk")
            tableMapping.ColumnMappings.Add("A7VeriUzunluk", "A7VeriUzunluk")
            tableMapping.ColumnMappings.Add("A8VeriUzunluk", "A8VeriUzunluk")
            tableMapping.ColumnMappings.Add("A9VeriUzunluk", "A9VeriUzunluk")
            tableMapping.ColumnMappings.Add("A10VeriUzunluk", "A10VeriUzunluk")
            tableMapping.ColumnMappings.Add("A11Bosluk", "A11Bosluk")
            tableMapping.ColumnMappings.Add("A12Bosluk", "A12Bosluk")
            tableMapping.ColumnMappings.Add("A13Bosluk", "A13Bosluk")
            tableMapping.ColumnMappings.Add("A14Bosluk", "A14Bosluk")
            tableMapping.ColumnMappings.Add("A15Bosluk", "A15Bosluk")
            tableMapping.ColumnMappings.Add("A16Bosluk", "A16Bosluk")
            tableMapping.ColumnMappings.Add("A17Bosluk", "A17Bosluk")
            tableMapping.ColumnMappings.Add("A18Bosluk", "A18Bosluk")
            tableMapping.ColumnMappings.Add("A19Bosluk", "A19Bosluk")
            tableMapping.ColumnMappings.Add("A20Bosluk", "A20Bosluk")
            tableMapping.ColumnMappings.Add("A21Bosluk", "A21Bosluk")
            tableMapping.ColumnMappings.Add("A22Bosluk", "A22Bosluk")
            tableMapping.ColumnMappings.Add("A23Bosluk", "A23Bosluk")
            tableMapping.ColumnMappings.Add("A24Bosluk", "A24Bosluk")
            tableMapping.ColumnMappings.Add("A25Bosluk", "A25Bosluk")
            tableMapping.ColumnMappings.Add("A11Baslik", "A11Baslik")
            tableMapping.ColumnMappings.Add("A12Baslik", "A12Baslik")
            tableMapping.ColumnMappings.Add("A13Baslik", "A13Baslik")
            tableMapping.ColumnMappings.Add("A14Baslik", "A14Baslik")
            tableMapping.ColumnMappings.Add("A15Baslik", "A15Baslik")
            tableMapping.ColumnMappings.Add("A16Baslik", "A16Baslik")
            tableMapping.ColumnMappings.Add("A17Baslik", "A17Baslik")
            tableMapping.ColumnMappings.Add("A18Baslik", "A18Baslik")
            tableMapping.ColumnMappings.Add("A19Baslik", "A19Baslik")
            tableMapping.ColumnMappings.Add("A20Baslik", "A20Baslik")
            tableMapping.ColumnMappings.Add("A21Baslik", "A21Baslik")
            tableMapping.ColumnMappings.Add("A22Baslik", "A22Baslik")
            tableMapping.ColumnMappings.Add("A23Baslik", "A23Baslik")
            tableMapping.ColumnMappings.Add("A24Baslik", "A24Baslik")
            tableMapping.ColumnMappings.Add("A25Baslik", "A25Baslik")
            tableMapping.ColumnMappings.Add("A11BaslikUzunluk", "A11BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A12BaslikUzunluk", "A12BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A13BaslikUzunluk", "A13BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A14BaslikUzunluk", "A14BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A15BaslikUzunluk", "A15BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A16BaslikUzunluk", "A16BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A17BaslikUzunluk", "A17BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A18BaslikUzunluk", "A18BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A19BaslikUzunluk", "A19BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A20BaslikUzunluk", "A20BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A21BaslikUzunluk", "A21BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A22BaslikUzunluk", "A22BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A23BaslikUzunluk", "A23BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A24BaslikUzunluk", "A24BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A25BaslikUzunluk", "A25BaslikUzunluk")
            tableMapping.ColumnMappings.Add("A11Veri", "A11Veri")
            tableMapping.ColumnMappings.Add("A12Veri", "A12Veri")
            tableMapping.ColumnMappings.Add("A13Veri", "A13Veri")
            tableMapping.ColumnMappings.Add("A14Veri", "A14Veri")
            tableMapping.ColumnMappings.Add("A15Veri", "A15Veri")
            tableMapping.ColumnMappings.Add("A16Veri", "A16Veri")
            tableMapping.ColumnMappings.Add("A17Veri", "A17Veri")
            tableMapping.ColumnMappings.Add("A18Veri", "A18Veri")
            tableMapping.ColumnMappings.Add("A19Veri", "A19Veri")
            tableMapping.ColumnMappings.Add("A20Veri", "A20Veri")
            tableMapping.ColumnMappings.Add("A21Veri", "A21Veri")
            tableMapping.ColumnMappings.Add("A22Veri", "A22Veri")
            tableMapping.ColumnMappings.Add("A23Veri", "A23Veri")
            tableMapping.ColumnMappings.Add("A24Veri", "A24Veri")
            tableMapping.ColumnMappings.Add("A25Veri", "A25Veri")
            tableMapping.ColumnMappings.Add("A11VeriUzunluk", "A11VeriUzunluk")
            tableMapping.ColumnMappings.Add("A12VeriUzunluk", "A12VeriUzunluk")
            tableMapping.ColumnMappings.Add("A13VeriUzunluk", "A13VeriUzunluk")
            tableMapping.ColumnMappings.Add("A14VeriUzunluk", "A14VeriUzunluk")
            tableMapping.ColumnMappings.Add("A15VeriUzunluk", "A15VeriUzunluk")
            tableMapping.ColumnMappings.Add("A16VeriUzunluk", "A16VeriUzunluk")
            tableMapping.ColumnMappings.Add("A17VeriUzunluk", "A17VeriUzunluk")
            tableMapping.ColumnMappings.Add("A18VeriUzunluk", "A18VeriUzunluk")
            tableMapping.ColumnMappings.Add("A19VeriUzunluk", "A19VeriUzunluk")
            tableMapping.ColumnMappings.Add("A20VeriUzunluk", "A20VeriUzunluk")
            tableMapping.ColumnMappings.Add("A21VeriUzunluk", "A21VeriUzunluk")
            tableMapping.ColumnMappings.Add("A22VeriUzunluk", "A22VeriUzunluk")
            tableMapping.ColumnMappings.Add("A23VeriUzunluk", "A23VeriUzunluk")
            tableMapping.ColumnMappings.Add("A24VeriUzunluk", "A24VeriUzunluk")
            tableMapping.ColumnMappings.Add("A25VeriUzunluk", "A25VeriUzunluk")
            tableMapping.ColumnMappings.Add("AltBlokBosluk", "AltBlokBosluk")
            tableMapping.ColumnMappings.Add("AltBlokSayisi", "AltBlokSayisi")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection
            Me._connection.ConnectionString = ((("Data Source ="& _ 
                Global.System.IO.Path.GetDirectoryName(Global.System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase))  _
                + "\PocketData.sdf")  _
                + ";")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Noid, TasarimNo, SayfaAltBosluk, A1Bosluk, A2Bosluk, A3Bosluk, A4Bosluk, "& _ 
                "A5Bosluk, A6Bosluk, A7Bosluk, A8Bosluk, A9Bosluk, A10Bosluk, A1Baslik, A2Baslik,"& _ 
                " A3Baslik, A4Baslik, A5Baslik, A6Baslik, A7Baslik, A8Baslik, A9Baslik, A10Baslik"& _ 
                ", A1BaslikUzunluk, A2BaslikUzunluk, A3BaslikUzunluk, A4BaslikUzunluk, A5BaslikUz"& _ 
                "unluk, A6BaslikUzunluk, A7BaslikUzunluk, A8BaslikUzunluk, A9BaslikUzunluk, A10Ba"& _ 
                "slikUzunluk, A1Veri, A2Veri, A3Veri, A4Veri, A5Veri, A6Veri, A7Veri, A8Veri, A9V"& _ 
                "eri, A10Veri, A1VeriUzunluk, A2VeriUzunluk, A3VeriUzunluk, A4VeriUzunluk, A5Veri"& _ 
                "Uzunluk, A6VeriUzunluk, A7VeriUzunluk, A8VeriUzunluk, A9VeriUzunluk, A10VeriUzun"& _ 
                "luk, A11Bosluk, A12Bosluk, A13Bosluk, A14Bosluk, A15Bosluk, A16Bosluk, A17Bosluk"& _ 
                ", A18Bosluk, A19Bosluk, A20Bosluk, A21Bosluk, A22Bosluk, A23Bosluk, A24Bosluk, A"& _ 
                "25Bosluk, A11Baslik, A12Baslik, A13Baslik, A14Baslik, A15Baslik, A16Baslik, A17B"& _ 
                "aslik, A18Baslik, A19Baslik, A20Baslik, A21Baslik, A22Baslik, A23Baslik, A24Basl"& _ 
                "ik, A25Baslik, A11BaslikUzunluk, A12BaslikUzunluk, A13BaslikUzunluk, A14BaslikUz"& _ 
                "unluk, A15BaslikUzunluk, A16BaslikUzunluk, A17BaslikUzunluk, A18BaslikUzunluk, A"& _ 
                "19BaslikUzunluk, A20BaslikUzunluk, A21BaslikUzunluk, A22BaslikUzunluk, A23Baslik"& _ 
                "Uzunluk, A24BaslikUzunluk, A25BaslikUzunluk, A11Veri, A12Veri, A13Veri, A14Veri,"& _ 
                " A15Veri, A16Veri, A17Veri, A18Veri, A19Veri, A20Veri, A21Veri, A22Veri, A23Veri"& _ 
                ", A24Veri, A25Veri, A11VeriUzunluk, A12VeriUzunluk, A13VeriUzunluk, A14VeriUzunl"& _ 
                "uk, A15VeriUzunluk, A16VeriUzunluk, A17VeriUzunluk, A18VeriUzunluk, A19VeriUzunl"& _ 
                "uk, A20VeriUzunluk, A21VeriUzunluk, A22VeriUzunluk, A23VeriUzunluk, A24VeriUzunl"& _ 
                "uk, A25VeriUzunluk, AltBlokBosluk, AltBlokSayisi FROM TBLYAZICIALTTASARIM"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PocketDataSet.TBLYAZICIALTTASARIMDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
End Namespace
