Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKKARTLARIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSTOKKARTLARIRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLSTOKKARTLARIRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLSTOKKARTLARIRowChanged(Me, New TBLSTOKKARTLARIRowChangeEvent(CType(e.Row,TBLSTOKKARTLARIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLSTOKKARTLARIRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLSTOKKARTLARIRowChanging(Me, New TBLSTOKKARTLARIRowChangeEvent(CType(e.Row,TBLSTOKKARTLARIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLSTOKKARTLARIRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLSTOKKARTLARIRowDeleted(Me, New TBLSTOKKARTLARIRowChangeEvent(CType(e.Row,TBLSTOKKARTLARIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLSTOKKARTLARIRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLSTOKKARTLARIRowDeleting(Me, New TBLSTOKKARTLARIRowChangeEvent(CType(e.Row,TBLSTOKKARTLARIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLSTOKKARTLARIRow(ByVal row As TBLSTOKKARTLARIRow)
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
            attribute2.FixedValue = "TBLSTOKKARTLARIDataTable"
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
    Partial Public Class TBLTAHSILATRAPORUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLTAHSILATRAPORURow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnCariAdi As Global.System.Data.DataColumn
        
        Private columnIslemTuru As Global.System.Data.DataColumn
        
        Private columnAciklama As Global.System.Data.DataColumn
        
        Private columnIslemTarihi As Global.System.Data.DataColumn
        
        Private columnVadeTarihi As Global.System.Data.DataColumn
        
        Private columnGecikenGun As Global.System.Data.DataColumn
        
        Private columnIslemTutari As Global.System.Data.DataColumn
        
        Private columnToplamTutari As Global.System.Data.DataColumn
        
        Private columnKalanTutar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLTAHSILATRAPORU"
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
        Public ReadOnly Property IslemTuruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTuru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AciklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IslemTarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VadeTarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVadeTarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GecikenGunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGecikenGun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IslemTutariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTutari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToplamTutariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToplamTutari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KalanTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKalanTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As TBLTAHSILATRAPORURow
            Get
                Return CType(Me.Rows(index),TBLTAHSILATRAPORURow)
            End Get
        End Property
        
        Public Event TBLTAHSILATRAPORURowChanging As TBLTAHSILATRAPORURowChangeEventHandler
        
        Public Event TBLTAHSILATRAPORURowChanged As TBLTAHSILATRAPORURowChangeEventHandler
        
        Public Event TBLTAHSILATRAPORURowDeleting As TBLTAHSILATRAPORURowChangeEventHandler
        
        Public Event TBLTAHSILATRAPORURowDeleted As TBLTAHSILATRAPORURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLTAHSILATRAPORURow(ByVal row As TBLTAHSILATRAPORURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLTAHSILATRAPORURow(ByVal CariKodu As String, ByVal CariAdi As String, ByVal IslemTuru As String, ByVal Aciklama As String, ByVal IslemTarihi As Date, ByVal VadeTarihi As Date, ByVal GecikenGun As Integer, ByVal IslemTutari As Double, ByVal ToplamTutari As Double, ByVal KalanTutar As Double) As TBLTAHSILATRAPORURow
            Dim rowTBLTAHSILATRAPORURow As TBLTAHSILATRAPORURow = CType(Me.NewRow,TBLTAHSILATRAPORURow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CariKodu, CariAdi, IslemTuru, Aciklama, IslemTarihi, VadeTarihi, GecikenGun, IslemTutari, ToplamTutari, KalanTutar}
            rowTBLTAHSILATRAPORURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLTAHSILATRAPORURow)
            Return rowTBLTAHSILATRAPORURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLTAHSILATRAPORURow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLTAHSILATRAPORURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLTAHSILATRAPORUDataTable = CType(MyBase.Clone,TBLTAHSILATRAPORUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLTAHSILATRAPORUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnIslemTuru = MyBase.Columns("IslemTuru")
            Me.columnAciklama = MyBase.Columns("Aciklama")
            Me.columnIslemTarihi = MyBase.Columns("IslemTarihi")
            Me.columnVadeTarihi = MyBase.Columns("VadeTarihi")
            Me.columnGecikenGun = MyBase.Columns("GecikenGun")
            Me.columnIslemTutari = MyBase.Columns("IslemTutari")
            Me.columnToplamTutari = MyBase.Columns("ToplamTutari")
            Me.columnKalanTutar = MyBase.Columns("KalanTutar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnIslemTuru = New Global.System.Data.DataColumn("IslemTuru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTuru)
            Me.columnAciklama = New Global.System.Data.DataColumn("Aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama)
            Me.columnIslemTarihi = New Global.System.Data.DataColumn("IslemTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTarihi)
            Me.columnVadeTarihi = New Global.System.Data.DataColumn("VadeTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVadeTarihi)
            Me.columnGecikenGun = New Global.System.Data.DataColumn("GecikenGun", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGecikenGun)
            Me.columnIslemTutari = New Global.System.Data.DataColumn("IslemTutari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTutari)
            Me.columnToplamTutari = New Global.System.Data.DataColumn("ToplamTutari", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToplamTutari)
            Me.columnKalanTutar = New Global.System.Data.DataColumn("KalanTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKalanTutar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnCariKodu.MaxLength = 20
            Me.columnCariAdi.MaxLength = 50
            Me.columnIslemTuru.MaxLength = 8
            Me.columnAciklama.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLTAHSILATRAPORURow() As TBLTAHSILATRAPORURow
            Return CType(Me.NewRow,TBLTAHSILATRAPORURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLTAHSILATRAPORURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLTAHSILATRAPORURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLTAHSILATRAPORURowChangedEvent) Is Nothing) Then
                RaiseEvent TBLTAHSILATRAPORURowChanged(Me, New TBLTAHSILATRAPORURowChangeEvent(CType(e.Row,TBLTAHSILATRAPORURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLTAHSILATRAPORURowChangingEvent) Is Nothing) Then
                RaiseEvent TBLTAHSILATRAPORURowChanging(Me, New TBLTAHSILATRAPORURowChangeEvent(CType(e.Row,TBLTAHSILATRAPORURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLTAHSILATRAPORURowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLTAHSILATRAPORURowDeleted(Me, New TBLTAHSILATRAPORURowChangeEvent(CType(e.Row,TBLTAHSILATRAPORURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLTAHSILATRAPORURowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLTAHSILATRAPORURowDeleting(Me, New TBLTAHSILATRAPORURowChangeEvent(CType(e.Row,TBLTAHSILATRAPORURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLTAHSILATRAPORURow(ByVal row As TBLTAHSILATRAPORURow)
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
            attribute2.FixedValue = "TBLTAHSILATRAPORUDataTable"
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
    
End Class
