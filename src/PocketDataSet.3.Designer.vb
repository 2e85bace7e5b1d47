Option Strict Off
Option Explicit On


Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet

    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class TBLCARIISLEMLERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLCARIISLEMLERRow)

        Private columnCariNo As Global.System.Data.DataColumn

        Private columnCariKodu As Global.System.Data.DataColumn

        Private columnCariAdi As Global.System.Data.DataColumn

        Private columnTarih As Global.System.Data.DataColumn

        Private columnIslemTipi As Global.System.Data.DataColumn

        Private columnAciklama As Global.System.Data.DataColumn

        Private columnBA As Global.System.Data.DataColumn

        Private columnBorc As Global.System.Data.DataColumn

        Private columnAlacak As Global.System.Data.DataColumn

        Private columnMakbuzNo As Global.System.Data.DataColumn

        Private columnFaturaNo As Global.System.Data.DataColumn

        Private columnKasaTipi As Global.System.Data.DataColumn

        Private columnKasaKodu As Global.System.Data.DataColumn

        Private columnKasaAdi As Global.System.Data.DataColumn

        Private columnIslemNo As Global.System.Data.DataColumn

        Private columnPocketIslemNo As Global.System.Data.DataColumn

        Private columnNoid As Global.System.Data.DataColumn

        Private columnBakiye As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TBLCARIISLEMLER"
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
        Public ReadOnly Property CariNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariNo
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
        Public ReadOnly Property TarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarih
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IslemTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTipi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AciklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama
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
        Public ReadOnly Property MakbuzNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakbuzNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FaturaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KasaTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasaTipi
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
        Public ReadOnly Property NoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BakiyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBakiye
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLCARIISLEMLERRow
            Get
                Return CType(Me.Rows(index), TBLCARIISLEMLERRow)
            End Get
        End Property

        Public Event TBLCARIISLEMLERRowChanging As TBLCARIISLEMLERRowChangeEventHandler

        Public Event TBLCARIISLEMLERRowChanged As TBLCARIISLEMLERRowChangeEventHandler

        Public Event TBLCARIISLEMLERRowDeleting As TBLCARIISLEMLERRowChangeEventHandler

        Public Event TBLCARIISLEMLERRowDeleted As TBLCARIISLEMLERRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddTBLCARIISLEMLERRow(ByVal row As TBLCARIISLEMLERRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTBLCARIISLEMLERRow(ByVal CariNo As Integer, ByVal CariKodu As String, ByVal CariAdi As String, ByVal Tarih As Date, ByVal IslemTipi As String, ByVal Aciklama As String, ByVal BA As String, ByVal Borc As Double, ByVal Alacak As Double, ByVal MakbuzNo As Integer, ByVal FaturaNo As Integer, ByVal KasaTipi As String, ByVal KasaKodu As String, ByVal KasaAdi As String, ByVal IslemNo As Integer, ByVal PocketIslemNo As Integer, ByVal Bakiye As Double) As TBLCARIISLEMLERRow
            Dim rowTBLCARIISLEMLERRow As TBLCARIISLEMLERRow = CType(Me.NewRow, TBLCARIISLEMLERRow)
            Dim columnValuesArray() As Object = New Object() {CariNo, CariKodu, CariAdi, Tarih, IslemTipi, Aciklama, BA, Borc, Alacak, MakbuzNo, FaturaNo, KasaTipi, KasaKodu, KasaAdi, IslemNo, PocketIslemNo, Nothing, Bakiye}
            rowTBLCARIISLEMLERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLCARIISLEMLERRow)
            Return rowTBLCARIISLEMLERRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLCARIISLEMLERRow
            Return CType(Me.Rows.Find(New Object() {Noid}), TBLCARIISLEMLERRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLCARIISLEMLERDataTable = CType(MyBase.Clone, TBLCARIISLEMLERDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLCARIISLEMLERDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnCariNo = MyBase.Columns("CariNo")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnIslemTipi = MyBase.Columns("IslemTipi")
            Me.columnAciklama = MyBase.Columns("Aciklama")
            Me.columnBA = MyBase.Columns("BA")
            Me.columnBorc = MyBase.Columns("Borc")
            Me.columnAlacak = MyBase.Columns("Alacak")
            Me.columnMakbuzNo = MyBase.Columns("MakbuzNo")
            Me.columnFaturaNo = MyBase.Columns("FaturaNo")
            Me.columnKasaTipi = MyBase.Columns("KasaTipi")
            Me.columnKasaKodu = MyBase.Columns("KasaKodu")
            Me.columnKasaAdi = MyBase.Columns("KasaAdi")
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnPocketIslemNo = MyBase.Columns("PocketIslemNo")
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnBakiye = MyBase.Columns("Bakiye")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnCariNo = New Global.System.Data.DataColumn("CariNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariNo)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnIslemTipi = New Global.System.Data.DataColumn("IslemTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTipi)
            Me.columnAciklama = New Global.System.Data.DataColumn("Aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama)
            Me.columnBA = New Global.System.Data.DataColumn("BA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBA)
            Me.columnBorc = New Global.System.Data.DataColumn("Borc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorc)
            Me.columnAlacak = New Global.System.Data.DataColumn("Alacak", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlacak)
            Me.columnMakbuzNo = New Global.System.Data.DataColumn("MakbuzNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMakbuzNo)
            Me.columnFaturaNo = New Global.System.Data.DataColumn("FaturaNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaturaNo)
            Me.columnKasaTipi = New Global.System.Data.DataColumn("KasaTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasaTipi)
            Me.columnKasaKodu = New Global.System.Data.DataColumn("KasaKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasaKodu)
            Me.columnKasaAdi = New Global.System.Data.DataColumn("KasaAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasaAdi)
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnPocketIslemNo = New Global.System.Data.DataColumn("PocketIslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketIslemNo)
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnBakiye = New Global.System.Data.DataColumn("Bakiye", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBakiye)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, True))
            Me.columnCariKodu.MaxLength = 20
            Me.columnCariAdi.MaxLength = 50
            Me.columnIslemTipi.MaxLength = 15
            Me.columnAciklama.MaxLength = 60
            Me.columnBA.MaxLength = 1
            Me.columnBorc.DefaultValue = CType(0, Double)
            Me.columnAlacak.DefaultValue = CType(0, Double)
            Me.columnKasaTipi.MaxLength = 1
            Me.columnKasaKodu.MaxLength = 6
            Me.columnKasaAdi.MaxLength = 10
            Me.columnNoid.AutoIncrement = True
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = False
            Me.columnNoid.ReadOnly = True
            Me.columnNoid.Unique = True
            Me.columnBakiye.DefaultValue = CType(0, Double)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTBLCARIISLEMLERRow() As TBLCARIISLEMLERRow
            Return CType(Me.NewRow, TBLCARIISLEMLERRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLCARIISLEMLERRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLCARIISLEMLERRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLCARIISLEMLERRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLCARIISLEMLERRowChanged(Me, New TBLCARIISLEMLERRowChangeEvent(CType(e.Row, TBLCARIISLEMLERRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLCARIISLEMLERRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLCARIISLEMLERRowChanging(Me, New TBLCARIISLEMLERRowChangeEvent(CType(e.Row, TBLCARIISLEMLERRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLCARIISLEMLERRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLCARIISLEMLERRowDeleted(Me, New TBLCARIISLEMLERRowChangeEvent(CType(e.Row, TBLCARIISLEMLERRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLCARIISLEMLERRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLCARIISLEMLERRowDeleting(Me, New TBLCARIISLEMLERRowChangeEvent(CType(e.Row, TBLCARIISLEMLERRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTBLCARIISLEMLERRow(ByVal row As TBLCARIISLEMLERRow)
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
            attribute2.FixedValue = "TBLCARIISLEMLERDataTable"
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
    Partial Public Class TBLCARIKARTLARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLCARIKARTLARRow)

        Private columnNoid As Global.System.Data.DataColumn

        Private columnCariNo As Global.System.Data.DataColumn

        Private columnCariKodu As Global.System.Data.DataColumn

        Private columnCariAdi As Global.System.Data.DataColumn

        Private columnYetkili As Global.System.Data.DataColumn

        Private columnAdres1 As Global.System.Data.DataColumn

        Private columnAdres2 As Global.System.Data.DataColumn

        Private columnTel1 As Global.System.Data.DataColumn

        Private columnTel2 As Global.System.Data.DataColumn

        Private columnCep As Global.System.Data.DataColumn

        Private columnIl As Global.System.Data.DataColumn

        Private columnIlce As Global.System.Data.DataColumn

        Private columnRiskLimiti As Global.System.Data.DataColumn

        Private columnFiyatGrup As Global.System.Data.DataColumn

        Private columnCariTipi As Global.System.Data.DataColumn

        Private columnVergiDairesi As Global.System.Data.DataColumn

        Private columnVergiNo As Global.System.Data.DataColumn

        Private columnAciklama1 As Global.System.Data.DataColumn

        Private columnAciklama2 As Global.System.Data.DataColumn

        Private columnAciklama3 As Global.System.Data.DataColumn

        Private columnIskonto1 As Global.System.Data.DataColumn

        Private columnIskonto2 As Global.System.Data.DataColumn

        Private columnIskonto3 As Global.System.Data.DataColumn

        Private columnVadeGun As Global.System.Data.DataColumn

        Private columnGunAy As Global.System.Data.DataColumn

        Private columnFaturaKes As Global.System.Data.DataColumn

        Private columnKilitli As Global.System.Data.DataColumn

        Private columnRutIci As Global.System.Data.DataColumn

        Private columnRutSira As Global.System.Data.DataColumn

        Private columnBorc As Global.System.Data.DataColumn

        Private columnAlacak As Global.System.Data.DataColumn

        Private columnBakiye As Global.System.Data.DataColumn

        Private columnTaksitBakiye As Global.System.Data.DataColumn

        Private columnPckCari As Global.System.Data.DataColumn

        Private columnAdresNo As Global.System.Data.DataColumn

        Private columnOZELKOD4 As Global.System.Data.DataColumn

        Private columnOZELKOD3 As Global.System.Data.DataColumn

        Private columnOZELKOD2 As Global.System.Data.DataColumn

        Private columnOZELKOD1 As Global.System.Data.DataColumn

        Private columnSektorGrubu As Global.System.Data.DataColumn

        Private columnDemirbasVar As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TBLCARIKARTLAR"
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
        Public ReadOnly Property CariNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariNo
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
        Public ReadOnly Property YetkiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYetkili
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Adres1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdres1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Adres2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdres2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Tel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Tel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCep
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIl
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IlceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIlce
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RiskLimitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiskLimiti
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FiyatGrupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiyatGrup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CariTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariTipi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VergiDairesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVergiDairesi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VergiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVergiNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Aciklama1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Aciklama2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Aciklama3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Iskonto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Iskonto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Iskonto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto3
            End Get
        End Property

    End Class

End Class
