Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLKASAHAREKETLERIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLKASAHAREKETLERIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLKASAHAREKETLERI"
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
        Public ReadOnly Property KasaKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasaKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KasaAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasaAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariAdi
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
        Public ReadOnly Property BAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IslemTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTipi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AciklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TahsilatTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTahsilatTipi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortfoyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortfoyNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaturaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaNo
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
        Public ReadOnly Property CariNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLKASAHAREKETLERIRow
            Get
                Return CType(Me.Rows(index),TBLKASAHAREKETLERIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLKASAHAREKETLERIRow(ByVal row As TBLKASAHAREKETLERIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLKASAHAREKETLERIRow( _
                    ByVal KasaKodu As String,  _
                    ByVal KasaAdi As String,  _
                    ByVal Tarih As Date,  _
                    ByVal CariKodu As String,  _
                    ByVal CariAdi As String,  _
                    ByVal Borc As Double,  _
                    ByVal Alacak As Double,  _
                    ByVal BA As String,  _
                    ByVal IslemTipi As String,  _
                    ByVal Aciklama As String,  _
                    ByVal TahsilatTipi As String,  _
                    ByVal PortfoyNo As Integer,  _
                    ByVal FaturaNo As Integer,  _
                    ByVal IslemNo As Integer,  _
                    ByVal PocketIslemNo As Integer,  _
                    ByVal CariNo As Integer) As TBLKASAHAREKETLERIRow
            Dim rowTBLKASAHAREKETLERIRow As TBLKASAHAREKETLERIRow = CType(Me.NewRow,TBLKASAHAREKETLERIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KasaKodu, KasaAdi, Tarih, CariKodu, CariAdi, Borc, Alacak, BA, IslemTipi, Aciklama, TahsilatTipi, PortfoyNo, FaturaNo, IslemNo, PocketIslemNo, CariNo}
            rowTBLKASAHAREKETLERIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLKASAHAREKETLERIRow)
            Return rowTBLKASAHAREKETLERIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLKASAHAREKETLERIRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLKASAHAREKETLERIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLKASAHAREKETLERIDataTable = CType(MyBase.Clone,TBLKASAHAREKETLERIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLKASAHAREKETLERIDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnKasaKodu = MyBase.Columns("KasaKodu")
            Me.columnKasaAdi = MyBase.Columns("KasaAdi")
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnBorc = MyBase.Columns("Borc")
            Me.columnAlacak = MyBase.Columns("Alacak")
            Me.columnBA = MyBase.Columns("BA")
            Me.columnIslemTipi = MyBase.Columns("IslemTipi")
            Me.columnAciklama = MyBase.Columns("Aciklama")
            Me.columnTahsilatTipi = MyBase.Columns("TahsilatTipi")
            Me.columnPortfoyNo = MyBase.Columns("PortfoyNo")
            Me.columnFaturaNo = MyBase.Columns("FaturaNo")
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnPocketIslemNo = MyBase.Columns("PocketIslemNo")
            Me.columnCariNo = MyBase.Columns("CariNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnKasaKodu = New Global.System.Data.DataColumn("KasaKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasaKodu)
            Me.columnKasaAdi = New Global.System.Data.DataColumn("KasaAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasaAdi)
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnBorc = New Global.System.Data.DataColumn("Borc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorc)
            Me.columnAlacak = New Global.System.Data.DataColumn("Alacak", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlacak)
            Me.columnBA = New Global.System.Data.DataColumn("BA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBA)
            Me.columnIslemTipi = New Global.System.Data.DataColumn("IslemTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTipi)
            Me.columnAciklama = New Global.System.Data.DataColumn("Aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama)
            Me.columnTahsilatTipi = New Global.System.Data.DataColumn("TahsilatTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTahsilatTipi)
            Me.columnPortfoyNo = New Global.System.Data.DataColumn("PortfoyNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortfoyNo)
            Me.columnFaturaNo = New Global.System.Data.DataColumn("FaturaNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaNo)
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnPocketIslemNo = New Global.System.Data.DataColumn("PocketIslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketIslemNo)
            Me.columnCariNo = New Global.System.Data.DataColumn("CariNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnKasaKodu.MaxLength = 6
            Me.columnKasaAdi.MaxLength = 10
            Me.columnCariKodu.MaxLength = 20
            Me.columnCariAdi.MaxLength = 50
            Me.columnBA.MaxLength = 1
            Me.columnIslemTipi.MaxLength = 15
            Me.columnAciklama.MaxLength = 60
            Me.columnTahsilatTipi.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLKASAHAREKETLERIRow() As TBLKASAHAREKETLERIRow
            Return CType(Me.NewRow,TBLKASAHAREKETLERIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLKASAHAREKETLERIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLKASAHAREKETLERIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLKASAHAREKETLERIRowChanged(Me, New TBLKASAHAREKETLERIRowChangeEvent(CType(e.Row,TBLKASAHAREKETLERIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLKASAHAREKETLERIRowChanging(Me, New TBLKASAHAREKETLERIRowChangeEvent(CType(e.Row,TBLKASAHAREKETLERIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLKASAHAREKETLERIRowDeleted(Me, New TBLKASAHAREKETLERIRowChangeEvent(CType(e.Row,TBLKASAHAREKETLERIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLKASAHAREKETLERIRowDeleting(Me, New TBLKASAHAREKETLERIRowChangeEvent(CType(e.Row,TBLKASAHAREKETLERIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLKASAHAREKETLERIRow(ByVal row As TBLKASAHAREKETLERIRow)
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
            attribute2.FixedValue = "TBLKASAHAREKETLERIDataTable"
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
    Partial Public Class TBLYETKILERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYETKILERRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnYeniCariKart As Global.System.Data.DataColumn
        
        Private columnFiyatDegistir As Global.System.Data.DataColumn
        
        Private columnIskontolar As Global.System.Data.DataColumn
        
        Private columnRutDisi As Global.System.Data.DataColumn
        
        Private columnRiskKontrol As Global.System.Data.DataColumn
        
        Private columnFiyatGrup As Global.System.Data.DataColumn
        
        Private columnYazarKasaNo As Global.System.Data.DataColumn
        
        Private columnStokKontrol As Global.System.Data.DataColumn
        
        Private columnStokKontrolGec As Global.System.Data.DataColumn
        
        Private columnKmTakibi As Global.System.Data.DataColumn
        
        Private columnCariSec As Global.System.Data.DataColumn
        
        Private columnKdvDegistir As Global.System.Data.DataColumn
        
        Private columnTahsilatSil As Global.System.Data.DataColumn
        
        Private columnVadeRisk As Global.System.Data.DataColumn
        
        Private columnRiskGecebilir As Global.System.Data.DataColumn
        
        Private columnAlisFiyatiGorsun As Global.System.Data.DataColumn
        
        Private columnMusteriKartiAktif As Global.System.Data.DataColumn
        
        Private columnStokSecimiYapabilir As Global.System.Data.DataColumn
        
        Private columnGecmisTarih As Global.System.Data.DataColumn
        
        Private columnServerTarih As Global.System.Data.DataColumn
        
        Private columnVirmanYapabilir As Global.System.Data.DataColumn
        
        Private columnFaturaTimeOut As Global.System.Data.DataColumn
        
        Private columnFaturaMevcutStok As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLYETKILER"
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
        Public ReadOnly Property YeniCariKartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYeniCariKart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FiyatDegistirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiyatDegistir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IskontolarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskontolar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutDisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutDisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RiskKontrolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskKontrol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FiyatGrupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiyatGrup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YazarKasaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYazarKasaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokKontrolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokKontrol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokKontrolGecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokKontrolGec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KmTakibiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKmTakibi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariSecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariSec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KdvDegistirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvDegistir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TahsilatSilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTahsilatSil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VadeRiskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVadeRisk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RiskGecebilirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskGecebilir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisFiyatiGorsunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisFiyatiGorsun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MusteriKartiAktifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMusteriKartiAktif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokSecimiYapabilirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokSecimiYapabilir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GecmisTarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGecmisTarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServerTarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServerTarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VirmanYapabilirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVirmanYapabilir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaturaTimeOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaTimeOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaturaMevcutStokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaMevcutStok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLYETKILERRow
            Get
                Return CType(Me.Rows(index),TBLYETKILERRow)
            End Get
        End Property
        
        Public Event TBLYETKILERRowChanging As TBLYETKILERRowChangeEventHandler
        
        Public Event TBLYETKILERRowChanged As TBLYETKILERRowChangeEventHandler
        
    End Class
    
End Class
