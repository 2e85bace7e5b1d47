Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSTOKHARRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MiktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaturaMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KdvsizBirimFiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvsizBirimFiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KdvliBirimFiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvliBirimFiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Isk1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Isk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Isk3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Isk4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsk4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIsk1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIsk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIsk3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KdvOraniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvOrani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsksizTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsksizTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatirIskTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatirIskTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIskTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIskTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IskTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KdvTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenelTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenelTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KdvHDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvHD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IslemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PocketIslemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocketIslemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToplamOkutmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToplamOkutma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TevkifatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTevkifat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TevkifatTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTevkifatTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IstasyonKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIstasyonKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokAgirlikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokAgirlik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IskliTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskliTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IskliFiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskliFiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As TBLSTOKHARRow
            Get
                Return CType(Me.Rows(index),TBLSTOKHARRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLSTOKHARRow(ByVal row As TBLSTOKHARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLSTOKHARRow( _
                    ByVal FisNo As Integer,  _
                    ByVal HareketTuru As String,  _
                    ByVal CariNo As Integer,  _
                    ByVal CariKodu As String,  _
                    ByVal CariAdi As String,  _
                    ByVal IslemTipi As String,  _
                    ByVal StokNo As Integer,  _
                    ByVal StokKodu As String,  _
                    ByVal StokAdi As String,  _
                    ByVal Miktar As Double,  _
                    ByVal FaturaMiktari As Double,  _
                    ByVal Birim As String,  _
                    ByVal KdvsizBirimFiyat As Double,  _
                    ByVal KdvliBirimFiyat As Double,  _
                    ByVal Isk1 As Double,  _
                    ByVal Isk2 As Double,  _
                    ByVal Isk3 As Double,  _
                    ByVal Isk4 As Double,  _
                    ByVal EkIsk1 As Double,  _
                    ByVal EkIsk2 As Double,  _
                    ByVal EkIsk3 As Double,  _
                    ByVal KdvOrani As Double,  _
                    ByVal IsksizTutar As Double,  _
                    ByVal SatirIskTutar As Double,  _
                    ByVal EkIskTutar As Double,  _
                    ByVal IskTutar As Double,  _
                    ByVal KdvTutar As Double,  _
                    ByVal GenelTutar As Double,  _
                    ByVal Depo As String,  _
                    ByVal GC As String,  _
                    ByVal KdvHD As String,  _
                    ByVal IslemNo As Integer,  _
                    ByVal PocketIslemNo As Integer,  _
                    ByVal ToplamOkutma As Integer,  _
                    ByVal Tevkifat As Double,  _
                    ByVal TevkifatTutar As Double,  _
                    ByVal IstasyonKodu As String,  _
                    ByVal Tarih As Date,  _
                    ByVal Barkod As String,  _
                    ByVal StokAgirlik As Double,  _
                    ByVal IskliTutar As Double,  _
                    ByVal IskliFiyat As Double) As TBLSTOKHARRow
            Dim rowTBLSTOKHARRow As TBLSTOKHARRow = CType(Me.NewRow,TBLSTOKHARRow)
            Dim columnValuesArray() As Object = New Object() {FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTipi, StokNo, StokKodu, StokAdi, Miktar, FaturaMiktari, Birim, KdvsizBirimFiyat, KdvliBirimFiyat, Isk1, Isk2, Isk3, Isk4, EkIsk1, EkIsk2, EkIsk3, KdvOrani, IsksizTutar, SatirIskTutar, EkIskTutar, IskTutar, KdvTutar, GenelTutar, Depo, GC, KdvHD, IslemNo, PocketIslemNo, Nothing, ToplamOkutma, Tevkifat, TevkifatTutar, IstasyonKodu, Tarih, Barkod, StokAgirlik, IskliTutar, IskliFiyat}
            rowTBLSTOKHARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLSTOKHARRow)
            Return rowTBLSTOKHARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLSTOKHARRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLSTOKHARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLSTOKHARDataTable = CType(MyBase.Clone,TBLSTOKHARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLSTOKHARDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFisNo = MyBase.Columns("FisNo")
            Me.columnHareketTuru = MyBase.Columns("HareketTuru")
            Me.columnCariNo = MyBase.Columns("CariNo")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnIslemTipi = MyBase.Columns("IslemTipi")
            Me.columnStokNo = MyBase.Columns("StokNo")
            Me.columnStokKodu = MyBase.Columns("StokKodu")
            Me.columnStokAdi = MyBase.Columns("StokAdi")
            Me.columnMiktar = MyBase.Columns("Miktar")
            Me.columnFaturaMiktari = MyBase.Columns("FaturaMiktari")
            Me.columnBirim = MyBase.Columns("Birim")
            Me.columnKdvsizBirimFiyat = MyBase.Columns("KdvsizBirimFiyat")
            Me.columnKdvliBirimFiyat = MyBase.Columns("KdvliBirimFiyat")
            Me.columnIsk1 = MyBase.Columns("Isk1")
            Me.columnIsk2 = MyBase.Columns("Isk2")
            Me.columnIsk3 = MyBase.Columns("Isk3")
            Me.columnIsk4 = MyBase.Columns("Isk4")
            Me.columnEkIsk1 = MyBase.Columns("EkIsk1")
            Me.columnEkIsk2 = MyBase.Columns("EkIsk2")
            Me.columnEkIsk3 = MyBase.Columns("EkIsk3")
            Me.columnKdvOrani = MyBase.Columns("KdvOrani")
            Me.columnIsksizTutar = MyBase.Columns("IsksizTutar")
            Me.columnSatirIskTutar = MyBase.Columns("SatirIskTutar")
            Me.columnEkIskTutar = MyBase.Columns("EkIskTutar")
            Me.columnIskTutar = MyBase.Columns("IskTutar")
            Me.columnKdvTutar = MyBase.Columns("KdvTutar")
            Me.columnGenelTutar = MyBase.Columns("GenelTutar")
            Me.columnDepo = MyBase.Columns("Depo")
            Me.columnGC = MyBase.Columns("GC")
            Me.columnKdvHD = MyBase.Columns("KdvHD")
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnPocketIslemNo = MyBase.Columns("PocketIslemNo")
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnToplamOkutma = MyBase.Columns("ToplamOkutma")
            Me.columnTevkifat = MyBase.Columns("Tevkifat")
            Me.columnTevkifatTutar = MyBase.Columns("TevkifatTutar")
            Me.columnIstasyonKodu = MyBase.Columns("IstasyonKodu")
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnBarkod = MyBase.Columns("Barkod")
            Me.columnStokAgirlik = MyBase.Columns("StokAgirlik")
            Me.columnIskliTutar = MyBase.Columns("IskliTutar")
            Me.columnIskliFiyat = MyBase.Columns("IskliFiyat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFisNo = New Global.System.Data.DataColumn("FisNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFisNo)
            Me.columnHareketTuru = New Global.System.Data.DataColumn("HareketTuru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHareketTuru)
            Me.columnCariNo = New Global.System.Data.DataColumn("CariNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariNo)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnIslemTipi = New Global.System.Data.DataColumn("IslemTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTipi)
            Me.columnStokNo = New Global.System.Data.DataColumn("StokNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokNo)
            Me.columnStokKodu = New Global.System.Data.DataColumn("StokKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKodu)
            Me.columnStokAdi = New Global.System.Data.DataColumn("StokAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAdi)
            Me.columnMiktar = New Global.System.Data.DataColumn("Miktar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiktar)
            Me.columnFaturaMiktari = New Global.System.Data.DataColumn("FaturaMiktari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaMiktari)
            Me.columnBirim = New Global.System.Data.DataColumn("Birim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirim)
            Me.columnKdvsizBirimFiyat = New Global.System.Data.DataColumn("KdvsizBirimFiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvsizBirimFiyat)
            Me.columnKdvliBirimFiyat = New Global.System.Data.DataColumn("KdvliBirimFiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvliBirimFiyat)
            Me.columnIsk1 = New Global.System.Data.DataColumn("Isk1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsk1)
            Me.columnIsk2 = New Global.System.Data.DataColumn("Isk2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsk2)
            Me.columnIsk3 = New Global.System.Data.DataColumn("Isk3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsk3)
            Me.columnIsk4 = New Global.System.Data.DataColumn("Isk4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsk4)
            Me.columnEkIsk1 = New Global.System.Data.DataColumn("EkIsk1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk1)
            Me.columnEkIsk2 = New Global.System.Data.DataColumn("EkIsk2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk2)
            Me.columnEkIsk3 = New Global.System.Data.DataColumn("EkIsk3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk3)
            Me.columnKdvOrani = New Global.System.Data.DataColumn("KdvOrani", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvOrani)
            Me.columnIsksizTutar = New Global.System.Data.DataColumn("IsksizTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsksizTutar)
            Me.columnSatirIskTutar = New Global.System.Data.DataColumn("SatirIskTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatirIskTutar)
            Me.columnEkIskTutar = New Global.System.Data.DataColumn("EkIskTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIskTutar)
            Me.columnIskTutar = New Global.System.Data.DataColumn("IskTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskTutar)
            Me.columnKdvTutar = New Global.System.Data.DataColumn("KdvTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvTutar)
            Me.columnGenelTutar = New Global.System.Data.DataColumn("GenelTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenelTutar)
            Me.columnDepo = New Global.System.Data.DataColumn("Depo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepo)
            Me.columnGC = New Global.System.Data.DataColumn("GC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGC)
            Me.columnKdvHD = New Global.System.Data.DataColumn("KdvHD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvHD)
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnPocketIslemNo = New Global.System.Data.DataColumn("PocketIslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketIslemNo)
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnToplamOkutma = New Global.System.Data.DataColumn("ToplamOkutma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplamOkutma)
            Me.columnTevkifat = New Global.System.Data.DataColumn("Tevkifat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTevkifat)
            Me.columnTevkifatTutar = New Global.System.Data.DataColumn("TevkifatTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTevkifatTutar)
            Me.columnIstasyonKodu = New Global.System.Data.DataColumn("IstasyonKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIstasyonKodu)
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnBarkod = New Global.System.Data.DataColumn("Barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarkod)
            Me.columnStokAgirlik = New Global.System.Data.DataColumn("StokAgirlik", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAgirlik)
            Me.columnIskliTutar = New Global.System.Data.DataColumn("IskliTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskliTutar)
            Me.columnIskliFiyat = New Global.System.Data.DataColumn("IskliFiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskliFiyat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnHareketTuru.MaxLength = 1
            Me.columnCariKodu.MaxLength = 20
            Me.columnCariAdi.MaxLength = 50
            Me.columnIslemTipi.MaxLength = 20
            Me.columnStokKodu.MaxLength = 30
            Me.columnStokAdi.MaxLength = 50
            Me.columnMiktar.DefaultValue = CType(0,Double)
            Me.columnFaturaMiktari.DefaultValue = CType(0,Double)
            Me.columnBirim.MaxLength = 30
            Me.columnKdvsizBirimFiyat.DefaultValue = CType(0,Double)
            Me.columnKdvliBirimFiyat.DefaultValue = CType(0,Double)
            Me.columnIsk1.DefaultValue = CType(0,Double)
            Me.columnIsk2.DefaultValue = CType(0,Double)
            Me.columnIsk3.DefaultValue = CType(0,Double)
            Me.columnIsk4.DefaultValue = CType(0,Double)
            Me.columnEkIsk1.DefaultValue = CType(0,Double)
            Me.columnEkIsk2.DefaultValue = CType(0,Double)
            Me.columnEkIsk3.DefaultValue = CType(0,Double)
            Me.columnKdvOrani.DefaultValue = CType(0,Double)
            Me.columnIsksizTutar.DefaultValue = CType(0,Double)
            Me.columnSatirIskTutar.DefaultValue = CType(0,Double)
            Me.columnEkIskTutar.DefaultValue = CType(0,Double)
            Me.columnIskTutar.DefaultValue = CType(0,Double)
            Me.columnKdvTutar.DefaultValue = CType(0,Double)
            Me.columnGenelTutar.DefaultValue = CType(0,Double)
            Me.columnDepo.MaxLength = 30
            Me.columnGC.MaxLength = 1
            Me.columnKdvHD.MaxLength = 1
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnToplamOkutma.DefaultValue = CType(0,Integer)
            Me.columnIstasyonKodu.MaxLength = 50
            Me.columnBarkod.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLSTOKHARRow() As TBLSTOKHARRow
            Return CType(Me.NewRow,TBLSTOKHARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLSTOKHARRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLSTOKHARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLSTOKHARRowChanged(Me, New TBLSTOKHARRowChangeEvent(CType(e.Row,TBLSTOKHARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLSTOKHARRowChanging(Me, New TBLSTOKHARRowChangeEvent(CType(e.Row,TBLSTOKHARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLSTOKHARRowDeleted(Me, New TBLSTOKHARRowChangeEvent(CType(e.Row,TBLSTOKHARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLSTOKHARRowDeleting(Me, New TBLSTOKHARRowChangeEvent(CType(e.Row,TBLSTOKHARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLSTOKHARRow(ByVal row As TBLSTOKHARRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
