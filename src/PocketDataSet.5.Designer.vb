Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLCEKSENETDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLCEKSENETRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BordroNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBordroNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvrakNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvrakNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PortfoyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortfoyNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvrakTuruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvrakTuru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvrakDurumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvrakDurum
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
        Public ReadOnly Property VadeTarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVadeTarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CiroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCiro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BorcluColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorclu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OdemeYeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdemeYeri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VergiDairesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVergiDairesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VergiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVergiNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HesapNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHesapNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSube
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParcaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParcaliBakiyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcaliBakiye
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
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLCEKSENETRow
            Get
                Return CType(Me.Rows(index),TBLCEKSENETRow)
            End Get
        End Property
        
        Public Event TBLCEKSENETRowChanging As TBLCEKSENETRowChangeEventHandler
        
        Public Event TBLCEKSENETRowChanged As TBLCEKSENETRowChangeEventHandler
        
        Public Event TBLCEKSENETRowDeleting As TBLCEKSENETRowChangeEventHandler
        
        Public Event TBLCEKSENETRowDeleted As TBLCEKSENETRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLCEKSENETRow(ByVal row As TBLCEKSENETRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLCEKSENETRow( _
                    ByVal BordroNo As Integer,  _
                    ByVal EvrakNo As Integer,  _
                    ByVal PortfoyNo As Integer,  _
                    ByVal EvrakTuru As String,  _
                    ByVal EvrakDurum As String,  _
                    ByVal Tarih As Date,  _
                    ByVal CariKodu As String,  _
                    ByVal CariAdi As String,  _
                    ByVal VadeTarihi As Date,  _
                    ByVal Tutar As Double,  _
                    ByVal Ciro As String,  _
                    ByVal Borclu As String,  _
                    ByVal OdemeYeri As String,  _
                    ByVal VergiDairesi As String,  _
                    ByVal VergiNo As String,  _
                    ByVal HesapNo As String,  _
                    ByVal Banka As String,  _
                    ByVal Sube As String,  _
                    ByVal Durum As String,  _
                    ByVal Parcali As String,  _
                    ByVal ParcaliBakiye As Double,  _
                    ByVal IslemNo As Integer,  _
                    ByVal PocketIslemNo As Integer) As TBLCEKSENETRow
            Dim rowTBLCEKSENETRow As TBLCEKSENETRow = CType(Me.NewRow,TBLCEKSENETRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, BordroNo, EvrakNo, PortfoyNo, EvrakTuru, EvrakDurum, Tarih, CariKodu, CariAdi, VadeTarihi, Tutar, Ciro, Borclu, OdemeYeri, VergiDairesi, VergiNo, HesapNo, Banka, Sube, Durum, Parcali, ParcaliBakiye, IslemNo, PocketIslemNo}
            rowTBLCEKSENETRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLCEKSENETRow)
            Return rowTBLCEKSENETRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLCEKSENETRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLCEKSENETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLCEKSENETDataTable = CType(MyBase.Clone,TBLCEKSENETDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLCEKSENETDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnBordroNo = MyBase.Columns("BordroNo")
            Me.columnEvrakNo = MyBase.Columns("EvrakNo")
            Me.columnPortfoyNo = MyBase.Columns("PortfoyNo")
            Me.columnEvrakTuru = MyBase.Columns("EvrakTuru")
            Me.columnEvrakDurum = MyBase.Columns("EvrakDurum")
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnVadeTarihi = MyBase.Columns("VadeTarihi")
            Me.columnTutar = MyBase.Columns("Tutar")
            Me.columnCiro = MyBase.Columns("Ciro")
            Me.columnBorclu = MyBase.Columns("Borclu")
            Me.columnOdemeYeri = MyBase.Columns("OdemeYeri")
            Me.columnVergiDairesi = MyBase.Columns("VergiDairesi")
            Me.columnVergiNo = MyBase.Columns("VergiNo")
            Me.columnHesapNo = MyBase.Columns("HesapNo")
            Me.columnBanka = MyBase.Columns("Banka")
            Me.columnSube = MyBase.Columns("Sube")
            Me.columnDurum = MyBase.Columns("Durum")
            Me.columnParcali = MyBase.Columns("Parcali")
            Me.columnParcaliBakiye = MyBase.Columns("ParcaliBakiye")
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnPocketIslemNo = MyBase.Columns("PocketIslemNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnBordroNo = New Global.System.Data.DataColumn("BordroNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBordroNo)
            Me.columnEvrakNo = New Global.System.Data.DataColumn("EvrakNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvrakNo)
            Me.columnPortfoyNo = New Global.System.Data.DataColumn("PortfoyNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortfoyNo)
            Me.columnEvrakTuru = New Global.System.Data.DataColumn("EvrakTuru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvrakTuru)
            Me.columnEvrakDurum = New Global.System.Data.DataColumn("EvrakDurum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvrakDurum)
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnVadeTarihi = New Global.System.Data.DataColumn("VadeTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVadeTarihi)
            Me.columnTutar = New Global.System.Data.DataColumn("Tutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTutar)
            Me.columnCiro = New Global.System.Data.DataColumn("Ciro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCiro)
            Me.columnBorclu = New Global.System.Data.DataColumn("Borclu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorclu)
            Me.columnOdemeYeri = New Global.System.Data.DataColumn("OdemeYeri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdemeYeri)
            Me.columnVergiDairesi = New Global.System.Data.DataColumn("VergiDairesi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVergiDairesi)
            Me.columnVergiNo = New Global.System.Data.DataColumn("VergiNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVergiNo)
            Me.columnHesapNo = New Global.System.Data.DataColumn("HesapNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHesapNo)
            Me.columnBanka = New Global.System.Data.DataColumn("Banka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanka)
            Me.columnSube = New Global.System.Data.DataColumn("Sube", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSube)
            Me.columnDurum = New Global.System.Data.DataColumn("Durum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurum)
            Me.columnParcali = New Global.System.Data.DataColumn("Parcali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcali)
            Me.columnParcaliBakiye = New Global.System.Data.DataColumn("ParcaliBakiye", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcaliBakiye)
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnPocketIslemNo = New Global.System.Data.DataColumn("PocketIslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketIslemNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnEvrakTuru.MaxLength = 100
            Me.columnEvrakDurum.MaxLength = 100
            Me.columnCariKodu.MaxLength = 100
            Me.columnCariAdi.MaxLength = 100
            Me.columnTutar.DefaultValue = CType(0,Double)
            Me.columnCiro.MaxLength = 100
            Me.columnBorclu.MaxLength = 100
            Me.columnOdemeYeri.MaxLength = 100
            Me.columnVergiDairesi.MaxLength = 100
            Me.columnVergiNo.MaxLength = 100
            Me.columnHesapNo.MaxLength = 100
            Me.columnBanka.MaxLength = 100
            Me.columnSube.MaxLength = 100
            Me.columnDurum.MaxLength = 100
            Me.columnParcali.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLCEKSENETRow() As TBLCEKSENETRow
            Return CType(Me.NewRow,TBLCEKSENETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLCEKSENETRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLCEKSENETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLCEKSENETRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLCEKSENETRowChanged(Me, New TBLCEKSENETRowChangeEvent(CType(e.Row,TBLCEKSENETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLCEKSENETRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLCEKSENETRowChanging(Me, New TBLCEKSENETRowChangeEvent(CType(e.Row,TBLCEKSENETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLCEKSENETRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLCEKSENETRowDeleted(Me, New TBLCEKSENETRowChangeEvent(CType(e.Row,TBLCEKSENETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLCEKSENETRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLCEKSENETRowDeleting(Me, New TBLCEKSENETRowChangeEvent(CType(e.Row,TBLCEKSENETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLCEKSENETRow(ByVal row As TBLCEKSENETRow)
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
            attribute2.FixedValue = "TBLCEKSENETDataTable"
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
    Partial Public Class TBLDEPOHARDETBAGDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLDEPOHARDETBAGRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnTarih As Global.System.Data.DataColumn
        
        Private columnCikisDepo As Global.System.Data.DataColumn
        
        Private columnGirisDepo As Global.System.Data.DataColumn
        
        Private columnIslemTipi As Global.System.Data.DataColumn
        
        Private columnFisNo As Global.System.Data.DataColumn
        
        Private columnIslemNo As Global.System.Data.DataColumn
        
        Private columnPocketIslemNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLDEPOHARDETBAG"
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
        Public ReadOnly Property TarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CikisDepoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCikisDepo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GirisDepoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGirisDepo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IslemTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTipi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FisNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFisNo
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
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLDEPOHARDETBAGRow
            Get
                Return CType(Me.Rows(index),TBLDEPOHARDETBAGRow)
            End Get
        End Property
        
        Public Event TBLDEPOHARDETBAGRowChanging As TBLDEPOHARDETBAGRowChangeEventHandler
        
        Public Event TBLDEPOHARDETBAGRowChanged As TBLDEPOHARDETBAGRowChangeEventHandler
        
        Public Event TBLDEPOHARDETBAGRowDeleting As TBLDEPOHARDETBAGRowChangeEventHandler
        
        Public Event TBLDEPOHARDETBAGRowDeleted As TBLDEPOHARDETBAGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLDEPOHARDETBAGRow(ByVal row As TBLDEPOHARDETBAGRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
