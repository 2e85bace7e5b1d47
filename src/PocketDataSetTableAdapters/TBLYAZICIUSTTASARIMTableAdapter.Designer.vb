Namespace PocketDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class TBLYAZICIUSTTASARIMTableAdapter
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
            tableMapping.DataSetTable = "TBLYAZICIUSTTASARIM"
            tableMapping.ColumnMappings.Add("Noid", "Noid")
            tableMapping.ColumnMappings.Add("TasarimNo", "TasarimNo")
            tableMapping.ColumnMappings.Add("SayfaUstBosluk", "SayfaUstBosluk")
            tableMapping.ColumnMappings.Add("B1Bosluk", "B1Bosluk")
            tableMapping.ColumnMappings.Add("B2Bosluk", "B2Bosluk")
            tableMapping.ColumnMappings.Add("B3Bosluk", "B3Bosluk")
            tableMapping.ColumnMappings.Add("B4Bosluk", "B4Bosluk")
            tableMapping.ColumnMappings.Add("B5Bosluk", "B5Bosluk")
            tableMapping.ColumnMappings.Add("B6Bosluk", "B6Bosluk")
            tableMapping.ColumnMappings.Add("B7Bosluk", "B7Bosluk")
            tableMapping.ColumnMappings.Add("B8Bosluk", "B8Bosluk")
            tableMapping.ColumnMappings.Add("B9Bosluk", "B9Bosluk")
            tableMapping.ColumnMappings.Add("B10Bosluk", "B10Bosluk")
            tableMapping.ColumnMappings.Add("B11Bosluk", "B11Bosluk")
            tableMapping.ColumnMappings.Add("B12Bosluk", "B12Bosluk")
            tableMapping.ColumnMappings.Add("B13Bosluk", "B13Bosluk")
            tableMapping.ColumnMappings.Add("B14Bosluk", "B14Bosluk")
            tableMapping.ColumnMappings.Add("B15Bosluk", "B15Bosluk")
            tableMapping.ColumnMappings.Add("B1Baslik", "B1Baslik")
            tableMapping.ColumnMappings.Add("B2Baslik", "B2Baslik")
            tableMapping.ColumnMappings.Add("B3Baslik", "B3Baslik")
            tableMapping.ColumnMappings.Add("B4Baslik", "B4Baslik")
            tableMapping.ColumnMappings.Add("B5Baslik", "B5Baslik")
            tableMapping.ColumnMappings.Add("B6Baslik", "B6Baslik")
            tableMapping.ColumnMappings.Add("B7Baslik", "B7Baslik")
            tableMapping.ColumnMappings.Add("B8Baslik", "B8Baslik")
            tableMapping.ColumnMappings.Add("B9Baslik", "B9Baslik")
            tableMapping.ColumnMappings.Add("B10Baslik", "B10Baslik")
            tableMapping.ColumnMappings.Add("B11Baslik", "B11Baslik")
            tableMapping.ColumnMappings.Add("B12Baslik", "B12Baslik")
            tableMapping.ColumnMappings.Add("B13Baslik", "B13Baslik")
            tableMapping.ColumnMappings.Add("B14Baslik", "B14Baslik")
            tableMapping.ColumnMappings.Add("B15Baslik", "B15Baslik")
            tableMapping.ColumnMappings.Add("B1BaslikUzunluk", "B1BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B2BaslikUzunluk", "B2BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B3BaslikUzunluk", "B3BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B4BaslikUzunluk", "B4BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B5BaslikUzunluk", "B5BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B6BaslikUzunluk", "B6BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B7BaslikUzunluk", "B7BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B8BaslikUzunluk", "B8BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B9BaslikUzunluk", "B9BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B10BaslikUzunluk", "B10BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B11BaslikUzunluk", "B11BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B12BaslikUzunluk", "B12BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B13BaslikUzunluk", "B13BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B14BaslikUzunluk", "B14BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B15BaslikUzunluk", "B15BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B1Veri", "B1Veri")
            tableMapping.ColumnMappings.Add("B2Veri", "B2Veri")
            tableMapping.ColumnMappings.Add("B3Veri", "B3Veri")
            tableMapping.ColumnMappings.Add("B4Veri", "B4Veri")
            tableMapping.ColumnMappings.Add("B5Veri", "B5Veri")
            tableMapping.ColumnMappings.Add("B6Veri", "B6Veri")
            tableMapping.ColumnMappings.Add("B7Veri", "B7Veri")
            tableMapping.ColumnMappings.Add("B8Veri", "B8Veri")
            tableMapping.ColumnMappings.Add("B9Veri", "B9Veri")
            tableMapping.ColumnMappings.Add("B10Veri", "B10Veri")
            tableMapping.ColumnMappings.Add("B11Veri", "B11Veri")
            tableMapping.ColumnMappings.Add("B12Veri", "B12Veri")
            tableMapping.ColumnMappings.Add("B13Veri", "B13Veri")
            tableMapping.ColumnMappings.Add("B14Veri", "B14Veri")
            tableMapping.ColumnMappings.Add("B15Veri", "B15Veri")
            tableMapping.ColumnMappings.Add("B1VeriUzunluk", "B1VeriUzunluk")
            tableMapping.ColumnMappings.Add("B2VeriUzunluk", "B2VeriUzunluk")
            tableMapping.ColumnMappings.Add("B3VeriUzunluk", "B3VeriUzunluk")
            tableMapping.ColumnMappings.Add("B4VeriUzunluk", "B4VeriUzunluk")
            tableMapping.ColumnMappings.Add("B5VeriUzunluk", "B5VeriUzunluk")
            tableMapping.ColumnMappings.Add("B6VeriUzunluk", "B6VeriUzunluk")
            tableMapping.ColumnMappings.Add("B7VeriUzunluk", "B7VeriUzunluk")
            tableMapping.ColumnMappings.Add("B8VeriUzunluk", "B8VeriUzunluk")
            tableMapping.ColumnMappings.Add("B9VeriUzunluk", "B9VeriUzunluk")
            tableMapping.ColumnMappings.Add("B10VeriUzunluk", "B10VeriUzunluk")
            tableMapping.ColumnMappings.Add("B11VeriUzunluk", "B11VeriUzunluk")
            tableMapping.ColumnMappings.Add("B12VeriUzunluk", "B12VeriUzunluk")
            tableMapping.ColumnMappings.Add("B13VeriUzunluk", "B13VeriUzunluk")
            tableMapping.ColumnMappings.Add("B14VeriUzunluk", "B14VeriUzunluk")
            tableMapping.ColumnMappings.Add("B15VeriUzunluk", "B15VeriUzunluk")
            tableMapping.ColumnMappings.Add("BlokArasi", "BlokArasi")
            tableMapping.ColumnMappings.Add("B16Bosluk", "B16Bosluk")
            tableMapping.ColumnMappings.Add("B17Bosluk", "B17Bosluk")
            tableMapping.ColumnMappings.Add("B18Bosluk", "B18Bosluk")
            tableMapping.ColumnMappings.Add("B19Bosluk", "B19Bosluk")
            tableMapping.ColumnMappings.Add("B20Bosluk", "B20Bosluk")
            tableMapping.ColumnMappings.Add("B21Bosluk", "B21Bosluk")
            tableMapping.ColumnMappings.Add("B22Bosluk", "B22Bosluk")
            tableMapping.ColumnMappings.Add("B23Bosluk", "B23Bosluk")
            tableMapping.ColumnMappings.Add("B24Bosluk", "B24Bosluk")
            tableMapping.ColumnMappings.Add("B25Bosluk", "B25Bosluk")
            tableMapping.ColumnMappings.Add("B26Bosluk", "B26Bosluk")
            tableMapping.ColumnMappings.Add("B27Bosluk", "B27Bosluk")
            tableMapping.ColumnMappings.Add("B28Bosluk", "B28Bosluk")
            tableMapping.ColumnMappings.Add("B29Bosluk", "B29Bosluk")
            tableMapping.ColumnMappings.Add("B30Bosluk", "B30Bosluk")
            tableMapping.ColumnMappings.Add("B16Baslik", "B16Baslik")
            tableMapping.ColumnMappings.Add("B17Baslik", "B17Baslik")
            tableMapping.ColumnMappings.Add("B18Baslik", "B18Baslik")
            tableMapping.ColumnMappings.Add("B19Baslik", "B19Baslik")
            tableMapping.ColumnMappings.Add("B20Baslik", "B20Baslik")
            tableMapping.ColumnMappings.Add("B21Baslik", "B21Baslik")
            tableMapping.ColumnMappings.Add("B22Baslik", "B22Baslik")
            tableMapping.ColumnMappings.Add("B23Baslik", "B23Baslik")
            tableMapping.ColumnMappings.Add("B24Baslik", "B24Baslik")
            tableMapping.ColumnMappings.Add("B25Baslik", "B25Baslik")
            tableMapping.ColumnMappings.Add("B26Baslik", "B26Baslik")
            tableMapping.ColumnMappings.Add("B27Baslik", "B27Baslik")
            tableMapping.ColumnMappings.Add("B28Baslik", "B28Baslik")
            tableMapping.ColumnMappings.Add("B29Baslik", "B29Baslik")
            tableMapping.ColumnMappings.Add("B30Baslik", "B30Baslik")
            tableMapping.ColumnMappings.Add("B16BaslikUzunluk", "B16BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B17BaslikUzunluk", "B17BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B18BaslikUzunluk", "B18BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B19BaslikUzunluk", "B19BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B20BaslikUzunluk", "B20BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B21BaslikUzunluk", "B21BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B22BaslikUzunluk", "B22BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B23BaslikUzunluk", "B23BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B24BaslikUzunluk", "B24BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B25BaslikUzunluk", "B25BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B26BaslikUzunluk", "B26BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B27BaslikUzunluk", "B27BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B28BaslikUzunluk", "B28BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B29BaslikUzunluk", "B29BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B30BaslikUzunluk", "B30BaslikUzunluk")
            tableMapping.ColumnMappings.Add("B16Veri", "B16Veri")
            tableMapping.ColumnMappings.Add("B17Veri", "B17Veri")
            tableMapping.ColumnMappings.Add("B18Veri", "B18Veri")
            tableMapping.ColumnMappings.Add("B19Veri", "B19Veri")
            tableMapping.ColumnMappings.Add("B20Veri", "B20Veri")
            tableMapping.ColumnMappings.Add("B21Veri", "B21Veri")
            tableMapping.ColumnMappings.Add("B22Veri", "B22Veri")
            tableMapping.ColumnMappings.Add("B23Veri", "B23Veri")
            tableMapping.ColumnMappings.Add("B24Veri", "B24Veri")
            tableMapping.ColumnMappings.Add("B25Veri", "B25Veri")
            tableMapping.ColumnMappings.Add("B26Veri", "B26Veri")
            tableMapping.ColumnMappings.Add("B27Veri", "B27Veri")
            tableMapping.ColumnMappings.Add("B28Veri", "B28Veri")
            tableMapping.ColumnMappings.Add("B29Veri", "B29Veri")
            tableMapping.ColumnMappings.Add("B30Veri", "B30Veri")
            tableMapping.ColumnMappings.Add("B16VeriUzunluk", "B16VeriUzunluk")
            tableMapping.ColumnMappings.Add("B17VeriUzunluk", "B17VeriUzunluk")
            tableMapping.ColumnMappings.Add("B18VeriUzunluk", "B18VeriUzunluk")
            tableMapping.ColumnMappings.Add("B19VeriUzunluk", "B19VeriUzunluk")
            tableMapping.ColumnMappings.Add("B20VeriUzunluk", "B20VeriUzunluk")
            tableMapping.ColumnMappings.Add("B21VeriUzunluk", "B21VeriUzunluk")
            tableMapping.ColumnMappings.Add("B22VeriUzunluk", "B22VeriUzunluk")
            tableMapping.ColumnMappings.Add("B23VeriUzunluk", "B23VeriUzunluk")
            tableMapping.ColumnMappings.Add("B24VeriUzunluk", "B24VeriUzunluk")
            tableMapping.ColumnMappings.Add("B25VeriUzunluk", "B25VeriUzunluk")
            tableMapping.ColumnMappings.Add("B26VeriUzunluk", "B26VeriUzunluk")
            tableMapping.ColumnMappings.Add("B27VeriUzunluk", "B27VeriUzunluk")
            tableMapping.ColumnMappings.Add("B28VeriUzunluk", "B28VeriUzunluk")
            tableMapping.ColumnMappings.Add("B29VeriUzunluk", "B29VeriUzunluk")
            tableMapping.ColumnMappings.Add("B30VeriUzunluk", "B30VeriUzunluk")
            tableMapping.ColumnMappings.Add("UstBlokArasi", "UstBlokArasi")
            tableMapping.ColumnMappings.Add("UstBlokSayisi", "UstBlokSayisi")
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
            Me._commandCollection(0).CommandText = "SELECT Noid, TasarimNo, SayfaUstBosluk, B1Bosluk, B2Bosluk, B3Bosluk, B4Bosluk, "& _ 
                "B5Bosluk, B6Bosluk, B7Bosluk, B8Bosluk, B9Bosluk, B10Bosluk, B11Bosluk, B12Boslu"& _ 
                "k, B13Bosluk, B14Bosluk, B15Bosluk, B1Baslik, B2Baslik, B3Baslik, B4Baslik, B5Ba"& _ 
                "slik, B6Baslik, B7Baslik, B8Baslik, B9Baslik, B10Baslik, B11Baslik, B12Baslik, B"& _ 
                "13Baslik, B14Baslik, B15Baslik, B1BaslikUzunluk, B2BaslikUzunluk, B3BaslikUzunlu"& _ 
                "k, B4BaslikUzunluk, B5BaslikUzunluk, B6BaslikUzunluk, B7BaslikUzunluk, B8BaslikU"& _ 
                "zunluk, B9BaslikUzunluk, B10BaslikUzunluk, B11BaslikUzunluk, B12BaslikUzunluk, B"& _ 
                "13BaslikUzunluk, B14BaslikUzunluk, B15BaslikUzunluk, B1Veri, B2Veri, B3Veri, B4V"& _ 
                "eri, B5Veri, B6Veri, B7Veri, B8Veri, B9Veri, B10Veri, B11Veri, B12Veri, B13Veri,"& _ 
                " B14Veri, B15Veri, B1VeriUzunluk, B2VeriUzunluk, B3VeriUzunluk, B4VeriUzunluk, B"& _ 
                "5VeriUzunluk, B6VeriUzunluk, B7VeriUzunluk, B8VeriUzunluk, B9VeriUzunluk, B10Ver"& _ 
                "iUzunluk, B11VeriUzunluk, B12VeriUzunluk, B13VeriUzunluk, B14VeriUzunluk, B15Ver"& _ 
                "iUzunluk, BlokArasi, B16Bosluk, B17Bosluk, B18Bosluk, B19Bosluk, B20Bosluk, B21B"& _ 
                "osluk, B22Bosluk, B23Bosluk, B24Bosluk, B25Bosluk, B26Bosluk, B27Bosluk, B28Bosl"& _ 
                "uk, B29Bosluk, B30Bosluk, B16Baslik, B17Baslik, B18Baslik, B19Baslik, B20Baslik,"& _ 
                " B21Baslik, B22Baslik, B23Baslik, B24Baslik, B25Baslik, B26Baslik, B27Baslik, B2"& _ 
                "8Baslik, B29Baslik, B30Baslik, B16BaslikUzunluk, B17BaslikUzunluk, B18BaslikUzun"& _ 
                "luk, B19BaslikUzunluk, B20BaslikUzunluk, B21BaslikUzunluk, B22BaslikUzunluk, B23"& _ 
                "BaslikUzunluk, B24BaslikUzunluk, B25BaslikUzunluk, B26BaslikUzunluk, B27BaslikUz"& _ 
                "unluk, B28BaslikUzunluk, B29BaslikUzunluk, B30BaslikUzunluk, B16Veri, B17Veri, B"& _ 
                "18Veri, B19Veri, B20Veri, B21Veri, B22Veri, B23Veri, B24Veri, B25Veri, B26Veri, "& _ 
                "B27Veri, B28Veri, B29Veri, B30Veri, B16VeriUzunluk, B17VeriUzunluk, B18VeriUzunl"& _ 
                "uk, B19VeriUzunluk, B20VeriUzunluk, B21VeriUzunluk, B22VeriUzunluk, B23VeriUzunl"& _ 
                "uk, B24VeriUzunluk, B25VeriUzunluk, B26VeriUzunluk, B27VeriUzunluk, B28VeriUzunl"& _ 
                "uk, B29VeriUzunluk, B30VeriUzunluk, UstBlokArasi, UstBlokSayisi FROM TBLYAZICIUS"& _ 
                "TTASARIM"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PocketDataSet.TBLYAZICIUSTTASARIMDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
End Namespace
