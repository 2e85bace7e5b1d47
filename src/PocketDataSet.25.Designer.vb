Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSABITLERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSABITLERRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmanKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartmanKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmanAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartmanAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmanDuzeyiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartmanDuzeyi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DusukBellekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDusukBellek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicaretSicilNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicaretSicilNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KampanyaCariAlaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampanyaCariAlani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KampanyaStkGosterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampanyaStkGoster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLSABITLERRow
            Get
                Return CType(Me.Rows(index),TBLSABITLERRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLSABITLERRow(ByVal row As TBLSABITLERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLSABITLERRow(ByVal VDepoKodu As String, ByVal VDepoAdi As String, ByVal VSaticiKodu As String, ByVal VSaticiAdi As String, ByVal VDovizKodu As String, ByVal VDovizAdi As String, ByVal VKasaKodu As String, ByVal VKasaAdi As String, ByVal VVisaKodu As String, ByVal VVisaAdi As String, ByVal SSeri As String, ByVal SNo As Integer, ByVal ISeri As String, ByVal INo As Integer, ByVal FSeri As String, ByVal FNo As Integer, ByVal BordroNo As Integer, ByVal PortfoyNo As Integer, ByVal BelgeNo As Integer, ByVal YaziciPortu As String, ByVal FaturaKdv As String, ByVal SiparisKdv As String, ByVal PetrolSistemi As String, ByVal AdminSifre As String, ByVal PocketIslemNo As Integer, ByVal RutKodu As String, ByVal RutAdi As String, ByVal TevkifatOrani As Double, ByVal RutBaslangicKm As Double, ByVal RutBitisKm As Double, ByVal AracAdi As String, ByVal AracPlaka As String, ByVal FaturaKalemSayisi As Integer, ByVal PesinIskonto As Double, ByVal Online As Boolean, ByVal Sunucu As String, ByVal Firma As String, ByVal CariSonUpdate As Date, ByVal StokSonUpdate As Date, ByVal GrupSonNoid As Integer, ByVal YaziciPortu2 As String, ByVal DepartmanKodu As String, ByVal DepartmanAdi As String, ByVal DepartmanDuzeyi As String, ByVal DusukBellek As Boolean, ByVal TicaretSicilNo As String, ByVal KampanyaCariAlani As String, ByVal KampanyaStkGoster As Boolean) As TBLSABITLERRow
            Dim rowTBLSABITLERRow As TBLSABITLERRow = CType(Me.NewRow,TBLSABITLERRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, VDepoKodu, VDepoAdi, VSaticiKodu, VSaticiAdi, VDovizKodu, VDovizAdi, VKasaKodu, VKasaAdi, VVisaKodu, VVisaAdi, SSeri, SNo, ISeri, INo, FSeri, FNo, BordroNo, PortfoyNo, BelgeNo, YaziciPortu, FaturaKdv, SiparisKdv, PetrolSistemi, AdminSifre, PocketIslemNo, RutKodu, RutAdi, TevkifatOrani, RutBaslangicKm, RutBitisKm, AracAdi, AracPlaka, FaturaKalemSayisi, PesinIskonto, Online, Sunucu, Firma, CariSonUpdate, StokSonUpdate, GrupSonNoid, YaziciPortu2, DepartmanKodu, DepartmanAdi, DepartmanDuzeyi, DusukBellek, TicaretSicilNo, KampanyaCariAlani, KampanyaStkGoster}
            rowTBLSABITLERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLSABITLERRow)
            Return rowTBLSABITLERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLSABITLERRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLSABITLERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLSABITLERDataTable = CType(MyBase.Clone,TBLSABITLERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLSABITLERDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnVDepoKodu = MyBase.Columns("VDepoKodu")
            Me.columnVDepoAdi = MyBase.Columns("VDepoAdi")
            Me.columnVSaticiKodu = MyBase.Columns("VSaticiKodu")
            Me.columnVSaticiAdi = MyBase.Columns("VSaticiAdi")
            Me.columnVDovizKodu = MyBase.Columns("VDovizKodu")
            Me.columnVDovizAdi = MyBase.Columns("VDovizAdi")
            Me.columnVKasaKodu = MyBase.Columns("VKasaKodu")
            Me.columnVKasaAdi = MyBase.Columns("VKasaAdi")
            Me.columnVVisaKodu = MyBase.Columns("VVisaKodu")
            Me.columnVVisaAdi = MyBase.Columns("VVisaAdi")
            Me.columnSSeri = MyBase.Columns("SSeri")
            Me.columnSNo = MyBase.Columns("SNo")
            Me.columnISeri = MyBase.Columns("ISeri")
            Me.columnINo = MyBase.Columns("INo")
            Me.columnFSeri = MyBase.Columns("FSeri")
            Me.columnFNo = MyBase.Columns("FNo")
            Me.columnBordroNo = MyBase.Columns("BordroNo")
            Me.columnPortfoyNo = MyBase.Columns("PortfoyNo")
            Me.columnBelgeNo = MyBase.Columns("BelgeNo")
            Me.columnYaziciPortu = MyBase.Columns("YaziciPortu")
            Me.columnFaturaKdv = MyBase.Columns("FaturaKdv")
            Me.columnSiparisKdv = MyBase.Columns("SiparisKdv")
            Me.columnPetrolSistemi = MyBase.Columns("PetrolSistemi")
            Me.columnAdminSifre = MyBase.Columns("AdminSifre")
            Me.columnPocketIslemNo = MyBase.Columns("PocketIslemNo")
            Me.columnRutKodu = MyBase.Columns("RutKodu")
            Me.columnRutAdi = MyBase.Columns("RutAdi")
            Me.columnTevkifatOrani = MyBase.Columns("TevkifatOrani")
            Me.columnRutBaslangicKm = MyBase.Columns("RutBaslangicKm")
            Me.columnRutBitisKm = MyBase.Columns("RutBitisKm")
            Me.columnAracAdi = MyBase.Columns("AracAdi")
            Me.columnAracPlaka = MyBase.Columns("AracPlaka")
            Me.columnFaturaKalemSayisi = MyBase.Columns("FaturaKalemSayisi")
            Me.columnPesinIskonto = MyBase.Columns("PesinIskonto")
            Me.columnOnline = MyBase.Columns("Online")
            Me.columnSunucu = MyBase.Columns("Sunucu")
            Me.columnFirma = MyBase.Columns("Firma")
            Me.columnCariSonUpdate = MyBase.Columns("CariSonUpdate")
            Me.columnStokSonUpdate = MyBase.Columns("StokSonUpdate")
            Me.columnGrupSonNoid = MyBase.Columns("GrupSonNoid")
            Me.columnYaziciPortu2 = MyBase.Columns("YaziciPortu2")
            Me.columnDepartmanKodu = MyBase.Columns("DepartmanKodu")
            Me.columnDepartmanAdi = MyBase.Columns("DepartmanAdi")
            Me.columnDepartmanDuzeyi = MyBase.Columns("DepartmanDuzeyi")
            Me.columnDusukBellek = MyBase.Columns("DusukBellek")
            Me.columnTicaretSicilNo = MyBase.Columns("TicaretSicilNo")
            Me.columnKampanyaCariAlani = MyBase.Columns("KampanyaCariAlani")
            Me.columnKampanyaStkGoster = MyBase.Columns("KampanyaStkGoster")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnVDepoKodu = New Global.System.Data.DataColumn("VDepoKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDepoKodu)
            Me.columnVDepoAdi = New Global.System.Data.DataColumn("VDepoAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDepoAdi)
            Me.columnVSaticiKodu = New Global.System.Data.DataColumn("VSaticiKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVSaticiKodu)
            Me.columnVSaticiAdi = New Global.System.Data.DataColumn("VSaticiAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVSaticiAdi)
            Me.columnVDovizKodu = New Global.System.Data.DataColumn("VDovizKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDovizKodu)
            Me.columnVDovizAdi = New Global.System.Data.DataColumn("VDovizAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDovizAdi)
            Me.columnVKasaKodu = New Global.System.Data.DataColumn("VKasaKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKasaKodu)
            Me.columnVKasaAdi = New Global.System.Data.DataColumn("VKasaAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKasaAdi)
            Me.columnVVisaKodu = New Global.System.Data.DataColumn("VVisaKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVVisaKodu)
            Me.columnVVisaAdi = New Global.System.Data.DataColumn("VVisaAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVVisaAdi)
            Me.columnSSeri = New Global.System.Data.DataColumn("SSeri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSeri)
            Me.columnSNo = New Global.System.Data.DataColumn("SNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNo)
            Me.columnISeri = New Global.System.Data.DataColumn("ISeri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISeri)
            Me.columnINo = New Global.System.Data.DataColumn("INo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINo)
            Me.columnFSeri = New Global.System.Data.DataColumn("FSeri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFSeri)
            Me.columnFNo = New Global.System.Data.DataColumn("FNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFNo)
            Me.columnBordroNo = New Global.System.Data.DataColumn("BordroNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBordroNo)
            Me.columnPortfoyNo = New Global.System.Data.DataColumn("PortfoyNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortfoyNo)
            Me.columnBelgeNo = New Global.System.Data.DataColumn("BelgeNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBelgeNo)
            Me.columnYaziciPortu = New Global.System.Data.DataColumn("YaziciPortu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYaziciPortu)
            Me.columnFaturaKdv = New Global.System.Data.DataColumn("FaturaKdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaKdv)
            Me.columnSiparisKdv = New Global.System.Data.DataColumn("SiparisKdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiparisKdv)
            Me.columnPetrolSistemi = New Global.System.Data.DataColumn("PetrolSistemi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPetrolSistemi)
            Me.columnAdminSifre = New Global.System.Data.DataColumn("AdminSifre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdminSifre)
            Me.columnPocketIslemNo = New Global.System.Data.DataColumn("PocketIslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketIslemNo)
            Me.columnRutKodu = New Global.System.Data.DataColumn("RutKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutKodu)
            Me.columnRutAdi = New Global.System.Data.DataColumn("RutAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutAdi)
            Me.columnTevkifatOrani = New Global.System.Data.DataColumn("TevkifatOrani", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTevkifatOrani)
            Me.columnRutBaslangicKm = New Global.System.Data.DataColumn("RutBaslangicKm", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutBaslangicKm)
            Me.columnRutBitisKm = New Global.System.Data.DataColumn("RutBitisKm", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutBitisKm)
            Me.columnAracAdi = New Global.System.Data.DataColumn("AracAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAracAdi)
            Me.columnAracPlaka = New Global.System.Data.DataColumn("AracPlaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAracPlaka)
            Me.columnFaturaKalemSayisi = New Global.System.Data.DataColumn("FaturaKalemSayisi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaKalemSayisi)
            Me.columnPesinIskonto = New Global.System.Data.DataColumn("PesinIskonto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesinIskonto)
            Me.columnOnline = New Global.System.Data.DataColumn("Online", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnline)
            Me.columnSunucu = New Global.System.Data.DataColumn("Sunucu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSunucu)
            Me.columnFirma = New Global.System.Data.DataColumn("Firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirma)
            Me.columnCariSonUpdate = New Global.System.Data.DataColumn("CariSonUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariSonUpdate)
            Me.columnStokSonUpdate = New Global.System.Data.DataColumn("StokSonUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokSonUpdate)
            Me.columnGrupSonNoid = New Global.System.Data.DataColumn("GrupSonNoid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupSonNoid)
            Me.columnYaziciPortu2 = New Global.System.Data.DataColumn("YaziciPortu2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYaziciPortu2)
            Me.columnDepartmanKodu = New Global.System.Data.DataColumn("DepartmanKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartmanKodu)
            Me.columnDepartmanAdi = New Global.System.Data.DataColumn("DepartmanAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartmanAdi)
            Me.columnDepartmanDuzeyi = New Global.System.Data.DataColumn("DepartmanDuzeyi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartmanDuzeyi)
            Me.columnDusukBellek = New Global.System.Data.DataColumn("DusukBellek", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDusukBellek)
            Me.columnTicaretSicilNo = New Global.System.Data.DataColumn("TicaretSicilNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicaretSicilNo)
            Me.columnKampanyaCariAlani = New Global.System.Data.DataColumn("KampanyaCariAlani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampanyaCariAlani)
            Me.columnKampanyaStkGoster = New Global.System.Data.DataColumn("KampanyaStkGoster", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampanyaStkGoster)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnVDepoKodu.MaxLength = 30
            Me.columnVDepoAdi.MaxLength = 30
            Me.columnVSaticiKodu.MaxLength = 10
            Me.columnVSaticiAdi.MaxLength = 25
            Me.columnVDovizKodu.MaxLength = 2
            Me.columnVDovizAdi.MaxLength = 20
            Me.columnVKasaKodu.MaxLength = 6
            Me.columnVKasaAdi.MaxLength = 10
            Me.columnVVisaKodu.MaxLength = 6
            Me.columnVVisaAdi.MaxLength = 10
            Me.columnSSeri.MaxLength = 3
            Me.columnISeri.MaxLength = 3
            Me.columnFSeri.MaxLength = 3
            Me.columnYaziciPortu.MaxLength = 5
            Me.columnFaturaKdv.MaxLength = 1
            Me.columnSiparisKdv.MaxLength = 1
            Me.columnPetrolSistemi.MaxLength = 1
            Me.columnAdminSifre.MaxLength = 20
            Me.columnRutKodu.MaxLength = 100
            Me.columnRutAdi.MaxLength = 100
            Me.columnAracAdi.MaxLength = 40
            Me.columnAracPlaka.MaxLength = 15
            Me.columnSunucu.MaxLength = 30
            Me.columnFirma.MaxLength = 30
            Me.columnYaziciPortu2.MaxLength = 5
            Me.columnDepartmanKodu.MaxLength = 20
            Me.columnDepartmanAdi.MaxLength = 20
            Me.columnDepartmanDuzeyi.MaxLength = 20
            Me.columnTicaretSicilNo.MaxLength = 50
            Me.columnKampanyaCariAlani.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLSABITLERRow() As TBLSABITLERRow
            Return CType(Me.NewRow,TBLSABITLERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLSABITLERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLSABITLERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLSABITLERRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLSABITLERRowChanged(Me, New TBLSABITLERRowChangeEvent(CType(e.Row,TBLSABITLERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLSABITLERRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLSABITLERRowChanging(Me, New TBLSABITLERRowChangeEvent(CType(e.Row,TBLSABITLERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLSABITLERRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLSABITLERRowDeleted(Me, New TBLSABITLERRowChangeEvent(CType(e.Row,TBLSABITLERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLSABITLERRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLSABITLERRowDeleting(Me, New TBLSABITLERRowChangeEvent(CType(e.Row,TBLSABITLERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLSABITLERRow(ByVal row As TBLSABITLERRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PocketDataSet = New PocketDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBLSABITLERDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBLKASAHAREKETLERIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLKASAHAREKETLERIRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnKasaKodu As Global.System.Data.DataColumn
        
        Private columnKasaAdi As Global.System.Data.DataColumn
        
        Private columnTarih As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnCariAdi As Global.System.Data.DataColumn
        
        Private columnBorc As Global.System.Data.DataColumn
        
        Private columnAlacak As Global.System.Data.DataColumn
        
        Private columnBA As Global.System.Data.DataColumn
        
        Private columnIslemTipi As Global.System.Data.DataColumn
        
        Private columnAciklama As Global.System.Data.DataColumn
        
        Private columnTahsilatTipi As Global.System.Data.DataColumn
        
        Private columnPortfoyNo As Global.System.Data.DataColumn
        
        Private columnFaturaNo As Global.System.Data.DataColumn
        
        Private columnIslemNo As Global.System.Data.DataColumn
        
        Private columnPocketIslemNo As Global.System.Data.DataColumn
        
        Private columnCariNo As Global.System.Data.DataColumn
        
        Public Event TBLKASAHAREKETLERIRowChanging As TBLKASAHAREKETLERIRowChangeEventHandler
        
        Public Event TBLKASAHAREKETLERIRowChanged As TBLKASAHAREKETLERIRowChangeEventHandler
        
        Public Event TBLKASAHAREKETLERIRowDeleting As TBLKASAHAREKETLERIRowChangeEventHandler
        
        Public Event TBLKASAHAREKETLERIRowDeleted As TBLKASAHAREKETLERIRowChangeEventHandler
        
    End Class
    
End Class
