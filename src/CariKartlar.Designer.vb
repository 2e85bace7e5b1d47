Partial Class CariKartlar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CariKoduLabel As System.Windows.Forms.Label
        Dim CariAdiLabel As System.Windows.Forms.Label
        Dim YetkiliLabel As System.Windows.Forms.Label
        Dim Tel1Label As System.Windows.Forms.Label
        Dim Tel2Label As System.Windows.Forms.Label
        Dim CepLabel As System.Windows.Forms.Label
        Dim Adres1Label As System.Windows.Forms.Label
        Dim Adres2Label As System.Windows.Forms.Label
        Dim IlLabel As System.Windows.Forms.Label
        Dim IlceLabel As System.Windows.Forms.Label
        Dim RiskLimitiLabel As System.Windows.Forms.Label
        Dim FiyatGrupLabel As System.Windows.Forms.Label
        Dim VadeGunLabel As System.Windows.Forms.Label
        Dim GunAyLabel As System.Windows.Forms.Label
        Dim VergiNoLabel As System.Windows.Forms.Label
        Dim VergiDairesiLabel As System.Windows.Forms.Label
        Dim Aciklama1Label As System.Windows.Forms.Label
        Dim Aciklama2Label As System.Windows.Forms.Label
        Dim Aciklama3Label As System.Windows.Forms.Label
        Dim Iskonto1Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CariKartlar))
        Me.tabcarikartlar = New System.Windows.Forms.TabControl
        Me.tabliste = New System.Windows.Forms.TabPage
        Me.TBLCARIKARTLARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCARIKARTLARDataGrid = New System.Windows.Forms.DataGrid
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.pnltop = New System.Windows.Forms.Panel
        Me.btnKayitGetir = New System.Windows.Forms.Button
        Me.txtadibul = New System.Windows.Forms.TextBox
        Me.txtkodbul = New System.Windows.Forms.TextBox
        Me.tabdetay = New System.Windows.Forms.TabPage
        Me.tabbilgiler = New System.Windows.Forms.TabControl
        Me.tabbilgi1 = New System.Windows.Forms.TabPage
        Me.TBLGRUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CariTipiComboBox = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.BakiyeTextBox = New System.Windows.Forms.TextBox
        Me.AlacakTextBox = New System.Windows.Forms.TextBox
        Me.BorcTextBox = New System.Windows.Forms.TextBox
        Me.CepTextBox = New System.Windows.Forms.TextBox
        Me.Tel2TextBox = New System.Windows.Forms.TextBox
        Me.Tel1TextBox = New System.Windows.Forms.TextBox
        Me.YetkiliTextBox = New System.Windows.Forms.TextBox
        Me.CariAdiTextBox = New System.Windows.Forms.TextBox
        Me.CariKoduTextBox = New System.Windows.Forms.TextBox
        Me.tabbilgi2 = New System.Windows.Forms.TabPage
        Me.GunAyTextBox = New System.Windows.Forms.ComboBox
        Me.TBLGRUPBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FiyatGrupComboBox = New System.Windows.Forms.ComboBox
        Me.VergiDairesiTextBox = New System.Windows.Forms.TextBox
        Me.VergiNoTextBox = New System.Windows.Forms.TextBox
        Me.VadeGunTextBox = New System.Windows.Forms.TextBox
        Me.RiskLimitiTextBox = New System.Windows.Forms.TextBox
        Me.IlceTextBox = New System.Windows.Forms.TextBox
        Me.IlTextBox = New System.Windows.Forms.TextBox
        Me.Adres2TextBox = New System.Windows.Forms.TextBox
        Me.Adres1TextBox = New System.Windows.Forms.TextBox
        Me.tabbilgi3 = New System.Windows.Forms.TabPage
        Me.Iskonto3TextBox = New System.Windows.Forms.TextBox
        Me.Iskonto2TextBox = New System.Windows.Forms.TextBox
        Me.Iskonto1TextBox = New System.Windows.Forms.TextBox
        Me.Aciklama3TextBox = New System.Windows.Forms.TextBox
        Me.Aciklama2TextBox = New System.Windows.Forms.TextBox
        Me.Aciklama1TextBox = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btngeri = New System.Windows.Forms.PictureBox
        Me.btniptal = New System.Windows.Forms.PictureBox
        Me.btnkaydet = New System.Windows.Forms.PictureBox
        Me.btnyeni = New System.Windows.Forms.PictureBox
        Me.TBLCARIKARTLARTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLCARIKARTLARTableAdapter
        Me.TBLGRUPTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLGRUPTableAdapter
        Me.btnhareketler = New System.Windows.Forms.PictureBox
        Me.btnrutici = New System.Windows.Forms.PictureBox
        Me.btnrutdisi = New System.Windows.Forms.PictureBox
        Me.btnsil = New System.Windows.Forms.PictureBox
        Me.klavye = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TBLCARICLUBKARTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCARICLUBKARTTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLCARICLUBKARTTableAdapter
        Me.CariMenu = New System.Windows.Forms.ContextMenu
        Me.GpsKoordinatAl = New System.Windows.Forms.MenuItem
        CariKoduLabel = New System.Windows.Forms.Label
        CariAdiLabel = New System.Windows.Forms.Label
        YetkiliLabel = New System.Windows.Forms.Label
        Tel1Label = New System.Windows.Forms.Label
        Tel2Label = New System.Windows.Forms.Label
        CepLabel = New System.Windows.Forms.Label
        Adres1Label = New System.Windows.Forms.Label
        Adres2Label = New System.Windows.Forms.Label
        IlLabel = New System.Windows.Forms.Label
        IlceLabel = New System.Windows.Forms.Label
        RiskLimitiLabel = New System.Windows.Forms.Label
        FiyatGrupLabel = New System.Windows.Forms.Label
        VadeGunLabel = New System.Windows.Forms.Label
        GunAyLabel = New System.Windows.Forms.Label
        VergiNoLabel = New System.Windows.Forms.Label
        VergiDairesiLabel = New System.Windows.Forms.Label
        Aciklama1Label = New System.Windows.Forms.Label
        Aciklama2Label = New System.Windows.Forms.Label
        Aciklama3Label = New System.Windows.Forms.Label
        Iskonto1Label = New System.Windows.Forms.Label
        Me.tabcarikartlar.SuspendLayout()
        Me.tabliste.SuspendLayout()
        CType(Me.TBLCARIKARTLARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnltop.SuspendLayout()
        Me.tabdetay.SuspendLayout()
        Me.tabbilgiler.SuspendLayout()
        Me.tabbilgi1.SuspendLayout()
        CType(Me.TBLGRUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabbilgi2.SuspendLayout()
        CType(Me.TBLGRUPBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabbilgi3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TBLCARICLUBKARTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CariKoduLabel
        '
        CariKoduLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        CariKoduLabel.Location = New System.Drawing.Point(6, 6)
        CariKoduLabel.Name = "CariKoduLabel"
        CariKoduLabel.Size = New System.Drawing.Size(70, 14)
        CariKoduLabel.Text = "Cari Kodu:"
        '
        'CariAdiLabel
        '
        CariAdiLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        CariAdiLabel.Location = New System.Drawing.Point(18, 31)
        CariAdiLabel.Name = "CariAdiLabel"
        CariAdiLabel.Size = New System.Drawing.Size(58, 14)
        CariAdiLabel.Text = "Cari Adı:"
        '
        'YetkiliLabel
        '
        YetkiliLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        YetkiliLabel.Location = New System.Drawing.Point(28, 56)
        YetkiliLabel.Name = "YetkiliLabel"
        YetkiliLabel.Size = New System.Drawing.Size(48, 14)
        YetkiliLabel.Text = "Yetkili:"
        '
        'Tel1Label
        '
        Tel1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Tel1Label.Location = New System.Drawing.Point(40, 81)
        Tel1Label.Name = "Tel1Label"
        Tel1Label.Size = New System.Drawing.Size(36, 14)
        Tel1Label.Text = "Tel1:"
        '
        'Tel2Label
        '
        Tel2Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Tel2Label.Location = New System.Drawing.Point(40, 106)
        Tel2Label.Name = "Tel2Label"
        Tel2Label.Size = New System.Drawing.Size(36, 14)
        Tel2Label.Text = "Tel2:"
        '
        'CepLabel
        '
        CepLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        CepLabel.Location = New System.Drawing.Point(42, 131)
        CepLabel.Name = "CepLabel"
        CepLabel.Size = New System.Drawing.Size(34, 14)
        CepLabel.Text = "Cep:"
        '
        'Adres1Label
        '
        Adres1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Adres1Label.Location = New System.Drawing.Point(10, 10)
        Adres1Label.Name = "Adres1Label"
        Adres1Label.Size = New System.Drawing.Size(54, 14)
        Adres1Label.Text = "Adres1:"
        '
        'Adres2Label
        '
        Adres2Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Adres2Label.Location = New System.Drawing.Point(10, 37)
        Adres2Label.Name = "Adres2Label"
        Adres2Label.Size = New System.Drawing.Size(54, 14)
        Adres2Label.Text = "Adres2:"
        '
        'IlLabel
        '
        IlLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        IlLabel.Location = New System.Drawing.Point(45, 64)
        IlLabel.Name = "IlLabel"
        IlLabel.Size = New System.Drawing.Size(19, 14)
        IlLabel.Text = "İl:"
        '
        'IlceLabel
        '
        IlceLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        IlceLabel.Location = New System.Drawing.Point(133, 64)
        IlceLabel.Name = "IlceLabel"
        IlceLabel.Size = New System.Drawing.Size(33, 14)
        IlceLabel.Text = "İlçe:"
        '
        'RiskLimitiLabel
        '
        RiskLimitiLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        RiskLimitiLabel.Location = New System.Drawing.Point(130, 92)
        RiskLimitiLabel.Name = "RiskLimitiLabel"
        RiskLimitiLabel.Size = New System.Drawing.Size(36, 14)
        RiskLimitiLabel.Text = "Risk:"
        '
        'FiyatGrupLabel
        '
        FiyatGrupLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        FiyatGrupLabel.Location = New System.Drawing.Point(14, 92)
        FiyatGrupLabel.Name = "FiyatGrupLabel"
        FiyatGrupLabel.Size = New System.Drawing.Size(50, 14)
        FiyatGrupLabel.Text = "F.Grup:"
        '
        'VadeGunLabel
        '
        VadeGunLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        VadeGunLabel.Location = New System.Drawing.Point(25, 119)
        VadeGunLabel.Name = "VadeGunLabel"
        VadeGunLabel.Size = New System.Drawing.Size(40, 14)
        VadeGunLabel.Text = "Vade:"
        '
        'GunAyLabel
        '
        GunAyLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        GunAyLabel.Location = New System.Drawing.Point(109, 119)
        GunAyLabel.Name = "GunAyLabel"
        GunAyLabel.Size = New System.Drawing.Size(57, 14)
        GunAyLabel.Text = "Gün/Ay:"
        '
        'VergiNoLabel
        '
        VergiNoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        VergiNoLabel.Location = New System.Drawing.Point(3, 146)
        VergiNoLabel.Name = "VergiNoLabel"
        VergiNoLabel.Size = New System.Drawing.Size(62, 14)
        VergiNoLabel.Text = "Vergi No:"
        '
        'VergiDairesiLabel
        '
        VergiDairesiLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        VergiDairesiLabel.Location = New System.Drawing.Point(1, 172)
        VergiDairesiLabel.Name = "VergiDairesiLabel"
        VergiDairesiLabel.Size = New System.Drawing.Size(64, 14)
        VergiDairesiLabel.Text = "V.Dairesi:"
        '
        'Aciklama1Label
        '
        Aciklama1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Aciklama1Label.Location = New System.Drawing.Point(7, 3)
        Aciklama1Label.Name = "Aciklama1Label"
        Aciklama1Label.Size = New System.Drawing.Size(83, 14)
        Aciklama1Label.Text = "Açıklama-1:"
        '
        'Aciklama2Label
        '
        Aciklama2Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Aciklama2Label.Location = New System.Drawing.Point(7, 54)
        Aciklama2Label.Name = "Aciklama2Label"
        Aciklama2Label.Size = New System.Drawing.Size(85, 14)
        Aciklama2Label.Text = "Açıklama-2:"
        '
        'Aciklama3Label
        '
        Aciklama3Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Aciklama3Label.Location = New System.Drawing.Point(7, 105)
        Aciklama3Label.Name = "Aciklama3Label"
        Aciklama3Label.Size = New System.Drawing.Size(81, 14)
        Aciklama3Label.Text = "Açıklama-3:"
        '
        'Iskonto1Label
        '
        Iskonto1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Iskonto1Label.Location = New System.Drawing.Point(7, 157)
        Iskonto1Label.Name = "Iskonto1Label"
        Iskonto1Label.Size = New System.Drawing.Size(127, 14)
        Iskonto1Label.Text = "Iskonto 1-2-3 (%):"
        '
        'tabcarikartlar
        '
        Me.tabcarikartlar.Controls.Add(Me.tabliste)
        Me.tabcarikartlar.Controls.Add(Me.tabdetay)
        Me.tabcarikartlar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcarikartlar.Location = New System.Drawing.Point(0, 0)
        Me.tabcarikartlar.Name = "tabcarikartlar"
        Me.tabcarikartlar.SelectedIndex = 0
        Me.tabcarikartlar.Size = New System.Drawing.Size(640, 441)
        Me.tabcarikartlar.TabIndex = 17
        '
        'tabliste
        '
        Me.tabliste.BackColor = System.Drawing.Color.White
        Me.tabliste.Controls.Add(Me.TBLCARIKARTLARDataGrid)
        Me.tabliste.Controls.Add(Me.pnltop)
        Me.tabliste.Location = New System.Drawing.Point(4, 25)
        Me.tabliste.Name = "tabliste"
        Me.tabliste.Size = New System.Drawing.Size(632, 412)
        Me.tabliste.Text = "Kart Listesi"
        '
        'TBLCARIKARTLARBindingSource
        '
        Me.TBLCARIKARTLARBindingSource.DataMember = "TBLCARIKARTLAR"
        Me.TBLCARIKARTLARBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLCARIKARTLARDataGrid
        '
        Me.TBLCARIKARTLARDataGrid.BackgroundColor = System.Drawing.Color.Silver
        Me.TBLCARIKARTLARDataGrid.DataSource = Me.TBLCARIKARTLARBindingSource
        Me.TBLCARIKARTLARDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLCARIKARTLARDataGrid.Location = New System.Drawing.Point(0, 21)
        Me.TBLCARIKARTLARDataGrid.Name = "TBLCARIKARTLARDataGrid"
        Me.TBLCARIKARTLARDataGrid.RowHeadersVisible = False
        Me.TBLCARIKARTLARDataGrid.Size = New System.Drawing.Size(632, 391)
        Me.TBLCARIKARTLARDataGrid.TabIndex = 1
        Me.TBLCARIKARTLARDataGrid.TableStyles.Add(Me.DataGridTableStyle1)
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.DataGridTextBoxColumn1)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.DataGridTextBoxColumn2)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.DataGridTextBoxColumn3)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.DataGridTextBoxColumn4)
        Me.DataGridTableStyle1.MappingName = "TBLCARIKARTLAR"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Kodu"
        Me.DataGridTextBoxColumn1.MappingName = "CariKodu"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.Width = 40
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Cari Adı"
        Me.DataGridTextBoxColumn2.MappingName = "CariAdi"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.Width = 125
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Bakiye"
        Me.DataGridTextBoxColumn3.MappingName = "Bakiye"
        Me.DataGridTextBoxColumn3.NullText = "0"
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = "Adres"
        Me.DataGridTextBoxColumn4.MappingName = "Adres1"
        Me.DataGridTextBoxColumn4.NullText = ""
        Me.DataGridTextBoxColumn4.Width = 200
        '
        'pnltop
        '
        Me.pnltop.BackColor = System.Drawing.Color.Black
        Me.pnltop.Controls.Add(Me.btnKayitGetir)
        Me.pnltop.Controls.Add(Me.txtadibul)
        Me.pnltop.Controls.Add(Me.txtkodbul)
        Me.pnltop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnltop.Location = New System.Drawing.Point(0, 0)
        Me.pnltop.Name = "pnltop"
        Me.pnltop.Size = New System.Drawing.Size(632, 21)
        '
        'btnKayitGetir
        '
        Me.btnKayitGetir.BackColor = System.Drawing.SystemColors.Control
        Me.btnKayitGetir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnKayitGetir.Location = New System.Drawing.Point(170, 0)
        Me.btnKayitGetir.Name = "btnKayitGetir"
        Me.btnKayitGetir.Size = New System.Drawing.Size(462, 21)
        Me.btnKayitGetir.TabIndex = 2
        Me.btnKayitGetir.Text = "Bul"
        '
        'txtadibul
        '
        Me.txtadibul.BackColor = System.Drawing.Color.White
        Me.txtadibul.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtadibul.Location = New System.Drawing.Point(45, 0)
        Me.txtadibul.Name = "txtadibul"
        Me.txtadibul.Size = New System.Drawing.Size(125, 23)
        Me.txtadibul.TabIndex = 1
        '
        'txtkodbul
        '
        Me.txtkodbul.BackColor = System.Drawing.Color.White
        Me.txtkodbul.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtkodbul.Location = New System.Drawing.Point(0, 0)
        Me.txtkodbul.Name = "txtkodbul"
        Me.txtkodbul.Size = New System.Drawing.Size(45, 23)
        Me.txtkodbul.TabIndex = 0
        '
        'tabdetay
        '
        Me.tabdetay.Controls.Add(Me.tabbilgiler)
        Me.tabdetay.Location = New System.Drawing.Point(4, 25)
        Me.tabdetay.Name = "tabdetay"
        Me.tabdetay.Size = New System.Drawing.Size(632, 412)
        Me.tabdetay.Text = "Kart Bilgileri"
        '
        'tabbilgiler
        '
        Me.tabbilgiler.Controls.Add(Me.tabbilgi1)
        Me.tabbilgiler.Controls.Add(Me.tabbilgi2)
        Me.tabbilgiler.Controls.Add(Me.tabbilgi3)
        Me.tabbilgiler.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabbilgiler.Location = New System.Drawing.Point(0, 0)
        Me.tabbilgiler.Name = "tabbilgiler"
        Me.tabbilgiler.SelectedIndex = 0
        Me.tabbilgiler.Size = New System.Drawing.Size(632, 412)
        Me.tabbilgiler.TabIndex = 0
        '
        'tabbilgi1
        '
        Me.tabbilgi1.BackColor = System.Drawing.Color.Tan
        Me.tabbilgi1.Controls.Add(Me.CariTipiComboBox)
        Me.tabbilgi1.Controls.Add(Me.Label13)
        Me.tabbilgi1.Controls.Add(Me.Label14)
        Me.tabbilgi1.Controls.Add(Me.Label15)
        Me.tabbilgi1.Controls.Add(Me.BakiyeTextBox)
        Me.tabbilgi1.Controls.Add(Me.AlacakTextBox)
        Me.tabbilgi1.Controls.Add(Me.BorcTextBox)
        Me.tabbilgi1.Controls.Add(CepLabel)
        Me.tabbilgi1.Controls.Add(Me.CepTextBox)
        Me.tabbilgi1.Controls.Add(Tel2Label)
        Me.tabbilgi1.Controls.Add(Me.Tel2TextBox)
        Me.tabbilgi1.Controls.Add(Tel1Label)
        Me.tabbilgi1.Controls.Add(Me.Tel1TextBox)
        Me.tabbilgi1.Controls.Add(YetkiliLabel)
        Me.tabbilgi1.Controls.Add(Me.YetkiliTextBox)
        Me.tabbilgi1.Controls.Add(CariAdiLabel)
        Me.tabbilgi1.Controls.Add(Me.CariAdiTextBox)
        Me.tabbilgi1.Controls.Add(CariKoduLabel)
        Me.tabbilgi1.Controls.Add(Me.CariKoduTextBox)
        Me.tabbilgi1.Location = New System.Drawing.Point(4, 25)
        Me.tabbilgi1.Name = "tabbilgi1"
        Me.tabbilgi1.Size = New System.Drawing.Size(624, 383)
        Me.tabbilgi1.Text = "Kart Bilgileri"
        '
        'TBLGRUPBindingSource
        '
        Me.TBLGRUPBindingSource.DataMember = "TBLGRUP"
        Me.TBLGRUPBindingSource.DataSource = Me.PocketDataSet
        '
        'CariTipiComboBox
        '
        Me.CariTipiComboBox.DataSource = Me.TBLGRUPBindingSource
        Me.CariTipiComboBox.DisplayMember = "GrupAdi"
        Me.CariTipiComboBox.Enabled = False
        Me.CariTipiComboBox.Location = New System.Drawing.Point(137, 3)
        Me.CariTipiComboBox.Name = "CariTipiComboBox"
        Me.CariTipiComboBox.Size = New System.Drawing.Size(86, 23)
        Me.CariTipiComboBox.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(1, 154)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 17)
        Me.Label13.Text = "BORÇ"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(76, 154)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 17)
        Me.Label14.Text = "ALACAK"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(151, 154)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 17)
        Me.Label15.Text = "BAKİYE"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BakiyeTextBox
        '
        Me.BakiyeTextBox.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BakiyeTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.BakiyeTextBox.Location = New System.Drawing.Point(151, 171)
        Me.BakiyeTextBox.Name = "BakiyeTextBox"
        Me.BakiyeTextBox.Size = New System.Drawing.Size(71, 23)
        Me.BakiyeTextBox.TabIndex = 15
        Me.BakiyeTextBox.Text = "0,00"
        '
        'AlacakTextBox
        '
        Me.AlacakTextBox.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AlacakTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.AlacakTextBox.Location = New System.Drawing.Point(76, 171)
        Me.AlacakTextBox.Name = "AlacakTextBox"
        Me.AlacakTextBox.Size = New System.Drawing.Size(74, 23)
        Me.AlacakTextBox.TabIndex = 14
        Me.AlacakTextBox.Text = "0,00"
        '
        'BorcTextBox
        '
        Me.BorcTextBox.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BorcTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.BorcTextBox.Location = New System.Drawing.Point(1, 171)
        Me.BorcTextBox.Name = "BorcTextBox"
        Me.BorcTextBox.Size = New System.Drawing.Size(74, 23)
        Me.BorcTextBox.TabIndex = 13
        Me.BorcTextBox.Text = "0,00"
        '
        'CepTextBox
        '
        Me.CepTextBox.Location = New System.Drawing.Point(76, 128)
        Me.CepTextBox.Name = "CepTextBox"
        Me.CepTextBox.ReadOnly = True
        Me.CepTextBox.Size = New System.Drawing.Size(147, 23)
        Me.CepTextBox.TabIndex = 11
        '
        'Tel2TextBox
        '
        Me.Tel2TextBox.Location = New System.Drawing.Point(76, 103)
        Me.Tel2TextBox.Name = "Tel2TextBox"
        Me.Tel2TextBox.ReadOnly = True
        Me.Tel2TextBox.Size = New System.Drawing.Size(147, 23)
        Me.Tel2TextBox.TabIndex = 9
        '
        'Tel1TextBox
        '
        Me.Tel1TextBox.Location = New System.Drawing.Point(76, 78)
        Me.Tel1TextBox.Name = "Tel1TextBox"
        Me.Tel1TextBox.ReadOnly = True
        Me.Tel1TextBox.Size = New System.Drawing.Size(147, 23)
        Me.Tel1TextBox.TabIndex = 7
        '
        'YetkiliTextBox
        '
        Me.YetkiliTextBox.Location = New System.Drawing.Point(76, 53)
        Me.YetkiliTextBox.Name = "YetkiliTextBox"
        Me.YetkiliTextBox.ReadOnly = True
        Me.YetkiliTextBox.Size = New System.Drawing.Size(147, 23)
        Me.YetkiliTextBox.TabIndex = 5
        '
        'CariAdiTextBox
        '
        Me.CariAdiTextBox.Location = New System.Drawing.Point(76, 28)
        Me.CariAdiTextBox.Name = "CariAdiTextBox"
        Me.CariAdiTextBox.ReadOnly = True
        Me.CariAdiTextBox.Size = New System.Drawing.Size(147, 23)
        Me.CariAdiTextBox.TabIndex = 3
        '
        'CariKoduTextBox
        '
        Me.CariKoduTextBox.Location = New System.Drawing.Point(76, 3)
        Me.CariKoduTextBox.Name = "CariKoduTextBox"
        Me.CariKoduTextBox.ReadOnly = True
        Me.CariKoduTextBox.Size = New System.Drawing.Size(61, 23)
        Me.CariKoduTextBox.TabIndex = 1
        '
        'tabbilgi2
        '
        Me.tabbilgi2.BackColor = System.Drawing.Color.Tan
        Me.tabbilgi2.Controls.Add(Me.GunAyTextBox)
        Me.tabbilgi2.Controls.Add(Me.FiyatGrupComboBox)
        Me.tabbilgi2.Controls.Add(VergiDairesiLabel)
        Me.tabbilgi2.Controls.Add(Me.VergiDairesiTextBox)
        Me.tabbilgi2.Controls.Add(VergiNoLabel)
        Me.tabbilgi2.Controls.Add(Me.VergiNoTextBox)
        Me.tabbilgi2.Controls.Add(GunAyLabel)
        Me.tabbilgi2.Controls.Add(VadeGunLabel)
        Me.tabbilgi2.Controls.Add(Me.VadeGunTextBox)
        Me.tabbilgi2.Controls.Add(FiyatGrupLabel)
        Me.tabbilgi2.Controls.Add(RiskLimitiLabel)
        Me.tabbilgi2.Controls.Add(Me.RiskLimitiTextBox)
        Me.tabbilgi2.Controls.Add(IlceLabel)
        Me.tabbilgi2.Controls.Add(Me.IlceTextBox)
        Me.tabbilgi2.Controls.Add(IlLabel)
        Me.tabbilgi2.Controls.Add(Me.IlTextBox)
        Me.tabbilgi2.Controls.Add(Adres2Label)
        Me.tabbilgi2.Controls.Add(Me.Adres2TextBox)
        Me.tabbilgi2.Controls.Add(Adres1Label)
        Me.tabbilgi2.Controls.Add(Me.Adres1TextBox)
        Me.tabbilgi2.Location = New System.Drawing.Point(4, 25)
        Me.tabbilgi2.Name = "tabbilgi2"
        Me.tabbilgi2.Size = New System.Drawing.Size(624, 383)
        Me.tabbilgi2.Text = "Kart Bilgileri-2"
        '
        'GunAyTextBox
        '
        Me.GunAyTextBox.Enabled = False
        Me.GunAyTextBox.Items.Add("Gün")
        Me.GunAyTextBox.Items.Add("Ay")
        Me.GunAyTextBox.Location = New System.Drawing.Point(166, 114)
        Me.GunAyTextBox.Name = "GunAyTextBox"
        Me.GunAyTextBox.Size = New System.Drawing.Size(59, 23)
        Me.GunAyTextBox.TabIndex = 40
        '
        'TBLGRUPBindingSource1
        '
        Me.TBLGRUPBindingSource1.DataMember = "TBLGRUP"
        Me.TBLGRUPBindingSource1.DataSource = Me.PocketDataSet
        '
        'FiyatGrupComboBox
        '
        Me.FiyatGrupComboBox.DataSource = Me.TBLGRUPBindingSource1
        Me.FiyatGrupComboBox.DisplayMember = "GrupAdi"
        Me.FiyatGrupComboBox.Enabled = False
        Me.FiyatGrupComboBox.Location = New System.Drawing.Point(66, 88)
        Me.FiyatGrupComboBox.Name = "FiyatGrupComboBox"
        Me.FiyatGrupComboBox.Size = New System.Drawing.Size(64, 23)
        Me.FiyatGrupComboBox.TabIndex = 29
        '
        'VergiDairesiTextBox
        '
        Me.VergiDairesiTextBox.Location = New System.Drawing.Point(66, 168)
        Me.VergiDairesiTextBox.Name = "VergiDairesiTextBox"
        Me.VergiDairesiTextBox.ReadOnly = True
        Me.VergiDairesiTextBox.Size = New System.Drawing.Size(158, 23)
        Me.VergiDairesiTextBox.TabIndex = 19
        '
        'VergiNoTextBox
        '
        Me.VergiNoTextBox.Location = New System.Drawing.Point(66, 142)
        Me.VergiNoTextBox.Name = "VergiNoTextBox"
        Me.VergiNoTextBox.ReadOnly = True
        Me.VergiNoTextBox.Size = New System.Drawing.Size(158, 23)
        Me.VergiNoTextBox.TabIndex = 17
        '
        'VadeGunTextBox
        '
        Me.VadeGunTextBox.Location = New System.Drawing.Point(66, 115)
        Me.VadeGunTextBox.Name = "VadeGunTextBox"
        Me.VadeGunTextBox.ReadOnly = True
        Me.VadeGunTextBox.Size = New System.Drawing.Size(40, 23)
        Me.VadeGunTextBox.TabIndex = 13
        '
        'RiskLimitiTextBox
        '
        Me.RiskLimitiTextBox.Location = New System.Drawing.Point(166, 88)
        Me.RiskLimitiTextBox.Name = "RiskLimitiTextBox"
        Me.RiskLimitiTextBox.ReadOnly = True
        Me.RiskLimitiTextBox.Size = New System.Drawing.Size(58, 23)
        Me.RiskLimitiTextBox.TabIndex = 9
        '
        'IlceTextBox
        '
        Me.IlceTextBox.Location = New System.Drawing.Point(166, 61)
        Me.IlceTextBox.Name = "IlceTextBox"
        Me.IlceTextBox.ReadOnly = True
        Me.IlceTextBox.Size = New System.Drawing.Size(58, 23)
        Me.IlceTextBox.TabIndex = 7
        '
        'IlTextBox
        '
        Me.IlTextBox.Location = New System.Drawing.Point(66, 61)
        Me.IlTextBox.Name = "IlTextBox"
        Me.IlTextBox.ReadOnly = True
        Me.IlTextBox.Size = New System.Drawing.Size(64, 23)
        Me.IlTextBox.TabIndex = 5
        '
        'Adres2TextBox
        '
        Me.Adres2TextBox.Location = New System.Drawing.Point(66, 34)
        Me.Adres2TextBox.Name = "Adres2TextBox"
        Me.Adres2TextBox.ReadOnly = True
        Me.Adres2TextBox.Size = New System.Drawing.Size(158, 23)
        Me.Adres2TextBox.TabIndex = 3
        '
        'Adres1TextBox
        '
        Me.Adres1TextBox.Location = New System.Drawing.Point(66, 7)
        Me.Adres1TextBox.Name = "Adres1TextBox"
        Me.Adres1TextBox.ReadOnly = True
        Me.Adres1TextBox.Size = New System.Drawing.Size(158, 23)
        Me.Adres1TextBox.TabIndex = 1
        '
        'tabbilgi3
        '
        Me.tabbilgi3.BackColor = System.Drawing.Color.Tan
        Me.tabbilgi3.Controls.Add(Me.Iskonto3TextBox)
        Me.tabbilgi3.Controls.Add(Me.Iskonto2TextBox)
        Me.tabbilgi3.Controls.Add(Iskonto1Label)
        Me.tabbilgi3.Controls.Add(Me.Iskonto1TextBox)
        Me.tabbilgi3.Controls.Add(Aciklama3Label)
        Me.tabbilgi3.Controls.Add(Me.Aciklama3TextBox)
        Me.tabbilgi3.Controls.Add(Aciklama2Label)
        Me.tabbilgi3.Controls.Add(Me.Aciklama2TextBox)
        Me.tabbilgi3.Controls.Add(Aciklama1Label)
        Me.tabbilgi3.Controls.Add(Me.Aciklama1TextBox)
        Me.tabbilgi3.Location = New System.Drawing.Point(4, 25)
        Me.tabbilgi3.Name = "tabbilgi3"
        Me.tabbilgi3.Size = New System.Drawing.Size(624, 383)
        Me.tabbilgi3.Text = "Ek Bilgi"
        '
        'Iskonto3TextBox
        '
        Me.Iskonto3TextBox.Location = New System.Drawing.Point(163, 172)
        Me.Iskonto3TextBox.Name = "Iskonto3TextBox"
        Me.Iskonto3TextBox.ReadOnly = True
        Me.Iskonto3TextBox.Size = New System.Drawing.Size(61, 23)
        Me.Iskonto3TextBox.TabIndex = 11
        '
        'Iskonto2TextBox
        '
        Me.Iskonto2TextBox.Location = New System.Drawing.Point(85, 172)
        Me.Iskonto2TextBox.Name = "Iskonto2TextBox"
        Me.Iskonto2TextBox.ReadOnly = True
        Me.Iskonto2TextBox.Size = New System.Drawing.Size(70, 23)
        Me.Iskonto2TextBox.TabIndex = 9
        '
        'Iskonto1TextBox
        '
        Me.Iskonto1TextBox.Location = New System.Drawing.Point(7, 172)
        Me.Iskonto1TextBox.Name = "Iskonto1TextBox"
        Me.Iskonto1TextBox.ReadOnly = True
        Me.Iskonto1TextBox.Size = New System.Drawing.Size(70, 23)
        Me.Iskonto1TextBox.TabIndex = 7
        '
        'Aciklama3TextBox
        '
        Me.Aciklama3TextBox.Location = New System.Drawing.Point(7, 120)
        Me.Aciklama3TextBox.Multiline = True
        Me.Aciklama3TextBox.Name = "Aciklama3TextBox"
        Me.Aciklama3TextBox.ReadOnly = True
        Me.Aciklama3TextBox.Size = New System.Drawing.Size(217, 36)
        Me.Aciklama3TextBox.TabIndex = 5
        '
        'Aciklama2TextBox
        '
        Me.Aciklama2TextBox.Location = New System.Drawing.Point(7, 69)
        Me.Aciklama2TextBox.Multiline = True
        Me.Aciklama2TextBox.Name = "Aciklama2TextBox"
        Me.Aciklama2TextBox.ReadOnly = True
        Me.Aciklama2TextBox.Size = New System.Drawing.Size(217, 35)
        Me.Aciklama2TextBox.TabIndex = 3
        '
        'Aciklama1TextBox
        '
        Me.Aciklama1TextBox.Location = New System.Drawing.Point(7, 17)
        Me.Aciklama1TextBox.Multiline = True
        Me.Aciklama1TextBox.Name = "Aciklama1TextBox"
        Me.Aciklama1TextBox.ReadOnly = True
        Me.Aciklama1TextBox.Size = New System.Drawing.Size(217, 36)
        Me.Aciklama1TextBox.TabIndex = 1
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
        'btngeri
        '
        Me.btngeri.Dock = System.Windows.Forms.DockStyle.Right
        Me.btngeri.Image = CType(resources.GetObject("btngeri.Image"), System.Drawing.Image)
        Me.btngeri.Location = New System.Drawing.Point(600, 0)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(40, 39)
        Me.btngeri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btniptal
        '
        Me.btniptal.Image = CType(resources.GetObject("btniptal.Image"), System.Drawing.Image)
        Me.btniptal.Location = New System.Drawing.Point(160, 0)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(40, 39)
        Me.btniptal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btniptal.Visible = False
        '
        'btnkaydet
        '
        Me.btnkaydet.Image = CType(resources.GetObject("btnkaydet.Image"), System.Drawing.Image)
        Me.btnkaydet.Location = New System.Drawing.Point(80, 0)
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
        'TBLCARIKARTLARTableAdapter
        '
        Me.TBLCARIKARTLARTableAdapter.ClearBeforeFill = True
        '
        'TBLGRUPTableAdapter
        '
        Me.TBLGRUPTableAdapter.ClearBeforeFill = True
        '
        'btnhareketler
        '
        Me.btnhareketler.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnhareketler.Image = CType(resources.GetObject("btnhareketler.Image"), System.Drawing.Image)
        Me.btnhareketler.Location = New System.Drawing.Point(40, 0)
        Me.btnhareketler.Name = "btnhareketler"
        Me.btnhareketler.Size = New System.Drawing.Size(40, 39)
        Me.btnhareketler.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnrutici
        '
        Me.btnrutici.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnrutici.Image = CType(resources.GetObject("btnrutici.Image"), System.Drawing.Image)
        Me.btnrutici.Location = New System.Drawing.Point(80, 0)
        Me.btnrutici.Name = "btnrutici"
        Me.btnrutici.Size = New System.Drawing.Size(40, 39)
        Me.btnrutici.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnrutdisi
        '
        Me.btnrutdisi.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnrutdisi.Image = CType(resources.GetObject("btnrutdisi.Image"), System.Drawing.Image)
        Me.btnrutdisi.Location = New System.Drawing.Point(120, 0)
        Me.btnrutdisi.Name = "btnrutdisi"
        Me.btnrutdisi.Size = New System.Drawing.Size(40, 39)
        Me.btnrutdisi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnsil
        '
        Me.btnsil.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnsil.Image = CType(resources.GetObject("btnsil.Image"), System.Drawing.Image)
        Me.btnsil.Location = New System.Drawing.Point(160, 0)
        Me.btnsil.Name = "btnsil"
        Me.btnsil.Size = New System.Drawing.Size(40, 39)
        Me.btnsil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btngeri)
        Me.Panel1.Controls.Add(Me.btniptal)
        Me.Panel1.Controls.Add(Me.btnkaydet)
        Me.Panel1.Controls.Add(Me.btnsil)
        Me.Panel1.Controls.Add(Me.btnrutdisi)
        Me.Panel1.Controls.Add(Me.btnrutici)
        Me.Panel1.Controls.Add(Me.btnhareketler)
        Me.Panel1.Controls.Add(Me.btnyeni)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 39)
        '
        'TBLCARICLUBKARTBindingSource
        '
        Me.TBLCARICLUBKARTBindingSource.DataMember = "TBLCARICLUBKART"
        Me.TBLCARICLUBKARTBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLCARICLUBKARTTableAdapter
        '
        Me.TBLCARICLUBKARTTableAdapter.ClearBeforeFill = True
        '
        'CariMenu
        '
        Me.CariMenu.MenuItems.Add(Me.GpsKoordinatAl)
        '
        'GpsKoordinatAl
        '
        Me.GpsKoordinatAl.Text = "GPS Koordinat Al"
        '
        'CariKartlar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabcarikartlar)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CariKartlar"
        Me.Text = "Cari Kartlar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabcarikartlar.ResumeLayout(False)
        Me.tabliste.ResumeLayout(False)
        CType(Me.TBLCARIKARTLARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBLCARIKARTLARBindingSource.Sort = "RutSira ASC, CariAdi ASC"
        Me.pnltop.ResumeLayout(False)
        Me.tabdetay.ResumeLayout(False)
        Me.tabbilgiler.ResumeLayout(False)
        Me.tabbilgi1.ResumeLayout(False)
        CType(Me.TBLGRUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabbilgi2.ResumeLayout(False)
        CType(Me.TBLGRUPBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabbilgi3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.TBLCARICLUBKARTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
