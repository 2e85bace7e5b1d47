Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYETKILERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYETKILERRow)
        
        Public Event TBLYETKILERRowDeleting As TBLYETKILERRowChangeEventHandler
        
        Public Event TBLYETKILERRowDeleted As TBLYETKILERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLYETKILERRow(ByVal row As TBLYETKILERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLYETKILERRow(ByVal YeniCariKart As String, ByVal FiyatDegistir As String, ByVal Iskontolar As String, ByVal RutDisi As String, ByVal RiskKontrol As String, ByVal FiyatGrup As String, ByVal YazarKasaNo As Integer, ByVal StokKontrol As String, ByVal StokKontrolGec As String, ByVal KmTakibi As String, ByVal CariSec As String, ByVal KdvDegistir As String, ByVal TahsilatSil As String, ByVal VadeRisk As String, ByVal RiskGecebilir As String, ByVal AlisFiyatiGorsun As String, ByVal MusteriKartiAktif As String, ByVal StokSecimiYapabilir As String, ByVal GecmisTarih As String, ByVal ServerTarih As Date, ByVal VirmanYapabilir As String, ByVal FaturaTimeOut As Integer, ByVal FaturaMevcutStok As String) As TBLYETKILERRow
            Dim rowTBLYETKILERRow As TBLYETKILERRow = CType(Me.NewRow,TBLYETKILERRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, YeniCariKart, FiyatDegistir, Iskontolar, RutDisi, RiskKontrol, FiyatGrup, YazarKasaNo, StokKontrol, StokKontrolGec, KmTakibi, CariSec, KdvDegistir, TahsilatSil, VadeRisk, RiskGecebilir, AlisFiyatiGorsun, MusteriKartiAktif, StokSecimiYapabilir, GecmisTarih, ServerTarih, VirmanYapabilir, FaturaTimeOut, FaturaMevcutStok}
            rowTBLYETKILERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLYETKILERRow)
            Return rowTBLYETKILERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLYETKILERRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLYETKILERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLYETKILERDataTable = CType(MyBase.Clone,TBLYETKILERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLYETKILERDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnYeniCariKart = MyBase.Columns("YeniCariKart")
            Me.columnFiyatDegistir = MyBase.Columns("FiyatDegistir")
            Me.columnIskontolar = MyBase.Columns("Iskontolar")
            Me.columnRutDisi = MyBase.Columns("RutDisi")
            Me.columnRiskKontrol = MyBase.Columns("RiskKontrol")
            Me.columnFiyatGrup = MyBase.Columns("FiyatGrup")
            Me.columnYazarKasaNo = MyBase.Columns("YazarKasaNo")
            Me.columnStokKontrol = MyBase.Columns("StokKontrol")
            Me.columnStokKontrolGec = MyBase.Columns("StokKontrolGec")
            Me.columnKmTakibi = MyBase.Columns("KmTakibi")
            Me.columnCariSec = MyBase.Columns("CariSec")
            Me.columnKdvDegistir = MyBase.Columns("KdvDegistir")
            Me.columnTahsilatSil = MyBase.Columns("TahsilatSil")
            Me.columnVadeRisk = MyBase.Columns("VadeRisk")
            Me.columnRiskGecebilir = MyBase.Columns("RiskGecebilir")
            Me.columnAlisFiyatiGorsun = MyBase.Columns("AlisFiyatiGorsun")
            Me.columnMusteriKartiAktif = MyBase.Columns("MusteriKartiAktif")
            Me.columnStokSecimiYapabilir = MyBase.Columns("StokSecimiYapabilir")
            Me.columnGecmisTarih = MyBase.Columns("GecmisTarih")
            Me.columnServerTarih = MyBase.Columns("ServerTarih")
            Me.columnVirmanYapabilir = MyBase.Columns("VirmanYapabilir")
            Me.columnFaturaTimeOut = MyBase.Columns("FaturaTimeOut")
            Me.columnFaturaMevcutStok = MyBase.Columns("FaturaMevcutStok")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnYeniCariKart = New Global.System.Data.DataColumn("YeniCariKart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYeniCariKart)
            Me.columnFiyatDegistir = New Global.System.Data.DataColumn("FiyatDegistir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiyatDegistir)
            Me.columnIskontolar = New Global.System.Data.DataColumn("Iskontolar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskontolar)
            Me.columnRutDisi = New Global.System.Data.DataColumn("RutDisi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutDisi)
            Me.columnRiskKontrol = New Global.System.Data.DataColumn("RiskKontrol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskKontrol)
            Me.columnFiyatGrup = New Global.System.Data.DataColumn("FiyatGrup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiyatGrup)
            Me.columnYazarKasaNo = New Global.System.Data.DataColumn("YazarKasaNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYazarKasaNo)
            Me.columnStokKontrol = New Global.System.Data.DataColumn("StokKontrol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKontrol)
            Me.columnStokKontrolGec = New Global.System.Data.DataColumn("StokKontrolGec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKontrolGec)
            Me.columnKmTakibi = New Global.System.Data.DataColumn("KmTakibi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmTakibi)
            Me.columnCariSec = New Global.System.Data.DataColumn("CariSec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariSec)
            Me.columnKdvDegistir = New Global.System.Data.DataColumn("KdvDegistir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvDegistir)
            Me.columnTahsilatSil = New Global.System.Data.DataColumn("TahsilatSil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTahsilatSil)
            Me.columnVadeRisk = New Global.System.Data.DataColumn("VadeRisk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVadeRisk)
            Me.columnRiskGecebilir = New Global.System.Data.DataColumn("RiskGecebilir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiskGecebilir)
            Me.columnAlisFiyatiGorsun = New Global.System.Data.DataColumn("AlisFiyatiGorsun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisFiyatiGorsun)
            Me.columnMusteriKartiAktif = New Global.System.Data.DataColumn("MusteriKartiAktif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMusteriKartiAktif)
            Me.columnStokSecimiYapabilir = New Global.System.Data.DataColumn("StokSecimiYapabilir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokSecimiYapabilir)
            Me.columnGecmisTarih = New Global.System.Data.DataColumn("GecmisTarih", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGecmisTarih)
            Me.columnServerTarih = New Global.System.Data.DataColumn("ServerTarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServerTarih)
            Me.columnVirmanYapabilir = New Global.System.Data.DataColumn("VirmanYapabilir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVirmanYapabilir)
            Me.columnFaturaTimeOut = New Global.System.Data.DataColumn("FaturaTimeOut", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaTimeOut)
            Me.columnFaturaMevcutStok = New Global.System.Data.DataColumn("FaturaMevcutStok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaMevcutStok)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnYeniCariKart.MaxLength = 1
            Me.columnFiyatDegistir.MaxLength = 1
            Me.columnIskontolar.MaxLength = 1
            Me.columnRutDisi.MaxLength = 1
            Me.columnRiskKontrol.MaxLength = 1
            Me.columnFiyatGrup.MaxLength = 15
            Me.columnStokKontrol.MaxLength = 1
            Me.columnStokKontrolGec.MaxLength = 1
            Me.columnKmTakibi.MaxLength = 1
            Me.columnCariSec.MaxLength = 1
            Me.columnKdvDegistir.MaxLength = 1
            Me.columnTahsilatSil.MaxLength = 1
            Me.columnVadeRisk.MaxLength = 1
            Me.columnRiskGecebilir.MaxLength = 1
            Me.columnAlisFiyatiGorsun.MaxLength = 1
            Me.columnMusteriKartiAktif.MaxLength = 1
            Me.columnStokSecimiYapabilir.MaxLength = 1
            Me.columnGecmisTarih.MaxLength = 1
            Me.columnVirmanYapabilir.MaxLength = 1
            Me.columnFaturaMevcutStok.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLYETKILERRow() As TBLYETKILERRow
            Return CType(Me.NewRow,TBLYETKILERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLYETKILERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLYETKILERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLYETKILERRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLYETKILERRowChanged(Me, New TBLYETKILERRowChangeEvent(CType(e.Row,TBLYETKILERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLYETKILERRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLYETKILERRowChanging(Me, New TBLYETKILERRowChangeEvent(CType(e.Row,TBLYETKILERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLYETKILERRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLYETKILERRowDeleted(Me, New TBLYETKILERRowChangeEvent(CType(e.Row,TBLYETKILERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLYETKILERRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLYETKILERRowDeleting(Me, New TBLYETKILERRowChangeEvent(CType(e.Row,TBLYETKILERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLYETKILERRow(ByVal row As TBLYETKILERRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PocketDataSet = New PocketDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBLYETKILERDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class TBLCARICLUBKARTDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLCARICLUBKARTRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnCariKartNo As Global.System.Data.DataColumn
        
        Private columnEnlem As Global.System.Data.DataColumn
        
        Private columnBoylam As Global.System.Data.DataColumn
        
        Private columnEDerece As Global.System.Data.DataColumn
        
        Private columnEDakika As Global.System.Data.DataColumn
        
        Private columnESaniye As Global.System.Data.DataColumn
        
        Private columnESalise As Global.System.Data.DataColumn
        
        Private columnBDerece As Global.System.Data.DataColumn
        
        Private columnBDakika As Global.System.Data.DataColumn
        
        Private columnBSaniye As Global.System.Data.DataColumn
        
        Private columnBSalise As Global.System.Data.DataColumn
        
        Private columnAdresNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLCARICLUBKART"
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
        Public ReadOnly Property CariKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariKartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariKartNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnlemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnlem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BoylamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoylam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDereceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDerece
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDakikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDakika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESaniyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESaniye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESaliseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESalise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDereceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDerece
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDakikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDakika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BSaniyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSaniye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BSaliseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSalise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdresNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLCARICLUBKARTRow
            Get
                Return CType(Me.Rows(index),TBLCARICLUBKARTRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLCARICLUBKARTRow(ByVal row As TBLCARICLUBKARTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLCARICLUBKARTRow(ByVal CariKodu As String, ByVal CariKartNo As String, ByVal Enlem As String, ByVal Boylam As String, ByVal EDerece As String, ByVal EDakika As String, ByVal ESaniye As String, ByVal ESalise As String, ByVal BDerece As String, ByVal BDakika As String, ByVal BSaniye As String, ByVal BSalise As String, ByVal AdresNo As Integer) As TBLCARICLUBKARTRow
            Dim rowTBLCARICLUBKARTRow As TBLCARICLUBKARTRow = CType(Me.NewRow,TBLCARICLUBKARTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CariKodu, CariKartNo, Enlem, Boylam, EDerece, EDakika, ESaniye, ESalise, BDerece, BDakika, BSaniye, BSalise, AdresNo}
            rowTBLCARICLUBKARTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLCARICLUBKARTRow)
            Return rowTBLCARICLUBKARTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLCARICLUBKARTRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLCARICLUBKARTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLCARICLUBKARTDataTable = CType(MyBase.Clone,TBLCARICLUBKARTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLCARICLUBKARTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariKartNo = MyBase.Columns("CariKartNo")
            Me.columnEnlem = MyBase.Columns("Enlem")
            Me.columnBoylam = MyBase.Columns("Boylam")
            Me.columnEDerece = MyBase.Columns("EDerece")
            Me.columnEDakika = MyBase.Columns("EDakika")
            Me.columnESaniye = MyBase.Columns("ESaniye")
            Me.columnESalise = MyBase.Columns("ESalise")
            Me.columnBDerece = MyBase.Columns("BDerece")
            Me.columnBDakika = MyBase.Columns("BDakika")
            Me.columnBSaniye = MyBase.Columns("BSaniye")
            Me.columnBSalise = MyBase.Columns("BSalise")
            Me.columnAdresNo = MyBase.Columns("AdresNo")
        End Sub
        
    End Class
    
End Class
