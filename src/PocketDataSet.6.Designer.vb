Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLDEPOHARDETBAGDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLDEPOHARDETBAGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTBLDEPOHARDETBAGRow(ByVal Tarih As Date, ByVal CikisDepo As String, ByVal GirisDepo As String, ByVal IslemTipi As String, ByVal FisNo As Integer, ByVal IslemNo As Integer, ByVal PocketIslemNo As Integer) As TBLDEPOHARDETBAGRow
            Dim rowTBLDEPOHARDETBAGRow As TBLDEPOHARDETBAGRow = CType(Me.NewRow, TBLDEPOHARDETBAGRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Tarih, CikisDepo, GirisDepo, IslemTipi, FisNo, IslemNo, PocketIslemNo}
            rowTBLDEPOHARDETBAGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLDEPOHARDETBAGRow)
            Return rowTBLDEPOHARDETBAGRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLDEPOHARDETBAGRow
            Return CType(Me.Rows.Find(New Object() {Noid}), TBLDEPOHARDETBAGRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLDEPOHARDETBAGDataTable = CType(MyBase.Clone, TBLDEPOHARDETBAGDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLDEPOHARDETBAGDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnCikisDepo = MyBase.Columns("CikisDepo")
            Me.columnGirisDepo = MyBase.Columns("GirisDepo")
            Me.columnIslemTipi = MyBase.Columns("IslemTipi")
            Me.columnFisNo = MyBase.Columns("FisNo")
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnPocketIslemNo = MyBase.Columns("PocketIslemNo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnCikisDepo = New Global.System.Data.DataColumn("CikisDepo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCikisDepo)
            Me.columnGirisDepo = New Global.System.Data.DataColumn("GirisDepo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGirisDepo)
            Me.columnIslemTipi = New Global.System.Data.DataColumn("IslemTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTipi)
            Me.columnFisNo = New Global.System.Data.DataColumn("FisNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFisNo)
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnPocketIslemNo = New Global.System.Data.DataColumn("PocketIslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketIslemNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, True))
            Me.columnNoid.AutoIncrement = True
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = False
            Me.columnNoid.ReadOnly = True
            Me.columnNoid.Unique = True
            Me.columnCikisDepo.MaxLength = 30
            Me.columnGirisDepo.MaxLength = 30
            Me.columnIslemTipi.MaxLength = 15
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTBLDEPOHARDETBAGRow() As TBLDEPOHARDETBAGRow
            Return CType(Me.NewRow, TBLDEPOHARDETBAGRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLDEPOHARDETBAGRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLDEPOHARDETBAGRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLDEPOHARDETBAGRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLDEPOHARDETBAGRowChanged(Me, New TBLDEPOHARDETBAGRowChangeEvent(CType(e.Row, TBLDEPOHARDETBAGRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLDEPOHARDETBAGRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLDEPOHARDETBAGRowChanging(Me, New TBLDEPOHARDETBAGRowChangeEvent(CType(e.Row, TBLDEPOHARDETBAGRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLDEPOHARDETBAGRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLDEPOHARDETBAGRowDeleted(Me, New TBLDEPOHARDETBAGRowChangeEvent(CType(e.Row, TBLDEPOHARDETBAGRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLDEPOHARDETBAGRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLDEPOHARDETBAGRowDeleting(Me, New TBLDEPOHARDETBAGRowChangeEvent(CType(e.Row, TBLDEPOHARDETBAGRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTBLDEPOHARDETBAGRow(ByVal row As TBLDEPOHARDETBAGRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "TBLDEPOHARDETBAGDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class TBLGELIRGIDERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLGELIRGIDERRow)

        Private columnNoid As Global.System.Data.DataColumn

        Private columnGGKodu As Global.System.Data.DataColumn

        Private columnGGAdi As Global.System.Data.DataColumn

        Private columnTarih As Global.System.Data.DataColumn

        Private columnIslemTuru As Global.System.Data.DataColumn

        Private columnBA As Global.System.Data.DataColumn

        Private columnBorc As Global.System.Data.DataColumn

        Private columnAlacak As Global.System.Data.DataColumn

        Private columnKarsiHesap As Global.System.Data.DataColumn

        Private columnCariKodu As Global.System.Data.DataColumn

        Private columnCariAdi As Global.System.Data.DataColumn

        Private columnKasaKodu As Global.System.Data.DataColumn

        Private columnKasaAdi As Global.System.Data.DataColumn

        Private columnIslemNo As Global.System.Data.DataColumn

        Private columnPocketIslemNo As Global.System.Data.DataColumn

        Private columnAciklama As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TBLGELIRGIDER"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GGKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGGKodu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GGAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGGAdi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarih
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IslemTuruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTuru
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BorcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AlacakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlacak
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KarsiHesapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarsiHesap
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CariKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariKodu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CariAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariAdi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KasaKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasaKodu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KasaAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasaAdi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IslemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PocketIslemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocketIslemNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AciklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLGELIRGIDERRow
            Get
                Return CType(Me.Rows(index), TBLGELIRGIDERRow)
            End Get
        End Property

        Public Event TBLGELIRGIDERRowChanging As TBLGELIRGIDERRowChangeEventHandler

        Public Event TBLGELIRGIDERRowChanged As TBLGELIRGIDERRowChangeEventHandler

        Public Event TBLGELIRGIDERRowDeleting As TBLGELIRGIDERRowChangeEventHandler

        Public Event TBLGELIRGIDERRowDeleted As TBLGELIRGIDERRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddTBLGELIRGIDERRow(ByVal row As TBLGELIRGIDERRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTBLGELIRGIDERRow(ByVal GGKodu As String, ByVal GGAdi As String, ByVal Tarih As Date, ByVal IslemTuru As String, ByVal BA As String, ByVal Borc As Double, ByVal Alacak As Double, ByVal KarsiHesap As String, ByVal CariKodu As String, ByVal CariAdi As String, ByVal KasaKodu As String, ByVal KasaAdi As String, ByVal IslemNo As Integer, ByVal PocketIslemNo As Integer, ByVal Aciklama As String) As TBLGELIRGIDERRow
            Dim rowTBLGELIRGIDERRow As TBLGELIRGIDERRow = CType(Me.NewRow, TBLGELIRGIDERRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, GGKodu, GGAdi, Tarih, IslemTuru, BA, Borc, Alacak, KarsiHesap, CariKodu, CariAdi, KasaKodu, KasaAdi, IslemNo, PocketIslemNo, Aciklama}
            rowTBLGELIRGIDERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLGELIRGIDERRow)
            Return rowTBLGELIRGIDERRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLGELIRGIDERRow
            Return CType(Me.Rows.Find(New Object() {Noid}), TBLGELIRGIDERRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLGELIRGIDERDataTable = CType(MyBase.Clone, TBLGELIRGIDERDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLGELIRGIDERDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnGGKodu = MyBase.Columns("GGKodu")
            Me.columnGGAdi = MyBase.Columns("GGAdi")
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnIslemTuru = MyBase.Columns("IslemTuru")
            Me.columnBA = MyBase.Columns("BA")
            Me.columnBorc = MyBase.Columns("Borc")
            Me.columnAlacak = MyBase.Columns("Alacak")
            Me.columnKarsiHesap = MyBase.Columns("KarsiHesap")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnKasaKodu = MyBase.Columns("KasaKodu")
            Me.columnKasaAdi = MyBase.Columns("KasaAdi")
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnPocketIslemNo = MyBase.Columns("PocketIslemNo")
            Me.columnAciklama = MyBase.Columns("Aciklama")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnGGKodu = New Global.System.Data.DataColumn("GGKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGGKodu)
            Me.columnGGAdi = New Global.System.Data.DataColumn("GGAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGGAdi)
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnIslemTuru = New Global.System.Data.DataColumn("IslemTuru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTuru)
            Me.columnBA = New Global.System.Data.DataColumn("BA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBA)
            Me.columnBorc = New Global.System.Data.DataColumn("Borc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorc)
            Me.columnAlacak = New Global.System.Data.DataColumn("Alacak", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlacak)
            Me.columnKarsiHesap = New Global.System.Data.DataColumn("KarsiHesap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarsiHesap)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnKasaKodu = New Global.System.Data.DataColumn("KasaKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasaKodu)
            Me.columnKasaAdi = New Global.System.Data.DataColumn("KasaAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasaAdi)
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnPocketIslemNo = New Global.System.Data.DataColumn("PocketIslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketIslemNo)
            Me.columnAciklama = New Global.System.Data.DataColumn("Aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, True))
            Me.columnNoid.AutoIncrement = True
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = False
            Me.columnNoid.ReadOnly = True
            Me.columnNoid.Unique = True
            Me.columnGGKodu.MaxLength = 10
            Me.columnGGAdi.MaxLength = 30
            Me.columnIslemTuru.MaxLength = 12
            Me.columnBA.MaxLength = 1
            Me.columnBorc.DefaultValue = CType(0, Double)
            Me.columnAlacak.DefaultValue = CType(0, Double)
            Me.columnKarsiHesap.MaxLength = 5
            Me.columnCariKodu.MaxLength = 20
            Me.columnCariAdi.MaxLength = 50
            Me.columnKasaKodu.MaxLength = 6
            Me.columnKasaAdi.MaxLength = 10
            Me.columnAciklama.MaxLength = 60
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTBLGELIRGIDERRow() As TBLGELIRGIDERRow
            Return CType(Me.NewRow, TBLGELIRGIDERRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLGELIRGIDERRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLGELIRGIDERRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLGELIRGIDERRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLGELIRGIDERRowChanged(Me, New TBLGELIRGIDERRowChangeEvent(CType(e.Row, TBLGELIRGIDERRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLGELIRGIDERRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLGELIRGIDERRowChanging(Me, New TBLGELIRGIDERRowChangeEvent(CType(e.Row, TBLGELIRGIDERRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLGELIRGIDERRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLGELIRGIDERRowDeleted(Me, New TBLGELIRGIDERRowChangeEvent(CType(e.Row, TBLGELIRGIDERRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLGELIRGIDERRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLGELIRGIDERRowDeleting(Me, New TBLGELIRGIDERRowChangeEvent(CType(e.Row, TBLGELIRGIDERRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTBLGELIRGIDERRow(ByVal row As TBLGELIRGIDERRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
