Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PocketDataSet")>  _
Partial Public Class PocketDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTBLBORDRO As TBLBORDRODataTable
    
    Private tableTBLCARIISLEMLER As TBLCARIISLEMLERDataTable
    
    Private tableTBLCARIKARTLAR As TBLCARIKARTLARDataTable
    
    Private tableTBLCEKSENET As TBLCEKSENETDataTable
    
    Private tableTBLDEPOHARDETBAG As TBLDEPOHARDETBAGDataTable
    
    Private tableTBLGELIRGIDER As TBLGELIRGIDERDataTable
    
    Private tableTBLGELIRGIDERTANIM As TBLGELIRGIDERTANIMDataTable
    
    Private tableTBLGRUP As TBLGRUPDataTable
    
    Private tableTBLKASA As TBLKASADataTable
    
    Private tableTBLKONTROL As TBLKONTROLDataTable
    
    Private tableTBLSONSATISFIYAT As TBLSONSATISFIYATDataTable
    
    Private tableTBLSTOKHAR As TBLSTOKHARDataTable
    
    Private tableTBLSTOKHARDETBAG As TBLSTOKHARDETBAGDataTable
    
    Private tableTBLSTOKKARTLARI As TBLSTOKKARTLARIDataTable
    
    Private tableTBLTAHSILATRAPORU As TBLTAHSILATRAPORUDataTable
    
    Private tableTBLYAZICIALTTASARIM As TBLYAZICIALTTASARIMDataTable
    
    Private tableTBLYAZICIDETAYTASARIM As TBLYAZICIDETAYTASARIMDataTable
    
    Private tableTBLYAZICIUSTTASARIM As TBLYAZICIUSTTASARIMDataTable
    
    Private tableTBLZIYARET As TBLZIYARETDataTable
    
    Private tableTBLFIYATGRUP As TBLFIYATGRUPDataTable
    
    Private tableTBLKAMPANYA As TBLKAMPANYADataTable
    
    Private tableTBLKULLANICILAR As TBLKULLANICILARDataTable
    
    Private tableTBLSABITLER As TBLSABITLERDataTable
    
    Private tableTBLKASAHAREKETLERI As TBLKASAHAREKETLERIDataTable
    
    Private tableTBLYETKILER As TBLYETKILERDataTable
    
    Private tableTBLCARICLUBKART As TBLCARICLUBKARTDataTable
    
    Private tableTBLACIKLAMA As TBLACIKLAMADataTable
    
    Private tableTBLKAMPANYALISTOK As TBLKAMPANYALISTOKDataTable
    
    Private tableTBLCARIBARKODLARI As TBLCARIBARKODLARIDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLBORDRO() As TBLBORDRODataTable
        Get
            Return Me.tableTBLBORDRO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLCARIISLEMLER() As TBLCARIISLEMLERDataTable
        Get
            Return Me.tableTBLCARIISLEMLER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLCARIKARTLAR() As TBLCARIKARTLARDataTable
        Get
            Return Me.tableTBLCARIKARTLAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLCEKSENET() As TBLCEKSENETDataTable
        Get
            Return Me.tableTBLCEKSENET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLDEPOHARDETBAG() As TBLDEPOHARDETBAGDataTable
        Get
            Return Me.tableTBLDEPOHARDETBAG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLGELIRGIDER() As TBLGELIRGIDERDataTable
        Get
            Return Me.tableTBLGELIRGIDER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLGELIRGIDERTANIM() As TBLGELIRGIDERTANIMDataTable
        Get
            Return Me.tableTBLGELIRGIDERTANIM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLGRUP() As TBLGRUPDataTable
        Get
            Return Me.tableTBLGRUP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLKASA() As TBLKASADataTable
        Get
            Return Me.tableTBLKASA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLKONTROL() As TBLKONTROLDataTable
        Get
            Return Me.tableTBLKONTROL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLSONSATISFIYAT() As TBLSONSATISFIYATDataTable
        Get
            Return Me.tableTBLSONSATISFIYAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLSTOKHAR() As TBLSTOKHARDataTable
        Get
            Return Me.tableTBLSTOKHAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLSTOKHARDETBAG() As TBLSTOKHARDETBAGDataTable
        Get
            Return Me.tableTBLSTOKHARDETBAG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLSTOKKARTLARI() As TBLSTOKKARTLARIDataTable
        Get
            Return Me.tableTBLSTOKKARTLARI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLTAHSILATRAPORU() As TBLTAHSILATRAPORUDataTable
        Get
            Return Me.tableTBLTAHSILATRAPORU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLYAZICIALTTASARIM() As TBLYAZICIALTTASARIMDataTable
        Get
            Return Me.tableTBLYAZICIALTTASARIM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLYAZICIDETAYTASARIM() As TBLYAZICIDETAYTASARIMDataTable
        Get
            Return Me.tableTBLYAZICIDETAYTASARIM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLYAZICIUSTTASARIM() As TBLYAZICIUSTTASARIMDataTable
        Get
            Return Me.tableTBLYAZICIUSTTASARIM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLZIYARET() As TBLZIYARETDataTable
        Get
            Return Me.tableTBLZIYARET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLFIYATGRUP() As TBLFIYATGRUPDataTable
        Get
            Return Me.tableTBLFIYATGRUP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLKAMPANYA() As TBLKAMPANYADataTable
        Get
            Return Me.tableTBLKAMPANYA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLKULLANICILAR() As TBLKULLANICILARDataTable
        Get
            Return Me.tableTBLKULLANICILAR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLSABITLER() As TBLSABITLERDataTable
        Get
            Return Me.tableTBLSABITLER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLKASAHAREKETLERI() As TBLKASAHAREKETLERIDataTable
        Get
            Return Me.tableTBLKASAHAREKETLERI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLYETKILER() As TBLYETKILERDataTable
        Get
            Return Me.tableTBLYETKILER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLCARICLUBKART() As TBLCARICLUBKARTDataTable
        Get
            Return Me.tableTBLCARICLUBKART
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLACIKLAMA() As TBLACIKLAMADataTable
        Get
            Return Me.tableTBLACIKLAMA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLKAMPANYALISTOK() As TBLKAMPANYALISTOKDataTable
        Get
            Return Me.tableTBLKAMPANYALISTOK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TBLCARIBARKODLARI() As TBLCARIBARKODLARIDataTable
        Get
            Return Me.tableTBLCARIBARKODLARI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PocketDataSet = CType(MyBase.Clone,PocketDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TBLBORDRO")) Is Nothing) Then
                MyBase.Tables.Add(New TBLBORDRODataTable(ds.Tables("TBLBORDRO")))
            End If
            If (Not (ds.Tables("TBLCARIISLEMLER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCARIISLEMLERDataTable(ds.Tables("TBLCARIISLEMLER")))
            End If
            If (Not (ds.Tables("TBLCARIKARTLAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCARIKARTLARDataTable(ds.Tables("TBLCARIKARTLAR")))
            End If
            If (Not (ds.Tables("TBLCEKSENET")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCEKSENETDataTable(ds.Tables("TBLCEKSENET")))
            End If
            If (Not (ds.Tables("TBLDEPOHARDETBAG")) Is Nothing) Then
                MyBase.Tables.Add(New TBLDEPOHARDETBAGDataTable(ds.Tables("TBLDEPOHARDETBAG")))
            End If
            If (Not (ds.Tables("TBLGELIRGIDER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLGELIRGIDERDataTable(ds.Tables("TBLGELIRGIDER")))
            End If
            If (Not (ds.Tables("TBLGELIRGIDERTANIM")) Is Nothing) Then
                MyBase.Tables.Add(New TBLGELIRGIDERTANIMDataTable(ds.Tables("TBLGELIRGIDERTANIM")))
            End If
            If (Not (ds.Tables("TBLGRUP")) Is Nothing) Then
                MyBase.Tables.Add(New TBLGRUPDataTable(ds.Tables("TBLGRUP")))
            End If
            If (Not (ds.Tables("TBLKASA")) Is Nothing) Then
                MyBase.Tables.Add(New TBLKASADataTable(ds.Tables("TBLKASA")))
            End If
            If (Not (ds.Tables("TBLKONTROL")) Is Nothing) Then
                MyBase.Tables.Add(New TBLKONTROLDataTable(ds.Tables("TBLKONTROL")))
            End If
            If (Not (ds.Tables("TBLSONSATISFIYAT")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSONSATISFIYATDataTable(ds.Tables("TBLSONSATISFIYAT")))
            End If
            If (Not (ds.Tables("TBLSTOKHAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSTOKHARDataTable(ds.Tables("TBLSTOKHAR")))
            End If
            If (Not (ds.Tables("TBLSTOKHARDETBAG")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSTOKHARDETBAGDataTable(ds.Tables("TBLSTOKHARDETBAG")))
            End If
            If (Not (ds.Tables("TBLSTOKKARTLARI")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSTOKKARTLARIDataTable(ds.Tables("TBLSTOKKARTLARI")))
            End If
            If (Not (ds.Tables("TBLTAHSILATRAPORU")) Is Nothing) Then
                MyBase.Tables.Add(New TBLTAHSILATRAPORUDataTable(ds.Tables("TBLTAHSILATRAPORU")))
            End If
            If (Not (ds.Tables("TBLYAZICIALTTASARIM")) Is Nothing) Then
                MyBase.Tables.Add(New TBLYAZICIALTTASARIMDataTable(ds.Tables("TBLYAZICIALTTASARIM")))
            End If
            If (Not (ds.Tables("TBLYAZICIDETAYTASARIM")) Is Nothing) Then
                MyBase.Tables.Add(New TBLYAZICIDETAYTASARIMDataTable(ds.Tables("TBLYAZICIDETAYTASARIM")))
            End If
            If (Not (ds.Tables("TBLYAZICIUSTTASARIM")) Is Nothing) Then
                MyBase.Tables.Add(New TBLYAZICIUSTTASARIMDataTable(ds.Tables("TBLYAZICIUSTTASARIM")))
            End If
            If (Not (ds.Tables("TBLZIYARET")) Is Nothing) Then
                MyBase.Tables.Add(New TBLZIYARETDataTable(ds.Tables("TBLZIYARET")))
            End If
            If (Not (ds.Tables("TBLFIYATGRUP")) Is Nothing) Then
                MyBase.Tables.Add(New TBLFIYATGRUPDataTable(ds.Tables("TBLFIYATGRUP")))
            End If
            If (Not (ds.Tables("TBLKAMPANYA")) Is Nothing) Then
                MyBase.Tables.Add(New TBLKAMPANYADataTable(ds.Tables("TBLKAMPANYA")))
            End If
            If (Not (ds.Tables("TBLKULLANICILAR")) Is Nothing) Then
                MyBase.Tables.Add(New TBLKULLANICILARDataTable(ds.Tables("TBLKULLANICILAR")))
            End If
            If (Not (ds.Tables("TBLSABITLER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLSABITLERDataTable(ds.Tables("TBLSABITLER")))
            End If
            If (Not (ds.Tables("TBLKASAHAREKETLERI")) Is Nothing) Then
                MyBase.Tables.Add(New TBLKASAHAREKETLERIDataTable(ds.Tables("TBLKASAHAREKETLERI")))
            End If
            If (Not (ds.Tables("TBLYETKILER")) Is Nothing) Then
                MyBase.Tables.Add(New TBLYETKILERDataTable(ds.Tables("TBLYETKILER")))
            End If
            If (Not (ds.Tables("TBLCARICLUBKART")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCARICLUBKARTDataTable(ds.Tables("TBLCARICLUBKART")))
            End If
            If (Not (ds.Tables("TBLACIKLAMA")) Is Nothing) Then
                MyBase.Tables.Add(New TBLACIKLAMADataTable(ds.Tables("TBLACIKLAMA")))
            End If
            If (Not (ds.Tables("TBLKAMPANYALISTOK")) Is Nothing) Then
                MyBase.Tables.Add(New TBLKAMPANYALISTOKDataTable(ds.Tables("TBLKAMPANYALISTOK")))
            End If
            If (Not (ds.Tables("TBLCARIBARKODLARI")) Is Nothing) Then
                MyBase.Tables.Add(New TBLCARIBARKODLARIDataTable(ds.Tables("TBLCARIBARKODLARI")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableTBLBORDRO = CType(MyBase.Tables("TBLBORDRO"),TBLBORDRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLBORDRO) Is Nothing) Then
                Me.tableTBLBORDRO.InitVars
            End If
        End If
        Me.tableTBLCARIISLEMLER = CType(MyBase.Tables("TBLCARIISLEMLER"),TBLCARIISLEMLERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLCARIISLEMLER) Is Nothing) Then
                Me.tableTBLCARIISLEMLER.InitVars
            End If
        End If
        Me.tableTBLCARIKARTLAR = CType(MyBase.Tables("TBLCARIKARTLAR"),TBLCARIKARTLARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLCARIKARTLAR) Is Nothing) Then
                Me.tableTBLCARIKARTLAR.InitVars
            End If
        End If
        Me.tableTBLCEKSENET = CType(MyBase.Tables("TBLCEKSENET"),TBLCEKSENETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLCEKSENET) Is Nothing) Then
                Me.tableTBLCEKSENET.InitVars
            End If
        End If
        Me.tableTBLDEPOHARDETBAG = CType(MyBase.Tables("TBLDEPOHARDETBAG"),TBLDEPOHARDETBAGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLDEPOHARDETBAG) Is Nothing) Then
                Me.tableTBLDEPOHARDETBAG.InitVars
            End If
        End If
        Me.tableTBLGELIRGIDER = CType(MyBase.Tables("TBLGELIRGIDER"),TBLGELIRGIDERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLGELIRGIDER) Is Nothing) Then
                Me.tableTBLGELIRGIDER.InitVars
            End If
        End If
        Me.tableTBLGELIRGIDERTANIM = CType(MyBase.Tables("TBLGELIRGIDERTANIM"),TBLGELIRGIDERTANIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLGELIRGIDERTANIM) Is Nothing) Then
                Me.tableTBLGELIRGIDERTANIM.InitVars
            End If
        End If
        Me.tableTBLGRUP = CType(MyBase.Tables("TBLGRUP"),TBLGRUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLGRUP) Is Nothing) Then
                Me.tableTBLGRUP.InitVars
            End If
        End If
        Me.tableTBLKASA = CType(MyBase.Tables("TBLKASA"),TBLKASADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLKASA) Is Nothing) Then
                Me.tableTBLKASA.InitVars
            End If
        End If
        Me.tableTBLKONTROL = CType(MyBase.Tables("TBLKONTROL"),TBLKONTROLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLKONTROL) Is Nothing) Then
                Me.tableTBLKONTROL.InitVars
            End If
        End If
        Me.tableTBLSONSATISFIYAT = CType(MyBase.Tables("TBLSONSATISFIYAT"),TBLSONSATISFIYATDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSONSATISFIYAT) Is Nothing) Then
                Me.tableTBLSONSATISFIYAT.InitVars
            End If
        End If
        Me.tableTBLSTOKHAR = CType(MyBase.Tables("TBLSTOKHAR"),TBLSTOKHARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSTOKHAR) Is Nothing) Then
                Me.tableTBLSTOKHAR.InitVars
            End If
        End If
        Me.tableTBLSTOKHARDETBAG = CType(MyBase.Tables("TBLSTOKHARDETBAG"),TBLSTOKHARDETBAGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSTOKHARDETBAG) Is Nothing) Then
                Me.tableTBLSTOKHARDETBAG.InitVars
            End If
        End If
        Me.tableTBLSTOKKARTLARI = CType(MyBase.Tables("TBLSTOKKARTLARI"),TBLSTOKKARTLARIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSTOKKARTLARI) Is Nothing) Then
                Me.tableTBLSTOKKARTLARI.InitVars
            End If
        End If
        Me.tableTBLTAHSILATRAPORU = CType(MyBase.Tables("TBLTAHSILATRAPORU"),TBLTAHSILATRAPORUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLTAHSILATRAPORU) Is Nothing) Then
                Me.tableTBLTAHSILATRAPORU.InitVars
            End If
        End If
        Me.tableTBLYAZICIALTTASARIM = CType(MyBase.Tables("TBLYAZICIALTTASARIM"),TBLYAZICIALTTASARIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLYAZICIALTTASARIM) Is Nothing) Then
                Me.tableTBLYAZICIALTTASARIM.InitVars
            End If
        End If
        Me.tableTBLYAZICIDETAYTASARIM = CType(MyBase.Tables("TBLYAZICIDETAYTASARIM"),TBLYAZICIDETAYTASARIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLYAZICIDETAYTASARIM) Is Nothing) Then
                Me.tableTBLYAZICIDETAYTASARIM.InitVars
            End If
        End If
        Me.tableTBLYAZICIUSTTASARIM = CType(MyBase.Tables("TBLYAZICIUSTTASARIM"),TBLYAZICIUSTTASARIMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLYAZICIUSTTASARIM) Is Nothing) Then
                Me.tableTBLYAZICIUSTTASARIM.InitVars
            End If
        End If
        Me.tableTBLZIYARET = CType(MyBase.Tables("TBLZIYARET"),TBLZIYARETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLZIYARET) Is Nothing) Then
                Me.tableTBLZIYARET.InitVars
            End If
        End If
        Me.tableTBLFIYATGRUP = CType(MyBase.Tables("TBLFIYATGRUP"),TBLFIYATGRUPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLFIYATGRUP) Is Nothing) Then
                Me.tableTBLFIYATGRUP.InitVars
            End If
        End If
        Me.tableTBLKAMPANYA = CType(MyBase.Tables("TBLKAMPANYA"),TBLKAMPANYADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLKAMPANYA) Is Nothing) Then
                Me.tableTBLKAMPANYA.InitVars
            End If
        End If
        Me.tableTBLKULLANICILAR = CType(MyBase.Tables("TBLKULLANICILAR"),TBLKULLANICILARDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLKULLANICILAR) Is Nothing) Then
                Me.tableTBLKULLANICILAR.InitVars
            End If
        End If
        Me.tableTBLSABITLER = CType(MyBase.Tables("TBLSABITLER"),TBLSABITLERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLSABITLER) Is Nothing) Then
                Me.tableTBLSABITLER.InitVars
            End If
        End If
        Me.tableTBLKASAHAREKETLERI = CType(MyBase.Tables("TBLKASAHAREKETLERI"),TBLKASAHAREKETLERIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLKASAHAREKETLERI) Is Nothing) Then
                Me.tableTBLKASAHAREKETLERI.InitVars
            End If
        End If
        Me.tableTBLYETKILER = CType(MyBase.Tables("TBLYETKILER"),TBLYETKILERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLYETKILER) Is Nothing) Then
                Me.tableTBLYETKILER.InitVars
            End If
        End If
        Me.tableTBLCARICLUBKART = CType(MyBase.Tables("TBLCARICLUBKART"),TBLCARICLUBKARTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLCARICLUBKART) Is Nothing) Then
                Me.tableTBLCARICLUBKART.InitVars
            End If
        End If
        Me.tableTBLACIKLAMA = CType(MyBase.Tables("TBLACIKLAMA"),TBLACIKLAMADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLACIKLAMA) Is Nothing) Then
                Me.tableTBLACIKLAMA.InitVars
            End If
        End If
        Me.tableTBLKAMPANYALISTOK = CType(MyBase.Tables("TBLKAMPANYALISTOK"),TBLKAMPANYALISTOKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLKAMPANYALISTOK) Is Nothing) Then
                Me.tableTBLKAMPANYALISTOK.InitVars
            End If
        End If
        Me.tableTBLCARIBARKODLARI = CType(MyBase.Tables("TBLCARIBARKODLARI"),TBLCARIBARKODLARIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLCARIBARKODLARI) Is Nothing) Then
                Me.tableTBLCARIBARKODLARI.InitVars
            End If
        End If
    End Sub
    
End Class
