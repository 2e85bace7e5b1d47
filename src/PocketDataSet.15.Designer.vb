Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIALTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIALTTASARIMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A17VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA17VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A18VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA18VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A19VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA19VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A20VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA20VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A21VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA21VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A22VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA22VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A23VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA23VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A24VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA24VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A25VeriUzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA25VeriUzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltBlokBoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltBlokBosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltBlokSayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltBlokSayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLYAZICIALTTASARIMRow
            Get
                Return CType(Me.Rows(index),TBLYAZICIALTTASARIMRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLYAZICIALTTASARIMRow(ByVal row As TBLYAZICIALTTASARIMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLYAZICIALTTASARIMRow(ByVal TasarimNo As Integer, ByVal SayfaAltBosluk As Integer, ByVal A1Bosluk As Integer, ByVal A2Bosluk As Integer, ByVal A3Bosluk As Integer, ByVal A4Bosluk As Integer, ByVal A5Bosluk As Integer, ByVal A6Bosluk As Integer, ByVal A7Bosluk As Integer, ByVal A8Bosluk As Integer, ByVal A9Bosluk As Integer, ByVal A10Bosluk As Integer, ByVal A1Baslik As String, ByVal A2Baslik As String, ByVal A3Baslik As String, ByVal A4Baslik As String, ByVal A5Baslik As String, ByVal A6Baslik As String, ByVal A7Baslik As String, ByVal A8Baslik As String, ByVal A9Baslik As String, ByVal A10Baslik As String, ByVal A1BaslikUzunluk As Integer, ByVal A2BaslikUzunluk As Integer, ByVal A3BaslikUzunluk As Integer, ByVal A4BaslikUzunluk As Integer, ByVal A5BaslikUzunluk As Integer, ByVal A6BaslikUzunluk As Integer, ByVal A7BaslikUzunluk As Integer, ByVal A8BaslikUzunluk As Integer, ByVal A9BaslikUzunluk As Integer, ByVal A10BaslikUzunluk As Integer, ByVal A1Veri As String, ByVal A2Veri As String, ByVal A3Veri As String, ByVal A4Veri As String, ByVal A5Veri As String, ByVal A6Veri As String, ByVal A7Veri As String, ByVal A8Veri As String, ByVal A9Veri As String, ByVal A10Veri As String, ByVal A1VeriUzunluk As Integer, ByVal A2VeriUzunluk As Integer, ByVal A3VeriUzunluk As Integer, ByVal A4VeriUzunluk As Integer, ByVal A5VeriUzunluk As Integer, ByVal A6VeriUzunluk As Integer, ByVal A7VeriUzunluk As Integer, ByVal A8VeriUzunluk As Integer, ByVal A9VeriUzunluk As Integer, ByVal A10VeriUzunluk As Integer, ByVal A11Bosluk As Integer, ByVal A12Bosluk As Integer, ByVal A13Bosluk As Integer, ByVal A14Bosluk As Integer, ByVal A15Bosluk As Integer, ByVal A16Bosluk As Integer, ByVal A17Bosluk As Integer, ByVal A18Bosluk As Integer, ByVal A19Bosluk As Integer, ByVal A20Bosluk As Integer, ByVal A21Bosluk As Integer, ByVal A22Bosluk As Integer, ByVal A23Bosluk As Integer, ByVal A24Bosluk As Integer, ByVal A25Bosluk As Integer, ByVal A11Baslik As String, ByVal A12Baslik As String, ByVal A13Baslik As String, ByVal A14Baslik As String, ByVal A15Baslik As String, ByVal A16Baslik As String, ByVal A17Baslik As String, ByVal A18Baslik As String, ByVal A19Baslik As String, ByVal A20Baslik As String, ByVal A21Baslik As String, ByVal A22Baslik As String, ByVal A23Baslik As String, ByVal A24Baslik As String, ByVal A25Baslik As String, ByVal A11BaslikUzunluk As Integer, ByVal A12BaslikUzunluk As Integer, ByVal A13BaslikUzunluk As Integer, ByVal A14BaslikUzunluk As Integer, ByVal A15BaslikUzunluk As Integer, ByVal A16BaslikUzunluk As Integer, ByVal A17BaslikUzunluk As Integer, ByVal A18BaslikUzunluk As Integer, ByVal A19BaslikUzunluk As Integer, ByVal A20BaslikUzunluk As Integer, ByVal A21BaslikUzunluk As Integer, ByVal A22BaslikUzunluk As Integer, ByVal A23BaslikUzunluk As Integer, ByVal A24BaslikUzunluk As Integer, ByVal A25BaslikUzunluk As Integer, ByVal A11Veri As String, ByVal A12Veri As String, ByVal A13Veri As String, ByVal A14Veri As String, ByVal A15Veri As String, ByVal A16Veri As String, ByVal A17Veri As String, ByVal A18Veri As String, ByVal A19Veri As String, ByVal A20Veri As String, ByVal A21Veri As String, ByVal A22Veri As String, ByVal A23Veri As String, ByVal A24Veri As String, ByVal A25Veri As String, ByVal A11VeriUzunluk As Integer, ByVal A12VeriUzunluk As Integer, ByVal A13VeriUzunluk As Integer, ByVal A14VeriUzunluk As Integer, ByVal A15VeriUzunluk As Integer, ByVal A16VeriUzunluk As Integer, ByVal A17VeriUzunluk As Integer, ByVal A18VeriUzunluk As Integer, ByVal A19VeriUzunluk As Integer, ByVal A20VeriUzunluk As Integer, ByVal A21VeriUzunluk As Integer, ByVal A22VeriUzunluk As Integer, ByVal A23VeriUzunluk As Integer, ByVal A24VeriUzunluk As Integer, ByVal A25VeriUzunluk As Integer, ByVal AltBlokBosluk As Integer, ByVal AltBlokSayisi As Integer) As TBLYAZICIALTTASARIMRow
            Dim rowTBLYAZICIALTTASARIMRow As TBLYAZICIALTTASARIMRow = CType(Me.NewRow,TBLYAZICIALTTASARIMRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TasarimNo, SayfaAltBosluk, A1Bosluk, A2Bosluk, A3Bosluk, A4Bosluk, A5Bosluk, A6Bosluk, A7Bosluk, A8Bosluk, A9Bosluk, A10Bosluk, A1Baslik, A2Baslik, A3Baslik, A4Baslik, A5Baslik, A6Baslik, A7Baslik, A8Baslik, A9Baslik, A10Baslik, A1BaslikUzunluk, A2BaslikUzunluk, A3BaslikUzunluk, A4BaslikUzunluk, A5BaslikUzunluk, A6BaslikUzunluk, A7BaslikUzunluk, A8BaslikUzunluk, A9BaslikUzunluk, A10BaslikUzunluk, A1Veri, A2Veri, A3Veri, A4Veri, A5Veri, A6Veri, A7Veri, A8Veri, A9Veri, A10Veri, A1VeriUzunluk, A2VeriUzunluk, A3VeriUzunluk, A4VeriUzunluk, A5VeriUzunluk, A6VeriUzunluk, A7VeriUzunluk, A8VeriUzunluk, A9VeriUzunluk, A10VeriUzunluk, A11Bosluk, A12Bosluk, A13Bosluk, A14Bosluk, A15Bosluk, A16Bosluk, A17Bosluk, A18Bosluk, A19Bosluk, A20Bosluk, A21Bosluk, A22Bosluk, A23Bosluk, A24Bosluk, A25Bosluk, A11Baslik, A12Baslik, A13Baslik, A14Baslik, A15Baslik, A16Baslik, A17Baslik, A18Baslik, A19Baslik, A20Baslik, A21Baslik, A22Baslik, A23Baslik, A24Baslik, A25Baslik, A11BaslikUzunluk, A12BaslikUzunluk, A13BaslikUzunluk, A14BaslikUzunluk, A15BaslikUzunluk, A16BaslikUzunluk, A17BaslikUzunluk, A18BaslikUzunluk, A19BaslikUzunluk, A20BaslikUzunluk, A21BaslikUzunluk, A22BaslikUzunluk, A23BaslikUzunluk, A24BaslikUzunluk, A25BaslikUzunluk, A11Veri, A12Veri, A13Veri, A14Veri, A15Veri, A16Veri, A17Veri, A18Veri, A19Veri, A20Veri, A21Veri, A22Veri, A23Veri, A24Veri, A25Veri, A11VeriUzunluk, A12VeriUzunluk, A13VeriUzunluk, A14VeriUzunluk, A15VeriUzunluk, A16VeriUzunluk, A17VeriUzunluk, A18VeriUzunluk, A19VeriUzunluk, A20VeriUzunluk, A21VeriUzunluk, A22VeriUzunluk, A23VeriUzunluk, A24VeriUzunluk, A25VeriUzunluk, AltBlokBosluk, AltBlokSayisi}
            rowTBLYAZICIALTTASARIMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLYAZICIALTTASARIMRow)
            Return rowTBLYAZICIALTTASARIMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLYAZICIALTTASARIMRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLYAZICIALTTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLYAZICIALTTASARIMDataTable = CType(MyBase.Clone,TBLYAZICIALTTASARIMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLYAZICIALTTASARIMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnTasarimNo = MyBase.Columns("TasarimNo")
            Me.columnSayfaAltBosluk = MyBase.Columns("SayfaAltBosluk")
            Me.columnA1Bosluk = MyBase.Columns("A1Bosluk")
            Me.columnA2Bosluk = MyBase.Columns("A2Bosluk")
            Me.columnA3Bosluk = MyBase.Columns("A3Bosluk")
            Me.columnA4Bosluk = MyBase.Columns("A4Bosluk")
            Me.columnA5Bosluk = MyBase.Columns("A5Bosluk")
            Me.columnA6Bosluk = MyBase.Columns("A6Bosluk")
            Me.columnA7Bosluk = MyBase.Columns("A7Bosluk")
            Me.columnA8Bosluk = MyBase.Columns("A8Bosluk")
            Me.columnA9Bosluk = MyBase.Columns("A9Bosluk")
            Me.columnA10Bosluk = MyBase.Columns("A10Bosluk")
            Me.columnA1Baslik = MyBase.Columns("A1Baslik")
            Me.columnA2Baslik = MyBase.Columns("A2Baslik")
            Me.columnA3Baslik = MyBase.Columns("A3Baslik")
            Me.columnA4Baslik = MyBase.Columns("A4Baslik")
            Me.columnA5Baslik = MyBase.Columns("A5Baslik")
            Me.columnA6Baslik = MyBase.Columns("A6Baslik")
            Me.columnA7Baslik = MyBase.Columns("A7Baslik")
            Me.columnA8Baslik = MyBase.Columns("A8Baslik")
            Me.columnA9Baslik = MyBase.Columns("A9Baslik")
            Me.columnA10Baslik = MyBase.Columns("A10Baslik")
            Me.columnA1BaslikUzunluk = MyBase.Columns("A1BaslikUzunluk")
            Me.columnA2BaslikUzunluk = MyBase.Columns("A2BaslikUzunluk")
            Me.columnA3BaslikUzunluk = MyBase.Columns("A3BaslikUzunluk")
            Me.columnA4BaslikUzunluk = MyBase.Columns("A4BaslikUzunluk")
            Me.columnA5BaslikUzunluk = MyBase.Columns("A5BaslikUzunluk")
            Me.columnA6BaslikUzunluk = MyBase.Columns("A6BaslikUzunluk")
            Me.columnA7BaslikUzunluk = MyBase.Columns("A7BaslikUzunluk")
            Me.columnA8BaslikUzunluk = MyBase.Columns("A8BaslikUzunluk")
            Me.columnA9BaslikUzunluk = MyBase.Columns("A9BaslikUzunluk")
            Me.columnA10BaslikUzunluk = MyBase.Columns("A10BaslikUzunluk")
            Me.columnA1Veri = MyBase.Columns("A1Veri")
            Me.columnA2Veri = MyBase.Columns("A2Veri")
            Me.columnA3Veri = MyBase.Columns("A3Veri")
            Me.columnA4Veri = MyBase.Columns("A4Veri")
            Me.columnA5Veri = MyBase.Columns("A5Veri")
            Me.columnA6Veri = MyBase.Columns("A6Veri")
            Me.columnA7Veri = MyBase.Columns("A7Veri")
            Me.columnA8Veri = MyBase.Columns("A8Veri")
            Me.columnA9Veri = MyBase.Columns("A9Veri")
            Me.columnA10Veri = MyBase.Columns("A10Veri")
            Me.columnA1VeriUzunluk = MyBase.Columns("A1VeriUzunluk")
            Me.columnA2VeriUzunluk = MyBase.Columns("A2VeriUzunluk")
            Me.columnA3VeriUzunluk = MyBase.Columns("A3VeriUzunluk")
            Me.columnA4VeriUzunluk = MyBase.Columns("A4VeriUzunluk")
            Me.columnA5VeriUzunluk = MyBase.Columns("A5VeriUzunluk")
            Me.columnA6VeriUzunluk = MyBase.Columns("A6VeriUzunluk")
            Me.columnA7VeriUzunluk = MyBase.Columns("A7VeriUzunluk")
            Me.columnA8VeriUzunluk = MyBase.Columns("A8VeriUzunluk")
            Me.columnA9VeriUzunluk = MyBase.Columns("A9VeriUzunluk")
            Me.columnA10VeriUzunluk = MyBase.Columns("A10VeriUzunluk")
            Me.columnA11Bosluk = MyBase.Columns("A11Bosluk")
            Me.columnA12Bosluk = MyBase.Columns("A12Bosluk")
            Me.columnA13Bosluk = MyBase.Columns("A13Bosluk")
            Me.columnA14Bosluk = MyBase.Columns("A14Bosluk")
            Me.columnA15Bosluk = MyBase.Columns("A15Bosluk")
            Me.columnA16Bosluk = MyBase.Columns("A16Bosluk")
            Me.columnA17Bosluk = MyBase.Columns("A17Bosluk")
            Me.columnA18Bosluk = MyBase.Columns("A18Bosluk")
            Me.columnA19Bosluk = MyBase.Columns("A19Bosluk")
            Me.columnA20Bosluk = MyBase.Columns("A20Bosluk")
            Me.columnA21Bosluk = MyBase.Columns("A21Bosluk")
            Me.columnA22Bosluk = MyBase.Columns("A22Bosluk")
            Me.columnA23Bosluk = MyBase.Columns("A23Bosluk")
            Me.columnA24Bosluk = MyBase.Columns("A24Bosluk")
            Me.columnA25Bosluk = MyBase.Columns("A25Bosluk")
            Me.columnA11Baslik = MyBase.Columns("A11Baslik")
            Me.columnA12Baslik = MyBase.Columns("A12Baslik")
            Me.columnA13Baslik = MyBase.Columns("A13Baslik")
            Me.columnA14Baslik = MyBase.Columns("A14Baslik")
            Me.columnA15Baslik = MyBase.Columns("A15Baslik")
            Me.columnA16Baslik = MyBase.Columns("A16Baslik")
            Me.columnA17Baslik = MyBase.Columns("A17Baslik")
            Me.columnA18Baslik = MyBase.Columns("A18Baslik")
            Me.columnA19Baslik = MyBase.Columns("A19Baslik")
            Me.columnA20Baslik = MyBase.Columns("A20Baslik")
            Me.columnA21Baslik = MyBase.Columns("A21Baslik")
            Me.columnA22Baslik = MyBase.Columns("A22Baslik")
            Me.columnA23Baslik = MyBase.Columns("A23Baslik")
            Me.columnA24Baslik = MyBase.Columns("A24Baslik")
            Me.columnA25Baslik = MyBase.Columns("A25Baslik")
            Me.columnA11BaslikUzunluk = MyBase.Columns("A11BaslikUzunluk")
            Me.columnA12BaslikUzunluk = MyBase.Columns("A12BaslikUzunluk")
            Me.columnA13BaslikUzunluk = MyBase.Columns("A13BaslikUzunluk")
            Me.columnA14BaslikUzunluk = MyBase.Columns("A14BaslikUzunluk")
            Me.columnA15BaslikUzunluk = MyBase.Columns("A15BaslikUzunluk")
            Me.columnA16BaslikUzunluk = MyBase.Columns("A16BaslikUzunluk")
            Me.columnA17BaslikUzunluk = MyBase.Columns("A17BaslikUzunluk")
            Me.columnA18BaslikUzunluk = MyBase.Columns("A18BaslikUzunluk")
            Me.columnA19BaslikUzunluk = MyBase.Columns("A19BaslikUzunluk")
            Me.columnA20BaslikUzunluk = MyBase.Columns("A20BaslikUzunluk")
            Me.columnA21BaslikUzunluk = MyBase.Columns("A21BaslikUzunluk")
            Me.columnA22BaslikUzunluk = MyBase.Columns("A22BaslikUzunluk")
            Me.columnA23BaslikUzunluk = MyBase.Columns("A23BaslikUzunluk")
            Me.columnA24BaslikUzunluk = MyBase.Columns("A24BaslikUzunluk")
            Me.columnA25BaslikUzunluk = MyBase.Columns("A25BaslikUzunluk")
            Me.columnA11Veri = MyBase.Columns("A11Veri")
            Me.columnA12Veri = MyBase.Columns("A12Veri")
            Me.columnA13Veri = MyBase.Columns("A13Veri")
            Me.columnA14Veri = MyBase.Columns("A14Veri")
            Me.columnA15Veri = MyBase.Columns("A15Veri")
            Me.columnA16Veri = MyBase.Columns("A16Veri")
            Me.columnA17Veri = MyBase.Columns("A17Veri")
            Me.columnA18Veri = MyBase.Columns("A18Veri")
            Me.columnA19Veri = MyBase.Columns("A19Veri")
            Me.columnA20Veri = MyBase.Columns("A20Veri")
            Me.columnA21Veri = MyBase.Columns("A21Veri")
            Me.columnA22Veri = MyBase.Columns("A22Veri")
            Me.columnA23Veri = MyBase.Columns("A23Veri")
            Me.columnA24Veri = MyBase.Columns("A24Veri")
            Me.columnA25Veri = MyBase.Columns("A25Veri")
            Me.columnA11VeriUzunluk = MyBase.Columns("A11VeriUzunluk")
            Me.columnA12VeriUzunluk = MyBase.Columns("A12VeriUzunluk")
            Me.columnA13VeriUzunluk = MyBase.Columns("A13VeriUzunluk")
            Me.columnA14VeriUzunluk = MyBase.Columns("A14VeriUzunluk")
            Me.columnA15VeriUzunluk = MyBase.Columns("A15VeriUzunluk")
            Me.columnA16VeriUzunluk = MyBase.Columns("A16VeriUzunluk")
            Me.columnA17VeriUzunluk = MyBase.Columns("A17VeriUzunluk")
            Me.columnA18VeriUzunluk = MyBase.Columns("A18VeriUzunluk")
            Me.columnA19VeriUzunluk = MyBase.Columns("A19VeriUzunluk")
            Me.columnA20VeriUzunluk = MyBase.Columns("A20VeriUzunluk")
            Me.columnA21VeriUzunluk = MyBase.Columns("A21VeriUzunluk")
            Me.columnA22VeriUzunluk = MyBase.Columns("A22VeriUzunluk")
            Me.columnA23VeriUzunluk = MyBase.Columns("A23VeriUzunluk")
            Me.columnA24VeriUzunluk = MyBase.Columns("A24VeriUzunluk")
            Me.columnA25VeriUzunluk = MyBase.Columns("A25VeriUzunluk")
            Me.columnAltBlokBosluk = MyBase.Columns("AltBlokBosluk")
            Me.columnAltBlokSayisi = MyBase.Columns("AltBlokSayisi")
        End Sub
        
    End Class
    
End Class
