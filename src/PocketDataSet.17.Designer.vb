Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIALTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIALTTASARIMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLYAZICIALTTASARIMRow(ByVal row As TBLYAZICIALTTASARIMRow)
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
            attribute2.FixedValue = "TBLYAZICIALTTASARIMDataTable"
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
    Partial Public Class TBLYAZICIDETAYTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIDETAYTASARIMRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnTasarimNo As Global.System.Data.DataColumn
        
        Private columnS1Bosluk As Global.System.Data.DataColumn
        
        Private columnS2Bosluk As Global.System.Data.DataColumn
        
        Private columnS3Bosluk As Global.System.Data.DataColumn
        
        Private columnS4Bosluk As Global.System.Data.DataColumn
        
        Private columnS5Bosluk As Global.System.Data.DataColumn
        
        Private columnS6Bosluk As Global.System.Data.DataColumn
        
        Private columnS7Bosluk As Global.System.Data.DataColumn
        
        Private columnS8Bosluk As Global.System.Data.DataColumn
        
        Private columnS9Bosluk As Global.System.Data.DataColumn
        
        Private columnS10Bosluk As Global.System.Data.DataColumn
        
        Private columnS11Bosluk As Global.System.Data.DataColumn
        
        Private columnS1Baslik As Global.System.Data.DataColumn
        
        Private columnS2Baslik As Global.System.Data.DataColumn
        
        Private columnS3Baslik As Global.System.Data.DataColumn
        
        Private columnS4Baslik As Global.System.Data.DataColumn
        
        Private columnS5Baslik As Global.System.Data.DataColumn
        
        Private columnS6Baslik As Global.System.Data.DataColumn
        
        Private columnS7Baslik As Global.System.Data.DataColumn
        
        Private columnS8Baslik As Global.System.Data.DataColumn
        
        Private columnS9Baslik As Global.System.Data.DataColumn
        
        Private columnS10Baslik As Global.System.Data.DataColumn
        
        Private columnS11Baslik As Global.System.Data.DataColumn
        
        Private columnS1Veri As Global.System.Data.DataColumn
        
        Private columnS2Veri As Global.System.Data.DataColumn
        
        Private columnS3Veri As Global.System.Data.DataColumn
        
        Private columnS4Veri As Global.System.Data.DataColumn
        
        Private columnS5Veri As Global.System.Data.DataColumn
        
        Private columnS6Veri As Global.System.Data.DataColumn
        
        Private columnS7Veri As Global.System.Data.DataColumn
        
        Private columnS8Veri As Global.System.Data.DataColumn
        
        Private columnS9Veri As Global.System.Data.DataColumn
        
        Private columnS10Veri As Global.System.Data.DataColumn
        
        Private columnS11Veri As Global.System.Data.DataColumn
        
        Private columnS1Uzunluk As Global.System.Data.DataColumn
        
        Private columnS2Uzunluk As Global.System.Data.DataColumn
        
        Private columnS3Uzunluk As Global.System.Data.DataColumn
        
        Private columnS4Uzunluk As Global.System.Data.DataColumn
        
        Private columnS5Uzunluk As Global.System.Data.DataColumn
        
        Private columnS6Uzunluk As Global.System.Data.DataColumn
        
        Private columnS7Uzunluk As Global.System.Data.DataColumn
        
        Private columnS8Uzunluk As Global.System.Data.DataColumn
        
        Private columnS9Uzunluk As Global.System.Data.DataColumn
        
        Private columnS10Uzunluk As Global.System.Data.DataColumn
        
        Private columnS11Uzunluk As Global.System.Data.DataColumn
        
        Private columnKalemSayisi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLYAZICIDETAYTASARIM"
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
        Public ReadOnly Property TasarimNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasarimNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S1BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S3BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S4BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS4Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S5BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS5Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S6BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS6Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S7BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS7Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S8BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS8Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S9BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS9Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S10BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS10Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S11BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS11Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S1BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S3BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S4BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS4Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S5BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS5Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S6BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS6Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S7BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS7Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S8BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS8Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S9BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS9Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S10BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS10Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S11BaslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS11Baslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S1VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S3VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S4VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS4Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S5VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS5Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S6VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS6Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S7VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS7Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S8VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS8Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S9VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS9Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S10VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS10Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S11VeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS11Veri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S1UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS1Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S2UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS2Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S3UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS3Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S4UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS4Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S5UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS5Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S6UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS6Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S7UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS7Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S8UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS8Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S9UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS9Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S10UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS10Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S11UzunlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS11Uzunluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KalemSayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKalemSayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLYAZICIDETAYTASARIMRow
            Get
                Return CType(Me.Rows(index),TBLYAZICIDETAYTASARIMRow)
            End Get
        End Property
        
        Public Event TBLYAZICIDETAYTASARIMRowChanging As TBLYAZICIDETAYTASARIMRowChangeEventHandler
        
        Public Event TBLYAZICIDETAYTASARIMRowChanged As TBLYAZICIDETAYTASARIMRowChangeEventHandler
        
        Public Event TBLYAZICIDETAYTASARIMRowDeleting As TBLYAZICIDETAYTASARIMRowChangeEventHandler
        
        Public Event TBLYAZICIDETAYTASARIMRowDeleted As TBLYAZICIDETAYTASARIMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLYAZICIDETAYTASARIMRow(ByVal row As TBLYAZICIDETAYTASARIMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLYAZICIDETAYTASARIMRow( _
                    ByVal TasarimNo As Integer,  _
                    ByVal S1Bosluk As Integer,  _
                    ByVal S2Bosluk As Integer,  _
                    ByVal S3Bosluk As Integer,  _
                    ByVal S4Bosluk As Integer,  _
                    ByVal S5Bosluk As Integer,  _
                    ByVal S6Bosluk As Integer,  _
                    ByVal S7Bosluk As Integer,  _
                    ByVal S8Bosluk As Integer,  _
                    ByVal S9Bosluk As Integer,  _
                    ByVal S10Bosluk As Integer,  _
                    ByVal S11Bosluk As Integer,  _
                    ByVal S1Baslik As String,  _
                    ByVal S2Baslik As String,  _
                    ByVal S3Baslik As String,  _
                    ByVal S4Baslik As String,  _
                    ByVal S5Baslik As String,  _
                    ByVal S6Baslik As String,  _
                    ByVal S7Baslik As String,  _
                    ByVal S8Baslik As String,  _
                    ByVal S9Baslik As String,  _
                    ByVal S10Baslik As String,  _
                    ByVal S11Baslik As String,  _
                    ByVal S1Veri As String,  _
                    ByVal S2Veri As String,  _
                    ByVal S3Veri As String,  _
                    ByVal S4Veri As String,  _
                    ByVal S5Veri As String,  _
                    ByVal S6Veri As String,  _
                    ByVal S7Veri As String,  _
                    ByVal S8Veri As String,  _
                    ByVal S9Veri As String,  _
                    ByVal S10Veri As String,  _
                    ByVal S11Veri As String,  _
                    ByVal S1Uzunluk As Integer,  _
                    ByVal S2Uzunluk As Integer,  _
                    ByVal S3Uzunluk As Integer,  _
                    ByVal S4Uzunluk As Integer,  _
                    ByVal S5Uzunluk As Integer,  _
                    ByVal S6Uzunluk As Integer,  _
                    ByVal S7Uzunluk As Integer,  _
                    ByVal S8Uzunluk As Integer,  _
                    ByVal S9Uzunluk As Integer,  _
                    ByVal S10Uzunluk As Integer,  _
                    ByVal S11Uzunluk As Integer,  _
                    ByVal KalemSayisi As Integer) As TBLYAZICIDETAYTASARIMRow
            Dim rowTBLYAZICIDETAYTASARIMRow As TBLYAZICIDETAYTASARIMRow = CType(Me.NewRow,TBLYAZICIDETAYTASARIMRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TasarimNo, S1Bosluk, S2Bosluk, S3Bosluk, S4Bosluk, S5Bosluk, S6Bosluk, S7Bosluk, S8Bosluk, S9Bosluk, S10Bosluk, S11Bosluk, S1Baslik, S2Baslik, S3Baslik, S4Baslik, S5Baslik, S6Baslik, S7Baslik, S8Baslik, S9Baslik, S10Baslik, S11Baslik, S1Veri, S2Veri, S3Veri, S4Veri, S5Veri, S6Veri, S7Veri, S8Veri, S9Veri, S10Veri, S11Veri, S1Uzunluk, S2Uzunluk, S3Uzunluk, S4Uzunluk, S5Uzunluk, S6Uzunluk, S7Uzunluk, S8Uzunluk, S9Uzunluk, S10Uzunluk, S11Uzunluk, KalemSayisi}
            rowTBLYAZICIDETAYTASARIMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLYAZICIDETAYTASARIMRow)
            Return rowTBLYAZICIDETAYTASARIMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLYAZICIDETAYTASARIMRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLYAZICIDETAYTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLYAZICIDETAYTASARIMDataTable = CType(MyBase.Clone,TBLYAZICIDETAYTASARIMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLYAZICIDETAYTASARIMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnTasarimNo = MyBase.Columns("TasarimNo")
            Me.columnS1Bosluk = MyBase.Columns("S1Bosluk")
            Me.columnS2Bosluk = MyBase.Columns("S2Bosluk")
            Me.columnS3Bosluk = MyBase.Columns("S3Bosluk")
            Me.columnS4Bosluk = MyBase.Columns("S4Bosluk")
            Me.columnS5Bosluk = MyBase.Columns("S5Bosluk")
            Me.columnS6Bosluk = MyBase.Columns("S6Bosluk")
            Me.columnS7Bosluk = MyBase.Columns("S7Bosluk")
            Me.columnS8Bosluk = MyBase.Columns("S8Bosluk")
            Me.columnS9Bosluk = MyBase.Columns("S9Bosluk")
            Me.columnS10Bosluk = MyBase.Columns("S10Bosluk")
            Me.columnS11Bosluk = MyBase.Columns("S11Bosluk")
            Me.columnS1Baslik = MyBase.Columns("S1Baslik")
            Me.columnS2Baslik = MyBase.Columns("S2Baslik")
            Me.columnS3Baslik = MyBase.Columns("S3Baslik")
            Me.columnS4Baslik = MyBase.Columns("S4Baslik")
            Me.columnS5Baslik = MyBase.Columns("S5Baslik")
            Me.columnS6Baslik = MyBase.Columns("S6Baslik")
            Me.columnS7Baslik = MyBase.Columns("S7Baslik")
            Me.columnS8Baslik = MyBase.Columns("S8Baslik")
            Me.columnS9Baslik = MyBase.Columns("S9Baslik")
            Me.columnS10Baslik = MyBase.Columns("S10Baslik")
            Me.columnS11Baslik = MyBase.Columns("S11Baslik")
            Me.columnS1Veri = MyBase.Columns("S1Veri")
            Me.columnS2Veri = MyBase.Columns("S2Veri")
            Me.columnS3Veri = MyBase.Columns("S3Veri")
            Me.columnS4Veri = MyBase.Columns("S4Veri")
            Me.columnS5Veri = MyBase.Columns("S5Veri")
            Me.columnS6Veri = MyBase.Columns("S6Veri")
            Me.columnS7Veri = MyBase.Columns("S7Veri")
            Me.columnS8Veri = MyBase.Columns("S8Veri")
            Me.columnS9Veri = MyBase.Columns("S9Veri")
            Me.columnS10Veri = MyBase.Columns("S10Veri")
            Me.columnS11Veri = MyBase.Columns("S11Veri")
            Me.columnS1Uzunluk = MyBase.Columns("S1Uzunluk")
            Me.columnS2Uzunluk = MyBase.Columns("S2Uzunluk")
            Me.columnS3Uzunluk = MyBase.Columns("S3Uzunluk")
            Me.columnS4Uzunluk = MyBase.Columns("S4Uzunluk")
            Me.columnS5Uzunluk = MyBase.Columns("S5Uzunluk")
            Me.columnS6Uzunluk = MyBase.Columns("S6Uzunluk")
            Me.columnS7Uzunluk = MyBase.Columns("S7Uzunluk")
            Me.columnS8Uzunluk = MyBase.Columns("S8Uzunluk")
            Me.columnS9Uzunluk = MyBase.Columns("S9Uzunluk")
            Me.columnS10Uzunluk = MyBase.Columns("S10Uzunluk")
            Me.columnS11Uzunluk = MyBase.Columns("S11Uzunluk")
            Me.columnKalemSayisi = MyBase.Columns("KalemSayisi")
        End Sub
        
    End Class
    
End Class
