Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKKARTLARIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSTOKKARTLARIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function AddTBLSTOKKARTLARIRow(ByVal StokNo As Integer, ByVal StokKodu As String, ByVal StokAdi As String, ByVal GrupAdi As String, ByVal UreticiFirma As String, ByVal Barkodu As String, ByVal OzelKod1 As String, ByVal OzelKod2 As String, ByVal AlisKdv As Short, ByVal SatisKdv As Short, ByVal AlisIndirim1 As Double, ByVal AlisIndirim2 As Double, ByVal AlisIndirim3 As Double, ByVal AlisIndirim4 As Double, ByVal SatisIndirim1 As Double, ByVal SatisIndirim2 As Double, ByVal SatisIndirim3 As Double, ByVal SatisIndirim4 As Double, ByVal Aciklama As String, ByVal AnaBirim As String, ByVal IkinciBirim As String, ByVal IkinciBirimMiktari As Double, ByVal UcuncuBirim As String, ByVal UcuncuBirimMiktari As Double, ByVal DorduncuBirim As String, ByVal DorduncuBirimMiktari As Double, ByVal F1Fiyat As Double, ByVal F2Fiyat As Double, ByVal F3Fiyat As Double, ByVal F4Fiyat As Double, ByVal F5Fiyat As Double, ByVal F6Fiyat As Double, ByVal F7Fiyat As Double, ByVal F8Fiyat As Double, ByVal F9Fiyat As Double, ByVal F10Fiyat As Double, ByVal F11Fiyat As Double, ByVal F12Fiyat As Double, ByVal F13Fiyat As Double, ByVal F14Fiyat As Double, ByVal F15Fiyat As Double, ByVal F16Fiyat As Double, ByVal F17Fiyat As Double, ByVal F18Fiyat As Double, ByVal F19Fiyat As Double, ByVal F20Fiyat As Double, ByVal F1Kdv As String, ByVal F2Kdv As String, ByVal F3Kdv As String, ByVal F4Kdv As String, ByVal F5Kdv As String, ByVal F6Kdv As String, ByVal F7Kdv As String, ByVal F8Kdv As String, ByVal F9Kdv As String, ByVal F10Kdv As String, ByVal F11Kdv As String, ByVal F12Kdv As String, ByVal F13Kdv As String, ByVal F14Kdv As String, ByVal F15Kdv As String, ByVal F16Kdv As String, ByVal F17Kdv As String, ByVal F18Kdv As String, ByVal F19Kdv As String, ByVal F20Kdv As String, ByVal YuklemeMiktari As Double, ByVal GonderAdet As Double, ByVal PckStok As String, ByVal StokAdedi As Double, ByVal IkinciBirimBarkodu As String, ByVal UcuncuBirimBarkodu As String, ByVal DorduncuBirimBarkodu As String, ByVal GonderBirim As String, ByVal GonderFiyat As Double) As TBLSTOKKARTLARIRow
            Dim rowTBLSTOKKARTLARIRow As TBLSTOKKARTLARIRow = CType(Me.NewRow,TBLSTOKKARTLARIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, StokNo, StokKodu, StokAdi, GrupAdi, UreticiFirma, Barkodu, OzelKod1, OzelKod2, AlisKdv, SatisKdv, AlisIndirim1, AlisIndirim2, AlisIndirim3, AlisIndirim4, SatisIndirim1, SatisIndirim2, SatisIndirim3, SatisIndirim4, Aciklama, AnaBirim, IkinciBirim, IkinciBirimMiktari, UcuncuBirim, UcuncuBirimMiktari, DorduncuBirim, DorduncuBirimMiktari, F1Fiyat, F2Fiyat, F3Fiyat, F4Fiyat, F5Fiyat, F6Fiyat, F7Fiyat, F8Fiyat, F9Fiyat, F10Fiyat, F11Fiyat, F12Fiyat, F13Fiyat, F14Fiyat, F15Fiyat, F16Fiyat, F17Fiyat, F18Fiyat, F19Fiyat, F20Fiyat, F1Kdv, F2Kdv, F3Kdv, F4Kdv, F5Kdv, F6Kdv, F7Kdv, F8Kdv, F9Kdv, F10Kdv, F11Kdv, F12Kdv, F13Kdv, F14Kdv, F15Kdv, F16Kdv, F17Kdv, F18Kdv, F19Kdv, F20Kdv, YuklemeMiktari, GonderAdet, PckStok, StokAdedi, IkinciBirimBarkodu, UcuncuBirimBarkodu, DorduncuBirimBarkodu, GonderBirim, GonderFiyat}
            rowTBLSTOKKARTLARIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLSTOKKARTLARIRow)
            Return rowTBLSTOKKARTLARIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLSTOKKARTLARIRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLSTOKKARTLARIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLSTOKKARTLARIDataTable = CType(MyBase.Clone,TBLSTOKKARTLARIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLSTOKKARTLARIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnStokNo = MyBase.Columns("StokNo")
            Me.columnStokKodu = MyBase.Columns("StokKodu")
            Me.columnStokAdi = MyBase.Columns("StokAdi")
            Me.columnGrupAdi = MyBase.Columns("GrupAdi")
            Me.columnUreticiFirma = MyBase.Columns("UreticiFirma")
            Me.columnBarkodu = MyBase.Columns("Barkodu")
            Me.columnOzelKod1 = MyBase.Columns("OzelKod1")
            Me.columnOzelKod2 = MyBase.Columns("OzelKod2")
            Me.columnAlisKdv = MyBase.Columns("AlisKdv")
            Me.columnSatisKdv = MyBase.Columns("SatisKdv")
            Me.columnAlisIndirim1 = MyBase.Columns("AlisIndirim1")
            Me.columnAlisIndirim2 = MyBase.Columns("AlisIndirim2")
            Me.columnAlisIndirim3 = MyBase.Columns("AlisIndirim3")
            Me.columnAlisIndirim4 = MyBase.Columns("AlisIndirim4")
            Me.columnSatisIndirim1 = MyBase.Columns("SatisIndirim1")
            Me.columnSatisIndirim2 = MyBase.Columns("SatisIndirim2")
            Me.columnSatisIndirim3 = MyBase.Columns("SatisIndirim3")
            Me.columnSatisIndirim4 = MyBase.Columns("SatisIndirim4")
            Me.columnAciklama = MyBase.Columns("Aciklama")
            Me.columnAnaBirim = MyBase.Columns("AnaBirim")
            Me.columnIkinciBirim = MyBase.Columns("IkinciBirim")
            Me.columnIkinciBirimMiktari = MyBase.Columns("IkinciBirimMiktari")
            Me.columnUcuncuBirim = MyBase.Columns("UcuncuBirim")
            Me.columnUcuncuBirimMiktari = MyBase.Columns("UcuncuBirimMiktari")
            Me.columnDorduncuBirim = MyBase.Columns("DorduncuBirim")
            Me.columnDorduncuBirimMiktari = MyBase.Columns("DorduncuBirimMiktari")
            Me.columnF1Fiyat = MyBase.Columns("F1Fiyat")
            Me.columnF2Fiyat = MyBase.Columns("F2Fiyat")
            Me.columnF3Fiyat = MyBase.Columns("F3Fiyat")
            Me.columnF4Fiyat = MyBase.Columns("F4Fiyat")
            Me.columnF5Fiyat = MyBase.Columns("F5Fiyat")
            Me.columnF6Fiyat = MyBase.Columns("F6Fiyat")
            Me.columnF7Fiyat = MyBase.Columns("F7Fiyat")
            Me.columnF8Fiyat = MyBase.Columns("F8Fiyat")
            Me.columnF9Fiyat = MyBase.Columns("F9Fiyat")
            Me.columnF10Fiyat = MyBase.Columns("F10Fiyat")
            Me.columnF11Fiyat = MyBase.Columns("F11Fiyat")
            Me.columnF12Fiyat = MyBase.Columns("F12Fiyat")
            Me.columnF13Fiyat = MyBase.Columns("F13Fiyat")
            Me.columnF14Fiyat = MyBase.Columns("F14Fiyat")
            Me.columnF15Fiyat = MyBase.Columns("F15Fiyat")
            Me.columnF16Fiyat = MyBase.Columns("F16Fiyat")
            Me.columnF17Fiyat = MyBase.Columns("F17Fiyat")
            Me.columnF18Fiyat = MyBase.Columns("F18Fiyat")
            Me.columnF19Fiyat = MyBase.Columns("F19Fiyat")
            Me.columnF20Fiyat = MyBase.Columns("F20Fiyat")
            Me.columnF1Kdv = MyBase.Columns("F1Kdv")
            Me.columnF2Kdv = MyBase.Columns("F2Kdv")
            Me.columnF3Kdv = MyBase.Columns("F3Kdv")
            Me.columnF4Kdv = MyBase.Columns("F4Kdv")
            Me.columnF5Kdv = MyBase.Columns("F5Kdv")
            Me.columnF6Kdv = MyBase.Columns("F6Kdv")
            Me.columnF7Kdv = MyBase.Columns("F7Kdv")
            Me.columnF8Kdv = MyBase.Columns("F8Kdv")
            Me.columnF9Kdv = MyBase.Columns("F9Kdv")
            Me.columnF10Kdv = MyBase.Columns("F10Kdv")
            Me.columnF11Kdv = MyBase.Columns("F11Kdv")
            Me.columnF12Kdv = MyBase.Columns("F12Kdv")
            Me.columnF13Kdv = MyBase.Columns("F13Kdv")
            Me.columnF14Kdv = MyBase.Columns("F14Kdv")
            Me.columnF15Kdv = MyBase.Columns("F15Kdv")
            Me.columnF16Kdv = MyBase.Columns("F16Kdv")
            Me.columnF17Kdv = MyBase.Columns("F17Kdv")
            Me.columnF18Kdv = MyBase.Columns("F18Kdv")
            Me.columnF19Kdv = MyBase.Columns("F19Kdv")
            Me.columnF20Kdv = MyBase.Columns("F20Kdv")
            Me.columnYuklemeMiktari = MyBase.Columns("YuklemeMiktari")
            Me.columnGonderAdet = MyBase.Columns("GonderAdet")
            Me.columnPckStok = MyBase.Columns("PckStok")
            Me.columnStokAdedi = MyBase.Columns("StokAdedi")
            Me.columnIkinciBirimBarkodu = MyBase.Columns("IkinciBirimBarkodu")
            Me.columnUcuncuBirimBarkodu = MyBase.Columns("UcuncuBirimBarkodu")
            Me.columnDorduncuBirimBarkodu = MyBase.Columns("DorduncuBirimBarkodu")
            Me.columnGonderBirim = MyBase.Columns("GonderBirim")
            Me.columnGonderFiyat = MyBase.Columns("GonderFiyat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnStokNo = New Global.System.Data.DataColumn("StokNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokNo)
            Me.columnStokKodu = New Global.System.Data.DataColumn("StokKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKodu)
            Me.columnStokAdi = New Global.System.Data.DataColumn("StokAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAdi)
            Me.columnGrupAdi = New Global.System.Data.DataColumn("GrupAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupAdi)
            Me.columnUreticiFirma = New Global.System.Data.DataColumn("UreticiFirma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUreticiFirma)
            Me.columnBarkodu = New Global.System.Data.DataColumn("Barkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarkodu)
            Me.columnOzelKod1 = New Global.System.Data.DataColumn("OzelKod1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOzelKod1)
            Me.columnOzelKod2 = New Global.System.Data.DataColumn("OzelKod2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOzelKod2)
            Me.columnAlisKdv = New Global.System.Data.DataColumn("AlisKdv", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisKdv)
            Me.columnSatisKdv = New Global.System.Data.DataColumn("SatisKdv", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisKdv)
            Me.columnAlisIndirim1 = New Global.System.Data.DataColumn("AlisIndirim1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisIndirim1)
            Me.columnAlisIndirim2 = New Global.System.Data.DataColumn("AlisIndirim2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisIndirim2)
            Me.columnAlisIndirim3 = New Global.System.Data.DataColumn("AlisIndirim3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisIndirim3)
            Me.columnAlisIndirim4 = New Global.System.Data.DataColumn("AlisIndirim4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisIndirim4)
            Me.columnSatisIndirim1 = New Global.System.Data.DataColumn("SatisIndirim1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisIndirim1)
            Me.columnSatisIndirim2 = New Global.System.Data.DataColumn("SatisIndirim2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisIndirim2)
            Me.columnSatisIndirim3 = New Global.System.Data.DataColumn("SatisIndirim3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisIndirim3)
            Me.columnSatisIndirim4 = New Global.System.Data.DataColumn("SatisIndirim4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisIndirim4)
            Me.columnAciklama = New Global.System.Data.DataColumn("Aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama)
            Me.columnAnaBirim = New Global.System.Data.DataColumn("AnaBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnaBirim)
            Me.columnIkinciBirim = New Global.System.Data.DataColumn("IkinciBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkinciBirim)
            Me.columnIkinciBirimMiktari = New Global.System.Data.DataColumn("IkinciBirimMiktari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkinciBirimMiktari)
            Me.columnUcuncuBirim = New Global.System.Data.DataColumn("UcuncuBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcuncuBirim)
            Me.columnUcuncuBirimMiktari = New Global.System.Data.DataColumn("UcuncuBirimMiktari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcuncuBirimMiktari)
            Me.columnDorduncuBirim = New Global.System.Data.DataColumn("DorduncuBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorduncuBirim)
            Me.columnDorduncuBirimMiktari = New Global.System.Data.DataColumn("DorduncuBirimMiktari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorduncuBirimMiktari)
            Me.columnF1Fiyat = New Global.System.Data.DataColumn("F1Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Fiyat)
            Me.columnF2Fiyat = New Global.System.Data.DataColumn("F2Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Fiyat)
            Me.columnF3Fiyat = New Global.System.Data.DataColumn("F3Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF3Fiyat)
            Me.columnF4Fiyat = New Global.System.Data.DataColumn("F4Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4Fiyat)
            Me.columnF5Fiyat = New Global.System.Data.DataColumn("F5Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF5Fiyat)
            Me.columnF6Fiyat = New Global.System.Data.DataColumn("F6Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF6Fiyat)
            Me.columnF7Fiyat = New Global.System.Data.DataColumn("F7Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF7Fiyat)
            Me.columnF8Fiyat = New Global.System.Data.DataColumn("F8Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF8Fiyat)
            Me.columnF9Fiyat = New Global.System.Data.DataColumn("F9Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF9Fiyat)
            Me.columnF10Fiyat = New Global.System.Data.DataColumn("F10Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF10Fiyat)
            Me.columnF11Fiyat = New Global.System.Data.DataColumn("F11Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF11Fiyat)
            Me.columnF12Fiyat = New Global.System.Data.DataColumn("F12Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF12Fiyat)
            Me.columnF13Fiyat = New Global.System.Data.DataColumn("F13Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF13Fiyat)
            Me.columnF14Fiyat = New Global.System.Data.DataColumn("F14Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF14Fiyat)
            Me.columnF15Fiyat = New Global.System.Data.DataColumn("F15Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF15Fiyat)
            Me.columnF16Fiyat = New Global.System.Data.DataColumn("F16Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF16Fiyat)
            Me.columnF17Fiyat = New Global.System.Data.DataColumn("F17Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF17Fiyat)
            Me.columnF18Fiyat = New Global.System.Data.DataColumn("F18Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF18Fiyat)
            Me.columnF19Fiyat = New Global.System.Data.DataColumn("F19Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF19Fiyat)
            Me.columnF20Fiyat = New Global.System.Data.DataColumn("F20Fiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF20Fiyat)
            Me.columnF1Kdv = New Global.System.Data.DataColumn("F1Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Kdv)
            Me.columnF2Kdv = New Global.System.Data.DataColumn("F2Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Kdv)
            Me.columnF3Kdv = New Global.System.Data.DataColumn("F3Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF3Kdv)
            Me.columnF4Kdv = New Global.System.Data.DataColumn("F4Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF4Kdv)
            Me.columnF5Kdv = New Global.System.Data.DataColumn("F5Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF5Kdv)
            Me.columnF6Kdv = New Global.System.Data.DataColumn("F6Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF6Kdv)
            Me.columnF7Kdv = New Global.System.Data.DataColumn("F7Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF7Kdv)
            Me.columnF8Kdv = New Global.System.Data.DataColumn("F8Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF8Kdv)
            Me.columnF9Kdv = New Global.System.Data.DataColumn("F9Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF9Kdv)
            Me.columnF10Kdv = New Global.System.Data.DataColumn("F10Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF10Kdv)
            Me.columnF11Kdv = New Global.System.Data.DataColumn("F11Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF11Kdv)
            Me.columnF12Kdv = New Global.System.Data.DataColumn("F12Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF12Kdv)
            Me.columnF13Kdv = New Global.System.Data.DataColumn("F13Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF13Kdv)
            Me.columnF14Kdv = New Global.System.Data.DataColumn("F14Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF14Kdv)
            Me.columnF15Kdv = New Global.System.Data.DataColumn("F15Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF15Kdv)
            Me.columnF16Kdv = New Global.System.Data.DataColumn("F16Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF16Kdv)
            Me.columnF17Kdv = New Global.System.Data.DataColumn("F17Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF17Kdv)
            Me.columnF18Kdv = New Global.System.Data.DataColumn("F18Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF18Kdv)
            Me.columnF19Kdv = New Global.System.Data.DataColumn("F19Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF19Kdv)
            Me.columnF20Kdv = New Global.System.Data.DataColumn("F20Kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF20Kdv)
            Me.columnYuklemeMiktari = New Global.System.Data.DataColumn("YuklemeMiktari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYuklemeMiktari)
            Me.columnGonderAdet = New Global.System.Data.DataColumn("GonderAdet", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGonderAdet)
            Me.columnPckStok = New Global.System.Data.DataColumn("PckStok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPckStok)
            Me.columnStokAdedi = New Global.System.Data.DataColumn("StokAdedi", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAdedi)
            Me.columnIkinciBirimBarkodu = New Global.System.Data.DataColumn("IkinciBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkinciBirimBarkodu)
            Me.columnUcuncuBirimBarkodu = New Global.System.Data.DataColumn("UcuncuBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcuncuBirimBarkodu)
            Me.columnDorduncuBirimBarkodu = New Global.System.Data.DataColumn("DorduncuBirimBarkodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDorduncuBirimBarkodu)
            Me.columnGonderBirim = New Global.System.Data.DataColumn("GonderBirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGonderBirim)
            Me.columnGonderFiyat = New Global.System.Data.DataColumn("GonderFiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGonderFiyat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnStokKodu.MaxLength = 30
            Me.columnStokAdi.MaxLength = 50
            Me.columnGrupAdi.MaxLength = 30
            Me.columnUreticiFirma.MaxLength = 30
            Me.columnBarkodu.MaxLength = 16
            Me.columnOzelKod1.MaxLength = 4
            Me.columnOzelKod2.MaxLength = 4
            Me.columnAlisKdv.DefaultValue = CType(0,Short)
            Me.columnSatisKdv.DefaultValue = CType(0,Short)
            Me.columnAlisIndirim1.DefaultValue = CType(0,Double)
            Me.columnAlisIndirim2.DefaultValue = CType(0,Double)
            Me.columnAlisIndirim3.DefaultValue = CType(0,Double)
            Me.columnAlisIndirim4.DefaultValue = CType(0,Double)
            Me.columnSatisIndirim1.DefaultValue = CType(0,Double)
            Me.columnSatisIndirim2.DefaultValue = CType(0,Double)
            Me.columnSatisIndirim3.DefaultValue = CType(0,Double)
            Me.columnSatisIndirim4.DefaultValue = CType(0,Double)
            Me.columnAciklama.MaxLength = 50
            Me.columnAnaBirim.MaxLength = 10
            Me.columnIkinciBirim.MaxLength = 10
            Me.columnIkinciBirimMiktari.DefaultValue = CType(1,Double)
            Me.columnUcuncuBirim.MaxLength = 10
            Me.columnUcuncuBirimMiktari.DefaultValue = CType(1,Double)
            Me.columnDorduncuBirim.MaxLength = 10
            Me.columnDorduncuBirimMiktari.DefaultValue = CType(1,Double)
            Me.columnF1Fiyat.DefaultValue = CType(0,Double)
            Me.columnF2Fiyat.DefaultValue = CType(0,Double)
            Me.columnF3Fiyat.DefaultValue = CType(0,Double)
            Me.columnF4Fiyat.DefaultValue = CType(0,Double)
            Me.columnF5Fiyat.DefaultValue = CType(0,Double)
            Me.columnF6Fiyat.DefaultValue = CType(0,Double)
            Me.columnF7Fiyat.DefaultValue = CType(0,Double)
            Me.columnF8Fiyat.DefaultValue = CType(0,Double)
            Me.columnF9Fiyat.DefaultValue = CType(0,Double)
            Me.columnF10Fiyat.DefaultValue = CType(0,Double)
            Me.columnF11Fiyat.DefaultValue = CType(0,Double)
            Me.columnF12Fiyat.DefaultValue = CType(0,Double)
            Me.columnF13Fiyat.DefaultValue = CType(0,Double)
            Me.columnF14Fiyat.DefaultValue = CType(0,Double)
            Me.columnF15Fiyat.DefaultValue = CType(0,Double)
            Me.columnF16Fiyat.DefaultValue = CType(0,Double)
            Me.columnF17Fiyat.DefaultValue = CType(0,Double)
            Me.columnF18Fiyat.DefaultValue = CType(0,Double)
            Me.columnF19Fiyat.DefaultValue = CType(0,Double)
            Me.columnF20Fiyat.DefaultValue = CType(0,Double)
            Me.columnF1Kdv.DefaultValue = CType("H",String)
            Me.columnF1Kdv.MaxLength = 1
            Me.columnF2Kdv.DefaultValue = CType("H",String)
            Me.columnF2Kdv.MaxLength = 1
            Me.columnF3Kdv.DefaultValue = CType("H",String)
            Me.columnF3Kdv.MaxLength = 1
            Me.columnF4Kdv.DefaultValue = CType("D",String)
            Me.columnF4Kdv.MaxLength = 1
            Me.columnF5Kdv.DefaultValue = CType("H",String)
            Me.columnF5Kdv.MaxLength = 1
            Me.columnF6Kdv.DefaultValue = CType("H",String)
            Me.columnF6Kdv.MaxLength = 1
            Me.columnF7Kdv.DefaultValue = CType("H",String)
            Me.columnF7Kdv.MaxLength = 1
            Me.columnF8Kdv.DefaultValue = CType("H",String)
            Me.columnF8Kdv.MaxLength = 1
            Me.columnF9Kdv.DefaultValue = CType("H",String)
            Me.columnF9Kdv.MaxLength = 1
            Me.columnF10Kdv.DefaultValue = CType("H",String)
            Me.columnF10Kdv.MaxLength = 1
            Me.columnF11Kdv.DefaultValue = CType("H",String)
            Me.columnF11Kdv.MaxLength = 1
            Me.columnF12Kdv.DefaultValue = CType("H",String)
            Me.columnF12Kdv.MaxLength = 1
            Me.columnF13Kdv.DefaultValue = CType("H",String)
            Me.columnF13Kdv.MaxLength = 1
            Me.columnF14Kdv.DefaultValue = CType("H",String)
            Me.columnF14Kdv.MaxLength = 1
            Me.columnF15Kdv.DefaultValue = CType("H",String)
            Me.columnF15Kdv.MaxLength = 1
            Me.columnF16Kdv.DefaultValue = CType("H",String)
            Me.columnF16Kdv.MaxLength = 1
            Me.columnF17Kdv.DefaultValue = CType("H",String)
            Me.columnF17Kdv.MaxLength = 1
            Me.columnF18Kdv.DefaultValue = CType("H",String)
            Me.columnF18Kdv.MaxLength = 1
            Me.columnF19Kdv.DefaultValue = CType("H",String)
            Me.columnF19Kdv.MaxLength = 1
            Me.columnF20Kdv.DefaultValue = CType("H",String)
            Me.columnF20Kdv.MaxLength = 1
            Me.columnPckStok.MaxLength = 1
            Me.columnIkinciBirimBarkodu.MaxLength = 16
            Me.columnUcuncuBirimBarkodu.MaxLength = 16
            Me.columnDorduncuBirimBarkodu.MaxLength = 16
            Me.columnGonderBirim.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLSTOKKARTLARIRow() As TBLSTOKKARTLARIRow
            Return CType(Me.NewRow,TBLSTOKKARTLARIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLSTOKKARTLARIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLSTOKKARTLARIRow)
        End Function
        
    End Class
    
End Class
