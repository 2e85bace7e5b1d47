Partial Class StokKartlari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim StokKoduLabel As System.Windows.Forms.Label
        Dim StokAdiLabel As System.Windows.Forms.Label
        Dim GrupAdiLabel As System.Windows.Forms.Label
        Dim BarkoduLabel As System.Windows.Forms.Label
        Dim OzelKod1Label As System.Windows.Forms.Label
        Dim AciklamaLabel As System.Windows.Forms.Label
        Dim AlisKdvLabel As System.Windows.Forms.Label
        Dim SatisKdvLabel As System.Windows.Forms.Label
        Dim AlisIndirim1Label As System.Windows.Forms.Label
        Dim AnaBirimLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim F1FiyatLabel As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim StokKoduDataGridColumnStyle As System.Windows.Forms.DataGridTextBoxColumn
        Dim StokAdiDataGridColumnStyle As System.Windows.Forms.DataGridTextBoxColumn
        Dim FisNoDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim HareketTuruDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariKoduDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariAdiDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim IslemTipiDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim MiktarDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim FaturaMiktariDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim BirimDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim KdvsizBirimFiyatDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim KdvliBirimFiyatDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim Isk1DataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim Isk2DataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim Isk3DataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim Isk4DataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim EkIsk1DataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim EkIsk2DataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim EkIsk3DataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim KdvOraniDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim IsksizTutarDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim SatirIskTutarDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim EkIskTutarDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim IskTutarDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim KdvTutarDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim GenelTutarDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DepoDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim GCDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim ResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StokKartlari))
        Me.btngeri = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.tabstokkartlari = New System.Windows.Forms.TabControl
        Me.tabliste = New System.Windows.Forms.TabPage
        Me.TBLSTOKKARTLARIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKKARTLARIDataGrid = New System.Windows.Forms.DataGrid
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.FiyatKolonu = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnKayitGetir = New System.Windows.Forms.Button
        Me.txtadibul = New System.Windows.Forms.TextBox
        Me.txtkodbul = New System.Windows.Forms.TextBox
        Me.tabdetay = New System.Windows.Forms.TabPage
        Me.tabdetaylibilgi = New System.Windows.Forms.TabControl
        Me.tabkart = New System.Windows.Forms.TabPage
        Me.SatisKdvTextBox = New System.Windows.Forms.TextBox
        Me.AlisKdvTextBox = New System.Windows.Forms.TextBox
        Me.AciklamaTextBox = New System.Windows.Forms.TextBox
        Me.OzelKod2TextBox = New System.Windows.Forms.TextBox
        Me.OzelKod1TextBox = New System.Windows.Forms.TextBox
        Me.BarkoduTextBox = New System.Windows.Forms.TextBox
        Me.UreticiFirmaTextBox = New System.Windows.Forms.TextBox
        Me.GrupAdiTextBox = New System.Windows.Forms.TextBox
        Me.StokAdiTextBox = New System.Windows.Forms.TextBox
        Me.StokKoduTextBox = New System.Windows.Forms.TextBox
        Me.tabbilgi = New System.Windows.Forms.TabPage
        Me.DorduncuBirimMiktariTextBox = New System.Windows.Forms.TextBox
        Me.DorduncuBirimTextBox = New System.Windows.Forms.TextBox
        Me.UcuncuBirimMiktariTextBox = New System.Windows.Forms.TextBox
        Me.UcuncuBirimTextBox = New System.Windows.Forms.TextBox
        Me.IkinciBirimMiktariTextBox = New System.Windows.Forms.TextBox
        Me.IkinciBirimTextBox = New System.Windows.Forms.TextBox
        Me.AnaBirimTextBox = New System.Windows.Forms.TextBox
        Me.SatisIndirim4TextBox = New System.Windows.Forms.TextBox
        Me.SatisIndirim3TextBox = New System.Windows.Forms.TextBox
        Me.SatisIndirim2TextBox = New System.Windows.Forms.TextBox
        Me.SatisIndirim1TextBox = New System.Windows.Forms.TextBox
        Me.AlisIndirim4TextBox = New System.Windows.Forms.TextBox
        Me.AlisIndirim3TextBox = New System.Windows.Forms.TextBox
        Me.AlisIndirim2TextBox = New System.Windows.Forms.TextBox
        Me.AlisIndirim1TextBox = New System.Windows.Forms.TextBox
        Me.tabfiyat = New System.Windows.Forms.TabPage
        Me.F20KdvTextBox = New System.Windows.Forms.TextBox
        Me.F19KdvTextBox = New System.Windows.Forms.TextBox
        Me.F18KdvTextBox = New System.Windows.Forms.TextBox
        Me.F17KdvTextBox = New System.Windows.Forms.TextBox
        Me.F16KdvTextBox = New System.Windows.Forms.TextBox
        Me.F15KdvTextBox = New System.Windows.Forms.TextBox
        Me.F14KdvTextBox = New System.Windows.Forms.TextBox
        Me.F13KdvTextBox = New System.Windows.Forms.TextBox
        Me.F12KdvTextBox = New System.Windows.Forms.TextBox
        Me.F11KdvTextBox = New System.Windows.Forms.TextBox
        Me.F10KdvTextBox = New System.Windows.Forms.TextBox
        Me.F9KdvTextBox = New System.Windows.Forms.TextBox
        Me.F8KdvTextBox = New System.Windows.Forms.TextBox
        Me.F7KdvTextBox = New System.Windows.Forms.TextBox
        Me.F6KdvTextBox = New System.Windows.Forms.TextBox
        Me.F5KdvTextBox = New System.Windows.Forms.TextBox
        Me.F4KdvTextBox = New System.Windows.Forms.TextBox
        Me.F3KdvTextBox = New System.Windows.Forms.TextBox
        Me.F2KdvTextBox = New System.Windows.Forms.TextBox
        Me.F1KdvTextBox = New System.Windows.Forms.TextBox
        Me.F20FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F19FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F18FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F17FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F16FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F15FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F14FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F13FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F12FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F11FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F10FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F9FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F8FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F7FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F6FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F5FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F4FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F3FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F2FiyatTextBox = New System.Windows.Forms.TextBox
        Me.F1FiyatTextBox = New System.Windows.Forms.TextBox
        Me.tabaciklama = New System.Windows.Forms.TabPage
        Me.txtstokaciklama = New System.Windows.Forms.TextBox
        Me.TBLACIKLAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabhareket = New System.Windows.Forms.TabPage
        Me.TBLSTOKHARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKHARDataGrid = New System.Windows.Forms.DataGrid
        Me.TBLSTOKHARTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.TBLGRUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbstokdurum = New System.Windows.Forms.ComboBox
        Me.TBLSTOKKARTLARITableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLSTOKKARTLARITableAdapter
        Me.TBLSTOKHARTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter
        Me.klavye = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.TBLGRUPTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLGRUPTableAdapter
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Me.TBLGRUPBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmburetici = New System.Windows.Forms.ComboBox
        Me.TBLKAMPANYABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKAMPANYATableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLKAMPANYATableAdapter
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TBLACIKLAMATableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLACIKLAMATableAdapter
        StokKoduDataGridColumnStyle = New System.Windows.Forms.DataGridTextBoxColumn
        StokAdiDataGridColumnStyle = New System.Windows.Forms.DataGridTextBoxColumn
        StokKoduLabel = New System.Windows.Forms.Label
        StokAdiLabel = New System.Windows.Forms.Label
        GrupAdiLabel = New System.Windows.Forms.Label
        BarkoduLabel = New System.Windows.Forms.Label
        OzelKod1Label = New System.Windows.Forms.Label
        AciklamaLabel = New System.Windows.Forms.Label
        AlisKdvLabel = New System.Windows.Forms.Label
        SatisKdvLabel = New System.Windows.Forms.Label
        AlisIndirim1Label = New System.Windows.Forms.Label
        AnaBirimLabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        F1FiyatLabel = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        FisNoDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        HareketTuruDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        CariKoduDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        CariAdiDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        IslemTipiDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        MiktarDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        FaturaMiktariDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        BirimDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        KdvsizBirimFiyatDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        KdvliBirimFiyatDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Isk1DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Isk2DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Isk3DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Isk4DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        EkIsk1DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        EkIsk2DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        EkIsk3DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        KdvOraniDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        IsksizTutarDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        SatirIskTutarDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        EkIskTutarDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        IskTutarDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        KdvTutarDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        GenelTutarDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        DepoDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        GCDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.tabstokkartlari.SuspendLayout()
        Me.tabliste.SuspendLayout()
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.tabdetay.SuspendLayout()
        Me.tabdetaylibilgi.SuspendLayout()
        Me.tabkart.SuspendLayout()
        Me.tabbilgi.SuspendLayout()
        Me.tabfiyat.SuspendLayout()
        Me.tabaciklama.SuspendLayout()
        CType(Me.TBLACIKLAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabhareket.SuspendLayout()
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLGRUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLGRUPBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKAMPANYABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StokKoduDataGridColumnStyle
        '
        StokKoduDataGridColumnStyle.Format = ""
        StokKoduDataGridColumnStyle.FormatInfo = Nothing
        StokKoduDataGridColumnStyle.HeaderText = "S.Kodu"
        StokKoduDataGridColumnStyle.MappingName = "StokKodu"
        StokKoduDataGridColumnStyle.NullText = ""
        '
        'StokAdiDataGridColumnStyle
        '
        StokAdiDataGridColumnStyle.Format = ""
        StokAdiDataGridColumnStyle.FormatInfo = Nothing
        StokAdiDataGridColumnStyle.HeaderText = "Stok Adı"
        StokAdiDataGridColumnStyle.MappingName = "StokAdi"
        StokAdiDataGridColumnStyle.NullText = ""
        StokAdiDataGridColumnStyle.Width = 80
        '
        'StokKoduLabel
        '
        StokKoduLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        StokKoduLabel.Location = New System.Drawing.Point(11, 5)
        StokKoduLabel.Name = "StokKoduLabel"
        StokKoduLabel.Size = New System.Drawing.Size(61, 14)
        StokKoduLabel.Text = "S.Kodu:"
        StokKoduLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'StokAdiLabel
        '
        StokAdiLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        StokAdiLabel.Location = New System.Drawing.Point(11, 31)
        StokAdiLabel.Name = "StokAdiLabel"
        StokAdiLabel.Size = New System.Drawing.Size(61, 14)
        StokAdiLabel.Text = "Stok Adı:"
        StokAdiLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GrupAdiLabel
        '
        GrupAdiLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        GrupAdiLabel.Location = New System.Drawing.Point(6, 58)
        GrupAdiLabel.Name = "GrupAdiLabel"
        GrupAdiLabel.Size = New System.Drawing.Size(66, 14)
        GrupAdiLabel.Text = "Grup/Ürt:"
        GrupAdiLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BarkoduLabel
        '
        BarkoduLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        BarkoduLabel.Location = New System.Drawing.Point(11, 83)
        BarkoduLabel.Name = "BarkoduLabel"
        BarkoduLabel.Size = New System.Drawing.Size(61, 14)
        BarkoduLabel.Text = "Barkodu:"
        BarkoduLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'OzelKod1Label
        '
        OzelKod1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        OzelKod1Label.Location = New System.Drawing.Point(7, 110)
        OzelKod1Label.Name = "OzelKod1Label"
        OzelKod1Label.Size = New System.Drawing.Size(66, 14)
        OzelKod1Label.Text = "Özel Kod:"
        OzelKod1Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AciklamaLabel
        '
        AciklamaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        AciklamaLabel.Location = New System.Drawing.Point(7, 135)
        AciklamaLabel.Name = "AciklamaLabel"
        AciklamaLabel.Size = New System.Drawing.Size(66, 14)
        AciklamaLabel.Text = "Açıklama:"
        AciklamaLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AlisKdvLabel
        '
        AlisKdvLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        AlisKdvLabel.Location = New System.Drawing.Point(12, 161)
        AlisKdvLabel.Name = "AlisKdvLabel"
        AlisKdvLabel.Size = New System.Drawing.Size(59, 14)
        AlisKdvLabel.Text = "Alış Kdv:"
        AlisKdvLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SatisKdvLabel
        '
        SatisKdvLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        SatisKdvLabel.Location = New System.Drawing.Point(3, 188)
        SatisKdvLabel.Name = "SatisKdvLabel"
        SatisKdvLabel.Size = New System.Drawing.Size(68, 14)
        SatisKdvLabel.Text = "Satış Kdv:"
        SatisKdvLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AlisIndirim1Label
        '
        AlisIndirim1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        AlisIndirim1Label.Location = New System.Drawing.Point(4, 10)
        AlisIndirim1Label.Name = "AlisIndirim1Label"
        AlisIndirim1Label.Size = New System.Drawing.Size(69, 14)
        AlisIndirim1Label.Text = "Alış İnd.:"
        AlisIndirim1Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AnaBirimLabel
        '
        AnaBirimLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        AnaBirimLabel.Location = New System.Drawing.Point(2, 64)
        AnaBirimLabel.Name = "AnaBirimLabel"
        AnaBirimLabel.Size = New System.Drawing.Size(71, 14)
        AnaBirimLabel.Text = "Ana Birim:"
        AnaBirimLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label3.Location = New System.Drawing.Point(4, 38)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(69, 14)
        Label3.Text = "Satış İnd.:"
        Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label4.Location = New System.Drawing.Point(4, 120)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(69, 14)
        Label4.Text = "3.Birim:"
        Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label5.Location = New System.Drawing.Point(2, 146)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(71, 14)
        Label5.Text = "4.Birim:"
        Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label6.Location = New System.Drawing.Point(4, 92)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(69, 14)
        Label6.Text = "2.Birim:"
        Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'F1FiyatLabel
        '
        F1FiyatLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        F1FiyatLabel.Location = New System.Drawing.Point(6, 4)
        F1FiyatLabel.Name = "F1FiyatLabel"
        F1FiyatLabel.Size = New System.Drawing.Size(39, 14)
        F1FiyatLabel.Text = "Fyt1:"
        F1FiyatLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label7.Location = New System.Drawing.Point(6, 24)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(39, 14)
        Label7.Text = "Fyt2:"
        Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label8.Location = New System.Drawing.Point(6, 64)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(39, 14)
        Label8.Text = "Fyt4:"
        Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label9.Location = New System.Drawing.Point(6, 44)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(39, 14)
        Label9.Text = "Fyt3:"
        Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label10.Location = New System.Drawing.Point(6, 144)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(39, 14)
        Label10.Text = "Fyt8:"
        Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label11.Location = New System.Drawing.Point(6, 124)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(39, 14)
        Label11.Text = "Fyt7:"
        Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label12.Location = New System.Drawing.Point(6, 104)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(39, 14)
        Label12.Text = "Fyt6:"
        Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label13.Location = New System.Drawing.Point(6, 84)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(39, 14)
        Label13.Text = "Fyt5:"
        Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label14.Location = New System.Drawing.Point(1, 183)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(44, 14)
        Label14.Text = "Fyt10:"
        Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label15.Location = New System.Drawing.Point(6, 163)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(39, 14)
        Label15.Text = "Fyt9:"
        Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label16.Location = New System.Drawing.Point(117, 183)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(47, 14)
        Label16.Text = "Fyt20:"
        Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label17.Location = New System.Drawing.Point(117, 163)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(47, 14)
        Label17.Text = "Fyt19:"
        Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label18.Location = New System.Drawing.Point(117, 144)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(47, 14)
        Label18.Text = "Fyt18:"
        Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label19.Location = New System.Drawing.Point(117, 124)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(47, 14)
        Label19.Text = "Fyt17:"
        Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label20.Location = New System.Drawing.Point(117, 104)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(47, 14)
        Label20.Text = "Fyt16:"
        Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label21.Location = New System.Drawing.Point(117, 84)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(47, 14)
        Label21.Text = "Fyt15:"
        Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label22.Location = New System.Drawing.Point(117, 64)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(47, 14)
        Label22.Text = "Fyt14:"
        Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label23.Location = New System.Drawing.Point(117, 44)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(47, 14)
        Label23.Text = "Fyt13:"
        Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label24.Location = New System.Drawing.Point(117, 24)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(47, 14)
        Label24.Text = "Fyt12:"
        Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label25.Location = New System.Drawing.Point(117, 4)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(47, 14)
        Label25.Text = "Fyt11:"
        Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FisNoDataGridTextBoxColumn
        '
        FisNoDataGridTextBoxColumn.Format = ""
        FisNoDataGridTextBoxColumn.FormatInfo = Nothing
        FisNoDataGridTextBoxColumn.HeaderText = "F.No"
        FisNoDataGridTextBoxColumn.MappingName = "FisNo"
        FisNoDataGridTextBoxColumn.NullText = ""
        '
        'HareketTuruDataGridTextBoxColumn
        '
        HareketTuruDataGridTextBoxColumn.Format = ""
        HareketTuruDataGridTextBoxColumn.FormatInfo = Nothing
        HareketTuruDataGridTextBoxColumn.HeaderText = "H.Türü"
        HareketTuruDataGridTextBoxColumn.MappingName = "HareketTuru"
        HareketTuruDataGridTextBoxColumn.NullText = ""
        '
        'CariKoduDataGridTextBoxColumn
        '
        CariKoduDataGridTextBoxColumn.Format = ""
        CariKoduDataGridTextBoxColumn.FormatInfo = Nothing
        CariKoduDataGridTextBoxColumn.HeaderText = "C.Kodu"
        CariKoduDataGridTextBoxColumn.MappingName = "CariKodu"
        CariKoduDataGridTextBoxColumn.NullText = ""
        '
        'CariAdiDataGridTextBoxColumn
        '
        CariAdiDataGridTextBoxColumn.Format = ""
        CariAdiDataGridTextBoxColumn.FormatInfo = Nothing
        CariAdiDataGridTextBoxColumn.HeaderText = "Cari Adı"
        CariAdiDataGridTextBoxColumn.MappingName = "CariAdi"
        CariAdiDataGridTextBoxColumn.NullText = ""
        '
        'IslemTipiDataGridTextBoxColumn
        '
        IslemTipiDataGridTextBoxColumn.Format = ""
        IslemTipiDataGridTextBoxColumn.FormatInfo = Nothing
        IslemTipiDataGridTextBoxColumn.HeaderText = "İ.Tipi"
        IslemTipiDataGridTextBoxColumn.MappingName = "IslemTipi"
        IslemTipiDataGridTextBoxColumn.NullText = ""
        '
        'MiktarDataGridTextBoxColumn
        '
        MiktarDataGridTextBoxColumn.Format = ""
        MiktarDataGridTextBoxColumn.FormatInfo = Nothing
        MiktarDataGridTextBoxColumn.HeaderText = "Miktar"
        MiktarDataGridTextBoxColumn.MappingName = "Miktar"
        '
        'FaturaMiktariDataGridTextBoxColumn
        '
        FaturaMiktariDataGridTextBoxColumn.Format = ""
        FaturaMiktariDataGridTextBoxColumn.FormatInfo = Nothing
        FaturaMiktariDataGridTextBoxColumn.HeaderText = "FaturaMiktari"
        FaturaMiktariDataGridTextBoxColumn.MappingName = "FaturaMiktari"
        '
        'BirimDataGridTextBoxColumn
        '
        BirimDataGridTextBoxColumn.Format = ""
        BirimDataGridTextBoxColumn.FormatInfo = Nothing
        BirimDataGridTextBoxColumn.HeaderText = "Birim"
        BirimDataGridTextBoxColumn.MappingName = "Birim"
        '
        'KdvsizBirimFiyatDataGridTextBoxColumn
        '
        KdvsizBirimFiyatDataGridTextBoxColumn.Format = ""
        KdvsizBirimFiyatDataGridTextBoxColumn.FormatInfo = Nothing
        KdvsizBirimFiyatDataGridTextBoxColumn.HeaderText = "KdvsizBirimFiyat"
        KdvsizBirimFiyatDataGridTextBoxColumn.MappingName = "KdvsizBirimFiyat"
        '
        'KdvliBirimFiyatDataGridTextBoxColumn
        '
        KdvliBirimFiyatDataGridTextBoxColumn.Format = ""
        KdvliBirimFiyatDataGridTextBoxColumn.FormatInfo = Nothing
        KdvliBirimFiyatDataGridTextBoxColumn.HeaderText = "KdvliBirimFiyat"
        KdvliBirimFiyatDataGridTextBoxColumn.MappingName = "KdvliBirimFiyat"
        '
        'Isk1DataGridTextBoxColumn
        '
        Isk1DataGridTextBoxColumn.Format = ""
        Isk1DataGridTextBoxColumn.FormatInfo = Nothing
        Isk1DataGridTextBoxColumn.HeaderText = "Isk1"
        Isk1DataGridTextBoxColumn.MappingName = "Isk1"
        '
        'Isk2DataGridTextBoxColumn
        '
        Isk2DataGridTextBoxColumn.Format = ""
        Isk2DataGridTextBoxColumn.FormatInfo = Nothing
        Isk2DataGridTextBoxColumn.HeaderText = "Isk2"
        Isk2DataGridTextBoxColumn.MappingName = "Isk2"
        '
        'Isk3DataGridTextBoxColumn
        '
        Isk3DataGridTextBoxColumn.Format = ""
        Isk3DataGridTextBoxColumn.FormatInfo = Nothing
        Isk3DataGridTextBoxColumn.HeaderText = "Isk3"
        Isk3DataGridTextBoxColumn.MappingName = "Isk3"
        '
        'Isk4DataGridTextBoxColumn
        '
        Isk4DataGridTextBoxColumn.Format = ""
        Isk4DataGridTextBoxColumn.FormatInfo = Nothing
        Isk4DataGridTextBoxColumn.HeaderText = "Isk4"
        Isk4DataGridTextBoxColumn.MappingName = "Isk4"
        '
        'EkIsk1DataGridTextBoxColumn
        '
        EkIsk1DataGridTextBoxColumn.Format = ""
        EkIsk1DataGridTextBoxColumn.FormatInfo = Nothing
        EkIsk1DataGridTextBoxColumn.HeaderText = "EkIsk1"
        EkIsk1DataGridTextBoxColumn.MappingName = "EkIsk1"
        '
        'EkIsk2DataGridTextBoxColumn
        '
        EkIsk2DataGridTextBoxColumn.Format = ""
        EkIsk2DataGridTextBoxColumn.FormatInfo = Nothing
        EkIsk2DataGridTextBoxColumn.HeaderText = "EkIsk2"
        EkIsk2DataGridTextBoxColumn.MappingName = "EkIsk2"
        '
        'EkIsk3DataGridTextBoxColumn
        '
        EkIsk3DataGridTextBoxColumn.Format = ""
        EkIsk3DataGridTextBoxColumn.FormatInfo = Nothing
        EkIsk3DataGridTextBoxColumn.HeaderText = "EkIsk3"
        EkIsk3DataGridTextBoxColumn.MappingName = "EkIsk3"
        '
        'KdvOraniDataGridTextBoxColumn
        '
        KdvOraniDataGridTextBoxColumn.Format = ""
        KdvOraniDataGridTextBoxColumn.FormatInfo = Nothing
        KdvOraniDataGridTextBoxColumn.HeaderText = "KdvOrani"
        KdvOraniDataGridTextBoxColumn.MappingName = "KdvOrani"
        '
        'IsksizTutarDataGridTextBoxColumn
        '
        IsksizTutarDataGridTextBoxColumn.Format = ""
        IsksizTutarDataGridTextBoxColumn.FormatInfo = Nothing
        IsksizTutarDataGridTextBoxColumn.HeaderText = "IsksizTutar"
        IsksizTutarDataGridTextBoxColumn.MappingName = "IsksizTutar"
        '
        'SatirIskTutarDataGridTextBoxColumn
        '
        SatirIskTutarDataGridTextBoxColumn.Format = ""
        SatirIskTutarDataGridTextBoxColumn.FormatInfo = Nothing
        SatirIskTutarDataGridTextBoxColumn.HeaderText = "SatirIskTutar"
        SatirIskTutarDataGridTextBoxColumn.MappingName = "SatirIskTutar"
        '
        'EkIskTutarDataGridTextBoxColumn
        '
        EkIskTutarDataGridTextBoxColumn.Format = ""
        EkIskTutarDataGridTextBoxColumn.FormatInfo = Nothing
        EkIskTutarDataGridTextBoxColumn.HeaderText = "EkIskTutar"
        EkIskTutarDataGridTextBoxColumn.MappingName = "EkIskTutar"
        '
        'IskTutarDataGridTextBoxColumn
        '
        IskTutarDataGridTextBoxColumn.Format = ""
        IskTutarDataGridTextBoxColumn.FormatInfo = Nothing
        IskTutarDataGridTextBoxColumn.HeaderText = "IskTutar"
        IskTutarDataGridTextBoxColumn.MappingName = "IskTutar"
        '
        'KdvTutarDataGridTextBoxColumn
        '
        KdvTutarDataGridTextBoxColumn.Format = ""
        KdvTutarDataGridTextBoxColumn.FormatInfo = Nothing
        KdvTutarDataGridTextBoxColumn.HeaderText = "KdvTutar"
        KdvTutarDataGridTextBoxColumn.MappingName = "KdvTutar"
        '
        'GenelTutarDataGridTextBoxColumn
        '
        GenelTutarDataGridTextBoxColumn.Format = ""
        GenelTutarDataGridTextBoxColumn.FormatInfo = Nothing
        GenelTutarDataGridTextBoxColumn.HeaderText = "GenelTutar"
        GenelTutarDataGridTextBoxColumn.MappingName = "GenelTutar"
        '
        'DepoDataGridTextBoxColumn
        '
        DepoDataGridTextBoxColumn.Format = ""
        DepoDataGridTextBoxColumn.FormatInfo = Nothing
        DepoDataGridTextBoxColumn.HeaderText = "Depo"
        DepoDataGridTextBoxColumn.MappingName = "Depo"
        '
        'GCDataGridTextBoxColumn
        '
        GCDataGridTextBoxColumn.Format = ""
        GCDataGridTextBoxColumn.FormatInfo = Nothing
        GCDataGridTextBoxColumn.HeaderText = "GC"
        GCDataGridTextBoxColumn.MappingName = "GC"
        '
        'btngeri
        '
        Me.btngeri.Dock = System.Windows.Forms.DockStyle.Right
        Me.btngeri.Image = CType(ResourceManager.GetObject("btngeri.Image"), System.Drawing.Image)
        Me.btngeri.Location = New System.Drawing.Point(600, 0)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(40, 39)
        Me.btngeri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(ResourceManager.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(640, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'tabstokkartlari
        '
        Me.tabstokkartlari.Controls.Add(Me.tabliste)
        Me.tabstokkartlari.Controls.Add(Me.tabdetay)
        Me.tabstokkartlari.Controls.Add(Me.tabhareket)
        Me.tabstokkartlari.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabstokkartlari.Location = New System.Drawing.Point(0, 0)
        Me.tabstokkartlari.Name = "tabstokkartlari"
        Me.tabstokkartlari.SelectedIndex = 0
        Me.tabstokkartlari.Size = New System.Drawing.Size(640, 441)
        Me.tabstokkartlari.TabIndex = 6
        '
        'tabliste
        '
        Me.tabliste.BackColor = System.Drawing.Color.Black
        Me.tabliste.Controls.Add(Me.TBLSTOKKARTLARIDataGrid)
        Me.tabliste.Controls.Add(Me.Panel1)
        Me.tabliste.Location = New System.Drawing.Point(4, 25)
        Me.tabliste.Name = "tabliste"
        Me.tabliste.Size = New System.Drawing.Size(632, 412)
        Me.tabliste.Text = "Stok Kartları"
        '
        'TBLSTOKKARTLARIBindingSource
        '
        Me.TBLSTOKKARTLARIBindingSource.DataMember = "TBLSTOKKARTLARI"
        Me.TBLSTOKKARTLARIBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSTOKKARTLARIDataGrid
        '
        Me.TBLSTOKKARTLARIDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLSTOKKARTLARIDataGrid.DataSource = Me.TBLSTOKKARTLARIBindingSource
        Me.TBLSTOKKARTLARIDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLSTOKKARTLARIDataGrid.Location = New System.Drawing.Point(0, 20)
        Me.TBLSTOKKARTLARIDataGrid.Name = "TBLSTOKKARTLARIDataGrid"
        Me.TBLSTOKKARTLARIDataGrid.RowHeadersVisible = False
        Me.TBLSTOKKARTLARIDataGrid.Size = New System.Drawing.Size(632, 392)
        Me.TBLSTOKKARTLARIDataGrid.TabIndex = 0
        Me.TBLSTOKKARTLARIDataGrid.TableStyles.Add(Me.TBLSTOKKARTLARITableStyleDataGridTableStyle)
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLSTOKKARTLARITableStyleDataGridTableStyle
        '
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(StokKoduDataGridColumnStyle)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(StokAdiDataGridColumnStyle)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(Me.DataGridTextBoxColumn1)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(Me.FiyatKolonu)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.MappingName = "TBLSTOKKARTLARI"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Mkt"
        Me.DataGridTextBoxColumn1.MappingName = "StokAdedi"
        Me.DataGridTextBoxColumn1.NullText = "0"
        Me.DataGridTextBoxColumn1.Width = 35
        '
        'FiyatKolonu
        '
        Me.FiyatKolonu.Format = ""
        Me.FiyatKolonu.FormatInfo = Nothing
        Me.FiyatKolonu.HeaderText = "Fiyat"
        Me.FiyatKolonu.MappingName = "F2Fiyat"
        Me.FiyatKolonu.NullText = "0"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btnKayitGetir)
        Me.Panel1.Controls.Add(Me.txtadibul)
        Me.Panel1.Controls.Add(Me.txtkodbul)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(632, 20)
        '
        'btnKayitGetir
        '
        Me.btnKayitGetir.BackColor = System.Drawing.SystemColors.Control
        Me.btnKayitGetir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnKayitGetir.Location = New System.Drawing.Point(170, 0)
        Me.btnKayitGetir.Name = "btnKayitGetir"
        Me.btnKayitGetir.Size = New System.Drawing.Size(462, 20)
        Me.btnKayitGetir.TabIndex = 10
        Me.btnKayitGetir.Text = "Bul"
        '
        'txtadibul
        '
        Me.txtadibul.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtadibul.Location = New System.Drawing.Point(45, 0)
        Me.txtadibul.Name = "txtadibul"
        Me.txtadibul.Size = New System.Drawing.Size(125, 23)
        Me.txtadibul.TabIndex = 9
        '
        'txtkodbul
        '
        Me.txtkodbul.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtkodbul.Location = New System.Drawing.Point(0, 0)
        Me.txtkodbul.Name = "txtkodbul"
        Me.txtkodbul.Size = New System.Drawing.Size(45, 23)
        Me.txtkodbul.TabIndex = 6
        '
        'tabdetay
        '
        Me.tabdetay.Controls.Add(Me.tabdetaylibilgi)
        Me.tabdetay.Location = New System.Drawing.Point(4, 25)
        Me.tabdetay.Name = "tabdetay"
        Me.tabdetay.Size = New System.Drawing.Size(632, 412)
        Me.tabdetay.Text = "Detay"
        '
        'tabdetaylibilgi
        '
        Me.tabdetaylibilgi.Controls.Add(Me.tabkart)
        Me.tabdetaylibilgi.Controls.Add(Me.tabbilgi)
        Me.tabdetaylibilgi.Controls.Add(Me.tabfiyat)
        Me.tabdetaylibilgi.Controls.Add(Me.tabaciklama)
        Me.tabdetaylibilgi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabdetaylibilgi.Location = New System.Drawing.Point(0, 0)
        Me.tabdetaylibilgi.Name = "tabdetaylibilgi"
        Me.tabdetaylibilgi.SelectedIndex = 0
        Me.tabdetaylibilgi.Size = New System.Drawing.Size(632, 412)
        Me.tabdetaylibilgi.TabIndex = 0
        '
        'tabkart
        '
        Me.tabkart.BackColor = System.Drawing.Color.Tan
        Me.tabkart.Controls.Add(SatisKdvLabel)
        Me.tabkart.Controls.Add(Me.SatisKdvTextBox)
        Me.tabkart.Controls.Add(AlisKdvLabel)
        Me.tabkart.Controls.Add(Me.AlisKdvTextBox)
        Me.tabkart.Controls.Add(AciklamaLabel)
        Me.tabkart.Controls.Add(Me.AciklamaTextBox)
        Me.tabkart.Controls.Add(Me.OzelKod2TextBox)
        Me.tabkart.Controls.Add(OzelKod1Label)
        Me.tabkart.Controls.Add(Me.OzelKod1TextBox)
        Me.tabkart.Controls.Add(BarkoduLabel)
        Me.tabkart.Controls.Add(Me.BarkoduTextBox)
        Me.tabkart.Controls.Add(Me.UreticiFirmaTextBox)
        Me.tabkart.Controls.Add(GrupAdiLabel)
        Me.tabkart.Controls.Add(Me.GrupAdiTextBox)
        Me.tabkart.Controls.Add(StokAdiLabel)
        Me.tabkart.Controls.Add(Me.StokAdiTextBox)
        Me.tabkart.Controls.Add(StokKoduLabel)
        Me.tabkart.Controls.Add(Me.StokKoduTextBox)
        Me.tabkart.Location = New System.Drawing.Point(4, 25)
        Me.tabkart.Name = "tabkart"
        Me.tabkart.Size = New System.Drawing.Size(624, 383)
        Me.tabkart.Text = "Kart Bilgi-1"
        '
        'SatisKdvTextBox
        '
        Me.SatisKdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "SatisKdv", True))
        Me.SatisKdvTextBox.Location = New System.Drawing.Point(74, 185)
        Me.SatisKdvTextBox.Name = "SatisKdvTextBox"
        Me.SatisKdvTextBox.ReadOnly = True
        Me.SatisKdvTextBox.Size = New System.Drawing.Size(160, 23)
        Me.SatisKdvTextBox.TabIndex = 17
        '
        'AlisKdvTextBox
        '
        Me.AlisKdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "AlisKdv", True))
        Me.AlisKdvTextBox.Location = New System.Drawing.Point(74, 158)
        Me.AlisKdvTextBox.Name = "AlisKdvTextBox"
        Me.AlisKdvTextBox.ReadOnly = True
        Me.AlisKdvTextBox.Size = New System.Drawing.Size(160, 23)
        Me.AlisKdvTextBox.TabIndex = 15
        '
        'AciklamaTextBox
        '
        Me.AciklamaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "Aciklama", True))
        Me.AciklamaTextBox.Location = New System.Drawing.Point(74, 132)
        Me.AciklamaTextBox.Name = "AciklamaTextBox"
        Me.AciklamaTextBox.ReadOnly = True
        Me.AciklamaTextBox.Size = New System.Drawing.Size(160, 23)
        Me.AciklamaTextBox.TabIndex = 14
        '
        'OzelKod2TextBox
        '
        Me.OzelKod2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "OzelKod2", True))
        Me.OzelKod2TextBox.Location = New System.Drawing.Point(154, 106)
        Me.OzelKod2TextBox.Name = "OzelKod2TextBox"
        Me.OzelKod2TextBox.ReadOnly = True
        Me.OzelKod2TextBox.Size = New System.Drawing.Size(80, 23)
        Me.OzelKod2TextBox.TabIndex = 13
        '
        'OzelKod1TextBox
        '
        Me.OzelKod1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "OzelKod1", True))
        Me.OzelKod1TextBox.Location = New System.Drawing.Point(74, 106)
        Me.OzelKod1TextBox.Name = "OzelKod1TextBox"
        Me.OzelKod1TextBox.ReadOnly = True
        Me.OzelKod1TextBox.Size = New System.Drawing.Size(80, 23)
        Me.OzelKod1TextBox.TabIndex = 11
        '
        'BarkoduTextBox
        '
        Me.BarkoduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "Barkodu", True))
        Me.BarkoduTextBox.Location = New System.Drawing.Point(74, 80)
        Me.BarkoduTextBox.Name = "BarkoduTextBox"
        Me.BarkoduTextBox.ReadOnly = True
        Me.BarkoduTextBox.Size = New System.Drawing.Size(160, 23)
        Me.BarkoduTextBox.TabIndex = 9
        '
        'UreticiFirmaTextBox
        '
        Me.UreticiFirmaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "UreticiFirma", True))
        Me.UreticiFirmaTextBox.Location = New System.Drawing.Point(154, 54)
        Me.UreticiFirmaTextBox.Name = "UreticiFirmaTextBox"
        Me.UreticiFirmaTextBox.ReadOnly = True
        Me.UreticiFirmaTextBox.Size = New System.Drawing.Size(80, 23)
        Me.UreticiFirmaTextBox.TabIndex = 7
        '
        'GrupAdiTextBox
        '
        Me.GrupAdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "GrupAdi", True))
        Me.GrupAdiTextBox.Location = New System.Drawing.Point(74, 54)
        Me.GrupAdiTextBox.Name = "GrupAdiTextBox"
        Me.GrupAdiTextBox.ReadOnly = True
        Me.GrupAdiTextBox.Size = New System.Drawing.Size(80, 23)
        Me.GrupAdiTextBox.TabIndex = 5
        '
        'StokAdiTextBox
        '
        Me.StokAdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "StokAdi", True))
        Me.StokAdiTextBox.Location = New System.Drawing.Point(74, 28)
        Me.StokAdiTextBox.Name = "StokAdiTextBox"
        Me.StokAdiTextBox.ReadOnly = True
        Me.StokAdiTextBox.Size = New System.Drawing.Size(160, 23)
        Me.StokAdiTextBox.TabIndex = 3
        '
        'StokKoduTextBox
        '
        Me.StokKoduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "StokKodu", True))
        Me.StokKoduTextBox.Location = New System.Drawing.Point(74, 2)
        Me.StokKoduTextBox.Name = "StokKoduTextBox"
        Me.StokKoduTextBox.ReadOnly = True
        Me.StokKoduTextBox.Size = New System.Drawing.Size(160, 23)
        Me.StokKoduTextBox.TabIndex = 1
        '
        'tabbilgi
        '
        Me.tabbilgi.BackColor = System.Drawing.Color.Tan
        Me.tabbilgi.Controls.Add(Me.DorduncuBirimMiktariTextBox)
        Me.tabbilgi.Controls.Add(Me.DorduncuBirimTextBox)
        Me.tabbilgi.Controls.Add(Label4)
        Me.tabbilgi.Controls.Add(Label5)
        Me.tabbilgi.Controls.Add(Label6)
        Me.tabbilgi.Controls.Add(Label3)
        Me.tabbilgi.Controls.Add(Me.UcuncuBirimMiktariTextBox)
        Me.tabbilgi.Controls.Add(Me.UcuncuBirimTextBox)
        Me.tabbilgi.Controls.Add(Me.IkinciBirimMiktariTextBox)
        Me.tabbilgi.Controls.Add(Me.IkinciBirimTextBox)
        Me.tabbilgi.Controls.Add(AnaBirimLabel)
        Me.tabbilgi.Controls.Add(Me.AnaBirimTextBox)
        Me.tabbilgi.Controls.Add(Me.SatisIndirim4TextBox)
        Me.tabbilgi.Controls.Add(Me.SatisIndirim3TextBox)
        Me.tabbilgi.Controls.Add(Me.SatisIndirim2TextBox)
        Me.tabbilgi.Controls.Add(Me.SatisIndirim1TextBox)
        Me.tabbilgi.Controls.Add(Me.AlisIndirim4TextBox)
        Me.tabbilgi.Controls.Add(Me.AlisIndirim3TextBox)
        Me.tabbilgi.Controls.Add(Me.AlisIndirim2TextBox)
        Me.tabbilgi.Controls.Add(AlisIndirim1Label)
        Me.tabbilgi.Controls.Add(Me.AlisIndirim1TextBox)
        Me.tabbilgi.Location = New System.Drawing.Point(4, 25)
        Me.tabbilgi.Name = "tabbilgi"
        Me.tabbilgi.Size = New System.Drawing.Size(624, 383)
        Me.tabbilgi.Text = "Kart Bilgi-2"
        '
        'DorduncuBirimMiktariTextBox
        '
        Me.DorduncuBirimMiktariTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "DorduncuBirimMiktari", True))
        Me.DorduncuBirimMiktariTextBox.Location = New System.Drawing.Point(154, 142)
        Me.DorduncuBirimMiktariTextBox.Name = "DorduncuBirimMiktariTextBox"
        Me.DorduncuBirimMiktariTextBox.ReadOnly = True
        Me.DorduncuBirimMiktariTextBox.Size = New System.Drawing.Size(79, 23)
        Me.DorduncuBirimMiktariTextBox.TabIndex = 29
        '
        'DorduncuBirimTextBox
        '
        Me.DorduncuBirimTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "DorduncuBirim", True))
        Me.DorduncuBirimTextBox.Location = New System.Drawing.Point(76, 142)
        Me.DorduncuBirimTextBox.Name = "DorduncuBirimTextBox"
        Me.DorduncuBirimTextBox.ReadOnly = True
        Me.DorduncuBirimTextBox.Size = New System.Drawing.Size(79, 23)
        Me.DorduncuBirimTextBox.TabIndex = 28
        '
        'UcuncuBirimMiktariTextBox
        '
        Me.UcuncuBirimMiktariTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "UcuncuBirimMiktari", True))
        Me.UcuncuBirimMiktariTextBox.Location = New System.Drawing.Point(154, 115)
        Me.UcuncuBirimMiktariTextBox.Name = "UcuncuBirimMiktariTextBox"
        Me.UcuncuBirimMiktariTextBox.ReadOnly = True
        Me.UcuncuBirimMiktariTextBox.Size = New System.Drawing.Size(79, 23)
        Me.UcuncuBirimMiktariTextBox.TabIndex = 19
        '
        'UcuncuBirimTextBox
        '
        Me.UcuncuBirimTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "UcuncuBirim", True))
        Me.UcuncuBirimTextBox.Location = New System.Drawing.Point(76, 115)
        Me.UcuncuBirimTextBox.Name = "UcuncuBirimTextBox"
        Me.UcuncuBirimTextBox.ReadOnly = True
        Me.UcuncuBirimTextBox.Size = New System.Drawing.Size(79, 23)
        Me.UcuncuBirimTextBox.TabIndex = 18
        '
        'IkinciBirimMiktariTextBox
        '
        Me.IkinciBirimMiktariTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "IkinciBirimMiktari", True))
        Me.IkinciBirimMiktariTextBox.Location = New System.Drawing.Point(154, 88)
        Me.IkinciBirimMiktariTextBox.Name = "IkinciBirimMiktariTextBox"
        Me.IkinciBirimMiktariTextBox.ReadOnly = True
        Me.IkinciBirimMiktariTextBox.Size = New System.Drawing.Size(79, 23)
        Me.IkinciBirimMiktariTextBox.TabIndex = 17
        '
        'IkinciBirimTextBox
        '
        Me.IkinciBirimTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "IkinciBirim", True))
        Me.IkinciBirimTextBox.Location = New System.Drawing.Point(76, 88)
        Me.IkinciBirimTextBox.Name = "IkinciBirimTextBox"
        Me.IkinciBirimTextBox.ReadOnly = True
        Me.IkinciBirimTextBox.Size = New System.Drawing.Size(79, 23)
        Me.IkinciBirimTextBox.TabIndex = 16
        '
        'AnaBirimTextBox
        '
        Me.AnaBirimTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "AnaBirim", True))
        Me.AnaBirimTextBox.Location = New System.Drawing.Point(76, 61)
        Me.AnaBirimTextBox.Name = "AnaBirimTextBox"
        Me.AnaBirimTextBox.ReadOnly = True
        Me.AnaBirimTextBox.Size = New System.Drawing.Size(157, 23)
        Me.AnaBirimTextBox.TabIndex = 15
        '
        'SatisIndirim4TextBox
        '
        Me.SatisIndirim4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "SatisIndirim4", True))
        Me.SatisIndirim4TextBox.Location = New System.Drawing.Point(193, 34)
        Me.SatisIndirim4TextBox.Name = "SatisIndirim4TextBox"
        Me.SatisIndirim4TextBox.ReadOnly = True
        Me.SatisIndirim4TextBox.Size = New System.Drawing.Size(40, 23)
        Me.SatisIndirim4TextBox.TabIndex = 14
        '
        'SatisIndirim3TextBox
        '
        Me.SatisIndirim3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "SatisIndirim3", True))
        Me.SatisIndirim3TextBox.Location = New System.Drawing.Point(154, 34)
        Me.SatisIndirim3TextBox.Name = "SatisIndirim3TextBox"
        Me.SatisIndirim3TextBox.ReadOnly = True
        Me.SatisIndirim3TextBox.Size = New System.Drawing.Size(40, 23)
        Me.SatisIndirim3TextBox.TabIndex = 13
        '
        'SatisIndirim2TextBox
        '
        Me.SatisIndirim2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "SatisIndirim2", True))
        Me.SatisIndirim2TextBox.Location = New System.Drawing.Point(115, 34)
        Me.SatisIndirim2TextBox.Name = "SatisIndirim2TextBox"
        Me.SatisIndirim2TextBox.ReadOnly = True
        Me.SatisIndirim2TextBox.Size = New System.Drawing.Size(40, 23)
        Me.SatisIndirim2TextBox.TabIndex = 11
        '
        'SatisIndirim1TextBox
        '
        Me.SatisIndirim1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "SatisIndirim1", True))
        Me.SatisIndirim1TextBox.Location = New System.Drawing.Point(76, 34)
        Me.SatisIndirim1TextBox.Name = "SatisIndirim1TextBox"
        Me.SatisIndirim1TextBox.ReadOnly = True
        Me.SatisIndirim1TextBox.Size = New System.Drawing.Size(40, 23)
        Me.SatisIndirim1TextBox.TabIndex = 9
        '
        'AlisIndirim4TextBox
        '
        Me.AlisIndirim4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "AlisIndirim4", True))
        Me.AlisIndirim4TextBox.Location = New System.Drawing.Point(193, 7)
        Me.AlisIndirim4TextBox.Name = "AlisIndirim4TextBox"
        Me.AlisIndirim4TextBox.ReadOnly = True
        Me.AlisIndirim4TextBox.Size = New System.Drawing.Size(40, 23)
        Me.AlisIndirim4TextBox.TabIndex = 7
        '
        'AlisIndirim3TextBox
        '
        Me.AlisIndirim3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "AlisIndirim3", True))
        Me.AlisIndirim3TextBox.Location = New System.Drawing.Point(154, 7)
        Me.AlisIndirim3TextBox.Name = "AlisIndirim3TextBox"
        Me.AlisIndirim3TextBox.ReadOnly = True
        Me.AlisIndirim3TextBox.Size = New System.Drawing.Size(40, 23)
        Me.AlisIndirim3TextBox.TabIndex = 5
        '
        'AlisIndirim2TextBox
        '
        Me.AlisIndirim2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "AlisIndirim2", True))
        Me.AlisIndirim2TextBox.Location = New System.Drawing.Point(115, 7)
        Me.AlisIndirim2TextBox.Name = "AlisIndirim2TextBox"
        Me.AlisIndirim2TextBox.ReadOnly = True
        Me.AlisIndirim2TextBox.Size = New System.Drawing.Size(40, 23)
        Me.AlisIndirim2TextBox.TabIndex = 3
        '
        'AlisIndirim1TextBox
        '
        Me.AlisIndirim1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "AlisIndirim1", True))
        Me.AlisIndirim1TextBox.Location = New System.Drawing.Point(76, 7)
        Me.AlisIndirim1TextBox.Name = "AlisIndirim1TextBox"
        Me.AlisIndirim1TextBox.ReadOnly = True
        Me.AlisIndirim1TextBox.Size = New System.Drawing.Size(40, 23)
        Me.AlisIndirim1TextBox.TabIndex = 1
        '
        'tabfiyat
        '
        Me.tabfiyat.BackColor = System.Drawing.Color.Tan
        Me.tabfiyat.Controls.Add(Label16)
        Me.tabfiyat.Controls.Add(Label17)
        Me.tabfiyat.Controls.Add(Label18)
        Me.tabfiyat.Controls.Add(Label19)
        Me.tabfiyat.Controls.Add(Label20)
        Me.tabfiyat.Controls.Add(Label21)
        Me.tabfiyat.Controls.Add(Label22)
        Me.tabfiyat.Controls.Add(Label23)
        Me.tabfiyat.Controls.Add(Label24)
        Me.tabfiyat.Controls.Add(Label25)
        Me.tabfiyat.Controls.Add(Label14)
        Me.tabfiyat.Controls.Add(Label15)
        Me.tabfiyat.Controls.Add(Label10)
        Me.tabfiyat.Controls.Add(Label11)
        Me.tabfiyat.Controls.Add(Label12)
        Me.tabfiyat.Controls.Add(Label13)
        Me.tabfiyat.Controls.Add(Label8)
        Me.tabfiyat.Controls.Add(Label9)
        Me.tabfiyat.Controls.Add(Label7)
        Me.tabfiyat.Controls.Add(F1FiyatLabel)
        Me.tabfiyat.Controls.Add(Me.F20KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F19KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F18KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F17KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F16KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F15KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F14KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F13KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F12KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F11KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F10KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F9KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F8KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F7KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F6KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F5KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F4KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F3KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F2KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F1KdvTextBox)
        Me.tabfiyat.Controls.Add(Me.F20FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F19FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F18FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F17FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F16FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F15FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F14FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F13FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F12FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F11FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F10FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F9FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F8FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F7FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F6FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F5FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F4FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F3FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F2FiyatTextBox)
        Me.tabfiyat.Controls.Add(Me.F1FiyatTextBox)
        Me.tabfiyat.Location = New System.Drawing.Point(4, 25)
        Me.tabfiyat.Name = "tabfiyat"
        Me.tabfiyat.Size = New System.Drawing.Size(624, 383)
        Me.tabfiyat.Text = "Fiyatlar"
        '
        'F20KdvTextBox
        '
        Me.F20KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F20Kdv", True))
        Me.F20KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F20KdvTextBox.Location = New System.Drawing.Point(213, 181)
        Me.F20KdvTextBox.Name = "F20KdvTextBox"
        Me.F20KdvTextBox.ReadOnly = True
        Me.F20KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F20KdvTextBox.TabIndex = 45
        '
        'F19KdvTextBox
        '
        Me.F19KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F19Kdv", True))
        Me.F19KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F19KdvTextBox.Location = New System.Drawing.Point(213, 161)
        Me.F19KdvTextBox.Name = "F19KdvTextBox"
        Me.F19KdvTextBox.ReadOnly = True
        Me.F19KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F19KdvTextBox.TabIndex = 44
        '
        'F18KdvTextBox
        '
        Me.F18KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F18Kdv", True))
        Me.F18KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F18KdvTextBox.Location = New System.Drawing.Point(213, 141)
        Me.F18KdvTextBox.Name = "F18KdvTextBox"
        Me.F18KdvTextBox.ReadOnly = True
        Me.F18KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F18KdvTextBox.TabIndex = 43
        '
        'F17KdvTextBox
        '
        Me.F17KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F17Kdv", True))
        Me.F17KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F17KdvTextBox.Location = New System.Drawing.Point(213, 121)
        Me.F17KdvTextBox.Name = "F17KdvTextBox"
        Me.F17KdvTextBox.ReadOnly = True
        Me.F17KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F17KdvTextBox.TabIndex = 42
        '
        'F16KdvTextBox
        '
        Me.F16KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F16Kdv", True))
        Me.F16KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F16KdvTextBox.Location = New System.Drawing.Point(213, 101)
        Me.F16KdvTextBox.Name = "F16KdvTextBox"
        Me.F16KdvTextBox.ReadOnly = True
        Me.F16KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F16KdvTextBox.TabIndex = 41
        '
        'F15KdvTextBox
        '
        Me.F15KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F15Kdv", True))
        Me.F15KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F15KdvTextBox.Location = New System.Drawing.Point(213, 81)
        Me.F15KdvTextBox.Name = "F15KdvTextBox"
        Me.F15KdvTextBox.ReadOnly = True
        Me.F15KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F15KdvTextBox.TabIndex = 39
        '
        'F14KdvTextBox
        '
        Me.F14KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F14Kdv", True))
        Me.F14KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F14KdvTextBox.Location = New System.Drawing.Point(213, 61)
        Me.F14KdvTextBox.Name = "F14KdvTextBox"
        Me.F14KdvTextBox.ReadOnly = True
        Me.F14KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F14KdvTextBox.TabIndex = 38
        '
        'F13KdvTextBox
        '
        Me.F13KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F13Kdv", True))
        Me.F13KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F13KdvTextBox.Location = New System.Drawing.Point(213, 41)
        Me.F13KdvTextBox.Name = "F13KdvTextBox"
        Me.F13KdvTextBox.ReadOnly = True
        Me.F13KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F13KdvTextBox.TabIndex = 37
        '
        'F12KdvTextBox
        '
        Me.F12KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F12Kdv", True))
        Me.F12KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F12KdvTextBox.Location = New System.Drawing.Point(213, 21)
        Me.F12KdvTextBox.Name = "F12KdvTextBox"
        Me.F12KdvTextBox.ReadOnly = True
        Me.F12KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F12KdvTextBox.TabIndex = 36
        '
        'F11KdvTextBox
        '
        Me.F11KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F11Kdv", True))
        Me.F11KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F11KdvTextBox.Location = New System.Drawing.Point(213, 1)
        Me.F11KdvTextBox.Name = "F11KdvTextBox"
        Me.F11KdvTextBox.ReadOnly = True
        Me.F11KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F11KdvTextBox.TabIndex = 35
        '
        'F10KdvTextBox
        '
        Me.F10KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F10Kdv", True))
        Me.F10KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F10KdvTextBox.Location = New System.Drawing.Point(96, 181)
        Me.F10KdvTextBox.Name = "F10KdvTextBox"
        Me.F10KdvTextBox.ReadOnly = True
        Me.F10KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F10KdvTextBox.TabIndex = 34
        '
        'F9KdvTextBox
        '
        Me.F9KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F9Kdv", True))
        Me.F9KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F9KdvTextBox.Location = New System.Drawing.Point(96, 161)
        Me.F9KdvTextBox.Name = "F9KdvTextBox"
        Me.F9KdvTextBox.ReadOnly = True
        Me.F9KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F9KdvTextBox.TabIndex = 32
        '
        'F8KdvTextBox
        '
        Me.F8KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F8Kdv", True))
        Me.F8KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F8KdvTextBox.Location = New System.Drawing.Point(96, 141)
        Me.F8KdvTextBox.Name = "F8KdvTextBox"
        Me.F8KdvTextBox.ReadOnly = True
        Me.F8KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F8KdvTextBox.TabIndex = 31
        '
        'F7KdvTextBox
        '
        Me.F7KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F7Kdv", True))
        Me.F7KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F7KdvTextBox.Location = New System.Drawing.Point(96, 121)
        Me.F7KdvTextBox.Name = "F7KdvTextBox"
        Me.F7KdvTextBox.ReadOnly = True
        Me.F7KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F7KdvTextBox.TabIndex = 30
        '
        'F6KdvTextBox
        '
        Me.F6KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F6Kdv", True))
        Me.F6KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F6KdvTextBox.Location = New System.Drawing.Point(96, 101)
        Me.F6KdvTextBox.Name = "F6KdvTextBox"
        Me.F6KdvTextBox.ReadOnly = True
        Me.F6KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F6KdvTextBox.TabIndex = 29
        '
        'F5KdvTextBox
        '
        Me.F5KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F5Kdv", True))
        Me.F5KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F5KdvTextBox.Location = New System.Drawing.Point(96, 81)
        Me.F5KdvTextBox.Name = "F5KdvTextBox"
        Me.F5KdvTextBox.ReadOnly = True
        Me.F5KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F5KdvTextBox.TabIndex = 28
        '
        'F4KdvTextBox
        '
        Me.F4KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F4Kdv", True))
        Me.F4KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F4KdvTextBox.Location = New System.Drawing.Point(96, 61)
        Me.F4KdvTextBox.Name = "F4KdvTextBox"
        Me.F4KdvTextBox.ReadOnly = True
        Me.F4KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F4KdvTextBox.TabIndex = 26
        '
        'F3KdvTextBox
        '
        Me.F3KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F3Kdv", True))
        Me.F3KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F3KdvTextBox.Location = New System.Drawing.Point(96, 41)
        Me.F3KdvTextBox.Name = "F3KdvTextBox"
        Me.F3KdvTextBox.ReadOnly = True
        Me.F3KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F3KdvTextBox.TabIndex = 25
        '
        'F2KdvTextBox
        '
        Me.F2KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F2Kdv", True))
        Me.F2KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F2KdvTextBox.Location = New System.Drawing.Point(96, 21)
        Me.F2KdvTextBox.Name = "F2KdvTextBox"
        Me.F2KdvTextBox.ReadOnly = True
        Me.F2KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F2KdvTextBox.TabIndex = 24
        '
        'F1KdvTextBox
        '
        Me.F1KdvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F1Kdv", True))
        Me.F1KdvTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F1KdvTextBox.Location = New System.Drawing.Point(96, 1)
        Me.F1KdvTextBox.Name = "F1KdvTextBox"
        Me.F1KdvTextBox.ReadOnly = True
        Me.F1KdvTextBox.Size = New System.Drawing.Size(20, 19)
        Me.F1KdvTextBox.TabIndex = 23
        '
        'F20FiyatTextBox
        '
        Me.F20FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F20Fiyat", True))
        Me.F20FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F20FiyatTextBox.Location = New System.Drawing.Point(165, 181)
        Me.F20FiyatTextBox.Name = "F20FiyatTextBox"
        Me.F20FiyatTextBox.ReadOnly = True
        Me.F20FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F20FiyatTextBox.TabIndex = 22
        '
        'F19FiyatTextBox
        '
        Me.F19FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F19Fiyat", True))
        Me.F19FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F19FiyatTextBox.Location = New System.Drawing.Point(165, 161)
        Me.F19FiyatTextBox.Name = "F19FiyatTextBox"
        Me.F19FiyatTextBox.ReadOnly = True
        Me.F19FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F19FiyatTextBox.TabIndex = 21
        '
        'F18FiyatTextBox
        '
        Me.F18FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F18Fiyat", True))
        Me.F18FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F18FiyatTextBox.Location = New System.Drawing.Point(165, 141)
        Me.F18FiyatTextBox.Name = "F18FiyatTextBox"
        Me.F18FiyatTextBox.ReadOnly = True
        Me.F18FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F18FiyatTextBox.TabIndex = 20
        '
        'F17FiyatTextBox
        '
        Me.F17FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F17Fiyat", True))
        Me.F17FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F17FiyatTextBox.Location = New System.Drawing.Point(165, 121)
        Me.F17FiyatTextBox.Name = "F17FiyatTextBox"
        Me.F17FiyatTextBox.ReadOnly = True
        Me.F17FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F17FiyatTextBox.TabIndex = 19
        '
        'F16FiyatTextBox
        '
        Me.F16FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F16Fiyat", True))
        Me.F16FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F16FiyatTextBox.Location = New System.Drawing.Point(165, 101)
        Me.F16FiyatTextBox.Name = "F16FiyatTextBox"
        Me.F16FiyatTextBox.ReadOnly = True
        Me.F16FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F16FiyatTextBox.TabIndex = 18
        '
        'F15FiyatTextBox
        '
        Me.F15FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F15Fiyat", True))
        Me.F15FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F15FiyatTextBox.Location = New System.Drawing.Point(165, 81)
        Me.F15FiyatTextBox.Name = "F15FiyatTextBox"
        Me.F15FiyatTextBox.ReadOnly = True
        Me.F15FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F15FiyatTextBox.TabIndex = 17
        '
        'F14FiyatTextBox
        '
        Me.F14FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F14Fiyat", True))
        Me.F14FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F14FiyatTextBox.Location = New System.Drawing.Point(165, 61)
        Me.F14FiyatTextBox.Name = "F14FiyatTextBox"
        Me.F14FiyatTextBox.ReadOnly = True
        Me.F14FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F14FiyatTextBox.TabIndex = 16
        '
        'F13FiyatTextBox
        '
        Me.F13FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F13Fiyat", True))
        Me.F13FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F13FiyatTextBox.Location = New System.Drawing.Point(165, 41)
        Me.F13FiyatTextBox.Name = "F13FiyatTextBox"
        Me.F13FiyatTextBox.ReadOnly = True
        Me.F13FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F13FiyatTextBox.TabIndex = 15
        '
        'F12FiyatTextBox
        '
        Me.F12FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F12Fiyat", True))
        Me.F12FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F12FiyatTextBox.Location = New System.Drawing.Point(165, 21)
        Me.F12FiyatTextBox.Name = "F12FiyatTextBox"
        Me.F12FiyatTextBox.ReadOnly = True
        Me.F12FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F12FiyatTextBox.TabIndex = 14
        '
        'F11FiyatTextBox
        '
        Me.F11FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F11Fiyat", True))
        Me.F11FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F11FiyatTextBox.Location = New System.Drawing.Point(165, 1)
        Me.F11FiyatTextBox.Name = "F11FiyatTextBox"
        Me.F11FiyatTextBox.ReadOnly = True
        Me.F11FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F11FiyatTextBox.TabIndex = 13
        '
        'F10FiyatTextBox
        '
        Me.F10FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F10Fiyat", True))
        Me.F10FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F10FiyatTextBox.Location = New System.Drawing.Point(47, 181)
        Me.F10FiyatTextBox.Name = "F10FiyatTextBox"
        Me.F10FiyatTextBox.ReadOnly = True
        Me.F10FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F10FiyatTextBox.TabIndex = 12
        '
        'F9FiyatTextBox
        '
        Me.F9FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F9Fiyat", True))
        Me.F9FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F9FiyatTextBox.Location = New System.Drawing.Point(47, 161)
        Me.F9FiyatTextBox.Name = "F9FiyatTextBox"
        Me.F9FiyatTextBox.ReadOnly = True
        Me.F9FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F9FiyatTextBox.TabIndex = 11
        '
        'F8FiyatTextBox
        '
        Me.F8FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F8Fiyat", True))
        Me.F8FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F8FiyatTextBox.Location = New System.Drawing.Point(47, 141)
        Me.F8FiyatTextBox.Name = "F8FiyatTextBox"
        Me.F8FiyatTextBox.ReadOnly = True
        Me.F8FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F8FiyatTextBox.TabIndex = 10
        '
        'F7FiyatTextBox
        '
        Me.F7FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F7Fiyat", True))
        Me.F7FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F7FiyatTextBox.Location = New System.Drawing.Point(47, 121)
        Me.F7FiyatTextBox.Name = "F7FiyatTextBox"
        Me.F7FiyatTextBox.ReadOnly = True
        Me.F7FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F7FiyatTextBox.TabIndex = 9
        '
        'F6FiyatTextBox
        '
        Me.F6FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F6Fiyat", True))
        Me.F6FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F6FiyatTextBox.Location = New System.Drawing.Point(47, 101)
        Me.F6FiyatTextBox.Name = "F6FiyatTextBox"
        Me.F6FiyatTextBox.ReadOnly = True
        Me.F6FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F6FiyatTextBox.TabIndex = 8
        '
        'F5FiyatTextBox
        '
        Me.F5FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F5Fiyat", True))
        Me.F5FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F5FiyatTextBox.Location = New System.Drawing.Point(47, 81)
        Me.F5FiyatTextBox.Name = "F5FiyatTextBox"
        Me.F5FiyatTextBox.ReadOnly = True
        Me.F5FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F5FiyatTextBox.TabIndex = 7
        '
        'F4FiyatTextBox
        '
        Me.F4FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F4Fiyat", True))
        Me.F4FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F4FiyatTextBox.Location = New System.Drawing.Point(47, 61)
        Me.F4FiyatTextBox.Name = "F4FiyatTextBox"
        Me.F4FiyatTextBox.ReadOnly = True
        Me.F4FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F4FiyatTextBox.TabIndex = 6
        '
        'F3FiyatTextBox
        '
        Me.F3FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F3Fiyat", True))
        Me.F3FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F3FiyatTextBox.Location = New System.Drawing.Point(47, 41)
        Me.F3FiyatTextBox.Name = "F3FiyatTextBox"
        Me.F3FiyatTextBox.ReadOnly = True
        Me.F3FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F3FiyatTextBox.TabIndex = 5
        '
        'F2FiyatTextBox
        '
        Me.F2FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F2Fiyat", True))
        Me.F2FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F2FiyatTextBox.Location = New System.Drawing.Point(47, 21)
        Me.F2FiyatTextBox.Name = "F2FiyatTextBox"
        Me.F2FiyatTextBox.ReadOnly = True
        Me.F2FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F2FiyatTextBox.TabIndex = 3
        '
        'F1FiyatTextBox
        '
        Me.F1FiyatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "F1Fiyat", True))
        Me.F1FiyatTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.F1FiyatTextBox.Location = New System.Drawing.Point(47, 1)
        Me.F1FiyatTextBox.Name = "F1FiyatTextBox"
        Me.F1FiyatTextBox.ReadOnly = True
        Me.F1FiyatTextBox.Size = New System.Drawing.Size(50, 19)
        Me.F1FiyatTextBox.TabIndex = 1
        '
        'tabaciklama
        '
        Me.tabaciklama.Controls.Add(Me.txtstokaciklama)
        Me.tabaciklama.Location = New System.Drawing.Point(4, 25)
        Me.tabaciklama.Name = "tabaciklama"
        Me.tabaciklama.Size = New System.Drawing.Size(624, 383)
        Me.tabaciklama.Text = "Açıklama"
        '
        'txtstokaciklama
        '
        Me.txtstokaciklama.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLACIKLAMABindingSource, "Aciklama", True))
        Me.txtstokaciklama.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtstokaciklama.Location = New System.Drawing.Point(0, 0)
        Me.txtstokaciklama.Multiline = True
        Me.txtstokaciklama.Name = "txtstokaciklama"
        Me.txtstokaciklama.ReadOnly = True
        Me.txtstokaciklama.Size = New System.Drawing.Size(624, 383)
        Me.txtstokaciklama.TabIndex = 0
        '
        'TBLACIKLAMABindingSource
        '
        Me.TBLACIKLAMABindingSource.DataMember = "TBLACIKLAMA"
        Me.TBLACIKLAMABindingSource.DataSource = Me.PocketDataSet
        '
        'tabhareket
        '
        Me.tabhareket.Controls.Add(Me.TBLSTOKHARDataGrid)
        Me.tabhareket.Location = New System.Drawing.Point(4, 25)
        Me.tabhareket.Name = "tabhareket"
        Me.tabhareket.Size = New System.Drawing.Size(632, 412)
        Me.tabhareket.Text = "Hareketler"
        '
        'TBLSTOKHARBindingSource
        '
        Me.TBLSTOKHARBindingSource.DataMember = "TBLSTOKHAR"
        Me.TBLSTOKHARBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSTOKHARDataGrid
        '
        Me.TBLSTOKHARDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLSTOKHARDataGrid.DataSource = Me.TBLSTOKHARBindingSource
        Me.TBLSTOKHARDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLSTOKHARDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.TBLSTOKHARDataGrid.Name = "TBLSTOKHARDataGrid"
        Me.TBLSTOKHARDataGrid.Size = New System.Drawing.Size(632, 412)
        Me.TBLSTOKHARDataGrid.TabIndex = 0
        Me.TBLSTOKHARDataGrid.TableStyles.Add(Me.TBLSTOKHARTableStyleDataGridTableStyle)
        '
        'TBLSTOKHARTableStyleDataGridTableStyle
        '
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(FisNoDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(HareketTuruDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(CariKoduDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(CariAdiDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(IslemTipiDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(MiktarDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(FaturaMiktariDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(BirimDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(KdvsizBirimFiyatDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(KdvliBirimFiyatDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Isk1DataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Isk2DataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Isk3DataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Isk4DataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(EkIsk1DataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(EkIsk2DataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(EkIsk3DataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(KdvOraniDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(IsksizTutarDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(SatirIskTutarDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(EkIskTutarDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(IskTutarDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(KdvTutarDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(GenelTutarDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DepoDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(GCDataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.MappingName = "TBLSTOKHAR"
        '
        'TBLGRUPBindingSource
        '
        Me.TBLGRUPBindingSource.DataMember = "TBLGRUP"
        Me.TBLGRUPBindingSource.DataSource = Me.PocketDataSet
        '
        'cmbstokdurum
        '
        Me.cmbstokdurum.DataSource = Me.TBLGRUPBindingSource
        Me.cmbstokdurum.DisplayMember = "GrupAdi"
        Me.cmbstokdurum.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmbstokdurum.Location = New System.Drawing.Point(0, 15)
        Me.cmbstokdurum.Name = "cmbstokdurum"
        Me.cmbstokdurum.Size = New System.Drawing.Size(100, 19)
        Me.cmbstokdurum.TabIndex = 8
        '
        'TBLSTOKKARTLARITableAdapter
        '
        Me.TBLSTOKKARTLARITableAdapter.ClearBeforeFill = True
        '
        'TBLSTOKHARTableAdapter
        '
        Me.TBLSTOKHARTableAdapter.ClearBeforeFill = True
        '
        'TBLGRUPTableAdapter
        '
        Me.TBLGRUPTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(0, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(100, 15)
        Label1.Text = "Grup Adı"
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(100, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(100, 15)
        Label2.Text = "Üretici Adı"
        '
        'TBLGRUPBindingSource1
        '
        Me.TBLGRUPBindingSource1.DataMember = "TBLGRUP"
        Me.TBLGRUPBindingSource1.DataSource = Me.PocketDataSet
        '
        'cmburetici
        '
        Me.cmburetici.DataSource = Me.TBLGRUPBindingSource1
        Me.cmburetici.DisplayMember = "GrupAdi"
        Me.cmburetici.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmburetici.Location = New System.Drawing.Point(100, 15)
        Me.cmburetici.Name = "cmburetici"
        Me.cmburetici.Size = New System.Drawing.Size(100, 19)
        Me.cmburetici.TabIndex = 12
        '
        'TBLKAMPANYABindingSource
        '
        Me.TBLKAMPANYABindingSource.DataMember = "TBLKAMPANYA"
        Me.TBLKAMPANYABindingSource.DataSource = Me.PocketDataSet
        '
        'TBLKAMPANYATableAdapter
        '
        Me.TBLKAMPANYATableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.cmbstokdurum)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.btngeri)
        Me.Panel2.Controls.Add(Me.cmburetici)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 441)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(640, 39)
        '
        'TBLACIKLAMATableAdapter
        '
        Me.TBLACIKLAMATableAdapter.ClearBeforeFill = True
        '
        'StokKartlari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabstokkartlari)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "StokKartlari"
        Me.Text = "Stok Kartları"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabstokkartlari.ResumeLayout(False)
        Me.tabliste.ResumeLayout(False)
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBLSTOKKARTLARIBindingSource.Sort = "StokAdi ASC"
        Me.Panel1.ResumeLayout(False)
        Me.tabdetay.ResumeLayout(False)
        Me.tabdetaylibilgi.ResumeLayout(False)
        Me.tabkart.ResumeLayout(False)
        Me.tabbilgi.ResumeLayout(False)
        Me.tabfiyat.ResumeLayout(False)
        Me.tabaciklama.ResumeLayout(False)
        CType(Me.TBLACIKLAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabhareket.ResumeLayout(False)
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLGRUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLGRUPBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBLGRUPBindingSource.Sort = "GrupAdi ASC"
        Me.TBLGRUPBindingSource1.Sort = "GrupAdi ASC"
        CType(Me.TBLKAMPANYABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
