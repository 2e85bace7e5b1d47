Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLKAMPANYADataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLKAMPANYARow)
        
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
            attribute2.FixedValue = "TBLKAMPANYADataTable"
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
    Public Class TBLKULLANICILARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLKULLANICILARRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnKullaniciNo As Global.System.Data.DataColumn
        
        Private columnKullaniciAdi As Global.System.Data.DataColumn
        
        Private columnSifre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLKULLANICILAR"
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
        Public ReadOnly Property KullaniciNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKullaniciNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KullaniciAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKullaniciAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SifreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSifre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLKULLANICILARRow
            Get
                Return CType(Me.Rows(index),TBLKULLANICILARRow)
            End Get
        End Property
        
        Public Event TBLKULLANICILARRowChanging As TBLKULLANICILARRowChangeEventHandler
        
        Public Event TBLKULLANICILARRowChanged As TBLKULLANICILARRowChangeEventHandler
        
        Public Event TBLKULLANICILARRowDeleting As TBLKULLANICILARRowChangeEventHandler
        
        Public Event TBLKULLANICILARRowDeleted As TBLKULLANICILARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLKULLANICILARRow(ByVal row As TBLKULLANICILARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLKULLANICILARRow(ByVal KullaniciNo As Integer, ByVal KullaniciAdi As String, ByVal Sifre As String) As TBLKULLANICILARRow
            Dim rowTBLKULLANICILARRow As TBLKULLANICILARRow = CType(Me.NewRow,TBLKULLANICILARRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KullaniciNo, KullaniciAdi, Sifre}
            rowTBLKULLANICILARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLKULLANICILARRow)
            Return rowTBLKULLANICILARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLKULLANICILARRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLKULLANICILARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLKULLANICILARDataTable = CType(MyBase.Clone,TBLKULLANICILARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLKULLANICILARDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnKullaniciNo = MyBase.Columns("KullaniciNo")
            Me.columnKullaniciAdi = MyBase.Columns("KullaniciAdi")
            Me.columnSifre = MyBase.Columns("Sifre")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnKullaniciNo = New Global.System.Data.DataColumn("KullaniciNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKullaniciNo)
            Me.columnKullaniciAdi = New Global.System.Data.DataColumn("KullaniciAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKullaniciAdi)
            Me.columnSifre = New Global.System.Data.DataColumn("Sifre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSifre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnKullaniciAdi.MaxLength = 20
            Me.columnSifre.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLKULLANICILARRow() As TBLKULLANICILARRow
            Return CType(Me.NewRow,TBLKULLANICILARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLKULLANICILARRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLKULLANICILARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLKULLANICILARRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLKULLANICILARRowChanged(Me, New TBLKULLANICILARRowChangeEvent(CType(e.Row,TBLKULLANICILARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLKULLANICILARRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLKULLANICILARRowChanging(Me, New TBLKULLANICILARRowChangeEvent(CType(e.Row,TBLKULLANICILARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLKULLANICILARRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLKULLANICILARRowDeleted(Me, New TBLKULLANICILARRowChangeEvent(CType(e.Row,TBLKULLANICILARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLKULLANICILARRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLKULLANICILARRowDeleting(Me, New TBLKULLANICILARRowChangeEvent(CType(e.Row,TBLKULLANICILARRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLKULLANICILARRow(ByVal row As TBLKULLANICILARRow)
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
            attribute2.FixedValue = "TBLKULLANICILARDataTable"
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
    Partial Public Class TBLSABITLERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSABITLERRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnVDepoKodu As Global.System.Data.DataColumn
        
        Private columnVDepoAdi As Global.System.Data.DataColumn
        
        Private columnVSaticiKodu As Global.System.Data.DataColumn
        
        Private columnVSaticiAdi As Global.System.Data.DataColumn
        
        Private columnVDovizKodu As Global.System.Data.DataColumn
        
        Private columnVDovizAdi As Global.System.Data.DataColumn
        
        Private columnVKasaKodu As Global.System.Data.DataColumn
        
        Private columnVKasaAdi As Global.System.Data.DataColumn
        
        Private columnVVisaKodu As Global.System.Data.DataColumn
        
        Private columnVVisaAdi As Global.System.Data.DataColumn
        
        Private columnSSeri As Global.System.Data.DataColumn
        
        Private columnSNo As Global.System.Data.DataColumn
        
        Private columnISeri As Global.System.Data.DataColumn
        
        Private columnINo As Global.System.Data.DataColumn
        
        Private columnFSeri As Global.System.Data.DataColumn
        
        Private columnFNo As Global.System.Data.DataColumn
        
        Private columnBordroNo As Global.System.Data.DataColumn
        
        Private columnPortfoyNo As Global.System.Data.DataColumn
        
        Private columnBelgeNo As Global.System.Data.DataColumn
        
        Private columnYaziciPortu As Global.System.Data.DataColumn
        
        Private columnFaturaKdv As Global.System.Data.DataColumn
        
        Private columnSiparisKdv As Global.System.Data.DataColumn
        
        Private columnPetrolSistemi As Global.System.Data.DataColumn
        
        Private columnAdminSifre As Global.System.Data.DataColumn
        
        Private columnPocketIslemNo As Global.System.Data.DataColumn
        
        Private columnRutKodu As Global.System.Data.DataColumn
        
        Private columnRutAdi As Global.System.Data.DataColumn
        
        Private columnTevkifatOrani As Global.System.Data.DataColumn
        
        Private columnRutBaslangicKm As Global.System.Data.DataColumn
        
        Private columnRutBitisKm As Global.System.Data.DataColumn
        
        Private columnAracAdi As Global.System.Data.DataColumn
        
        Private columnAracPlaka As Global.System.Data.DataColumn
        
        Private columnFaturaKalemSayisi As Global.System.Data.DataColumn
        
        Private columnPesinIskonto As Global.System.Data.DataColumn
        
        Private columnOnline As Global.System.Data.DataColumn
        
        Private columnSunucu As Global.System.Data.DataColumn
        
        Private columnFirma As Global.System.Data.DataColumn
        
        Private columnCariSonUpdate As Global.System.Data.DataColumn
        
        Private columnStokSonUpdate As Global.System.Data.DataColumn
        
        Private columnGrupSonNoid As Global.System.Data.DataColumn
        
        Private columnYaziciPortu2 As Global.System.Data.DataColumn
        
        Private columnDepartmanKodu As Global.System.Data.DataColumn
        
        Private columnDepartmanAdi As Global.System.Data.DataColumn
        
        Private columnDepartmanDuzeyi As Global.System.Data.DataColumn
        
        Private columnDusukBellek As Global.System.Data.DataColumn
        
        Private columnTicaretSicilNo As Global.System.Data.DataColumn
        
        Private columnKampanyaCariAlani As Global.System.Data.DataColumn
        
        Private columnKampanyaStkGoster As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLSABITLER"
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
        Public ReadOnly Property VDepoKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDepoKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VDepoAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDepoAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VSaticiKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVSaticiKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VSaticiAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVSaticiAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VDovizKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDovizKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VDovizAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDovizAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VKasaKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVKasaKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VKasaAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVKasaAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VVisaKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVVisaKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VVisaAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVVisaAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSeri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISeri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FSeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFSeri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BordroNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBordroNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortfoyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortfoyNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BelgeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelgeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YaziciPortuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYaziciPortu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaturaKdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaKdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiparisKdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiparisKdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PetrolSistemiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPetrolSistemi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdminSifreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdminSifre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PocketIslemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPocketIslemNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TevkifatOraniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTevkifatOrani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutBaslangicKmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutBaslangicKm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RutBitisKmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutBitisKm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AracAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAracAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AracPlakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAracPlaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaturaKalemSayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaturaKalemSayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PesinIskontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesinIskonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SunucuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSunucu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariSonUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariSonUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokSonUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokSonUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GrupSonNoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupSonNoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YaziciPortu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYaziciPortu2
            End Get
        End Property
        
        Public Event TBLSABITLERRowChanging As TBLSABITLERRowChangeEventHandler
        
        Public Event TBLSABITLERRowChanged As TBLSABITLERRowChangeEventHandler
        
        Public Event TBLSABITLERRowDeleting As TBLSABITLERRowChangeEventHandler
        
        Public Event TBLSABITLERRowDeleted As TBLSABITLERRowChangeEventHandler
        
    End Class
    
End Class
