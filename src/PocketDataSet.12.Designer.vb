Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARDETBAGDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSTOKHARDETBAGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLSTOKHARDETBAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLSTOKHARDETBAGRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLSTOKHARDETBAGRowChanged(Me, New TBLSTOKHARDETBAGRowChangeEvent(CType(e.Row,TBLSTOKHARDETBAGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLSTOKHARDETBAGRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLSTOKHARDETBAGRowChanging(Me, New TBLSTOKHARDETBAGRowChangeEvent(CType(e.Row,TBLSTOKHARDETBAGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLSTOKHARDETBAGRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLSTOKHARDETBAGRowDeleted(Me, New TBLSTOKHARDETBAGRowChangeEvent(CType(e.Row,TBLSTOKHARDETBAGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLSTOKHARDETBAGRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLSTOKHARDETBAGRowDeleting(Me, New TBLSTOKHARDETBAGRowChangeEvent(CType(e.Row,TBLSTOKHARDETBAGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLSTOKHARDETBAGRow(ByVal row As TBLSTOKHARDETBAGRow)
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
            attribute2.FixedValue = "TBLSTOKHARDETBAGDataTable"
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
    Partial Public Class TBLSTOKKARTLARIDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSTOKKARTLARIRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnStokNo As Global.System.Data.DataColumn
        
        Private columnStokKodu As Global.System.Data.DataColumn
        
        Private columnStokAdi As Global.System.Data.DataColumn
        
        Private columnGrupAdi As Global.System.Data.DataColumn
        
        Private columnUreticiFirma As Global.System.Data.DataColumn
        
        Private columnBarkodu As Global.System.Data.DataColumn
        
        Private columnOzelKod1 As Global.System.Data.DataColumn
        
        Private columnOzelKod2 As Global.System.Data.DataColumn
        
        Private columnAlisKdv As Global.System.Data.DataColumn
        
        Private columnSatisKdv As Global.System.Data.DataColumn
        
        Private columnAlisIndirim1 As Global.System.Data.DataColumn
        
        Private columnAlisIndirim2 As Global.System.Data.DataColumn
        
        Private columnAlisIndirim3 As Global.System.Data.DataColumn
        
        Private columnAlisIndirim4 As Global.System.Data.DataColumn
        
        Private columnSatisIndirim1 As Global.System.Data.DataColumn
        
        Private columnSatisIndirim2 As Global.System.Data.DataColumn
        
        Private columnSatisIndirim3 As Global.System.Data.DataColumn
        
        Private columnSatisIndirim4 As Global.System.Data.DataColumn
        
        Private columnAciklama As Global.System.Data.DataColumn
        
        Private columnAnaBirim As Global.System.Data.DataColumn
        
        Private columnIkinciBirim As Global.System.Data.DataColumn
        
        Private columnIkinciBirimMiktari As Global.System.Data.DataColumn
        
        Private columnUcuncuBirim As Global.System.Data.DataColumn
        
        Private columnUcuncuBirimMiktari As Global.System.Data.DataColumn
        
        Private columnDorduncuBirim As Global.System.Data.DataColumn
        
        Private columnDorduncuBirimMiktari As Global.System.Data.DataColumn
        
        Private columnF1Fiyat As Global.System.Data.DataColumn
        
        Private columnF2Fiyat As Global.System.Data.DataColumn
        
        Private columnF3Fiyat As Global.System.Data.DataColumn
        
        Private columnF4Fiyat As Global.System.Data.DataColumn
        
        Private columnF5Fiyat As Global.System.Data.DataColumn
        
        Private columnF6Fiyat As Global.System.Data.DataColumn
        
        Private columnF7Fiyat As Global.System.Data.DataColumn
        
        Private columnF8Fiyat As Global.System.Data.DataColumn
        
        Private columnF9Fiyat As Global.System.Data.DataColumn
        
        Private columnF10Fiyat As Global.System.Data.DataColumn
        
        Private columnF11Fiyat As Global.System.Data.DataColumn
        
        Private columnF12Fiyat As Global.System.Data.DataColumn
        
        Private columnF13Fiyat As Global.System.Data.DataColumn
        
        Private columnF14Fiyat As Global.System.Data.DataColumn
        
        Private columnF15Fiyat As Global.System.Data.DataColumn
        
        Private columnF16Fiyat As Global.System.Data.DataColumn
        
        Private columnF17Fiyat As Global.System.Data.DataColumn
        
        Private columnF18Fiyat As Global.System.Data.DataColumn
        
        Private columnF19Fiyat As Global.System.Data.DataColumn
        
        Private columnF20Fiyat As Global.System.Data.DataColumn
        
        Private columnF1Kdv As Global.System.Data.DataColumn
        
        Private columnF2Kdv As Global.System.Data.DataColumn
        
        Private columnF3Kdv As Global.System.Data.DataColumn
        
        Private columnF4Kdv As Global.System.Data.DataColumn
        
        Private columnF5Kdv As Global.System.Data.DataColumn
        
        Private columnF6Kdv As Global.System.Data.DataColumn
        
        Private columnF7Kdv As Global.System.Data.DataColumn
        
        Private columnF8Kdv As Global.System.Data.DataColumn
        
        Private columnF9Kdv As Global.System.Data.DataColumn
        
        Private columnF10Kdv As Global.System.Data.DataColumn
        
        Private columnF11Kdv As Global.System.Data.DataColumn
        
        Private columnF12Kdv As Global.System.Data.DataColumn
        
        Private columnF13Kdv As Global.System.Data.DataColumn
        
        Private columnF14Kdv As Global.System.Data.DataColumn
        
        Private columnF15Kdv As Global.System.Data.DataColumn
        
        Private columnF16Kdv As Global.System.Data.DataColumn
        
        Private columnF17Kdv As Global.System.Data.DataColumn
        
        Private columnF18Kdv As Global.System.Data.DataColumn
        
        Private columnF19Kdv As Global.System.Data.DataColumn
        
        Private columnF20Kdv As Global.System.Data.DataColumn
        
        Private columnYuklemeMiktari As Global.System.Data.DataColumn
        
        Private columnGonderAdet As Global.System.Data.DataColumn
        
        Private columnPckStok As Global.System.Data.DataColumn
        
        Private columnStokAdedi As Global.System.Data.DataColumn
        
        Private columnIkinciBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnUcuncuBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnDorduncuBirimBarkodu As Global.System.Data.DataColumn
        
        Private columnGonderBirim As Global.System.Data.DataColumn
        
        Private columnGonderFiyat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLSTOKKARTLARI"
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
        Public ReadOnly Property StokNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokNo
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
        Public ReadOnly Property GrupAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UreticiFirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUreticiFirma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OzelKod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOzelKod1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OzelKod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOzelKod2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisKdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisKdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatisKdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatisKdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisIndirim1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisIndirim1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisIndirim2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisIndirim2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisIndirim3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisIndirim3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlisIndirim4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlisIndirim4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatisIndirim1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatisIndirim1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatisIndirim2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatisIndirim2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatisIndirim3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatisIndirim3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatisIndirim4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatisIndirim4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AciklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnaBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnaBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkinciBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkinciBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkinciBirimMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkinciBirimMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcuncuBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcuncuBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcuncuBirimMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcuncuBirimMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DorduncuBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorduncuBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DorduncuBirimMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorduncuBirimMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F1FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F2FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F3FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF3Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F4FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F5FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF5Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F6FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF6Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F7FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF7Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F8FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF8Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F9FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF9Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F10FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF10Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F11FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF11Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F12FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF12Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F13FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF13Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F14FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF14Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F15FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF15Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F16FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF16Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F17FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF17Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F18FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF18Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F19FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF19Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F20FiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF20Fiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F1KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F2KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F3KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF3Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F4KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF4Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F5KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF5Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F6KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF6Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F7KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF7Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F8KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF8Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F9KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF9Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F10KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF10Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F11KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF11Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F12KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF12Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F13KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF13Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F14KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF14Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F15KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF15Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F16KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF16Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F17KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF17Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F18KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF18Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F19KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF19Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F20KdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF20Kdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YuklemeMiktariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYuklemeMiktari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GonderAdetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGonderAdet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PckStokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPckStok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StokAdediColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStokAdedi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IkinciBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkinciBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcuncuBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcuncuBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DorduncuBirimBarkoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDorduncuBirimBarkodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GonderBirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGonderBirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GonderFiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGonderFiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLSTOKKARTLARIRow
            Get
                Return CType(Me.Rows(index),TBLSTOKKARTLARIRow)
            End Get
        End Property
        
        Public Event TBLSTOKKARTLARIRowChanging As TBLSTOKKARTLARIRowChangeEventHandler
        
        Public Event TBLSTOKKARTLARIRowChanged As TBLSTOKKARTLARIRowChangeEventHandler
        
        Public Event TBLSTOKKARTLARIRowDeleting As TBLSTOKKARTLARIRowChangeEventHandler
        
        Public Event TBLSTOKKARTLARIRowDeleted As TBLSTOKKARTLARIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddTBLSTOKKARTLARIRow(ByVal row As TBLSTOKKARTLARIRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
