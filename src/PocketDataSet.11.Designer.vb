Option Strict Off
Option Explicit On

Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLSTOKHARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSTOKHARRow)
        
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
            attribute2.FixedValue = "TBLSTOKHARDataTable"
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
    Partial Public Class TBLSTOKHARDETBAGDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLSTOKHARDETBAGRow)
        
        Private columnNoid As Global.System.Data.DataColumn
        
        Private columnFisNo As Global.System.Data.DataColumn
        
        Private columnHareketTuru As Global.System.Data.DataColumn
        
        Private columnCariNo As Global.System.Data.DataColumn
        
        Private columnCariKodu As Global.System.Data.DataColumn
        
        Private columnCariAdi As Global.System.Data.DataColumn
        
        Private columnIslemTarihi As Global.System.Data.DataColumn
        
        Private columnIslemTipi As Global.System.Data.DataColumn
        
        Private columnKdvHD As Global.System.Data.DataColumn
        
        Private columnAcikKapali As Global.System.Data.DataColumn
        
        Private columnVadeGun As Global.System.Data.DataColumn
        
        Private columnIrsaliyeNo As Global.System.Data.DataColumn
        
        Private columnIrsaliyeTarihi As Global.System.Data.DataColumn
        
        Private columnAciklama1 As Global.System.Data.DataColumn
        
        Private columnAciklama2 As Global.System.Data.DataColumn
        
        Private columnAciklama3 As Global.System.Data.DataColumn
        
        Private columnYazdir As Global.System.Data.DataColumn
        
        Private columnYazarKasaNo As Global.System.Data.DataColumn
        
        Private columnEkIsk1 As Global.System.Data.DataColumn
        
        Private columnEkIsk2 As Global.System.Data.DataColumn
        
        Private columnEkIsk3 As Global.System.Data.DataColumn
        
        Private columnEkIsk1Tutar As Global.System.Data.DataColumn
        
        Private columnEkIsk2Tutar As Global.System.Data.DataColumn
        
        Private columnEkIsk3Tutar As Global.System.Data.DataColumn
        
        Private columnTutar As Global.System.Data.DataColumn
        
        Private columnEkIskTutar As Global.System.Data.DataColumn
        
        Private columnSatirIskTutar As Global.System.Data.DataColumn
        
        Private columnKdvTutar As Global.System.Data.DataColumn
        
        Private columnGenelTutar As Global.System.Data.DataColumn
        
        Private columnIslemNo As Global.System.Data.DataColumn
        
        Private columnPocketIslemNo As Global.System.Data.DataColumn
        
        Private columnTevkifat As Global.System.Data.DataColumn
        
        Private columnTevkifatTutar As Global.System.Data.DataColumn
        
        Private columnAdresNo As Global.System.Data.DataColumn
        
        Private columnIskliTutar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLSTOKHARDETBAG"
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
        Public ReadOnly Property FisNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFisNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HareketTuruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHareketTuru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CariNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCariNo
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
        Public ReadOnly Property IslemTarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IslemTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslemTipi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KdvHDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvHD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcikKapaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcikKapali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VadeGunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVadeGun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IrsaliyeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrsaliyeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IrsaliyeTarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrsaliyeTarihi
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
        Public ReadOnly Property Aciklama3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YazdirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYazdir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YazarKasaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYazarKasaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIsk1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIsk2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIsk3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIsk1TutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk1Tutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIsk2TutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk2Tutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIsk3TutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIsk3Tutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EkIskTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkIskTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SatirIskTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSatirIskTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KdvTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKdvTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenelTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenelTutar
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
        Public ReadOnly Property TevkifatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTevkifat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TevkifatTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTevkifatTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdresNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IskliTutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIskliTutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As TBLSTOKHARDETBAGRow
            Get
                Return CType(Me.Rows(index),TBLSTOKHARDETBAGRow)
            End Get
        End Property
        
        Public Event TBLSTOKHARDETBAGRowChanging As TBLSTOKHARDETBAGRowChangeEventHandler
        
        Public Event TBLSTOKHARDETBAGRowChanged As TBLSTOKHARDETBAGRowChangeEventHandler
        
        Public Event TBLSTOKHARDETBAGRowDeleting As TBLSTOKHARDETBAGRowChangeEventHandler
        
        Public Event TBLSTOKHARDETBAGRowDeleted As TBLSTOKHARDETBAGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTBLSTOKHARDETBAGRow(ByVal row As TBLSTOKHARDETBAGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTBLSTOKHARDETBAGRow( _
                    ByVal FisNo As Integer,  _
                    ByVal HareketTuru As String,  _
                    ByVal CariNo As Integer,  _
                    ByVal CariKodu As String,  _
                    ByVal CariAdi As String,  _
                    ByVal IslemTarihi As Date,  _
                    ByVal IslemTipi As String,  _
                    ByVal KdvHD As String,  _
                    ByVal AcikKapali As String,  _
                    ByVal VadeGun As Integer,  _
                    ByVal IrsaliyeNo As Integer,  _
                    ByVal IrsaliyeTarihi As Date,  _
                    ByVal Aciklama1 As String,  _
                    ByVal Aciklama2 As String,  _
                    ByVal Aciklama3 As String,  _
                    ByVal Yazdir As String,  _
                    ByVal YazarKasaNo As Integer,  _
                    ByVal EkIsk1 As Double,  _
                    ByVal EkIsk2 As Double,  _
                    ByVal EkIsk3 As Double,  _
                    ByVal EkIsk1Tutar As Double,  _
                    ByVal EkIsk2Tutar As Double,  _
                    ByVal EkIsk3Tutar As Double,  _
                    ByVal Tutar As Double,  _
                    ByVal EkIskTutar As Double,  _
                    ByVal SatirIskTutar As Double,  _
                    ByVal KdvTutar As Double,  _
                    ByVal GenelTutar As Double,  _
                    ByVal IslemNo As Integer,  _
                    ByVal PocketIslemNo As Integer,  _
                    ByVal Tevkifat As Double,  _
                    ByVal TevkifatTutar As Double,  _
                    ByVal AdresNo As Integer,  _
                    ByVal IskliTutar As Double) As TBLSTOKHARDETBAGRow
            Dim rowTBLSTOKHARDETBAGRow As TBLSTOKHARDETBAGRow = CType(Me.NewRow,TBLSTOKHARDETBAGRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTarihi, IslemTipi, KdvHD, AcikKapali, VadeGun, IrsaliyeNo, IrsaliyeTarihi, Aciklama1, Aciklama2, Aciklama3, Yazdir, YazarKasaNo, EkIsk1, EkIsk2, EkIsk3, EkIsk1Tutar, EkIsk2Tutar, EkIsk3Tutar, Tutar, EkIskTutar, SatirIskTutar, KdvTutar, GenelTutar, IslemNo, PocketIslemNo, Tevkifat, TevkifatTutar, AdresNo, IskliTutar}
            rowTBLSTOKHARDETBAGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLSTOKHARDETBAGRow)
            Return rowTBLSTOKHARDETBAGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNoid(ByVal Noid As Integer) As TBLSTOKHARDETBAGRow
            Return CType(Me.Rows.Find(New Object() {Noid}),TBLSTOKHARDETBAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLSTOKHARDETBAGDataTable = CType(MyBase.Clone,TBLSTOKHARDETBAGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLSTOKHARDETBAGDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNoid = MyBase.Columns("Noid")
            Me.columnFisNo = MyBase.Columns("FisNo")
            Me.columnHareketTuru = MyBase.Columns("HareketTuru")
            Me.columnCariNo = MyBase.Columns("CariNo")
            Me.columnCariKodu = MyBase.Columns("CariKodu")
            Me.columnCariAdi = MyBase.Columns("CariAdi")
            Me.columnIslemTarihi = MyBase.Columns("IslemTarihi")
            Me.columnIslemTipi = MyBase.Columns("IslemTipi")
            Me.columnKdvHD = MyBase.Columns("KdvHD")
            Me.columnAcikKapali = MyBase.Columns("AcikKapali")
            Me.columnVadeGun = MyBase.Columns("VadeGun")
            Me.columnIrsaliyeNo = MyBase.Columns("IrsaliyeNo")
            Me.columnIrsaliyeTarihi = MyBase.Columns("IrsaliyeTarihi")
            Me.columnAciklama1 = MyBase.Columns("Aciklama1")
            Me.columnAciklama2 = MyBase.Columns("Aciklama2")
            Me.columnAciklama3 = MyBase.Columns("Aciklama3")
            Me.columnYazdir = MyBase.Columns("Yazdir")
            Me.columnYazarKasaNo = MyBase.Columns("YazarKasaNo")
            Me.columnEkIsk1 = MyBase.Columns("EkIsk1")
            Me.columnEkIsk2 = MyBase.Columns("EkIsk2")
            Me.columnEkIsk3 = MyBase.Columns("EkIsk3")
            Me.columnEkIsk1Tutar = MyBase.Columns("EkIsk1Tutar")
            Me.columnEkIsk2Tutar = MyBase.Columns("EkIsk2Tutar")
            Me.columnEkIsk3Tutar = MyBase.Columns("EkIsk3Tutar")
            Me.columnTutar = MyBase.Columns("Tutar")
            Me.columnEkIskTutar = MyBase.Columns("EkIskTutar")
            Me.columnSatirIskTutar = MyBase.Columns("SatirIskTutar")
            Me.columnKdvTutar = MyBase.Columns("KdvTutar")
            Me.columnGenelTutar = MyBase.Columns("GenelTutar")
            Me.columnIslemNo = MyBase.Columns("IslemNo")
            Me.columnPocketIslemNo = MyBase.Columns("PocketIslemNo")
            Me.columnTevkifat = MyBase.Columns("Tevkifat")
            Me.columnTevkifatTutar = MyBase.Columns("TevkifatTutar")
            Me.columnAdresNo = MyBase.Columns("AdresNo")
            Me.columnIskliTutar = MyBase.Columns("IskliTutar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNoid = New Global.System.Data.DataColumn("Noid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoid)
            Me.columnFisNo = New Global.System.Data.DataColumn("FisNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFisNo)
            Me.columnHareketTuru = New Global.System.Data.DataColumn("HareketTuru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHareketTuru)
            Me.columnCariNo = New Global.System.Data.DataColumn("CariNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariNo)
            Me.columnCariKodu = New Global.System.Data.DataColumn("CariKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariKodu)
            Me.columnCariAdi = New Global.System.Data.DataColumn("CariAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCariAdi)
            Me.columnIslemTarihi = New Global.System.Data.DataColumn("IslemTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTarihi)
            Me.columnIslemTipi = New Global.System.Data.DataColumn("IslemTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemTipi)
            Me.columnKdvHD = New Global.System.Data.DataColumn("KdvHD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvHD)
            Me.columnAcikKapali = New Global.System.Data.DataColumn("AcikKapali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcikKapali)
            Me.columnVadeGun = New Global.System.Data.DataColumn("VadeGun", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVadeGun)
            Me.columnIrsaliyeNo = New Global.System.Data.DataColumn("IrsaliyeNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrsaliyeNo)
            Me.columnIrsaliyeTarihi = New Global.System.Data.DataColumn("IrsaliyeTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrsaliyeTarihi)
            Me.columnAciklama1 = New Global.System.Data.DataColumn("Aciklama1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama1)
            Me.columnAciklama2 = New Global.System.Data.DataColumn("Aciklama2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama2)
            Me.columnAciklama3 = New Global.System.Data.DataColumn("Aciklama3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama3)
            Me.columnYazdir = New Global.System.Data.DataColumn("Yazdir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYazdir)
            Me.columnYazarKasaNo = New Global.System.Data.DataColumn("YazarKasaNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYazarKasaNo)
            Me.columnEkIsk1 = New Global.System.Data.DataColumn("EkIsk1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk1)
            Me.columnEkIsk2 = New Global.System.Data.DataColumn("EkIsk2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk2)
            Me.columnEkIsk3 = New Global.System.Data.DataColumn("EkIsk3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk3)
            Me.columnEkIsk1Tutar = New Global.System.Data.DataColumn("EkIsk1Tutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk1Tutar)
            Me.columnEkIsk2Tutar = New Global.System.Data.DataColumn("EkIsk2Tutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk2Tutar)
            Me.columnEkIsk3Tutar = New Global.System.Data.DataColumn("EkIsk3Tutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIsk3Tutar)
            Me.columnTutar = New Global.System.Data.DataColumn("Tutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTutar)
            Me.columnEkIskTutar = New Global.System.Data.DataColumn("EkIskTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkIskTutar)
            Me.columnSatirIskTutar = New Global.System.Data.DataColumn("SatirIskTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatirIskTutar)
            Me.columnKdvTutar = New Global.System.Data.DataColumn("KdvTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKdvTutar)
            Me.columnGenelTutar = New Global.System.Data.DataColumn("GenelTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenelTutar)
            Me.columnIslemNo = New Global.System.Data.DataColumn("IslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslemNo)
            Me.columnPocketIslemNo = New Global.System.Data.DataColumn("PocketIslemNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPocketIslemNo)
            Me.columnTevkifat = New Global.System.Data.DataColumn("Tevkifat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTevkifat)
            Me.columnTevkifatTutar = New Global.System.Data.DataColumn("TevkifatTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTevkifatTutar)
            Me.columnAdresNo = New Global.System.Data.DataColumn("AdresNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresNo)
            Me.columnIskliTutar = New Global.System.Data.DataColumn("IskliTutar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIskliTutar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNoid}, true))
            Me.columnNoid.AutoIncrement = true
            Me.columnNoid.AutoIncrementSeed = -1
            Me.columnNoid.AutoIncrementStep = -1
            Me.columnNoid.AllowDBNull = false
            Me.columnNoid.ReadOnly = true
            Me.columnNoid.Unique = true
            Me.columnHareketTuru.MaxLength = 1
            Me.columnCariKodu.MaxLength = 20
            Me.columnCariAdi.MaxLength = 50
            Me.columnIslemTipi.MaxLength = 20
            Me.columnKdvHD.MaxLength = 1
            Me.columnAcikKapali.MaxLength = 1
            Me.columnAciklama1.MaxLength = 15
            Me.columnAciklama2.MaxLength = 15
            Me.columnAciklama3.MaxLength = 15
            Me.columnYazdir.MaxLength = 1
            Me.columnEkIsk1.DefaultValue = CType(0,Double)
            Me.columnEkIsk2.DefaultValue = CType(0,Double)
            Me.columnEkIsk3.DefaultValue = CType(0,Double)
            Me.columnEkIsk1Tutar.DefaultValue = CType(0,Double)
            Me.columnEkIsk2Tutar.DefaultValue = CType(0,Double)
            Me.columnEkIsk3Tutar.DefaultValue = CType(0,Double)
            Me.columnTutar.DefaultValue = CType(0,Double)
            Me.columnEkIskTutar.DefaultValue = CType(0,Double)
            Me.columnSatirIskTutar.DefaultValue = CType(0,Double)
            Me.columnKdvTutar.DefaultValue = CType(0,Double)
            Me.columnGenelTutar.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTBLSTOKHARDETBAGRow() As TBLSTOKHARDETBAGRow
            Return CType(Me.NewRow,TBLSTOKHARDETBAGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLSTOKHARDETBAGRow(builder)
        End Function
        
    End Class
    
End Class
