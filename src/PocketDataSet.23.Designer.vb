Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLFIYATGRUPDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLFIYATGRUPRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLFIYATGRUPRow(ByVal FiyatGrupAdi As String, ByVal AlisFiyat As String, ByVal SatisFiyat As String) As TBLFIYATGRUPRow
            Dim rowTBLFIYATGRUPRow As TBLFIYATGRUPRow = CType(Me.NewRow,TBLFIYATGRUPRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FiyatGrupAdi, AlisFiyat, SatisFiyat}
            rowTBLFIYATGRUPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLFIYATGRUPRow)
            Return rowTBLFIYATGRUPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLFIYATGRUPRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLFIYATGRUPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLFIYATGRUPDataTable = CType(MyBase.Clone,TBLFIYATGRUPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLFIYATGRUPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnFiyatGrupAdi = MyBase.Columns("FiyatGrupAdi")
            Me.columnAlisFiyat = MyBase.Columns("AlisFiyat")
            Me.columnSatisFiyat = MyBase.Columns("SatisFiyat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnFiyatGrupAdi = New Global.System.Data.DataColumn("FiyatGrupAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiyatGrupAdi)
            Me.columnAlisFiyat = New Global.System.Data.DataColumn("AlisFiyat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlisFiyat)
            Me.columnSatisFiyat = New Global.System.Data.DataColumn("SatisFiyat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatisFiyat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnFiyatGrupAdi.MaxLength = 15
            Me.columnAlisFiyat.MaxLength = 15
            Me.columnSatisFiyat.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLFIYATGRUPRow() As TBLFIYATGRUPRow
            Return CType(Me.NewRow,TBLFIYATGRUPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLFIYATGRUPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLFIYATGRUPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLFIYATGRUPRowChanged(Me, New TBLFIYATGRUPRowChangeEvent(CType(e.Row,TBLFIYATGRUPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLFIYATGRUPRowChanging(Me, New TBLFIYATGRUPRowChangeEvent(CType(e.Row,TBLFIYATGRUPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLFIYATGRUPRowDeleted(Me, New TBLFIYATGRUPRowChangeEvent(CType(e.Row,TBLFIYATGRUPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLFIYATGRUPRowDeleting(Me, New TBLFIYATGRUPRowChangeEvent(CType(e.Row,TBLFIYATGRUPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLFIYATGRUPRow(ByVal row As TBLFIYATGRUPRow)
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
            attribute2.FixedValue = "TBLFIYATGRUPDataTable"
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
    Partial Public Class TBLKAMPANYADataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLKAMPANYARow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnCariAdi As Global.System.Data.DataColumn
        
        Private columnStokKodu As Global.System.Data.DataColumn
        
        Private columnStokAdi As Global.System.Data.DataColumn
        
        Private columnKampanyaKodu As Global.System.Data.DataColumn
        
        Private columnKampanyaAdi As Global.System.Data.DataColumn
        
        Private columnFiyatTipi As Global.System.Data.DataColumn
        
        Private columnKdvHaricFiyat As Global.System.Data.DataColumn
        
        Private columnKdvDahilFiyat As Global.System.Data.DataColumn
        
        Private columnBaslangicTarihi As Global.System.Data.DataColumn
        
        Private columnBitisTarihi As Global.System.Data.DataColumn
        
        Private columnAciklama1 As Global.System.Data.DataColumn
        
        Private columnAciklama2 As Global.System.Data.DataColumn
        
        Private columnSiraNo As Global.System.Data.DataColumn
        
        Private columnIskonto1 As Global.System.Data.DataColumn
        
        Private columnIskonto2 As Global.System.Data.DataColumn
        
        Private columnIskonto3 As Global.System.Data.DataColumn
        
        Private columnIskonto4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLKAMPANYA"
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
        Public ReadOnly Property CariAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariAdi
            End Get
        End Property
        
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
        Public ReadOnly Property KampanyaKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampanyaKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KampanyaAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampanyaAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FiyatTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiyatTipi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KdvHaricFiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvHaricFiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KdvDahilFiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvDahilFiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BaslangicTarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaslangicTarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BitisTarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBitisTarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aciklama1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aciklama2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiraNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiraNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iskonto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iskonto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iskonto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iskonto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLKAMPANYARow
            Get
                Return CType(Me.Rows(index),TBLKAMPANYARow)
            End Get
        End Property
        
        Public Event TBLKAMPANYARowChanging As TBLKAMPANYARowChangeEventHandler
        
        Public Event TBLKAMPANYARowChanged As TBLKAMPANYARowChangeEventHandler
        
        Public Event TBLKAMPANYARowDeleting As TBLKAMPANYARowChangeEventHandler
        
        Public Event TBLKAMPANYARowDeleted As TBLKAMPANYARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLKAMPANYARow(ByVal row As TBLKAMPANYARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLKAMPANYARow(ByVal CariKodu As String, ByVal CariAdi As String, ByVal StokKodu As String, ByVal StokAdi As String, ByVal KampanyaKodu As String, ByVal KampanyaAdi As String, ByVal FiyatTipi As String, ByVal KdvHaricFiyat As Double, ByVal KdvDahilFiyat As Double, ByVal BaslangicTarihi As Date, ByVal BitisTarihi As Date, ByVal Aciklama1 As String, ByVal Aciklama2 As String, ByVal SiraNo As Integer, ByVal Iskonto1 As Double, ByVal Iskonto2 As Double, ByVal Iskonto3 As Double, ByVal Iskonto4 As Double) As TBLKAMPANYARow
            Dim rowTBLKAMPANYARow As TBLKAMPANYARow = CType(Me.NewRow,TBLKAMPANYARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CariKodu, CariAdi, StokKodu, StokAdi, KampanyaKodu, KampanyaAdi, FiyatTipi, KdvHaricFiyat, KdvDahilFiyat, BaslangicTarihi, BitisTarihi, Aciklama1, Aciklama2, SiraNo, Iskonto1, Iskonto2, Iskonto3, Iskonto4}
            rowTBLKAMPANYARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLKAMPANYARow)
            Return rowTBLKAMPANYARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLKAMPANYARow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLKAMPANYARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLKAMPANYADataTable = CType(MyBase.Clone,TBLKAMPANYADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLKAMPANYADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnStokKodu = MyBase.Columns("StokKodu")
            Me.columnStokAdi = MyBase.Columns("StokAdi")
            Me.columnKampanyaKodu = MyBase.Columns("KampanyaKodu")
            Me.columnKampanyaAdi = MyBase.Columns("KampanyaAdi")
            Me.columnFiyatTipi = MyBase.Columns("FiyatTipi")
            Me.columnKdvHaricFiyat = MyBase.Columns("KdvHaricFiyat")
            Me.columnKdvDahilFiyat = MyBase.Columns("KdvDahilFiyat")
            Me.columnBaslangicTarihi = MyBase.Columns("BaslangicTarihi")
            Me.columnBitisTarihi = MyBase.Columns("BitisTarihi")
            Me.columnAciklama1 = MyBase.Columns("Aciklama1")
            Me.columnAciklama2 = MyBase.Columns("Aciklama2")
            Me.columnSiraNo = MyBase.Columns("SiraNo")
            Me.columnIskonto1 = MyBase.Columns("Iskonto1")
            Me.columnIskonto2 = MyBase.Columns("Iskonto2")
            Me.columnIskonto3 = MyBase.Columns("Iskonto3")
            Me.columnIskonto4 = MyBase.Columns("Iskonto4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnStokKodu = New Global.System.Data.DataColumn("StokKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKodu)
            Me.columnStokAdi = New Global.System.Data.DataColumn("StokAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAdi)
            Me.columnKampanyaKodu = New Global.System.Data.DataColumn("KampanyaKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampanyaKodu)
            Me.columnKampanyaAdi = New Global.System.Data.DataColumn("KampanyaAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampanyaAdi)
            Me.columnFiyatTipi = New Global.System.Data.DataColumn("FiyatTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiyatTipi)
            Me.columnKdvHaricFiyat = New Global.System.Data.DataColumn("KdvHaricFiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvHaricFiyat)
            Me.columnKdvDahilFiyat = New Global.System.Data.DataColumn("KdvDahilFiyat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvDahilFiyat)
            Me.columnBaslangicTarihi = New Global.System.Data.DataColumn("BaslangicTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaslangicTarihi)
            Me.columnBitisTarihi = New Global.System.Data.DataColumn("BitisTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBitisTarihi)
            Me.columnAciklama1 = New Global.System.Data.DataColumn("Aciklama1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama1)
            Me.columnAciklama2 = New Global.System.Data.DataColumn("Aciklama2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama2)
            Me.columnSiraNo = New Global.System.Data.DataColumn("SiraNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiraNo)
            Me.columnIskonto1 = New Global.System.Data.DataColumn("Iskonto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto1)
            Me.columnIskonto2 = New Global.System.Data.DataColumn("Iskonto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto2)
            Me.columnIskonto3 = New Global.System.Data.DataColumn("Iskonto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto3)
            Me.columnIskonto4 = New Global.System.Data.DataColumn("Iskonto4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnCariKodu.MaxLength = 40
            Me.columnCariAdi.MaxLength = 100
            Me.columnStokKodu.MaxLength = 60
            Me.columnStokAdi.MaxLength = 80
            Me.columnKampanyaKodu.MaxLength = 60
            Me.columnKampanyaAdi.MaxLength = 100
            Me.columnFiyatTipi.MaxLength = 18
            Me.columnAciklama1.MaxLength = 100
            Me.columnAciklama2.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLKAMPANYARow() As TBLKAMPANYARow
            Return CType(Me.NewRow,TBLKAMPANYARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLKAMPANYARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLKAMPANYARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLKAMPANYARowChanged(Me, New TBLKAMPANYARowChangeEvent(CType(e.Row,TBLKAMPANYARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLKAMPANYARowChanging(Me, New TBLKAMPANYARowChangeEvent(CType(e.Row,TBLKAMPANYARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLKAMPANYARowDeleted(Me, New TBLKAMPANYARowChangeEvent(CType(e.Row,TBLKAMPANYARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLKAMPANYARowDeleting(Me, New TBLKAMPANYARowChangeEvent(CType(e.Row,TBLKAMPANYARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLKAMPANYARow(ByVal row As TBLKAMPANYARow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
