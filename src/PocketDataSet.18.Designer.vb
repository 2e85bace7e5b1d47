Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLYAZICIDETAYTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIDETAYTASARIMRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnTasarimNo = New Global.System.Data.DataColumn("TasarimNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasarimNo)
            Me.columnS1Bosluk = New Global.System.Data.DataColumn("S1Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1Bosluk)
            Me.columnS2Bosluk = New Global.System.Data.DataColumn("S2Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2Bosluk)
            Me.columnS3Bosluk = New Global.System.Data.DataColumn("S3Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3Bosluk)
            Me.columnS4Bosluk = New Global.System.Data.DataColumn("S4Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS4Bosluk)
            Me.columnS5Bosluk = New Global.System.Data.DataColumn("S5Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS5Bosluk)
            Me.columnS6Bosluk = New Global.System.Data.DataColumn("S6Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6Bosluk)
            Me.columnS7Bosluk = New Global.System.Data.DataColumn("S7Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS7Bosluk)
            Me.columnS8Bosluk = New Global.System.Data.DataColumn("S8Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS8Bosluk)
            Me.columnS9Bosluk = New Global.System.Data.DataColumn("S9Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS9Bosluk)
            Me.columnS10Bosluk = New Global.System.Data.DataColumn("S10Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS10Bosluk)
            Me.columnS11Bosluk = New Global.System.Data.DataColumn("S11Bosluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS11Bosluk)
            Me.columnS1Baslik = New Global.System.Data.DataColumn("S1Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1Baslik)
            Me.columnS2Baslik = New Global.System.Data.DataColumn("S2Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2Baslik)
            Me.columnS3Baslik = New Global.System.Data.DataColumn("S3Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3Baslik)
            Me.columnS4Baslik = New Global.System.Data.DataColumn("S4Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS4Baslik)
            Me.columnS5Baslik = New Global.System.Data.DataColumn("S5Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS5Baslik)
            Me.columnS6Baslik = New Global.System.Data.DataColumn("S6Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6Baslik)
            Me.columnS7Baslik = New Global.System.Data.DataColumn("S7Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS7Baslik)
            Me.columnS8Baslik = New Global.System.Data.DataColumn("S8Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS8Baslik)
            Me.columnS9Baslik = New Global.System.Data.DataColumn("S9Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS9Baslik)
            Me.columnS10Baslik = New Global.System.Data.DataColumn("S10Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS10Baslik)
            Me.columnS11Baslik = New Global.System.Data.DataColumn("S11Baslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS11Baslik)
            Me.columnS1Veri = New Global.System.Data.DataColumn("S1Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1Veri)
            Me.columnS2Veri = New Global.System.Data.DataColumn("S2Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2Veri)
            Me.columnS3Veri = New Global.System.Data.DataColumn("S3Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3Veri)
            Me.columnS4Veri = New Global.System.Data.DataColumn("S4Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS4Veri)
            Me.columnS5Veri = New Global.System.Data.DataColumn("S5Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS5Veri)
            Me.columnS6Veri = New Global.System.Data.DataColumn("S6Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6Veri)
            Me.columnS7Veri = New Global.System.Data.DataColumn("S7Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS7Veri)
            Me.columnS8Veri = New Global.System.Data.DataColumn("S8Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS8Veri)
            Me.columnS9Veri = New Global.System.Data.DataColumn("S9Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS9Veri)
            Me.columnS10Veri = New Global.System.Data.DataColumn("S10Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS10Veri)
            Me.columnS11Veri = New Global.System.Data.DataColumn("S11Veri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS11Veri)
            Me.columnS1Uzunluk = New Global.System.Data.DataColumn("S1Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1Uzunluk)
            Me.columnS2Uzunluk = New Global.System.Data.DataColumn("S2Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2Uzunluk)
            Me.columnS3Uzunluk = New Global.System.Data.DataColumn("S3Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3Uzunluk)
            Me.columnS4Uzunluk = New Global.System.Data.DataColumn("S4Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS4Uzunluk)
            Me.columnS5Uzunluk = New Global.System.Data.DataColumn("S5Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS5Uzunluk)
            Me.columnS6Uzunluk = New Global.System.Data.DataColumn("S6Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6Uzunluk)
            Me.columnS7Uzunluk = New Global.System.Data.DataColumn("S7Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS7Uzunluk)
            Me.columnS8Uzunluk = New Global.System.Data.DataColumn("S8Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS8Uzunluk)
            Me.columnS9Uzunluk = New Global.System.Data.DataColumn("S9Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS9Uzunluk)
            Me.columnS10Uzunluk = New Global.System.Data.DataColumn("S10Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS10Uzunluk)
            Me.columnS11Uzunluk = New Global.System.Data.DataColumn("S11Uzunluk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS11Uzunluk)
            Me.columnKalemSayisi = New Global.System.Data.DataColumn("KalemSayisi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKalemSayisi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnS1Baslik.MaxLength = 15
            Me.columnS2Baslik.MaxLength = 15
            Me.columnS3Baslik.MaxLength = 15
            Me.columnS4Baslik.MaxLength = 15
            Me.columnS5Baslik.MaxLength = 15
            Me.columnS6Baslik.MaxLength = 15
            Me.columnS7Baslik.MaxLength = 15
            Me.columnS8Baslik.MaxLength = 15
            Me.columnS9Baslik.MaxLength = 15
            Me.columnS10Baslik.MaxLength = 15
            Me.columnS11Baslik.MaxLength = 15
            Me.columnS1Veri.MaxLength = 20
            Me.columnS2Veri.MaxLength = 20
            Me.columnS3Veri.MaxLength = 20
            Me.columnS4Veri.MaxLength = 20
            Me.columnS5Veri.MaxLength = 20
            Me.columnS6Veri.MaxLength = 20
            Me.columnS7Veri.MaxLength = 20
            Me.columnS8Veri.MaxLength = 20
            Me.columnS9Veri.MaxLength = 20
            Me.columnS10Veri.MaxLength = 20
            Me.columnS11Veri.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLYAZICIDETAYTASARIMRow() As TBLYAZICIDETAYTASARIMRow
            Return CType(Me.NewRow,TBLYAZICIDETAYTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLYAZICIDETAYTASARIMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLYAZICIDETAYTASARIMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLYAZICIDETAYTASARIMRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLYAZICIDETAYTASARIMRowChanged(Me, New TBLYAZICIDETAYTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIDETAYTASARIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLYAZICIDETAYTASARIMRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLYAZICIDETAYTASARIMRowChanging(Me, New TBLYAZICIDETAYTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIDETAYTASARIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLYAZICIDETAYTASARIMRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLYAZICIDETAYTASARIMRowDeleted(Me, New TBLYAZICIDETAYTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIDETAYTASARIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLYAZICIDETAYTASARIMRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLYAZICIDETAYTASARIMRowDeleting(Me, New TBLYAZICIDETAYTASARIMRowChangeEvent(CType(e.Row,TBLYAZICIDETAYTASARIMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTBLYAZICIDETAYTASARIMRow(ByVal row As TBLYAZICIDETAYTASARIMRow)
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
            attribute2.FixedValue = "TBLYAZICIDETAYTASARIMDataTable"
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
    Partial Public Class TBLYAZICIUSTTASARIMDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLYAZICIUSTTASARIMRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnTasarimNo As Global.System.Data.DataColumn
        
        Private columnSayfaUstBosluk As Global.System.Data.DataColumn
        
        Private columnB1Bosluk As Global.System.Data.DataColumn
        
        Private columnB2Bosluk As Global.System.Data.DataColumn
        
        Private columnB3Bosluk As Global.System.Data.DataColumn
        
        Private columnB4Bosluk As Global.System.Data.DataColumn
        
        Private columnB5Bosluk As Global.System.Data.DataColumn
        
        Private columnB6Bosluk As Global.System.Data.DataColumn
        
        Private columnB7Bosluk As Global.System.Data.DataColumn
        
        Private columnB8Bosluk As Global.System.Data.DataColumn
        
        Private columnB9Bosluk As Global.System.Data.DataColumn
        
        Private columnB10Bosluk As Global.System.Data.DataColumn
        
        Private columnB11Bosluk As Global.System.Data.DataColumn
        
        Private columnB12Bosluk As Global.System.Data.DataColumn
        
        Private columnB13Bosluk As Global.System.Data.DataColumn
        
        Private columnB14Bosluk As Global.System.Data.DataColumn
        
        Private columnB15Bosluk As Global.System.Data.DataColumn
        
        Private columnB1Baslik As Global.System.Data.DataColumn
        
        Private columnB2Baslik As Global.System.Data.DataColumn
        
        Private columnB3Baslik As Global.System.Data.DataColumn
        
        Private columnB4Baslik As Global.System.Data.DataColumn
        
        Private columnB5Baslik As Global.System.Data.DataColumn
        
        Private columnB6Baslik As Global.System.Data.DataColumn
        
        Private columnB7Baslik As Global.System.Data.DataColumn
        
        Private columnB8Baslik As Global.System.Data.DataColumn
        
        Private columnB9Baslik As Global.System.Data.DataColumn
        
        Private columnB10Baslik As Global.System.Data.DataColumn
        
        Private columnB11Baslik As Global.System.Data.DataColumn
        
        Private columnB12Baslik As Global.System.Data.DataColumn
        
        Private columnB13Baslik As Global.System.Data.DataColumn
        
        Private columnB14Baslik As Global.System.Data.DataColumn
        
        Private columnB15Baslik As Global.System.Data.DataColumn
        
        Private columnB1BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB2BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB3BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB4BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB5BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB6BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB7BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB8BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB9BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB10BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB11BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB12BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB13BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB14BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB15BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB1Veri As Global.System.Data.DataColumn
        
        Private columnB2Veri As Global.System.Data.DataColumn
        
        Private columnB3Veri As Global.System.Data.DataColumn
        
        Private columnB4Veri As Global.System.Data.DataColumn
        
        Private columnB5Veri As Global.System.Data.DataColumn
        
        Private columnB6Veri As Global.System.Data.DataColumn
        
        Private columnB7Veri As Global.System.Data.DataColumn
        
        Private columnB8Veri As Global.System.Data.DataColumn
        
        Private columnB9Veri As Global.System.Data.DataColumn
        
        Private columnB10Veri As Global.System.Data.DataColumn
        
        Private columnB11Veri As Global.System.Data.DataColumn
        
        Private columnB12Veri As Global.System.Data.DataColumn
        
        Private columnB13Veri As Global.System.Data.DataColumn
        
        Private columnB14Veri As Global.System.Data.DataColumn
        
        Private columnB15Veri As Global.System.Data.DataColumn
        
        Private columnB1VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB2VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB3VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB4VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB5VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB6VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB7VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB8VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB9VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB10VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB11VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB12VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB13VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB14VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB15VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnBlokArasi As Global.System.Data.DataColumn
        
        Private columnB16Bosluk As Global.System.Data.DataColumn
        
        Private columnB17Bosluk As Global.System.Data.DataColumn
        
        Private columnB18Bosluk As Global.System.Data.DataColumn
        
        Private columnB19Bosluk As Global.System.Data.DataColumn
        
        Private columnB20Bosluk As Global.System.Data.DataColumn
        
        Private columnB21Bosluk As Global.System.Data.DataColumn
        
        Private columnB22Bosluk As Global.System.Data.DataColumn
        
        Private columnB23Bosluk As Global.System.Data.DataColumn
        
        Private columnB24Bosluk As Global.System.Data.DataColumn
        
        Private columnB25Bosluk As Global.System.Data.DataColumn
        
        Private columnB26Bosluk As Global.System.Data.DataColumn
        
        Private columnB27Bosluk As Global.System.Data.DataColumn
        
        Private columnB28Bosluk As Global.System.Data.DataColumn
        
        Private columnB29Bosluk As Global.System.Data.DataColumn
        
        Private columnB30Bosluk As Global.System.Data.DataColumn
        
        Private columnB16Baslik As Global.System.Data.DataColumn
        
        Private columnB17Baslik As Global.System.Data.DataColumn
        
        Private columnB18Baslik As Global.System.Data.DataColumn
        
        Private columnB19Baslik As Global.System.Data.DataColumn
        
        Private columnB20Baslik As Global.System.Data.DataColumn
        
        Private columnB21Baslik As Global.System.Data.DataColumn
        
        Private columnB22Baslik As Global.System.Data.DataColumn
        
        Private columnB23Baslik As Global.System.Data.DataColumn
        
        Private columnB24Baslik As Global.System.Data.DataColumn
        
        Private columnB25Baslik As Global.System.Data.DataColumn
        
        Private columnB26Baslik As Global.System.Data.DataColumn
        
        Private columnB27Baslik As Global.System.Data.DataColumn
        
        Private columnB28Baslik As Global.System.Data.DataColumn
        
        Private columnB29Baslik As Global.System.Data.DataColumn
        
        Private columnB30Baslik As Global.System.Data.DataColumn
        
        Private columnB16BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB17BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB18BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB19BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB20BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB21BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB22BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB23BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB24BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB25BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB26BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB27BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB28BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB29BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB30BaslikUzunluk As Global.System.Data.DataColumn
        
        Private columnB16Veri As Global.System.Data.DataColumn
        
        Private columnB17Veri As Global.System.Data.DataColumn
        
        Private columnB18Veri As Global.System.Data.DataColumn
        
        Private columnB19Veri As Global.System.Data.DataColumn
        
        Private columnB20Veri As Global.System.Data.DataColumn
        
        Private columnB21Veri As Global.System.Data.DataColumn
        
        Private columnB22Veri As Global.System.Data.DataColumn
        
        Private columnB23Veri As Global.System.Data.DataColumn
        
        Private columnB24Veri As Global.System.Data.DataColumn
        
        Private columnB25Veri As Global.System.Data.DataColumn
        
        Private columnB26Veri As Global.System.Data.DataColumn
        
        Private columnB27Veri As Global.System.Data.DataColumn
        
        Private columnB28Veri As Global.System.Data.DataColumn
        
        Private columnB29Veri As Global.System.Data.DataColumn
        
        Private columnB30Veri As Global.System.Data.DataColumn
        
        Private columnB16VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB17VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB18VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB19VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB20VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB21VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB22VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB23VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB24VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB25VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB26VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB27VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB28VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB29VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnB30VeriUzunluk As Global.System.Data.DataColumn
        
        Private columnUstBlokArasi As Global.System.Data.DataColumn
        
        Private columnUstBlokSayisi As Global.System.Data.DataColumn
        
        Public Event TBLYAZICIUSTTASARIMRowChanging As TBLYAZICIUSTTASARIMRowChangeEventHandler
        
        Public Event TBLYAZICIUSTTASARIMRowChanged As TBLYAZICIUSTTASARIMRowChangeEventHandler
        
        Public Event TBLYAZICIUSTTASARIMRowDeleting As TBLYAZICIUSTTASARIMRowChangeEventHandler
        
        Public Event TBLYAZICIUSTTASARIMRowDeleted As TBLYAZICIUSTTASARIMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLYAZICIUSTTASARIM"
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
        Public ReadOnly Property SayfaUstBoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSayfaUstBosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B1BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB1Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B2BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB2Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B3BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB3Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B4BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB4Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B5BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB5Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B6BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB6Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B7BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB7Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B8BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB8Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B9BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB9Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B10BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB10Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B11BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB11Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B12BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB12Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B13BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB13Bosluk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B14BoslukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB14Bosluk
            End Get
        End Property
        
    End Class
    
End Class
