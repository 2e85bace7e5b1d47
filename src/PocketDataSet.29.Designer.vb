Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLKAMPANYALISTOKDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLKAMPANYALISTOKRow)
        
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
        Public ReadOnly Property Iskonto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iskonto6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iskonto7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iskonto8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iskonto9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iskonto10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskonto10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SecilenCariKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecilenCariKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariAlanDegeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariAlanDegeri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLKAMPANYALISTOKRow
            Get
                Return CType(Me.Rows(index),TBLKAMPANYALISTOKRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLKAMPANYALISTOKRow(ByVal row As TBLKAMPANYALISTOKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLKAMPANYALISTOKRow(ByVal KampanyaKodu As String, ByVal KampanyaAdi As String, ByVal StokKodu As String, ByVal StokAdi As String, ByVal KdvHaricFiyat As Double, ByVal KdvDahilFiyat As Double, ByVal BaslangicTarihi As Date, ByVal BitisTarihi As Date, ByVal Aciklama1 As String, ByVal Aciklama2 As String, ByVal Iskonto1 As Double, ByVal Iskonto2 As Double, ByVal Iskonto3 As Double, ByVal Iskonto4 As Double, ByVal Iskonto5 As Double, ByVal Iskonto6 As Double, ByVal Iskonto7 As Double, ByVal Iskonto8 As Double, ByVal Iskonto9 As Double, ByVal Iskonto10 As Double, ByVal SecilenCariKodu As String, ByVal CariAlanDegeri As String) As TBLKAMPANYALISTOKRow
            Dim rowTBLKAMPANYALISTOKRow As TBLKAMPANYALISTOKRow = CType(Me.NewRow,TBLKAMPANYALISTOKRow)
            Dim columnValuesArray() As Object = New Object() {KampanyaKodu, KampanyaAdi, StokKodu, StokAdi, KdvHaricFiyat, KdvDahilFiyat, BaslangicTarihi, BitisTarihi, Aciklama1, Aciklama2, Iskonto1, Iskonto2, Iskonto3, Iskonto4, Iskonto5, Iskonto6, Iskonto7, Iskonto8, Iskonto9, Iskonto10, SecilenCariKodu, CariAlanDegeri, Nothing}
            rowTBLKAMPANYALISTOKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLKAMPANYALISTOKRow)
            Return rowTBLKAMPANYALISTOKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As TBLKAMPANYALISTOKRow
            Return CType(Me.Rows.Find(New Object() {ID}),TBLKAMPANYALISTOKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLKAMPANYALISTOKDataTable = CType(MyBase.Clone,TBLKAMPANYALISTOKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLKAMPANYALISTOKDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKampanyaKodu = MyBase.Columns("KampanyaKodu")
            Me.columnKampanyaAdi = MyBase.Columns("KampanyaAdi")
            Me.columnStokKodu = MyBase.Columns("StokKodu")
            Me.columnStokAdi = MyBase.Columns("StokAdi")
            Me.columnKdvHaricFiyat = MyBase.Columns("KdvHaricFiyat")
            Me.columnKdvDahilFiyat = MyBase.Columns("KdvDahilFiyat")
            Me.columnBaslangicTarihi = MyBase.Columns("BaslangicTarihi")
            Me.columnBitisTarihi = MyBase.Columns("BitisTarihi")
            Me.columnAciklama1 = MyBase.Columns("Aciklama1")
            Me.columnAciklama2 = MyBase.Columns("Aciklama2")
            Me.columnIskonto1 = MyBase.Columns("Iskonto1")
            Me.columnIskonto2 = MyBase.Columns("Iskonto2")
            Me.columnIskonto3 = MyBase.Columns("Iskonto3")
            Me.columnIskonto4 = MyBase.Columns("Iskonto4")
            Me.columnIskonto5 = MyBase.Columns("Iskonto5")
            Me.columnIskonto6 = MyBase.Columns("Iskonto6")
            Me.columnIskonto7 = MyBase.Columns("Iskonto7")
            Me.columnIskonto8 = MyBase.Columns("Iskonto8")
            Me.columnIskonto9 = MyBase.Columns("Iskonto9")
            Me.columnIskonto10 = MyBase.Columns("Iskonto10")
            Me.columnSecilenCariKodu = MyBase.Columns("SecilenCariKodu")
            Me.columnCariAlanDegeri = MyBase.Columns("CariAlanDegeri")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKampanyaKodu = New Global.System.Data.DataColumn("KampanyaKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampanyaKodu)
            Me.columnKampanyaAdi = New Global.System.Data.DataColumn("KampanyaAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampanyaAdi)
            Me.columnStokKodu = New Global.System.Data.DataColumn("StokKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokKodu)
            Me.columnStokAdi = New Global.System.Data.DataColumn("StokAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStokAdi)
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
            Me.columnIskonto1 = New Global.System.Data.DataColumn("Iskonto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto1)
            Me.columnIskonto2 = New Global.System.Data.DataColumn("Iskonto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto2)
            Me.columnIskonto3 = New Global.System.Data.DataColumn("Iskonto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto3)
            Me.columnIskonto4 = New Global.System.Data.DataColumn("Iskonto4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto4)
            Me.columnIskonto5 = New Global.System.Data.DataColumn("Iskonto5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto5)
            Me.columnIskonto6 = New Global.System.Data.DataColumn("Iskonto6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto6)
            Me.columnIskonto7 = New Global.System.Data.DataColumn("Iskonto7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto7)
            Me.columnIskonto8 = New Global.System.Data.DataColumn("Iskonto8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto8)
            Me.columnIskonto9 = New Global.System.Data.DataColumn("Iskonto9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto9)
            Me.columnIskonto10 = New Global.System.Data.DataColumn("Iskonto10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskonto10)
            Me.columnSecilenCariKodu = New Global.System.Data.DataColumn("SecilenCariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecilenCariKodu)
            Me.columnCariAlanDegeri = New Global.System.Data.DataColumn("CariAlanDegeri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAlanDegeri)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnKampanyaKodu.MaxLength = 30
            Me.columnKampanyaAdi.MaxLength = 50
            Me.columnStokKodu.MaxLength = 30
            Me.columnStokAdi.MaxLength = 40
            Me.columnAciklama1.MaxLength = 50
            Me.columnAciklama2.MaxLength = 50
            Me.columnSecilenCariKodu.MaxLength = 20
            Me.columnCariAlanDegeri.MaxLength = 100
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLKAMPANYALISTOKRow() As TBLKAMPANYALISTOKRow
            Return CType(Me.NewRow,TBLKAMPANYALISTOKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLKAMPANYALISTOKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLKAMPANYALISTOKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBLKAMPANYALISTOKRowChanged(Me, New TBLKAMPANYALISTOKRowChangeEvent(CType(e.Row,TBLKAMPANYALISTOKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBLKAMPANYALISTOKRowChanging(Me, New TBLKAMPANYALISTOKRowChangeEvent(CType(e.Row,TBLKAMPANYALISTOKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBLKAMPANYALISTOKRowDeleted(Me, New TBLKAMPANYALISTOKRowChangeEvent(CType(e.Row,TBLKAMPANYALISTOKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBLKAMPANYALISTOKRowDeleting(Me, New TBLKAMPANYALISTOKRowChangeEvent(CType(e.Row,TBLKAMPANYALISTOKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLKAMPANYALISTOKRow(ByVal row As TBLKAMPANYALISTOKRow)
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
            attribute2.FixedValue = "TBLKAMPANYALISTOKDataTable"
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
    Partial Public Class TBLCARIBARKODLARIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLCARIBARKODLARIRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnBarkodu As Global.System.Data.DataColumn
        
        Private columnAciklama As Global.System.Data.DataColumn
        
        Private columnKontrolTarihi As Global.System.Data.DataColumn
        
        Private columnAdresNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLCARIBARKODLARI"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AciklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KontrolTarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontrolTarihi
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLCARIBARKODLARIRow
            Get
                Return CType(Me.Rows(index),TBLCARIBARKODLARIRow)
            End Get
        End Property
        
        Public Event TBLCARIBARKODLARIRowChanging As TBLCARIBARKODLARIRowChangeEventHandler
        
        Public Event TBLCARIBARKODLARIRowChanged As TBLCARIBARKODLARIRowChangeEventHandler
        
        Public Event TBLCARIBARKODLARIRowDeleting As TBLCARIBARKODLARIRowChangeEventHandler
        
        Public Event TBLCARIBARKODLARIRowDeleted As TBLCARIBARKODLARIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLCARIBARKODLARIRow(ByVal row As TBLCARIBARKODLARIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLCARIBARKODLARIRow(ByVal CariKodu As String, ByVal Barkodu As String, ByVal Aciklama As String, ByVal KontrolTarihi As Date, ByVal AdresNo As Integer) As TBLCARIBARKODLARIRow
            Dim rowTBLCARIBARKODLARIRow As TBLCARIBARKODLARIRow = CType(Me.NewRow,TBLCARIBARKODLARIRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CariKodu, Barkodu, Aciklama, KontrolTarihi, AdresNo}
            rowTBLCARIBARKODLARIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLCARIBARKODLARIRow)
            Return rowTBLCARIBARKODLARIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As TBLCARIBARKODLARIRow
            Return CType(Me.Rows.Find(New Object() {ID}),TBLCARIBARKODLARIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLCARIBARKODLARIDataTable = CType(MyBase.Clone,TBLCARIBARKODLARIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLCARIBARKODLARIDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnBarkodu = MyBase.Columns("Barkodu")
            Me.columnAciklama = MyBase.Columns("Aciklama")
            Me.columnKontrolTarihi = MyBase.Columns("KontrolTarihi")
            Me.columnAdresNo = MyBase.Columns("AdresNo")
        End Sub
        
    End Class
    
End Class
