Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBLYAZICIALTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIALTTASARIMRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnTasarimNo As Global.System.Data.DataColumn
        
        Private columnSayfaAltBosluk As Global.System.Data.DataColumn
        
        Private columnA1Bosluk As Global.System.Data.DataColumn
        
        Private columnA2Bosluk As Global.System.Data.DataColumn
        
        Private columnA3Bosluk As Global.System.Data.DataColumn
        
        Private columnA4Bosluk As Global.System.Data.DataColumn
        
        Private columnA5Bosluk As Global.System.Data.DataColumn
        
        Private columnA6Bosluk As Global.System.Data.DataColumn
        
        Private columnA7Bosluk As Global.System.Data.DataColumn
        
        Private columnA8Bosluk As Global.System.Data.DataColumn
        
        Private columnA9Bosluk As Global.System.Data.DataColumn
        
        Private columnA10Bosluk As Global.System.Data.DataColumn
        
        Private columnA1Baslik As Global.System.Data.DataColumn
        
        Private columnA2Baslik As Global.System.Data.DataColumn
        
        Private columnA3Baslik As Global.System.Data.DataColumn
        
        Private columnA4Baslik As Global.System.Data.DataColumn
        
        Private columnA5Baslik As Global.System.Data.DataColumn
        
        Private columnA6Baslik As Global.System.Data.DataColumn
        
        Private columnA7Baslik As Global.System.Data.DataColumn
        
        Private columnA8Baslik As Global.System.Data.DataColumn
        
        Private columnA9Baslik As Global.System.Data.DataColumn
        
        Private columnA10Baslik As Global.System.Data.DataColumn
        
        Private columnA1BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA2BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA3BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA4BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA5BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA6BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA7BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA8BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA9BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA10BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA1Veri As Global.System.Data.DataColumn
        
        Private columnA2Veri As Global.System.Data.DataColumn
        
        Private columnA3Veri As Global.System.Data.DataColumn
        
        Private columnA4Veri As Global.System.Data.DataColumn
        
        Private columnA5Veri As Global.System.Data.DataColumn
        
        Private columnA6Veri As Global.System.Data.DataColumn
        
        Private columnA7Veri As Global.System.Data.DataColumn
        
        Private columnA8Veri As Global.System.Data.DataColumn
        
        Private columnA9Veri As Global.System.Data.DataColumn
        
        Private columnA10Veri As Global.System.Data.DataColumn
        
        Private columnA1VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA2VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA3VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA4VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA5VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA6VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA7VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA8VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA9VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA10VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA11Bosluk As Global.System.Data.DataColumn
        
        Private columnA12Bosluk As Global.System.Data.DataColumn
        
        Private columnA13Bosluk As Global.System.Data.DataColumn
        
        Private columnA14Bosluk As Global.System.Data.DataColumn
        
        Private columnA15Bosluk As Global.System.Data.DataColumn
        
        Private columnA16Bosluk As Global.System.Data.DataColumn
        
        Private columnA17Bosluk As Global.System.Data.DataColumn
        
        Private columnA18Bosluk As Global.System.Data.DataColumn
        
        Private columnA19Bosluk As Global.System.Data.DataColumn
        
        Private columnA20Bosluk As Global.System.Data.DataColumn
        
        Private columnA21Bosluk As Global.System.Data.DataColumn
        
        Private columnA22Bosluk As Global.System.Data.DataColumn
        
        Private columnA23Bosluk As Global.System.Data.DataColumn
        
        Private columnA24Bosluk As Global.System.Data.DataColumn
        
        Private columnA25Bosluk As Global.System.Data.DataColumn
        
        Private columnA11Baslik As Global.System.Data.DataColumn
        
        Private columnA12Baslik As Global.System.Data.DataColumn
        
        Private columnA13Baslik As Global.System.Data.DataColumn
        
        Private columnA14Baslik As Global.System.Data.DataColumn
        
        Private columnA15Baslik As Global.System.Data.DataColumn
        
        Private columnA16Baslik As Global.System.Data.DataColumn
        
        Private columnA17Baslik As Global.System.Data.DataColumn
        
        Private columnA18Baslik As Global.System.Data.DataColumn
        
        Private columnA19Baslik As Global.System.Data.DataColumn
        
        Private columnA20Baslik As Global.System.Data.DataColumn
        
        Private columnA21Baslik As Global.System.Data.DataColumn
        
        Private columnA22Baslik As Global.System.Data.DataColumn
        
        Private columnA23Baslik As Global.System.Data.DataColumn
        
        Private columnA24Baslik As Global.System.Data.DataColumn
        
        Private columnA25Baslik As Global.System.Data.DataColumn
        
        Private columnA11BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA12BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA13BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA14BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA15BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA16BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA17BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA18BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA19BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA20BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA21BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA22BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA23BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA24BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA25BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnA11Veri As Global.System.Data.DataColumn
        
        Private columnA12Veri As Global.System.Data.DataColumn
        
        Private columnA13Veri As Global.System.Data.DataColumn
        
        Private columnA14Veri As Global.System.Data.DataColumn
        
        Private columnA15Veri As Global.System.Data.DataColumn
        
        Private columnA16Veri As Global.System.Data.DataColumn
        
        Private columnA17Veri As Global.System.Data.DataColumn
        
        Private columnA18Veri As Global.System.Data.DataColumn
        
        Private columnA19Veri As Global.System.Data.DataColumn
        
        Private columnA20Veri As Global.System.Data.DataColumn
        
        Private columnA21Veri As Global.System.Data.DataColumn
        
        Private columnA22Veri As Global.System.Data.DataColumn
        
        Private columnA23Veri As Global.System.Data.DataColumn
        
        Private columnA24Veri As Global.System.Data.DataColumn
        
        Private columnA25Veri As Global.System.Data.DataColumn
        
        Private columnA11VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA12VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA13VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA14VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA15VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA16VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA17VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA18VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA19VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA20VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA21VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA22VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA23VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA24VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnA25VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnAltBlokBosluk As Global.System.Data.DataColumn
        
        Private columnAltBlokSayisi As Global.System.Data.DataColumn
        
        Public Event TBLYAZICIALTTASARIMRowChanging As TBLYAZICIALTTASARIMRowChangeEventHandler
        
        Public Event TBLYAZICIALTTASARIMRowChanged As TBLYAZICIALTTASARIMRowChangeEventHandler
        
        Public Event TBLYAZICIALTTASARIMRowDeleting As TBLYAZICIALTTASARIMRowChangeEventHandler
        
        Public Event TBLYAZICIALTTASARIMRowDeleted As TBLYAZICIALTTASARIMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLYAZICIALTTASARIM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TasarimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasarimNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SayfaAltBoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSayfaAltBosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A1BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A2BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A3BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA3Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A4BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA4Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A5BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA5Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A6BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A7BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA7Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A8BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA8Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A9BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA9Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A10BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA10Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A1BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A2BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A3BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA3Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A4BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA4Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A5BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA5Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A6BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A7BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA7Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A8BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA8Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A9BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA9Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A10BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA10Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A1BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A2BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A3BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA3BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A4BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA4BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A5BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA5BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A6BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A7BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA7BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A8BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA8BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A9BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA9BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A10BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA10BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A1VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A2VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A3VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA3Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A4VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA4Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A5VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA5Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A6VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A7VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA7Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A8VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA8Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A9VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA9Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A10VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA10Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A1VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA1VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A2VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA2VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A3VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA3VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A4VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA4VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A5VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA5VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A6VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA6VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A7VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA7VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A8VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA8VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A9VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA9VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A10VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA10VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A11BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA11Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A12BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA12Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A13BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA13Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A14BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA14Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A15BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA15Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A16BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA16Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A17BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA17Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A18BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA18Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A19BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA19Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A20BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA20Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A21BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA21Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A22BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA22Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A23BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA23Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A24BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA24Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A25BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA25Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A11BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA11Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A12BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA12Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A13BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA13Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A14BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA14Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A15BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA15Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A16BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA16Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A17BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA17Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A18BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA18Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A19BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA19Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A20BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA20Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A21BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA21Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A22BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA22Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A23BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA23Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A24BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA24Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A25BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA25Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A11BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA11BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A12BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA12BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A13BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA13BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A14BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA14BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A15BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA15BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A16BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA16BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A17BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA17BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A18BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA18BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A19BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA19BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A20BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA20BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A21BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA21BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A22BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA22BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A23BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA23BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A24BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA24BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A25BaslikUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA25BaslikUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A11VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA11Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A12VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA12Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A13VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA13Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A14VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA14Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A15VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA15Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A16VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA16Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A17VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA17Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A18VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA18Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A19VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA19Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A20VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA20Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A21VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA21Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A22VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA22Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A23VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA23Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A24VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA24Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A25VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA25Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A11VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA11VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A12VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA12VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A13VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA13VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A14VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA14VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A15VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA15VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A16VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA16VeriUzunluk
            End Get
        End Property
        
    End Class
    
End Class
