Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCARIKARTLARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLCARIKARTLARRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VadeGunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVadeGun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GunAyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGunAy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaturaKesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaKes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KilitliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKilitli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutIciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutIci
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutSiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutSira
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BorcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlacakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlacak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BakiyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBakiye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaksitBakiyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaksitBakiye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PckCariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPckCari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdresNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OZELKOD4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZELKOD4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OZELKOD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZELKOD3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OZELKOD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZELKOD2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OZELKOD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZELKOD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SektorGrubuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSektorGrubu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DemirbasVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDemirbasVar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLCARIKARTLARRow
            Get
                Return CType(Me.Rows(index),TBLCARIKARTLARRow)
            End Get
        End Property
        
        Public Event TBLCARIKARTLARRowChanging As TBLCARIKARTLARRowChangeEventHandler
        
        Public Event TBLCARIKARTLARRowChanged As TBLCARIKARTLARRowChangeEventHandler
        
        Public Event TBLCARIKARTLARRowDeleting As TBLCARIKARTLARRowChangeEventHandler
        
        Public Event TBLCARIKARTLARRowDeleted As TBLCARIKARTLARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLCARIKARTLARRow(ByVal row As TBLCARIKARTLARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLCARIKARTLARRow(ByVal CariNo As Integer, ByVal CariKodu As String, ByVal CariAdi As String, ByVal Yetkili As String, ByVal Adres1 As String, ByVal Adres2 As String, ByVal Tel1 As String, ByVal Tel2 As String, ByVal Cep As String, ByVal Il As String, ByVal Ilce As String, ByVal RiskLimiti As Double, ByVal FiyatGrup As String, ByVal CariTipi As String, ByVal VergiDairesi As String, ByVal VergiNo As String, ByVal Aciklama1 As String, ByVal Aciklama2 As String, ByVal Aciklama3 As String, ByVal Iskonto1 As Double, ByVal Iskonto2 As Double, ByVal Iskonto3 As Double, ByVal VadeGun As Integer, ByVal GunAy As String, ByVal FaturaKes As String, ByVal Kilitli As String, ByVal RutIci As String, ByVal RutSira As Integer, ByVal Borc As Double, ByVal Alacak As Double, ByVal Bakiye As Double, ByVal TaksitBakiye As Double, ByVal PckCari As String, ByVal AdresNo As Integer, ByVal OZELKOD4 As String, ByVal OZELKOD3 As String, ByVal OZELKOD2 As String, ByVal OZELKOD1 As String, ByVal SektorGrubu As String, ByVal DemirbasVar As String) As TBLCARIKARTLARRow
            Dim rowTBLCARIKARTLARRow As TBLCARIKARTLARRow = CType(Me.NewRow,TBLCARIKARTLARRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CariNo, CariKodu, CariAdi, Yetkili, Adres1, Adres2, Tel1, Tel2, Cep, Il, Ilce, RiskLimiti, FiyatGrup, CariTipi, VergiDairesi, VergiNo, Aciklama1, Aciklama2, Aciklama3, Iskonto1, Iskonto2, Iskonto3, VadeGun, GunAy, FaturaKes, Kilitli, RutIci, RutSira, Borc, Alacak, Bakiye, TaksitBakiye, PckCari, AdresNo, OZELKOD4, OZELKOD3, OZELKOD2, OZELKOD1, SektorGrubu, DemirbasVar}
            rowTBLCARIKARTLARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLCARIKARTLARRow)
            Return rowTBLCARIKARTLARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLCARIKARTLARRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLCARIKARTLARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLCARIKARTLARDataTable = CType(MyBase.Clone,TBLCARIKARTLARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLCARIKARTLARDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnCariNo = MyBase.Columns("CariNo")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnYetkili = MyBase.Columns("Yetkili")
            Me.columnAdres1 = MyBase.Columns("Adres1")
            Me.columnAdres2 = MyBase.Columns("Adres2")
            Me.columnTel1 = MyBase.Columns("Tel1")
            Me.columnTel2 = MyBase.Columns("Tel2")
            Me.columnCep = MyBase.Columns("Cep")
            Me.columnIl = MyBase.Columns("Il")
            Me.columnIlce = MyBase.Columns("Ilce")
            Me.columnRiskLimiti = MyBase.Columns("RiskLimiti")
            Me.columnFiyatGrup = MyBase.Columns("FiyatGrup")
            Me.columnCariTipi = MyBase.Columns("CariTipi")
            Me.columnVergiDairesi = MyBase.Columns("VergiDairesi")
            Me.columnVergiNo = MyBase.Columns("VergiNo")
            Me.columnAciklama1 = MyBase.Columns("Aciklama1")
            Me.columnAciklama2 = MyBase.Columns("Aciklama2")
            Me.columnAciklama3 = MyBase.Columns("Aciklama3")
            Me.columnIskonto1 = MyBase.Columns("Iskonto1")
            Me.columnIskonto2 = MyBase.Columns("Iskonto2")
            Me.columnIskonto3 = MyBase.Columns("Iskonto3")
            Me.columnVadeGun = MyBase.Columns("VadeGun")
            Me.columnGunAy = MyBase.Columns("GunAy")
            Me.columnFaturaKes = MyBase.Columns("FaturaKes")
            Me.columnKilitli = MyBase.Columns("Kilitli")
            Me.columnRutIci = MyBase.Columns("RutIci")
            Me.columnRutSira = MyBase.Columns("RutSira")
            Me.columnBorc = MyBase.Columns("Borc")
            Me.columnAlacak = MyBase.Columns("Alacak")
            Me.columnBakiye = MyBase.Columns("Bakiye")
            Me.columnTaksitBakiye = MyBase.Columns("TaksitBakiye")
            Me.columnPckCari = MyBase.Columns("PckCari")
            Me.columnAdresNo = MyBase.Columns("AdresNo")
            Me.columnOZELKOD4 = MyBase.Columns("OZELKOD4")
            Me.columnOZELKOD3 = MyBase.Columns("OZELKOD3")
            Me.columnOZELKOD2 = MyBase.Columns("OZELKOD2")
            Me.columnOZELKOD1 = MyBase.Columns("OZELKOD1")
            Me.columnSektorGrubu = MyBase.Columns("SektorGrubu")
            Me.columnDemirbasVar = MyBase.Columns("DemirbasVar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnCariNo = New Global.System.Data.DataColumn("CariNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariNo)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnYetkili = New Global.System.Data.DataColumn("Yetkili", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYetkili)
            Me.columnAdres1 = New Global.System.Data.DataColumn("Adres1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdres1)
            Me.columnAdres2 = New Global.System.Data.DataColumn("Adres2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdres2)
            Me.columnTel1 = New Global.System.Data.DataColumn("Tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel1)
            Me.columnTel2 = New Global.System.Data.DataColumn("Tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel2)
            Me.columnCep = New Global.System.Data.DataColumn("Cep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCep)
            Me.columnIl = New Global.System.Data.DataColumn("Il", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIl)
            Me.columnIlce = New Global.System.Data.DataColumn("Ilce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIlce)
            Me.columnRiskLimiti = New Global.System.Data.DataColumn("RiskLimiti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskLimiti)
            Me.columnFiyatGrup = New Global.System.Data.DataColumn("FiyatGrup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiyatGrup)
            Me.columnCariTipi = New Global.System.Data.DataColumn("CariTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariTipi)
            Me.columnVergiDairesi = New Global.System.Data.DataColumn("VergiDairesi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVergiDairesi)
            Me.columnVergiNo = New Global.System.Data.DataColumn("VergiNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVergiNo)
            Me.columnAciklama1 = New Global.System.Data.DataColumn("Aciklama1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama1)
            Me.columnAciklama2 = New Global.System.Data.DataColumn("Aciklama2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama2)
            Me.columnAciklama3 = New Global.System.Data.DataColumn("Aciklama3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama3)
            Me.columnIskonto1 = New Global.System.Data.DataColumn("Iskonto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto1)
            Me.columnIskonto2 = New Global.System.Data.DataColumn("Iskonto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto2)
            Me.columnIskonto3 = New Global.System.Data.DataColumn("Iskonto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto3)
            Me.columnVadeGun = New Global.System.Data.DataColumn("VadeGun", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVadeGun)
            Me.columnGunAy = New Global.System.Data.DataColumn("GunAy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGunAy)
            Me.columnFaturaKes = New Global.System.Data.DataColumn("FaturaKes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaKes)
            Me.columnKilitli = New Global.System.Data.DataColumn("Kilitli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilitli)
            Me.columnRutIci = New Global.System.Data.DataColumn("RutIci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutIci)
            Me.columnRutSira = New Global.System.Data.DataColumn("RutSira", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutSira)
            Me.columnBorc = New Global.System.Data.DataColumn("Borc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorc)
            Me.columnAlacak = New Global.System.Data.DataColumn("Alacak", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlacak)
            Me.columnBakiye = New Global.System.Data.DataColumn("Bakiye", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBakiye)
            Me.columnTaksitBakiye = New Global.System.Data.DataColumn("TaksitBakiye", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaksitBakiye)
            Me.columnPckCari = New Global.System.Data.DataColumn("PckCari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPckCari)
            Me.columnAdresNo = New Global.System.Data.DataColumn("AdresNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresNo)
            Me.columnOZELKOD4 = New Global.System.Data.DataColumn("OZELKOD4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOZELKOD4)
            Me.columnOZELKOD3 = New Global.System.Data.DataColumn("OZELKOD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOZELKOD3)
            Me.columnOZELKOD2 = New Global.System.Data.DataColumn("OZELKOD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOZELKOD2)
            Me.columnOZELKOD1 = New Global.System.Data.DataColumn("OZELKOD1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOZELKOD1)
            Me.columnSektorGrubu = New Global.System.Data.DataColumn("SektorGrubu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSektorGrubu)
            Me.columnDemirbasVar = New Global.System.Data.DataColumn("DemirbasVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDemirbasVar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnCariKodu.MaxLength = 20
            Me.columnCariAdi.MaxLength = 50
            Me.columnYetkili.MaxLength = 30
            Me.columnAdres1.MaxLength = 50
            Me.columnAdres2.MaxLength = 50
            Me.columnTel1.MaxLength = 20
            Me.columnTel2.MaxLength = 20
            Me.columnCep.MaxLength = 20
            Me.columnIl.MaxLength = 25
            Me.columnIlce.MaxLength = 25
            Me.columnFiyatGrup.MaxLength = 15
            Me.columnCariTipi.MaxLength = 15
            Me.columnVergiDairesi.MaxLength = 50
            Me.columnVergiNo.MaxLength = 20
            Me.columnAciklama1.MaxLength = 100
            Me.columnAciklama2.MaxLength = 100
            Me.columnAciklama3.MaxLength = 100
            Me.columnGunAy.MaxLength = 3
            Me.columnFaturaKes.MaxLength = 1
            Me.columnKilitli.MaxLength = 15
            Me.columnRutIci.MaxLength = 1
            Me.columnBorc.DefaultValue = CType(0,Double)
            Me.columnAlacak.DefaultValue = CType(0,Double)
            Me.columnBakiye.DefaultValue = CType(0,Double)
            Me.columnPckCari.MaxLength = 1
            Me.columnOZELKOD4.MaxLength = 20
            Me.columnOZELKOD3.MaxLength = 20
            Me.columnOZELKOD2.MaxLength = 20
            Me.columnOZELKOD1.MaxLength = 20
            Me.columnSektorGrubu.MaxLength = 30
            Me.columnDemirbasVar.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLCARIKARTLARRow() As TBLCARIKARTLARRow
            Return CType(Me.NewRow,TBLCARIKARTLARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLCARIKARTLARRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLCARIKARTLARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLCARIKARTLARRowChanged(Me, New TBLCARIKARTLARRowChangeEvent(CType(e.Row,TBLCARIKARTLARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLCARIKARTLARRowChanging(Me, New TBLCARIKARTLARRowChangeEvent(CType(e.Row,TBLCARIKARTLARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLCARIKARTLARRowDeleted(Me, New TBLCARIKARTLARRowChangeEvent(CType(e.Row,TBLCARIKARTLARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLCARIKARTLARRowDeleting(Me, New TBLCARIKARTLARRowChangeEvent(CType(e.Row,TBLCARIKARTLARRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLCARIKARTLARRow(ByVal row As TBLCARIKARTLARRow)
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
            attribute2.FixedValue = "TBLCARIKARTLARDataTable"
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
    Partial Public Class TBLCEKSENETDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLCEKSENETRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnBordroNo As Global.System.Data.DataColumn
        
        Private columnEvrakNo As Global.System.Data.DataColumn
        
        Private columnPortfoyNo As Global.System.Data.DataColumn
        
        Private columnEvrakTuru As Global.System.Data.DataColumn
        
        Private columnEvrakDurum As Global.System.Data.DataColumn
        
        Private columnTarih As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnCariAdi As Global.System.Data.DataColumn
        
        Private columnVadeTarihi As Global.System.Data.DataColumn
        
        Private columnTutar As Global.System.Data.DataColumn
        
        Private columnCiro As Global.System.Data.DataColumn
        
        Private columnBorclu As Global.System.Data.DataColumn
        
        Private columnOdemeYeri As Global.System.Data.DataColumn
        
        Private columnVergiDairesi As Global.System.Data.DataColumn
        
        Private columnVergiNo As Global.System.Data.DataColumn
        
        Private columnHesapNo As Global.System.Data.DataColumn
        
        Private columnBanka As Global.System.Data.DataColumn
        
        Private columnSube As Global.System.Data.DataColumn
        
        Private columnDurum As Global.System.Data.DataColumn
        
        Private columnParcali As Global.System.Data.DataColumn
        
        Private columnParcaliBakiye As Global.System.Data.DataColumn
        
        Private columnIslemNo As Global.System.Data.DataColumn
        
        Private columnPocketIslemNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLCEKSENET"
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
        
    End Class
    
End Class
