Partial Class Fatura
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariAdiDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariKoduDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn15 As System.Windows.Forms.DataGridTextBoxColumn
        Dim FisNoDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim GenelTutarDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn20 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn12 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn18 As System.Windows.Forms.DataGridTextBoxColumn
        Dim TarihDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn16 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn17 As System.Windows.Forms.DataGridTextBoxColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fatura))
        Me.btnsil = New System.Windows.Forms.PictureBox()
        Me.btnduzelt = New System.Windows.Forms.PictureBox()
        Me.btngeri = New System.Windows.Forms.PictureBox()
        Me.btniptal = New System.Windows.Forms.PictureBox()
        Me.btnkaydet = New System.Windows.Forms.PictureBox()
        Me.btnyeni = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.tabfaturalar = New System.Windows.Forms.TabControl()
        Me.tabliste = New System.Windows.Forms.TabPage()
        Me.pnlyazdir = New System.Windows.Forms.Panel()
        Me.chkdahiliyazici = New System.Windows.Forms.CheckBox()
        Me.btyaz2 = New System.Windows.Forms.PictureBox()
        Me.btnyaz1 = New System.Windows.Forms.PictureBox()
        Me.rdfatura = New System.Windows.Forms.RadioButton()
        Me.rdsiparis = New System.Windows.Forms.RadioButton()
        Me.btnyazdiriptal = New System.Windows.Forms.Button()
        Me.pnltop = New System.Windows.Forms.Panel()
        Me.cmbtipibul = New System.Windows.Forms.ComboBox()
        Me.txtadibul = New System.Windows.Forms.TextBox()
        Me.txtkodbul = New System.Windows.Forms.TextBox()
        Me.TBLSTOKHARDETBAGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKHARDETBAGDataGrid = New System.Windows.Forms.DataGrid()
        Me.PocketDataSet = New DalviNia.PocketDataSet()
        Me.TBLSTOKHARDETBAGTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        Me.IslemDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.tabdetay = New System.Windows.Forms.TabPage()
        Me.pnlfaturakapat = New System.Windows.Forms.Panel()
        Me.lblvade = New System.Windows.Forms.Label()
        Me.dtvade = New System.Windows.Forms.DateTimePicker()
        Me.rdsenet = New System.Windows.Forms.RadioButton()
        Me.rdcek = New System.Windows.Forms.RadioButton()
        Me.btnfatkapatiptal = New System.Windows.Forms.Button()
        Me.btnfatkapattamam = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.rdvisa = New System.Windows.Forms.RadioButton()
        Me.rdnakit = New System.Windows.Forms.RadioButton()
        Me.pnlbilgi = New System.Windows.Forms.Panel()
        Me.LinkHareketler = New System.Windows.Forms.LinkLabel()
        Me.LinkTahsilat = New System.Windows.Forms.LinkLabel()
        Me.LinkZiyaret = New System.Windows.Forms.LinkLabel()
        Me.txttaksittutar = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtrisklimiti = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtbakiye = New System.Windows.Forms.Label()
        Me.txtalacak = New System.Windows.Forms.Label()
        Me.txtborc = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TBLSTOKHARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKHARDataGrid = New System.Windows.Forms.DataGrid()
        Me.TBLSTOKHARTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        Me.BirimFiyatColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.usttuspanel = New System.Windows.Forms.Panel()
        Me.btnlistesatis = New System.Windows.Forms.PictureBox()
        Me.lblsatirsayisi = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnsatirsil = New System.Windows.Forms.PictureBox()
        Me.btnsatirekle = New System.Windows.Forms.PictureBox()
        Me.usttusresim = New System.Windows.Forms.PictureBox()
        Me.pnlustbilgi = New System.Windows.Forms.Panel()
        Me.pnlbarkod = New System.Windows.Forms.Panel()
        Me.btnsonduzelt = New System.Windows.Forms.Button()
        Me.lblsonbarkod = New System.Windows.Forms.Label()
        Me.lblsonmiktar = New System.Windows.Forms.Label()
        Me.btnbarkodkapat = New System.Windows.Forms.Button()
        Me.txtbarkodu = New System.Windows.Forms.TextBox()
        Me.txtcarpan = New System.Windows.Forms.TextBox()
        Me.btnyukari = New System.Windows.Forms.PictureBox()
        Me.btnasagi = New System.Windows.Forms.PictureBox()
        Me.txtcariadi = New System.Windows.Forms.TextBox()
        Me.txtcarikodu = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbak = New System.Windows.Forms.ComboBox()
        Me.txtfisno = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbturu = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbkdv = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TarihDateTime = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnara = New System.Windows.Forms.PictureBox()
        Me.tabtoplamlar = New System.Windows.Forms.TabPage()
        Me.txtgeneltutar = New System.Windows.Forms.TextBox()
        Me.txtkdvtutar = New System.Windows.Forms.TextBox()
        Me.txtisktutar = New System.Windows.Forms.TextBox()
        Me.txtekisktutar = New System.Windows.Forms.TextBox()
        Me.txtsatirisktutar = New System.Windows.Forms.TextBox()
        Me.txttutar = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtekisktutar2 = New System.Windows.Forms.TextBox()
        Me.txtekisktutar3 = New System.Windows.Forms.TextBox()
        Me.txtekisktutar1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtekisk2 = New System.Windows.Forms.TextBox()
        Me.txtekisk3 = New System.Windows.Forms.TextBox()
        Me.txtekisk1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tabekbilgi = New System.Windows.Forms.TabPage()
        Me.txttevkifattutari = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txttevkifatorani = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtaciklama3 = New System.Windows.Forms.TextBox()
        Me.txtaciklama2 = New System.Windows.Forms.TextBox()
        Me.txtaciklama1 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtirsaliyeno = New System.Windows.Forms.TextBox()
        Me.dtirsaliyetarihi = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtvadegun = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.klavye = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.SagTusMenu = New System.Windows.Forms.ContextMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.BosMenu = New System.Windows.Forms.ContextMenu()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.btnyazdir = New System.Windows.Forms.PictureBox()
        Me.btntahsilat = New System.Windows.Forms.PictureBox()
        Me.btnbarkod = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnRut = New System.Windows.Forms.Button()
        Me.tmrklavye = New System.Windows.Forms.Timer()
        Me.TimerAcikKalma = New System.Windows.Forms.Timer()
        Me.TBLSTOKHARDETBAGTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLSTOKHARDETBAGTableAdapter()
        Me.TBLSTOKHARTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter()
        Me.TBLSABITLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSABITLERTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLSABITLERTableAdapter()
        Me.TBLKAMPANYALISTOKTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLKAMPANYALISTOKTableAdapter()
        Me.TBLKAMPANYALISTOKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblstokharTableAdapter1 = New DalviNia.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter()
        FisNoDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        CariKoduDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        CariAdiDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        TarihDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        GenelTutarDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn19 As System.Windows.Forms.DataGridTextBoxColumn
        Dim StokAdDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
        Dim Islem2DataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        StokAdDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn15 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn11 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn12 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn13 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn16 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn18 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn19 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn17 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn20 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.tabfaturalar.SuspendLayout()
        Me.tabliste.SuspendLayout()
        Me.pnlyazdir.SuspendLayout()
        Me.pnltop.SuspendLayout()
        CType(Me.TBLSTOKHARDETBAGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabdetay.SuspendLayout()
        Me.pnlfaturakapat.SuspendLayout()
        Me.pnlbilgi.SuspendLayout()
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.usttuspanel.SuspendLayout()
        Me.pnlustbilgi.SuspendLayout()
        Me.pnlbarkod.SuspendLayout()
        Me.tabtoplamlar.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabekbilgi.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TBLSABITLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKAMPANYALISTOKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FisNoDataGridTextBoxColumn
        '
        FisNoDataGridTextBoxColumn.Format = ""
        FisNoDataGridTextBoxColumn.FormatInfo = Nothing
        FisNoDataGridTextBoxColumn.HeaderText = "No"
        FisNoDataGridTextBoxColumn.MappingName = "FisNo"
        FisNoDataGridTextBoxColumn.NullText = "0"
        FisNoDataGridTextBoxColumn.Width = 30
        '
        'CariKoduDataGridTextBoxColumn
        '
        CariKoduDataGridTextBoxColumn.Format = ""
        CariKoduDataGridTextBoxColumn.FormatInfo = Nothing
        CariKoduDataGridTextBoxColumn.HeaderText = "Kod"
        CariKoduDataGridTextBoxColumn.MappingName = "CariKodu"
        CariKoduDataGridTextBoxColumn.NullText = ""
        CariKoduDataGridTextBoxColumn.Width = 35
        '
        'CariAdiDataGridTextBoxColumn
        '
        CariAdiDataGridTextBoxColumn.Format = ""
        CariAdiDataGridTextBoxColumn.FormatInfo = Nothing
        CariAdiDataGridTextBoxColumn.HeaderText = "Cari Adı"
        CariAdiDataGridTextBoxColumn.MappingName = "CariAdi"
        CariAdiDataGridTextBoxColumn.NullText = ""
        CariAdiDataGridTextBoxColumn.Width = 58
        '
        'TarihDataGridTextBoxColumn
        '
        TarihDataGridTextBoxColumn.Format = ""
        TarihDataGridTextBoxColumn.FormatInfo = Nothing
        TarihDataGridTextBoxColumn.HeaderText = "Tarih"
        TarihDataGridTextBoxColumn.MappingName = "IslemTarihi"
        TarihDataGridTextBoxColumn.NullText = ""
        TarihDataGridTextBoxColumn.Width = 35
        '
        'GenelTutarDataGridTextBoxColumn
        '
        GenelTutarDataGridTextBoxColumn.Format = ""
        GenelTutarDataGridTextBoxColumn.FormatInfo = Nothing
        GenelTutarDataGridTextBoxColumn.HeaderText = "Tutar"
        GenelTutarDataGridTextBoxColumn.MappingName = "GenelTutar"
        GenelTutarDataGridTextBoxColumn.NullText = "0"
        GenelTutarDataGridTextBoxColumn.Width = 35
        '
        'Islem2DataGridTextBoxColumn
        '
        Islem2DataGridTextBoxColumn.Format = ""
        Islem2DataGridTextBoxColumn.FormatInfo = Nothing
        Islem2DataGridTextBoxColumn.HeaderText = "Okutma S."
        Islem2DataGridTextBoxColumn.MappingName = "ToplamOkutma"
        '
        'StokAdDataGridTextBoxColumn1
        '
        StokAdDataGridTextBoxColumn1.Format = ""
        StokAdDataGridTextBoxColumn1.FormatInfo = Nothing
        StokAdDataGridTextBoxColumn1.HeaderText = "Stok Adı"
        StokAdDataGridTextBoxColumn1.MappingName = "StokAdi"
        '
        'DataGridTextBoxColumn15
        '
        DataGridTextBoxColumn15.Format = ""
        DataGridTextBoxColumn15.FormatInfo = Nothing
        DataGridTextBoxColumn15.HeaderText = "Mkt"
        DataGridTextBoxColumn15.MappingName = "FaturaMiktari"
        DataGridTextBoxColumn15.NullText = "0"
        '
        'DataGridTextBoxColumn9
        '
        DataGridTextBoxColumn9.Format = ""
        DataGridTextBoxColumn9.FormatInfo = Nothing
        DataGridTextBoxColumn9.HeaderText = "Birim"
        DataGridTextBoxColumn9.MappingName = "Birim"
        DataGridTextBoxColumn9.NullText = ""
        '
        'DataGridTextBoxColumn10
        '
        DataGridTextBoxColumn10.Format = ""
        DataGridTextBoxColumn10.FormatInfo = Nothing
        DataGridTextBoxColumn10.HeaderText = "Isk1"
        DataGridTextBoxColumn10.MappingName = "Isk1"
        '
        'DataGridTextBoxColumn11
        '
        DataGridTextBoxColumn11.Format = ""
        DataGridTextBoxColumn11.FormatInfo = Nothing
        DataGridTextBoxColumn11.HeaderText = "Isk2"
        DataGridTextBoxColumn11.MappingName = "Isk2"
        '
        'DataGridTextBoxColumn12
        '
        DataGridTextBoxColumn12.Format = ""
        DataGridTextBoxColumn12.FormatInfo = Nothing
        DataGridTextBoxColumn12.HeaderText = "Isk3"
        DataGridTextBoxColumn12.MappingName = "Isk3"
        '
        'DataGridTextBoxColumn13
        '
        DataGridTextBoxColumn13.Format = ""
        DataGridTextBoxColumn13.FormatInfo = Nothing
        DataGridTextBoxColumn13.HeaderText = "Isk4"
        DataGridTextBoxColumn13.MappingName = "Isk4"
        '
        'DataGridTextBoxColumn16
        '
        DataGridTextBoxColumn16.Format = ""
        DataGridTextBoxColumn16.FormatInfo = Nothing
        DataGridTextBoxColumn16.HeaderText = "Kdv"
        DataGridTextBoxColumn16.MappingName = "KdvOrani"
        '
        'DataGridTextBoxColumn18
        '
        DataGridTextBoxColumn18.Format = ""
        DataGridTextBoxColumn18.FormatInfo = Nothing
        DataGridTextBoxColumn18.HeaderText = "IsksizTutar"
        DataGridTextBoxColumn18.MappingName = "IsksizTutar"
        '
        'DataGridTextBoxColumn19
        '
        DataGridTextBoxColumn19.Format = ""
        DataGridTextBoxColumn19.FormatInfo = Nothing
        DataGridTextBoxColumn19.HeaderText = "SatirIskTutar"
        DataGridTextBoxColumn19.MappingName = "SatirIskTutar"
        '
        'DataGridTextBoxColumn17
        '
        DataGridTextBoxColumn17.Format = ""
        DataGridTextBoxColumn17.FormatInfo = Nothing
        DataGridTextBoxColumn17.HeaderText = "KdvTutar"
        DataGridTextBoxColumn17.MappingName = "KdvTutar"
        '
        'DataGridTextBoxColumn20
        '
        DataGridTextBoxColumn20.Format = ""
        DataGridTextBoxColumn20.FormatInfo = Nothing
        DataGridTextBoxColumn20.HeaderText = "GenelTutar"
        DataGridTextBoxColumn20.MappingName = "GenelTutar"
        '
        'btnsil
        '
        Me.btnsil.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnsil.Image = CType(resources.GetObject("btnsil.Image"), System.Drawing.Image)
        Me.btnsil.Location = New System.Drawing.Point(80, 0)
        Me.btnsil.Name = "btnsil"
        Me.btnsil.Size = New System.Drawing.Size(30, 39)
        Me.btnsil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnduzelt
        '
        Me.btnduzelt.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnduzelt.Image = CType(resources.GetObject("btnduzelt.Image"), System.Drawing.Image)
        Me.btnduzelt.Location = New System.Drawing.Point(40, 0)
        Me.btnduzelt.Name = "btnduzelt"
        Me.btnduzelt.Size = New System.Drawing.Size(40, 39)
        Me.btnduzelt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btngeri
        '
        Me.btngeri.Dock = System.Windows.Forms.DockStyle.Right
        Me.btngeri.Image = CType(resources.GetObject("btngeri.Image"), System.Drawing.Image)
        Me.btngeri.Location = New System.Drawing.Point(610, 0)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(30, 39)
        Me.btngeri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btniptal
        '
        Me.btniptal.Dock = System.Windows.Forms.DockStyle.Left
        Me.btniptal.Image = CType(resources.GetObject("btniptal.Image"), System.Drawing.Image)
        Me.btniptal.Location = New System.Drawing.Point(180, 0)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(40, 39)
        Me.btniptal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btniptal.Visible = False
        '
        'btnkaydet
        '
        Me.btnkaydet.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnkaydet.Image = CType(resources.GetObject("btnkaydet.Image"), System.Drawing.Image)
        Me.btnkaydet.Location = New System.Drawing.Point(140, 0)
        Me.btnkaydet.Name = "btnkaydet"
        Me.btnkaydet.Size = New System.Drawing.Size(40, 39)
        Me.btnkaydet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnkaydet.Visible = False
        '
        'btnyeni
        '
        Me.btnyeni.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnyeni.Image = CType(resources.GetObject("btnyeni.Image"), System.Drawing.Image)
        Me.btnyeni.Location = New System.Drawing.Point(0, 0)
        Me.btnyeni.Name = "btnyeni"
        Me.btnyeni.Size = New System.Drawing.Size(40, 39)
        Me.btnyeni.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(640, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'tabfaturalar
        '
        Me.tabfaturalar.Controls.Add(Me.tabliste)
        Me.tabfaturalar.Controls.Add(Me.tabdetay)
        Me.tabfaturalar.Controls.Add(Me.tabtoplamlar)
        Me.tabfaturalar.Controls.Add(Me.tabekbilgi)
        Me.tabfaturalar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabfaturalar.Location = New System.Drawing.Point(0, 0)
        Me.tabfaturalar.Name = "tabfaturalar"
        Me.tabfaturalar.SelectedIndex = 0
        Me.tabfaturalar.Size = New System.Drawing.Size(640, 441)
        Me.tabfaturalar.TabIndex = 14
        '
        'tabliste
        '
        Me.tabliste.Controls.Add(Me.pnlyazdir)
        Me.tabliste.Controls.Add(Me.pnltop)
        Me.tabliste.Controls.Add(Me.TBLSTOKHARDETBAGDataGrid)
        Me.tabliste.Location = New System.Drawing.Point(4, 25)
        Me.tabliste.Name = "tabliste"
        Me.tabliste.Size = New System.Drawing.Size(632, 412)
        Me.tabliste.Text = "Faturalar"
        '
        'pnlyazdir
        '
        Me.pnlyazdir.BackColor = System.Drawing.Color.Maroon
        Me.pnlyazdir.Controls.Add(Me.chkdahiliyazici)
        Me.pnlyazdir.Controls.Add(Me.btyaz2)
        Me.pnlyazdir.Controls.Add(Me.btnyaz1)
        Me.pnlyazdir.Controls.Add(Me.rdfatura)
        Me.pnlyazdir.Controls.Add(Me.rdsiparis)
        Me.pnlyazdir.Controls.Add(Me.btnyazdiriptal)
        Me.pnlyazdir.Location = New System.Drawing.Point(40, 61)
        Me.pnlyazdir.Name = "pnlyazdir"
        Me.pnlyazdir.Size = New System.Drawing.Size(160, 155)
        Me.pnlyazdir.Visible = False
        '
        'chkdahiliyazici
        '
        Me.chkdahiliyazici.ForeColor = System.Drawing.Color.White
        Me.chkdahiliyazici.Location = New System.Drawing.Point(12, 63)
        Me.chkdahiliyazici.Name = "chkdahiliyazici"
        Me.chkdahiliyazici.Size = New System.Drawing.Size(100, 20)
        Me.chkdahiliyazici.TabIndex = 4
        Me.chkdahiliyazici.Text = "Dahili Yazıcı"
        '
        'btyaz2
        '
        Me.btyaz2.Image = CType(resources.GetObject("btyaz2.Image"), System.Drawing.Image)
        Me.btyaz2.Location = New System.Drawing.Point(103, 92)
        Me.btyaz2.Name = "btyaz2"
        Me.btyaz2.Size = New System.Drawing.Size(32, 32)
        '
        'btnyaz1
        '
        Me.btnyaz1.Image = CType(resources.GetObject("btnyaz1.Image"), System.Drawing.Image)
        Me.btnyaz1.Location = New System.Drawing.Point(29, 92)
        Me.btnyaz1.Name = "btnyaz1"
        Me.btnyaz1.Size = New System.Drawing.Size(32, 32)
        '
        'rdfatura
        '
        Me.rdfatura.ForeColor = System.Drawing.Color.White
        Me.rdfatura.Location = New System.Drawing.Point(12, 36)
        Me.rdfatura.Name = "rdfatura"
        Me.rdfatura.Size = New System.Drawing.Size(123, 20)
        Me.rdfatura.TabIndex = 3
        Me.rdfatura.TabStop = False
        Me.rdfatura.Text = "Fatura Tasarım"
        '
        'rdsiparis
        '
        Me.rdsiparis.Checked = True
        Me.rdsiparis.ForeColor = System.Drawing.Color.White
        Me.rdsiparis.Location = New System.Drawing.Point(12, 10)
        Me.rdsiparis.Name = "rdsiparis"
        Me.rdsiparis.Size = New System.Drawing.Size(123, 20)
        Me.rdsiparis.TabIndex = 2
        Me.rdsiparis.Text = "Sipariş Tasarım"
        '
        'btnyazdiriptal
        '
        Me.btnyazdiriptal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnyazdiriptal.Location = New System.Drawing.Point(0, 135)
        Me.btnyazdiriptal.Name = "btnyazdiriptal"
        Me.btnyazdiriptal.Size = New System.Drawing.Size(160, 20)
        Me.btnyazdiriptal.TabIndex = 1
        Me.btnyazdiriptal.Text = "Yazdırmayı İptal Et"
        '
        'pnltop
        '
        Me.pnltop.BackColor = System.Drawing.Color.Black
        Me.pnltop.Controls.Add(Me.cmbtipibul)
        Me.pnltop.Controls.Add(Me.txtadibul)
        Me.pnltop.Controls.Add(Me.txtkodbul)
        Me.pnltop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnltop.Location = New System.Drawing.Point(0, 0)
        Me.pnltop.Name = "pnltop"
        Me.pnltop.Size = New System.Drawing.Size(632, 21)
        '
        'cmbtipibul
        '
        Me.cmbtipibul.BackColor = System.Drawing.Color.White
        Me.cmbtipibul.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbtipibul.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmbtipibul.Items.Add("Tümü")
        Me.cmbtipibul.Items.Add("Alış")
        Me.cmbtipibul.Items.Add("Satış")
        Me.cmbtipibul.Items.Add("Alış İade")
        Me.cmbtipibul.Items.Add("Satış İade")
        Me.cmbtipibul.Location = New System.Drawing.Point(168, 0)
        Me.cmbtipibul.Name = "cmbtipibul"
        Me.cmbtipibul.Size = New System.Drawing.Size(464, 19)
        Me.cmbtipibul.TabIndex = 2
        '
        'txtadibul
        '
        Me.txtadibul.BackColor = System.Drawing.Color.White
        Me.txtadibul.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtadibul.Location = New System.Drawing.Point(42, 0)
        Me.txtadibul.Name = "txtadibul"
        Me.txtadibul.Size = New System.Drawing.Size(126, 23)
        Me.txtadibul.TabIndex = 1
        '
        'txtkodbul
        '
        Me.txtkodbul.BackColor = System.Drawing.Color.White
        Me.txtkodbul.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtkodbul.Location = New System.Drawing.Point(0, 0)
        Me.txtkodbul.Name = "txtkodbul"
        Me.txtkodbul.Size = New System.Drawing.Size(42, 23)
        Me.txtkodbul.TabIndex = 0
        '
        'TBLSTOKHARDETBAGBindingSource
        '
        Me.TBLSTOKHARDETBAGBindingSource.DataMember = "TBLSTOKHARDETBAG"
        Me.TBLSTOKHARDETBAGBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSTOKHARDETBAGDataGrid
        '
        Me.TBLSTOKHARDETBAGDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLSTOKHARDETBAGDataGrid.DataSource = Me.TBLSTOKHARDETBAGBindingSource
        Me.TBLSTOKHARDETBAGDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLSTOKHARDETBAGDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.TBLSTOKHARDETBAGDataGrid.Name = "TBLSTOKHARDETBAGDataGrid"
        Me.TBLSTOKHARDETBAGDataGrid.RowHeadersVisible = False
        Me.TBLSTOKHARDETBAGDataGrid.Size = New System.Drawing.Size(632, 412)
        Me.TBLSTOKHARDETBAGDataGrid.TabIndex = 0
        Me.TBLSTOKHARDETBAGDataGrid.TableStyles.Add(Me.TBLSTOKHARDETBAGTableStyleDataGridTableStyle)
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLSTOKHARDETBAGTableStyleDataGridTableStyle
        '
        Me.TBLSTOKHARDETBAGTableStyleDataGridTableStyle.GridColumnStyles.Add(FisNoDataGridTextBoxColumn)
        Me.TBLSTOKHARDETBAGTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.IslemDataGridTextBoxColumn)
        Me.TBLSTOKHARDETBAGTableStyleDataGridTableStyle.GridColumnStyles.Add(TarihDataGridTextBoxColumn)
        Me.TBLSTOKHARDETBAGTableStyleDataGridTableStyle.GridColumnStyles.Add(CariKoduDataGridTextBoxColumn)
        Me.TBLSTOKHARDETBAGTableStyleDataGridTableStyle.GridColumnStyles.Add(CariAdiDataGridTextBoxColumn)
        Me.TBLSTOKHARDETBAGTableStyleDataGridTableStyle.GridColumnStyles.Add(GenelTutarDataGridTextBoxColumn)
        Me.TBLSTOKHARDETBAGTableStyleDataGridTableStyle.MappingName = "TBLSTOKHARDETBAG"
        '
        'IslemDataGridTextBoxColumn
        '
        Me.IslemDataGridTextBoxColumn.Format = ""
        Me.IslemDataGridTextBoxColumn.FormatInfo = Nothing
        Me.IslemDataGridTextBoxColumn.HeaderText = "Turu"
        Me.IslemDataGridTextBoxColumn.MappingName = "IslemTipi"
        Me.IslemDataGridTextBoxColumn.NullText = ""
        Me.IslemDataGridTextBoxColumn.Width = 35
        '
        'tabdetay
        '
        Me.tabdetay.Controls.Add(Me.pnlfaturakapat)
        Me.tabdetay.Controls.Add(Me.pnlbilgi)
        Me.tabdetay.Controls.Add(Me.TBLSTOKHARDataGrid)
        Me.tabdetay.Controls.Add(Me.usttuspanel)
        Me.tabdetay.Controls.Add(Me.pnlustbilgi)
        Me.tabdetay.Location = New System.Drawing.Point(4, 25)
        Me.tabdetay.Name = "tabdetay"
        Me.tabdetay.Size = New System.Drawing.Size(632, 412)
        Me.tabdetay.Text = "Bilgi"
        '
        'pnlfaturakapat
        '
        Me.pnlfaturakapat.BackColor = System.Drawing.Color.Maroon
        Me.pnlfaturakapat.Controls.Add(Me.lblvade)
        Me.pnlfaturakapat.Controls.Add(Me.dtvade)
        Me.pnlfaturakapat.Controls.Add(Me.rdsenet)
        Me.pnlfaturakapat.Controls.Add(Me.rdcek)
        Me.pnlfaturakapat.Controls.Add(Me.btnfatkapatiptal)
        Me.pnlfaturakapat.Controls.Add(Me.btnfatkapattamam)
        Me.pnlfaturakapat.Controls.Add(Me.Label21)
        Me.pnlfaturakapat.Controls.Add(Me.rdvisa)
        Me.pnlfaturakapat.Controls.Add(Me.rdnakit)
        Me.pnlfaturakapat.Location = New System.Drawing.Point(53, 100)
        Me.pnlfaturakapat.Name = "pnlfaturakapat"
        Me.pnlfaturakapat.Size = New System.Drawing.Size(143, 109)
        Me.pnlfaturakapat.Visible = False
        '
        'lblvade
        '
        Me.lblvade.ForeColor = System.Drawing.Color.White
        Me.lblvade.Location = New System.Drawing.Point(5, 66)
        Me.lblvade.Name = "lblvade"
        Me.lblvade.Size = New System.Drawing.Size(36, 16)
        Me.lblvade.Text = "Vade"
        Me.lblvade.Visible = False
        '
        'dtvade
        '
        Me.dtvade.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtvade.Location = New System.Drawing.Point(42, 63)
        Me.dtvade.Name = "dtvade"
        Me.dtvade.Size = New System.Drawing.Size(98, 24)
        Me.dtvade.TabIndex = 8
        Me.dtvade.Visible = False
        '
        'rdsenet
        '
        Me.rdsenet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdsenet.ForeColor = System.Drawing.Color.White
        Me.rdsenet.Location = New System.Drawing.Point(75, 42)
        Me.rdsenet.Name = "rdsenet"
        Me.rdsenet.Size = New System.Drawing.Size(62, 20)
        Me.rdsenet.TabIndex = 7
        Me.rdsenet.TabStop = False
        Me.rdsenet.Text = "Senet"
        '
        'rdcek
        '
        Me.rdcek.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdcek.ForeColor = System.Drawing.Color.White
        Me.rdcek.Location = New System.Drawing.Point(5, 42)
        Me.rdcek.Name = "rdcek"
        Me.rdcek.Size = New System.Drawing.Size(59, 20)
        Me.rdcek.TabIndex = 6
        Me.rdcek.TabStop = False
        Me.rdcek.Text = "Çek"
        '
        'btnfatkapatiptal
        '
        Me.btnfatkapatiptal.Location = New System.Drawing.Point(71, 89)
        Me.btnfatkapatiptal.Name = "btnfatkapatiptal"
        Me.btnfatkapatiptal.Size = New System.Drawing.Size(72, 20)
        Me.btnfatkapatiptal.TabIndex = 4
        Me.btnfatkapatiptal.Text = "İptal"
        '
        'btnfatkapattamam
        '
        Me.btnfatkapattamam.Location = New System.Drawing.Point(0, 89)
        Me.btnfatkapattamam.Name = "btnfatkapattamam"
        Me.btnfatkapattamam.Size = New System.Drawing.Size(72, 20)
        Me.btnfatkapattamam.TabIndex = 3
        Me.btnfatkapattamam.Text = "Tamam"
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(143, 20)
        Me.Label21.Text = "Fatura Kapat"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'rdvisa
        '
        Me.rdvisa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdvisa.ForeColor = System.Drawing.Color.White
        Me.rdvisa.Location = New System.Drawing.Point(75, 20)
        Me.rdvisa.Name = "rdvisa"
        Me.rdvisa.Size = New System.Drawing.Size(62, 20)
        Me.rdvisa.TabIndex = 1
        Me.rdvisa.TabStop = False
        Me.rdvisa.Text = "Visa"
        '
        'rdnakit
        '
        Me.rdnakit.Checked = True
        Me.rdnakit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdnakit.ForeColor = System.Drawing.Color.White
        Me.rdnakit.Location = New System.Drawing.Point(5, 20)
        Me.rdnakit.Name = "rdnakit"
        Me.rdnakit.Size = New System.Drawing.Size(59, 20)
        Me.rdnakit.TabIndex = 0
        Me.rdnakit.TabStop = False
        Me.rdnakit.Text = "Nakit"
        '
        'pnlbilgi
        '
        Me.pnlbilgi.BackColor = System.Drawing.Color.Linen
        Me.pnlbilgi.Controls.Add(Me.LinkHareketler)
        Me.pnlbilgi.Controls.Add(Me.LinkTahsilat)
        Me.pnlbilgi.Controls.Add(Me.LinkZiyaret)
        Me.pnlbilgi.Controls.Add(Me.txttaksittutar)
        Me.pnlbilgi.Controls.Add(Me.Label26)
        Me.pnlbilgi.Controls.Add(Me.txtrisklimiti)
        Me.pnlbilgi.Controls.Add(Me.Label11)
        Me.pnlbilgi.Controls.Add(Me.txtbakiye)
        Me.pnlbilgi.Controls.Add(Me.txtalacak)
        Me.pnlbilgi.Controls.Add(Me.txtborc)
        Me.pnlbilgi.Controls.Add(Me.Label7)
        Me.pnlbilgi.Controls.Add(Me.Label8)
        Me.pnlbilgi.Controls.Add(Me.Label9)
        Me.pnlbilgi.Location = New System.Drawing.Point(115, 59)
        Me.pnlbilgi.Name = "pnlbilgi"
        Me.pnlbilgi.Size = New System.Drawing.Size(122, 133)
        Me.pnlbilgi.Visible = False
        '
        'LinkHareketler
        '
        Me.LinkHareketler.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LinkHareketler.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.LinkHareketler.Location = New System.Drawing.Point(0, 91)
        Me.LinkHareketler.Name = "LinkHareketler"
        Me.LinkHareketler.Size = New System.Drawing.Size(122, 14)
        Me.LinkHareketler.TabIndex = 11
        Me.LinkHareketler.Text = "Cari Hareketler"
        Me.LinkHareketler.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkTahsilat
        '
        Me.LinkTahsilat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LinkTahsilat.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.LinkTahsilat.Location = New System.Drawing.Point(0, 105)
        Me.LinkTahsilat.Name = "LinkTahsilat"
        Me.LinkTahsilat.Size = New System.Drawing.Size(122, 14)
        Me.LinkTahsilat.TabIndex = 18
        Me.LinkTahsilat.Text = "Tahsilat Girişi"
        Me.LinkTahsilat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkZiyaret
        '
        Me.LinkZiyaret.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LinkZiyaret.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.LinkZiyaret.Location = New System.Drawing.Point(0, 119)
        Me.LinkZiyaret.Name = "LinkZiyaret"
        Me.LinkZiyaret.Size = New System.Drawing.Size(122, 14)
        Me.LinkZiyaret.TabIndex = 27
        Me.LinkZiyaret.Text = "Ziyaret Girişi"
        Me.LinkZiyaret.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txttaksittutar
        '
        Me.txttaksittutar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txttaksittutar.ForeColor = System.Drawing.Color.OrangeRed
        Me.txttaksittutar.Location = New System.Drawing.Point(63, 52)
        Me.txttaksittutar.Name = "txttaksittutar"
        Me.txttaksittutar.Size = New System.Drawing.Size(54, 16)
        Me.txttaksittutar.Text = "0,00"
        Me.txttaksittutar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label26.Location = New System.Drawing.Point(4, 52)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 16)
        Me.Label26.Text = "Vade  :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtrisklimiti
        '
        Me.txtrisklimiti.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrisklimiti.ForeColor = System.Drawing.Color.Maroon
        Me.txtrisklimiti.Location = New System.Drawing.Point(63, 70)
        Me.txtrisklimiti.Name = "txtrisklimiti"
        Me.txtrisklimiti.Size = New System.Drawing.Size(54, 16)
        Me.txtrisklimiti.Text = "0,00"
        Me.txtrisklimiti.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(4, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 16)
        Me.Label11.Text = "Risk L.  :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtbakiye
        '
        Me.txtbakiye.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtbakiye.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtbakiye.Location = New System.Drawing.Point(63, 34)
        Me.txtbakiye.Name = "txtbakiye"
        Me.txtbakiye.Size = New System.Drawing.Size(54, 16)
        Me.txtbakiye.Text = "0,00"
        Me.txtbakiye.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtalacak
        '
        Me.txtalacak.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalacak.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtalacak.Location = New System.Drawing.Point(63, 17)
        Me.txtalacak.Name = "txtalacak"
        Me.txtalacak.Size = New System.Drawing.Size(54, 16)
        Me.txtalacak.Text = "0,00"
        Me.txtalacak.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtborc
        '
        Me.txtborc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtborc.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtborc.Location = New System.Drawing.Point(63, 2)
        Me.txtborc.Name = "txtborc"
        Me.txtborc.Size = New System.Drawing.Size(54, 16)
        Me.txtborc.Text = "0,00"
        Me.txtborc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label7.Location = New System.Drawing.Point(4, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 16)
        Me.Label7.Text = "Bakiye  :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label8.Location = New System.Drawing.Point(4, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 16)
        Me.Label8.Text = "Alacak  :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label9.Location = New System.Drawing.Point(4, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 16)
        Me.Label9.Text = "Borç  :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.TBLSTOKHARDataGrid.Location = New System.Drawing.Point(0, 120)
        Me.TBLSTOKHARDataGrid.Name = "TBLSTOKHARDataGrid"
        Me.TBLSTOKHARDataGrid.RowHeadersVisible = False
        Me.TBLSTOKHARDataGrid.Size = New System.Drawing.Size(632, 292)
        Me.TBLSTOKHARDataGrid.TabIndex = 1
        Me.TBLSTOKHARDataGrid.TableStyles.Add(Me.TBLSTOKHARTableStyleDataGridTableStyle)
        '
        'TBLSTOKHARTableStyleDataGridTableStyle
        '
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Islem2DataGridTextBoxColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(StokAdDataGridTextBoxColumn1)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn15)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn9)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.BirimFiyatColumn)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn10)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn11)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn12)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn13)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn16)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn18)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn19)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn17)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn20)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.DataGridTextBoxColumn1)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.DataGridTextBoxColumn3)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.DataGridTextBoxColumn2)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.MappingName = "TBLSTOKHAR"
        '
        'BirimFiyatColumn
        '
        Me.BirimFiyatColumn.Format = ""
        Me.BirimFiyatColumn.FormatInfo = Nothing
        Me.BirimFiyatColumn.HeaderText = "B.Fiyat"
        Me.BirimFiyatColumn.MappingName = "KdvsizBirimFiyat"
        Me.BirimFiyatColumn.NullText = "0"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Kodu"
        Me.DataGridTextBoxColumn1.MappingName = "StokKodu"
        Me.DataGridTextBoxColumn1.NullText = "0"
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "İskli Fiyat"
        Me.DataGridTextBoxColumn3.MappingName = "IskliFiyat"
        Me.DataGridTextBoxColumn3.NullText = ""
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "İskli Tutar"
        Me.DataGridTextBoxColumn2.MappingName = "IskliTutar"
        Me.DataGridTextBoxColumn2.NullText = "0"
        '
        'usttuspanel
        '
        Me.usttuspanel.BackColor = System.Drawing.Color.Black
        Me.usttuspanel.Controls.Add(Me.btnlistesatis)
        Me.usttuspanel.Controls.Add(Me.lblsatirsayisi)
        Me.usttuspanel.Controls.Add(Me.Label22)
        Me.usttuspanel.Controls.Add(Me.btnsatirsil)
        Me.usttuspanel.Controls.Add(Me.btnsatirekle)
        Me.usttuspanel.Controls.Add(Me.usttusresim)
        Me.usttuspanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.usttuspanel.Location = New System.Drawing.Point(0, 80)
        Me.usttuspanel.Name = "usttuspanel"
        Me.usttuspanel.Size = New System.Drawing.Size(632, 40)
        Me.usttuspanel.Visible = False
        '
        'btnlistesatis
        '
        Me.btnlistesatis.BackColor = System.Drawing.Color.White
        Me.btnlistesatis.Image = CType(resources.GetObject("btnlistesatis.Image"), System.Drawing.Image)
        Me.btnlistesatis.Location = New System.Drawing.Point(80, 0)
        Me.btnlistesatis.Name = "btnlistesatis"
        Me.btnlistesatis.Size = New System.Drawing.Size(40, 39)
        Me.btnlistesatis.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'lblsatirsayisi
        '
        Me.lblsatirsayisi.BackColor = System.Drawing.Color.Black
        Me.lblsatirsayisi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblsatirsayisi.ForeColor = System.Drawing.Color.White
        Me.lblsatirsayisi.Location = New System.Drawing.Point(204, 22)
        Me.lblsatirsayisi.Name = "lblsatirsayisi"
        Me.lblsatirsayisi.Size = New System.Drawing.Size(23, 15)
        Me.lblsatirsayisi.Text = "0"
        Me.lblsatirsayisi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Black
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(118, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 15)
        Me.Label22.Text = "Satır Sayısı :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnsatirsil
        '
        Me.btnsatirsil.BackColor = System.Drawing.Color.White
        Me.btnsatirsil.Image = CType(resources.GetObject("btnsatirsil.Image"), System.Drawing.Image)
        Me.btnsatirsil.Location = New System.Drawing.Point(42, 0)
        Me.btnsatirsil.Name = "btnsatirsil"
        Me.btnsatirsil.Size = New System.Drawing.Size(40, 39)
        Me.btnsatirsil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnsatirekle
        '
        Me.btnsatirekle.BackColor = System.Drawing.Color.White
        Me.btnsatirekle.Image = CType(resources.GetObject("btnsatirekle.Image"), System.Drawing.Image)
        Me.btnsatirekle.Location = New System.Drawing.Point(1, 0)
        Me.btnsatirekle.Name = "btnsatirekle"
        Me.btnsatirekle.Size = New System.Drawing.Size(40, 39)
        Me.btnsatirekle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'usttusresim
        '
        Me.usttusresim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usttusresim.Image = CType(resources.GetObject("usttusresim.Image"), System.Drawing.Image)
        Me.usttusresim.Location = New System.Drawing.Point(0, 0)
        Me.usttusresim.Name = "usttusresim"
        Me.usttusresim.Size = New System.Drawing.Size(632, 40)
        Me.usttusresim.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pnlustbilgi
        '
        Me.pnlustbilgi.BackColor = System.Drawing.Color.Tan
        Me.pnlustbilgi.Controls.Add(Me.pnlbarkod)
        Me.pnlustbilgi.Controls.Add(Me.btnyukari)
        Me.pnlustbilgi.Controls.Add(Me.btnasagi)
        Me.pnlustbilgi.Controls.Add(Me.txtcariadi)
        Me.pnlustbilgi.Controls.Add(Me.txtcarikodu)
        Me.pnlustbilgi.Controls.Add(Me.Label6)
        Me.pnlustbilgi.Controls.Add(Me.cmbak)
        Me.pnlustbilgi.Controls.Add(Me.txtfisno)
        Me.pnlustbilgi.Controls.Add(Me.Label5)
        Me.pnlustbilgi.Controls.Add(Me.Label4)
        Me.pnlustbilgi.Controls.Add(Me.cmbturu)
        Me.pnlustbilgi.Controls.Add(Me.Label3)
        Me.pnlustbilgi.Controls.Add(Me.cmbkdv)
        Me.pnlustbilgi.Controls.Add(Me.Label2)
        Me.pnlustbilgi.Controls.Add(Me.TarihDateTime)
        Me.pnlustbilgi.Controls.Add(Me.Label1)
        Me.pnlustbilgi.Controls.Add(Me.btnara)
        Me.pnlustbilgi.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlustbilgi.Location = New System.Drawing.Point(0, 0)
        Me.pnlustbilgi.Name = "pnlustbilgi"
        Me.pnlustbilgi.Size = New System.Drawing.Size(632, 80)
        '
        'pnlbarkod
        '
        Me.pnlbarkod.BackColor = System.Drawing.Color.SteelBlue
        Me.pnlbarkod.Controls.Add(Me.btnsonduzelt)
        Me.pnlbarkod.Controls.Add(Me.lblsonbarkod)
        Me.pnlbarkod.Controls.Add(Me.lblsonmiktar)
        Me.pnlbarkod.Controls.Add(Me.btnbarkodkapat)
        Me.pnlbarkod.Controls.Add(Me.txtbarkodu)
        Me.pnlbarkod.Controls.Add(Me.txtcarpan)
        Me.pnlbarkod.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlbarkod.Location = New System.Drawing.Point(0, 0)
        Me.pnlbarkod.Name = "pnlbarkod"
        Me.pnlbarkod.Size = New System.Drawing.Size(632, 71)
        Me.pnlbarkod.Visible = False
        '
        'btnsonduzelt
        '
        Me.btnsonduzelt.Location = New System.Drawing.Point(220, 29)
        Me.btnsonduzelt.Name = "btnsonduzelt"
        Me.btnsonduzelt.Size = New System.Drawing.Size(19, 20)
        Me.btnsonduzelt.TabIndex = 6
        Me.btnsonduzelt.Text = "..."
        '
        'lblsonbarkod
        '
        Me.lblsonbarkod.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblsonbarkod.ForeColor = System.Drawing.Color.White
        Me.lblsonbarkod.Location = New System.Drawing.Point(59, 32)
        Me.lblsonbarkod.Name = "lblsonbarkod"
        Me.lblsonbarkod.Size = New System.Drawing.Size(151, 16)
        '
        'lblsonmiktar
        '
        Me.lblsonmiktar.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblsonmiktar.ForeColor = System.Drawing.Color.White
        Me.lblsonmiktar.Location = New System.Drawing.Point(2, 32)
        Me.lblsonmiktar.Name = "lblsonmiktar"
        Me.lblsonmiktar.Size = New System.Drawing.Size(53, 16)
        Me.lblsonmiktar.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnbarkodkapat
        '
        Me.btnbarkodkapat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnbarkodkapat.Location = New System.Drawing.Point(59, 52)
        Me.btnbarkodkapat.Name = "btnbarkodkapat"
        Me.btnbarkodkapat.Size = New System.Drawing.Size(573, 19)
        Me.btnbarkodkapat.TabIndex = 5
        Me.btnbarkodkapat.Text = "Gizle"
        '
        'txtbarkodu
        '
        Me.txtbarkodu.BackColor = System.Drawing.Color.Red
        Me.txtbarkodu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtbarkodu.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtbarkodu.ForeColor = System.Drawing.Color.White
        Me.txtbarkodu.Location = New System.Drawing.Point(59, 0)
        Me.txtbarkodu.MaxLength = 16
        Me.txtbarkodu.Name = "txtbarkodu"
        Me.txtbarkodu.Size = New System.Drawing.Size(573, 29)
        Me.txtbarkodu.TabIndex = 4
        '
        'txtcarpan
        '
        Me.txtcarpan.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtcarpan.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtcarpan.Location = New System.Drawing.Point(0, 0)
        Me.txtcarpan.Name = "txtcarpan"
        Me.txtcarpan.Size = New System.Drawing.Size(59, 29)
        Me.txtcarpan.TabIndex = 3
        Me.txtcarpan.Text = "1"
        '
        'btnyukari
        '
        Me.btnyukari.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnyukari.Image = CType(resources.GetObject("btnyukari.Image"), System.Drawing.Image)
        Me.btnyukari.Location = New System.Drawing.Point(0, 60)
        Me.btnyukari.Name = "btnyukari"
        Me.btnyukari.Size = New System.Drawing.Size(632, 10)
        Me.btnyukari.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnasagi
        '
        Me.btnasagi.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnasagi.Image = CType(resources.GetObject("btnasagi.Image"), System.Drawing.Image)
        Me.btnasagi.Location = New System.Drawing.Point(0, 70)
        Me.btnasagi.Name = "btnasagi"
        Me.btnasagi.Size = New System.Drawing.Size(632, 10)
        Me.btnasagi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnasagi.Visible = False
        '
        'txtcariadi
        '
        Me.txtcariadi.Location = New System.Drawing.Point(129, 48)
        Me.txtcariadi.Name = "txtcariadi"
        Me.txtcariadi.ReadOnly = True
        Me.txtcariadi.Size = New System.Drawing.Size(103, 23)
        Me.txtcariadi.TabIndex = 19
        '
        'txtcarikodu
        '
        Me.txtcarikodu.Location = New System.Drawing.Point(38, 48)
        Me.txtcarikodu.Name = "txtcarikodu"
        Me.txtcarikodu.ReadOnly = True
        Me.txtcarikodu.Size = New System.Drawing.Size(71, 23)
        Me.txtcarikodu.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 16)
        Me.Label6.Text = "Cari:"
        '
        'cmbak
        '
        Me.cmbak.Enabled = False
        Me.cmbak.Items.Add("A")
        Me.cmbak.Items.Add("K")
        Me.cmbak.Location = New System.Drawing.Point(157, 25)
        Me.cmbak.Name = "cmbak"
        Me.cmbak.Size = New System.Drawing.Size(29, 23)
        Me.cmbak.TabIndex = 15
        '
        'txtfisno
        '
        Me.txtfisno.Location = New System.Drawing.Point(207, 25)
        Me.txtfisno.Name = "txtfisno"
        Me.txtfisno.ReadOnly = True
        Me.txtfisno.Size = New System.Drawing.Size(25, 23)
        Me.txtfisno.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(129, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 16)
        Me.Label5.Text = "A/K:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(185, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.Text = "No:"
        '
        'cmbturu
        '
        Me.cmbturu.Enabled = False
        Me.cmbturu.Items.Add("Alış")
        Me.cmbturu.Items.Add("Satış")
        Me.cmbturu.Items.Add("Alış İade")
        Me.cmbturu.Items.Add("Satış İade")
        Me.cmbturu.Location = New System.Drawing.Point(38, 25)
        Me.cmbturu.Name = "cmbturu"
        Me.cmbturu.Size = New System.Drawing.Size(90, 23)
        Me.cmbturu.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(5, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 16)
        Me.Label3.Text = "Türü:"
        '
        'cmbkdv
        '
        Me.cmbkdv.Enabled = False
        Me.cmbkdv.Items.Add("Kdv Hariç")
        Me.cmbkdv.Items.Add("Kdv Dahil")
        Me.cmbkdv.Location = New System.Drawing.Point(157, 2)
        Me.cmbkdv.Name = "cmbkdv"
        Me.cmbkdv.Size = New System.Drawing.Size(75, 23)
        Me.cmbkdv.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(129, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 16)
        Me.Label2.Text = "Kdv:"
        '
        'TarihDateTime
        '
        Me.TarihDateTime.Enabled = False
        Me.TarihDateTime.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.TarihDateTime.Location = New System.Drawing.Point(38, 2)
        Me.TarihDateTime.Name = "TarihDateTime"
        Me.TarihDateTime.Size = New System.Drawing.Size(90, 24)
        Me.TarihDateTime.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 16)
        Me.Label1.Text = "Tarih:"
        '
        'btnara
        '
        Me.btnara.BackColor = System.Drawing.Color.Tan
        Me.btnara.Image = CType(resources.GetObject("btnara.Image"), System.Drawing.Image)
        Me.btnara.Location = New System.Drawing.Point(108, 48)
        Me.btnara.Name = "btnara"
        Me.btnara.Size = New System.Drawing.Size(20, 21)
        Me.btnara.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnara.Tag = "Cari Kart Seç"
        Me.btnara.Visible = False
        '
        'tabtoplamlar
        '
        Me.tabtoplamlar.BackColor = System.Drawing.Color.Tan
        Me.tabtoplamlar.Controls.Add(Me.txtgeneltutar)
        Me.tabtoplamlar.Controls.Add(Me.txtkdvtutar)
        Me.tabtoplamlar.Controls.Add(Me.txtisktutar)
        Me.tabtoplamlar.Controls.Add(Me.txtekisktutar)
        Me.tabtoplamlar.Controls.Add(Me.txtsatirisktutar)
        Me.tabtoplamlar.Controls.Add(Me.txttutar)
        Me.tabtoplamlar.Controls.Add(Me.Label10)
        Me.tabtoplamlar.Controls.Add(Me.Label12)
        Me.tabtoplamlar.Controls.Add(Me.Label13)
        Me.tabtoplamlar.Controls.Add(Me.Label14)
        Me.tabtoplamlar.Controls.Add(Me.Label15)
        Me.tabtoplamlar.Controls.Add(Me.Label16)
        Me.tabtoplamlar.Controls.Add(Me.Panel2)
        Me.tabtoplamlar.Location = New System.Drawing.Point(4, 25)
        Me.tabtoplamlar.Name = "tabtoplamlar"
        Me.tabtoplamlar.Size = New System.Drawing.Size(632, 412)
        Me.tabtoplamlar.Text = "Toplamlar"
        '
        'txtgeneltutar
        '
        Me.txtgeneltutar.Location = New System.Drawing.Point(120, 193)
        Me.txtgeneltutar.Name = "txtgeneltutar"
        Me.txtgeneltutar.ReadOnly = True
        Me.txtgeneltutar.Size = New System.Drawing.Size(100, 23)
        Me.txtgeneltutar.TabIndex = 19
        '
        'txtkdvtutar
        '
        Me.txtkdvtutar.Location = New System.Drawing.Point(120, 170)
        Me.txtkdvtutar.Name = "txtkdvtutar"
        Me.txtkdvtutar.ReadOnly = True
        Me.txtkdvtutar.Size = New System.Drawing.Size(100, 23)
        Me.txtkdvtutar.TabIndex = 18
        '
        'txtisktutar
        '
        Me.txtisktutar.Location = New System.Drawing.Point(120, 147)
        Me.txtisktutar.Name = "txtisktutar"
        Me.txtisktutar.ReadOnly = True
        Me.txtisktutar.Size = New System.Drawing.Size(100, 23)
        Me.txtisktutar.TabIndex = 17
        '
        'txtekisktutar
        '
        Me.txtekisktutar.Location = New System.Drawing.Point(120, 124)
        Me.txtekisktutar.Name = "txtekisktutar"
        Me.txtekisktutar.ReadOnly = True
        Me.txtekisktutar.Size = New System.Drawing.Size(100, 23)
        Me.txtekisktutar.TabIndex = 16
        '
        'txtsatirisktutar
        '
        Me.txtsatirisktutar.Location = New System.Drawing.Point(120, 101)
        Me.txtsatirisktutar.Name = "txtsatirisktutar"
        Me.txtsatirisktutar.ReadOnly = True
        Me.txtsatirisktutar.Size = New System.Drawing.Size(100, 23)
        Me.txtsatirisktutar.TabIndex = 15
        '
        'txttutar
        '
        Me.txttutar.Location = New System.Drawing.Point(120, 78)
        Me.txttutar.Name = "txttutar"
        Me.txttutar.ReadOnly = True
        Me.txttutar.Size = New System.Drawing.Size(100, 23)
        Me.txttutar.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(3, 196)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 16)
        Me.Label10.Text = "Genel Toplam :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(3, 150)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(111, 17)
        Me.Label12.Text = "İsk.Toplam :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(3, 173)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(111, 15)
        Me.Label13.Text = "KDV Toplam :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(3, 127)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(111, 16)
        Me.Label14.Text = "Ek İsk. Tutar :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(3, 82)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(111, 13)
        Me.Label15.Text = "Tutar :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(3, 104)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(111, 15)
        Me.Label16.Text = "Satır İsk. Tutar :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Sienna
        Me.Panel2.Controls.Add(Me.txtekisktutar2)
        Me.Panel2.Controls.Add(Me.txtekisktutar3)
        Me.Panel2.Controls.Add(Me.txtekisktutar1)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.txtekisk2)
        Me.Panel2.Controls.Add(Me.txtekisk3)
        Me.Panel2.Controls.Add(Me.txtekisk1)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(632, 75)
        '
        'txtekisktutar2
        '
        Me.txtekisktutar2.Location = New System.Drawing.Point(155, 28)
        Me.txtekisktutar2.Name = "txtekisktutar2"
        Me.txtekisktutar2.ReadOnly = True
        Me.txtekisktutar2.Size = New System.Drawing.Size(65, 23)
        Me.txtekisktutar2.TabIndex = 12
        Me.txtekisktutar2.Text = "0"
        '
        'txtekisktutar3
        '
        Me.txtekisktutar3.Location = New System.Drawing.Point(155, 51)
        Me.txtekisktutar3.Name = "txtekisktutar3"
        Me.txtekisktutar3.ReadOnly = True
        Me.txtekisktutar3.Size = New System.Drawing.Size(65, 23)
        Me.txtekisktutar3.TabIndex = 11
        Me.txtekisktutar3.Text = "0"
        '
        'txtekisktutar1
        '
        Me.txtekisktutar1.Location = New System.Drawing.Point(155, 5)
        Me.txtekisktutar1.Name = "txtekisktutar1"
        Me.txtekisktutar1.ReadOnly = True
        Me.txtekisktutar1.Size = New System.Drawing.Size(65, 23)
        Me.txtekisktutar1.TabIndex = 10
        Me.txtekisktutar1.Text = "0"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(3, 54)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(111, 13)
        Me.Label24.Text = "Ek İskonto-3 :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(3, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(111, 13)
        Me.Label23.Text = "Ek İskonto-2 :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtekisk2
        '
        Me.txtekisk2.Location = New System.Drawing.Point(120, 28)
        Me.txtekisk2.Name = "txtekisk2"
        Me.txtekisk2.ReadOnly = True
        Me.txtekisk2.Size = New System.Drawing.Size(29, 23)
        Me.txtekisk2.TabIndex = 4
        Me.txtekisk2.Text = "0"
        '
        'txtekisk3
        '
        Me.txtekisk3.Location = New System.Drawing.Point(120, 51)
        Me.txtekisk3.Name = "txtekisk3"
        Me.txtekisk3.ReadOnly = True
        Me.txtekisk3.Size = New System.Drawing.Size(29, 23)
        Me.txtekisk3.TabIndex = 3
        Me.txtekisk3.Text = "0"
        '
        'txtekisk1
        '
        Me.txtekisk1.Location = New System.Drawing.Point(120, 5)
        Me.txtekisk1.Name = "txtekisk1"
        Me.txtekisk1.ReadOnly = True
        Me.txtekisk1.Size = New System.Drawing.Size(29, 23)
        Me.txtekisk1.TabIndex = 2
        Me.txtekisk1.Text = "0"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(3, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(111, 13)
        Me.Label17.Text = "Ek İskonto-1 :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabekbilgi
        '
        Me.tabekbilgi.BackColor = System.Drawing.Color.Tan
        Me.tabekbilgi.Controls.Add(Me.txttevkifattutari)
        Me.tabekbilgi.Controls.Add(Me.Label27)
        Me.tabekbilgi.Controls.Add(Me.txttevkifatorani)
        Me.tabekbilgi.Controls.Add(Me.Label25)
        Me.tabekbilgi.Controls.Add(Me.txtaciklama3)
        Me.tabekbilgi.Controls.Add(Me.txtaciklama2)
        Me.tabekbilgi.Controls.Add(Me.txtaciklama1)
        Me.tabekbilgi.Controls.Add(Me.Label20)
        Me.tabekbilgi.Controls.Add(Me.txtirsaliyeno)
        Me.tabekbilgi.Controls.Add(Me.dtirsaliyetarihi)
        Me.tabekbilgi.Controls.Add(Me.Label19)
        Me.tabekbilgi.Controls.Add(Me.txtvadegun)
        Me.tabekbilgi.Controls.Add(Me.Label18)
        Me.tabekbilgi.Location = New System.Drawing.Point(4, 25)
        Me.tabekbilgi.Name = "tabekbilgi"
        Me.tabekbilgi.Size = New System.Drawing.Size(632, 412)
        Me.tabekbilgi.Text = "Ek Bilgi"
        '
        'txttevkifattutari
        '
        Me.txttevkifattutari.Location = New System.Drawing.Point(86, 75)
        Me.txttevkifattutari.Name = "txttevkifattutari"
        Me.txttevkifattutari.ReadOnly = True
        Me.txttevkifattutari.Size = New System.Drawing.Size(144, 23)
        Me.txttevkifattutari.TabIndex = 34
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(3, 79)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 13)
        Me.Label27.Text = "Tevkifat T.:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txttevkifatorani
        '
        Me.txttevkifatorani.Location = New System.Drawing.Point(86, 51)
        Me.txttevkifatorani.Name = "txttevkifatorani"
        Me.txttevkifatorani.ReadOnly = True
        Me.txttevkifatorani.Size = New System.Drawing.Size(144, 23)
        Me.txttevkifatorani.TabIndex = 31
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(3, 55)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 13)
        Me.Label25.Text = "Tevkifat O.:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtaciklama3
        '
        Me.txtaciklama3.Location = New System.Drawing.Point(12, 213)
        Me.txtaciklama3.MaxLength = 15
        Me.txtaciklama3.Multiline = True
        Me.txtaciklama3.Name = "txtaciklama3"
        Me.txtaciklama3.ReadOnly = True
        Me.txtaciklama3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtaciklama3.Size = New System.Drawing.Size(218, 45)
        Me.txtaciklama3.TabIndex = 26
        '
        'txtaciklama2
        '
        Me.txtaciklama2.Location = New System.Drawing.Point(12, 167)
        Me.txtaciklama2.MaxLength = 15
        Me.txtaciklama2.Multiline = True
        Me.txtaciklama2.Name = "txtaciklama2"
        Me.txtaciklama2.ReadOnly = True
        Me.txtaciklama2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtaciklama2.Size = New System.Drawing.Size(218, 45)
        Me.txtaciklama2.TabIndex = 25
        '
        'txtaciklama1
        '
        Me.txtaciklama1.Location = New System.Drawing.Point(12, 121)
        Me.txtaciklama1.MaxLength = 15
        Me.txtaciklama1.Multiline = True
        Me.txtaciklama1.Name = "txtaciklama1"
        Me.txtaciklama1.ReadOnly = True
        Me.txtaciklama1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtaciklama1.Size = New System.Drawing.Size(218, 45)
        Me.txtaciklama1.TabIndex = 23
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(2, 101)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 15)
        Me.Label20.Text = "Açıklama :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtirsaliyeno
        '
        Me.txtirsaliyeno.Location = New System.Drawing.Point(186, 26)
        Me.txtirsaliyeno.Name = "txtirsaliyeno"
        Me.txtirsaliyeno.ReadOnly = True
        Me.txtirsaliyeno.Size = New System.Drawing.Size(44, 23)
        Me.txtirsaliyeno.TabIndex = 21
        '
        'dtirsaliyetarihi
        '
        Me.dtirsaliyetarihi.Enabled = False
        Me.dtirsaliyetarihi.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtirsaliyetarihi.Location = New System.Drawing.Point(86, 26)
        Me.dtirsaliyetarihi.Name = "dtirsaliyetarihi"
        Me.dtirsaliyetarihi.Size = New System.Drawing.Size(94, 24)
        Me.dtirsaliyetarihi.TabIndex = 20
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.Location = New System.Drawing.Point(3, 30)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 13)
        Me.Label19.Text = "İrsaliye :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtvadegun
        '
        Me.txtvadegun.Location = New System.Drawing.Point(86, 3)
        Me.txtvadegun.Name = "txtvadegun"
        Me.txtvadegun.ReadOnly = True
        Me.txtvadegun.Size = New System.Drawing.Size(144, 23)
        Me.txtvadegun.TabIndex = 16
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(3, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(77, 13)
        Me.Label18.Text = "Vade Gün :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SagTusMenu
        '
        Me.SagTusMenu.MenuItems.Add(Me.MenuItem1)
        Me.SagTusMenu.MenuItems.Add(Me.MenuItem2)
        Me.SagTusMenu.MenuItems.Add(Me.MenuItem3)
        Me.SagTusMenu.MenuItems.Add(Me.MenuItem7)
        Me.SagTusMenu.MenuItems.Add(Me.MenuItem4)
        Me.SagTusMenu.MenuItems.Add(Me.MenuItem5)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Yeni Cari İşlem"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Fatura Kapat (Nakit)"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "Fatura Kapat (Visa)"
        '
        'MenuItem7
        '
        Me.MenuItem7.Text = "Ziyaret İşlemleri"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Server Aktarma(Online)"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "GPS Poziyon"
        '
        'BosMenu
        '
        Me.BosMenu.MenuItems.Add(Me.MenuItem6)
        Me.BosMenu.MenuItems.Add(Me.MenuItem8)
        '
        'MenuItem6
        '
        Me.MenuItem6.Text = "GPS Pozisyon"
        '
        'MenuItem8
        '
        Me.MenuItem8.Text = "Server Aktarma(Online)"
        '
        'btnyazdir
        '
        Me.btnyazdir.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnyazdir.Image = CType(resources.GetObject("btnyazdir.Image"), System.Drawing.Image)
        Me.btnyazdir.Location = New System.Drawing.Point(110, 0)
        Me.btnyazdir.Name = "btnyazdir"
        Me.btnyazdir.Size = New System.Drawing.Size(30, 39)
        Me.btnyazdir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btntahsilat
        '
        Me.btntahsilat.Dock = System.Windows.Forms.DockStyle.Left
        Me.btntahsilat.Image = CType(resources.GetObject("btntahsilat.Image"), System.Drawing.Image)
        Me.btntahsilat.Location = New System.Drawing.Point(220, 0)
        Me.btntahsilat.Name = "btntahsilat"
        Me.btntahsilat.Size = New System.Drawing.Size(40, 39)
        Me.btntahsilat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnbarkod
        '
        Me.btnbarkod.BackColor = System.Drawing.Color.FloralWhite
        Me.btnbarkod.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnbarkod.Location = New System.Drawing.Point(260, 0)
        Me.btnbarkod.Name = "btnbarkod"
        Me.btnbarkod.Size = New System.Drawing.Size(79, 39)
        Me.btnbarkod.TabIndex = 5
        Me.btnbarkod.Text = "Barkod"
        Me.btnbarkod.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btnRut)
        Me.Panel1.Controls.Add(Me.btnbarkod)
        Me.Panel1.Controls.Add(Me.btntahsilat)
        Me.Panel1.Controls.Add(Me.btniptal)
        Me.Panel1.Controls.Add(Me.btnkaydet)
        Me.Panel1.Controls.Add(Me.btnyazdir)
        Me.Panel1.Controls.Add(Me.btnsil)
        Me.Panel1.Controls.Add(Me.btnduzelt)
        Me.Panel1.Controls.Add(Me.btnyeni)
        Me.Panel1.Controls.Add(Me.btngeri)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 39)
        '
        'btnRut
        '
        Me.btnRut.BackColor = System.Drawing.Color.DimGray
        Me.btnRut.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRut.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.btnRut.Location = New System.Drawing.Point(339, 0)
        Me.btnRut.Name = "btnRut"
        Me.btnRut.Size = New System.Drawing.Size(30, 39)
        Me.btnRut.TabIndex = 15
        Me.btnRut.Text = "Rut"
        '
        'tmrklavye
        '
        Me.tmrklavye.Interval = 2000
        '
        'TimerAcikKalma
        '
        Me.TimerAcikKalma.Enabled = True
        Me.TimerAcikKalma.Interval = 1000
        '
        'TBLSTOKHARDETBAGTableAdapter
        '
        Me.TBLSTOKHARDETBAGTableAdapter.ClearBeforeFill = True
        '
        'TBLSTOKHARTableAdapter
        '
        Me.TBLSTOKHARTableAdapter.ClearBeforeFill = True
        '
        'TBLSABITLERBindingSource
        '
        Me.TBLSABITLERBindingSource.DataMember = "TBLSABITLER"
        Me.TBLSABITLERBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSABITLERTableAdapter
        '
        Me.TBLSABITLERTableAdapter.ClearBeforeFill = True
        '
        'TBLKAMPANYALISTOKTableAdapter
        '
        Me.TBLKAMPANYALISTOKTableAdapter.ClearBeforeFill = True
        '
        'TBLKAMPANYALISTOKBindingSource
        '
        Me.TBLKAMPANYALISTOKBindingSource.DataMember = "TBLKAMPANYALISTOK"
        Me.TBLKAMPANYALISTOKBindingSource.DataSource = Me.PocketDataSet
        '
        'TblstokharTableAdapter1
        '
        Me.TblstokharTableAdapter1.ClearBeforeFill = True
        '
        'Fatura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabfaturalar)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Fatura"
        Me.Text = "Fatura"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabfaturalar.ResumeLayout(False)
        Me.tabliste.ResumeLayout(False)
        Me.pnlyazdir.ResumeLayout(False)
        Me.pnltop.ResumeLayout(False)
        CType(Me.TBLSTOKHARDETBAGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabdetay.ResumeLayout(False)
        Me.pnlfaturakapat.ResumeLayout(False)
        Me.pnlbilgi.ResumeLayout(False)
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.usttuspanel.ResumeLayout(False)
        Me.pnlustbilgi.ResumeLayout(False)
        Me.pnlbarkod.ResumeLayout(False)
        Me.tabtoplamlar.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.tabekbilgi.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.TBLSABITLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLKAMPANYALISTOKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
