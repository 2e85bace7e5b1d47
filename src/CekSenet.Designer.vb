Partial Class CekSenet
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CekSenet))
        Me.btnsil = New System.Windows.Forms.PictureBox
        Me.btngeri = New System.Windows.Forms.PictureBox
        Me.btniptal = New System.Windows.Forms.PictureBox
        Me.btnyeni = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnkaydet = New System.Windows.Forms.PictureBox
        Me.tabceksenet = New System.Windows.Forms.TabControl
        Me.tabliste = New System.Windows.Forms.TabPage
        Me.TBLBORDROBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLBORDRODataGrid = New System.Windows.Forms.DataGrid
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.TBLBORDROTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.tabdetay = New System.Windows.Forms.TabPage
        Me.txtcariadi = New System.Windows.Forms.TextBox
        Me.txtcarikodu = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtbordrono = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbturu = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TarihDateTime = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnara = New System.Windows.Forms.PictureBox
        Me.usttuspanel = New System.Windows.Forms.Panel
        Me.lbltoplam = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnsatirsil = New System.Windows.Forms.PictureBox
        Me.btnsatirekle = New System.Windows.Forms.PictureBox
        Me.usttusresim = New System.Windows.Forms.PictureBox
        Me.TBLCEKSENETDataGrid = New System.Windows.Forms.DataGrid
        Me.TBLCEKSENETTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.tabsenetler = New System.Windows.Forms.TabPage
        Me.pnltahsilat = New System.Windows.Forms.Panel
        Me.rdvisa = New System.Windows.Forms.RadioButton
        Me.rdnakit = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.dttahsilattarihi = New System.Windows.Forms.DateTimePicker
        Me.txttahsilattutar = New System.Windows.Forms.TextBox
        Me.lblparcalibakiye = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TBLCEKSENETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCEKSENETDataGrid1 = New System.Windows.Forms.DataGrid
        Me.sagmenu = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.btnsunucuyaz = New System.Windows.Forms.MenuItem
        Me.TBLCEKSENETTableStyleDataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.pnltop = New System.Windows.Forms.Panel
        Me.txtadibul = New System.Windows.Forms.TextBox
        Me.txtkodbul = New System.Windows.Forms.TextBox
        Me.TBLCEKSENETTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLCEKSENETTableAdapter
        Me.TBLBORDROTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLBORDROTableAdapter
        Me.btntahsilat = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.klavye = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Dim PortfoyNoColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim VadeTarihiColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TutarColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim CiroColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim BorcluColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim OdemeYeriColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim VergiDairesiColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim VergiNoColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim HesapNoColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim BankaColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim SubeColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim BordroNoColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TarihColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim CariKoduColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim CariAdiColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim EvrakTuruColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TutarColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim NoidColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim BordroNoColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim EvrakNoColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim PortfoyNoColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim EvrakTuruColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim EvrakDurumColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TarihColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim CariKoduColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim CariAdiColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim VadeTarihiColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TutarColumn2 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim CiroColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim BorcluColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim OdemeYeriColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim VergiDairesiColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim VergiNoColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim HesapNoColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim BankaColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim SubeColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim DurumColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim ParcaliColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim ParcaliBakiyeColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim IslemNoColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim PocketIslemNoColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.tabceksenet.SuspendLayout()
        Me.tabliste.SuspendLayout()
        CType(Me.TBLBORDROBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabdetay.SuspendLayout()
        Me.usttuspanel.SuspendLayout()
        Me.tabsenetler.SuspendLayout()
        Me.pnltahsilat.SuspendLayout()
        CType(Me.TBLCEKSENETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnltop.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        'PortfoyNoColumn
        PortfoyNoColumn.Format = ""
        PortfoyNoColumn.FormatInfo = Nothing
        PortfoyNoColumn.HeaderText = "P.No"
        PortfoyNoColumn.MappingName = "PortfoyNo"
        PortfoyNoColumn.NullText = ""
        PortfoyNoColumn.Width = 35
        'VadeTarihiColumn
        VadeTarihiColumn.Format = ""
        VadeTarihiColumn.FormatInfo = Nothing
        VadeTarihiColumn.HeaderText = "VadeTarihi"
        VadeTarihiColumn.MappingName = "VadeTarihi"
        'TutarColumn
        TutarColumn.Format = ""
        TutarColumn.FormatInfo = Nothing
        TutarColumn.HeaderText = "Tutar"
        TutarColumn.MappingName = "Tutar"
        'CiroColumn
        CiroColumn.Format = ""
        CiroColumn.FormatInfo = Nothing
        CiroColumn.HeaderText = "Ciro"
        CiroColumn.MappingName = "Ciro"
        'BorcluColumn
        BorcluColumn.Format = ""
        BorcluColumn.FormatInfo = Nothing
        BorcluColumn.HeaderText = "Borclu"
        BorcluColumn.MappingName = "Borclu"
        'OdemeYeriColumn
        OdemeYeriColumn.Format = ""
        OdemeYeriColumn.FormatInfo = Nothing
        OdemeYeriColumn.HeaderText = "OdemeYeri"
        OdemeYeriColumn.MappingName = "OdemeYeri"
        'VergiDairesiColumn
        VergiDairesiColumn.Format = ""
        VergiDairesiColumn.FormatInfo = Nothing
        VergiDairesiColumn.HeaderText = "VergiDairesi"
        VergiDairesiColumn.MappingName = "VergiDairesi"
        'VergiNoColumn
        VergiNoColumn.Format = ""
        VergiNoColumn.FormatInfo = Nothing
        VergiNoColumn.HeaderText = "VergiNo"
        VergiNoColumn.MappingName = "VergiNo"
        'HesapNoColumn
        HesapNoColumn.Format = ""
        HesapNoColumn.FormatInfo = Nothing
        HesapNoColumn.HeaderText = "HesapNo"
        HesapNoColumn.MappingName = "HesapNo"
        'BankaColumn
        BankaColumn.Format = ""
        BankaColumn.FormatInfo = Nothing
        BankaColumn.HeaderText = "Banka"
        BankaColumn.MappingName = "Banka"
        'SubeColumn
        SubeColumn.Format = ""
        SubeColumn.FormatInfo = Nothing
        SubeColumn.HeaderText = "Sube"
        SubeColumn.MappingName = "Sube"
        'BordroNoColumn
        BordroNoColumn.Format = ""
        BordroNoColumn.FormatInfo = Nothing
        BordroNoColumn.HeaderText = "BordroNo"
        BordroNoColumn.MappingName = "BordroNo"
        'TarihColumn
        TarihColumn.Format = ""
        TarihColumn.FormatInfo = Nothing
        TarihColumn.HeaderText = "Tarih"
        TarihColumn.MappingName = "Tarih"
        'CariKoduColumn
        CariKoduColumn.Format = ""
        CariKoduColumn.FormatInfo = Nothing
        CariKoduColumn.HeaderText = "CariKodu"
        CariKoduColumn.MappingName = "CariKodu"
        'CariAdiColumn
        CariAdiColumn.Format = ""
        CariAdiColumn.FormatInfo = Nothing
        CariAdiColumn.HeaderText = "CariAdi"
        CariAdiColumn.MappingName = "CariAdi"
        'EvrakTuruColumn
        EvrakTuruColumn.Format = ""
        EvrakTuruColumn.FormatInfo = Nothing
        EvrakTuruColumn.HeaderText = "EvrakTuru"
        EvrakTuruColumn.MappingName = "EvrakTuru"
        'TutarColumn1
        TutarColumn1.Format = ""
        TutarColumn1.FormatInfo = Nothing
        TutarColumn1.HeaderText = "Tutar"
        TutarColumn1.MappingName = "Tutar"
        'NoidColumn
        NoidColumn.Format = ""
        NoidColumn.FormatInfo = Nothing
        NoidColumn.HeaderText = "Noid"
        NoidColumn.MappingName = "Noid"
        'BordroNoColumn1
        BordroNoColumn1.Format = ""
        BordroNoColumn1.FormatInfo = Nothing
        BordroNoColumn1.HeaderText = "BordroNo"
        BordroNoColumn1.MappingName = "BordroNo"
        'EvrakNoColumn
        EvrakNoColumn.Format = ""
        EvrakNoColumn.FormatInfo = Nothing
        EvrakNoColumn.HeaderText = "EvrakNo"
        EvrakNoColumn.MappingName = "EvrakNo"
        'PortfoyNoColumn1
        PortfoyNoColumn1.Format = ""
        PortfoyNoColumn1.FormatInfo = Nothing
        PortfoyNoColumn1.HeaderText = "PortfoyNo"
        PortfoyNoColumn1.MappingName = "PortfoyNo"
        'EvrakTuruColumn1
        EvrakTuruColumn1.Format = ""
        EvrakTuruColumn1.FormatInfo = Nothing
        EvrakTuruColumn1.HeaderText = "EvrakTuru"
        EvrakTuruColumn1.MappingName = "EvrakTuru"
        'EvrakDurumColumn
        EvrakDurumColumn.Format = ""
        EvrakDurumColumn.FormatInfo = Nothing
        EvrakDurumColumn.HeaderText = "EvrakDurum"
        EvrakDurumColumn.MappingName = "EvrakDurum"
        'TarihColumn1
        TarihColumn1.Format = ""
        TarihColumn1.FormatInfo = Nothing
        TarihColumn1.HeaderText = "Tarih"
        TarihColumn1.MappingName = "Tarih"
        'CariKoduColumn1
        CariKoduColumn1.Format = ""
        CariKoduColumn1.FormatInfo = Nothing
        CariKoduColumn1.HeaderText = "CariKodu"
        CariKoduColumn1.MappingName = "CariKodu"
        'CariAdiColumn1
        CariAdiColumn1.Format = ""
        CariAdiColumn1.FormatInfo = Nothing
        CariAdiColumn1.HeaderText = "CariAdi"
        CariAdiColumn1.MappingName = "CariAdi"
        'VadeTarihiColumn1
        VadeTarihiColumn1.Format = ""
        VadeTarihiColumn1.FormatInfo = Nothing
        VadeTarihiColumn1.HeaderText = "VadeTarihi"
        VadeTarihiColumn1.MappingName = "VadeTarihi"
        'TutarColumn2
        TutarColumn2.Format = ""
        TutarColumn2.FormatInfo = Nothing
        TutarColumn2.HeaderText = "Tutar"
        TutarColumn2.MappingName = "Tutar"
        'CiroColumn1
        CiroColumn1.Format = ""
        CiroColumn1.FormatInfo = Nothing
        CiroColumn1.HeaderText = "Ciro"
        CiroColumn1.MappingName = "Ciro"
        'BorcluColumn1
        BorcluColumn1.Format = ""
        BorcluColumn1.FormatInfo = Nothing
        BorcluColumn1.HeaderText = "Borclu"
        BorcluColumn1.MappingName = "Borclu"
        'OdemeYeriColumn1
        OdemeYeriColumn1.Format = ""
        OdemeYeriColumn1.FormatInfo = Nothing
        OdemeYeriColumn1.HeaderText = "OdemeYeri"
        OdemeYeriColumn1.MappingName = "OdemeYeri"
        'VergiDairesiColumn1
        VergiDairesiColumn1.Format = ""
        VergiDairesiColumn1.FormatInfo = Nothing
        VergiDairesiColumn1.HeaderText = "VergiDairesi"
        VergiDairesiColumn1.MappingName = "VergiDairesi"
        'VergiNoColumn1
        VergiNoColumn1.Format = ""
        VergiNoColumn1.FormatInfo = Nothing
        VergiNoColumn1.HeaderText = "VergiNo"
        VergiNoColumn1.MappingName = "VergiNo"
        'HesapNoColumn1
        HesapNoColumn1.Format = ""
        HesapNoColumn1.FormatInfo = Nothing
        HesapNoColumn1.HeaderText = "HesapNo"
        HesapNoColumn1.MappingName = "HesapNo"
        'BankaColumn1
        BankaColumn1.Format = ""
        BankaColumn1.FormatInfo = Nothing
        BankaColumn1.HeaderText = "Banka"
        BankaColumn1.MappingName = "Banka"
        'SubeColumn1
        SubeColumn1.Format = ""
        SubeColumn1.FormatInfo = Nothing
        SubeColumn1.HeaderText = "Sube"
        SubeColumn1.MappingName = "Sube"
        'DurumColumn
        DurumColumn.Format = ""
        DurumColumn.FormatInfo = Nothing
        DurumColumn.HeaderText = "Durum"
        DurumColumn.MappingName = "Durum"
        'ParcaliColumn
        ParcaliColumn.Format = ""
        ParcaliColumn.FormatInfo = Nothing
        ParcaliColumn.HeaderText = "Parcali"
        ParcaliColumn.MappingName = "Parcali"
        'ParcaliBakiyeColumn
        ParcaliBakiyeColumn.Format = ""
        ParcaliBakiyeColumn.FormatInfo = Nothing
        ParcaliBakiyeColumn.HeaderText = "ParcaliBakiye"
        ParcaliBakiyeColumn.MappingName = "ParcaliBakiye"
        'IslemNoColumn
        IslemNoColumn.Format = ""
        IslemNoColumn.FormatInfo = Nothing
        IslemNoColumn.HeaderText = "IslemNo"
        IslemNoColumn.MappingName = "IslemNo"
        'PocketIslemNoColumn
        PocketIslemNoColumn.Format = ""
        PocketIslemNoColumn.FormatInfo = Nothing
        PocketIslemNoColumn.HeaderText = "PocketIslemNo"
        PocketIslemNoColumn.MappingName = "PocketIslemNo"
        'btnsil
        Me.btnsil.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnsil.Image = CType(resources.GetObject("btnsil.Image"), System.Drawing.Image)
        Me.btnsil.Location = New System.Drawing.Point(40, 0)
        Me.btnsil.Name = "btnsil"
        Me.btnsil.Size = New System.Drawing.Size(40, 39)
        Me.btnsil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        'btngeri
        Me.btngeri.Dock = System.Windows.Forms.DockStyle.Right
        Me.btngeri.Image = CType(resources.GetObject("btngeri.Image"), System.Drawing.Image)
        Me.btngeri.Location = New System.Drawing.Point(600, 0)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(40, 39)
        Me.btngeri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        'btniptal
        Me.btniptal.Image = CType(resources.GetObject("btniptal.Image"), System.Drawing.Image)
        Me.btniptal.Location = New System.Drawing.Point(120, 0)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(40, 39)
        Me.btniptal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btniptal.Visible = False
        'btnyeni
        Me.btnyeni.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnyeni.Image = CType(resources.GetObject("btnyeni.Image"), System.Drawing.Image)
        Me.btnyeni.Location = New System.Drawing.Point(0, 0)
        Me.btnyeni.Name = "btnyeni"
        Me.btnyeni.Size = New System.Drawing.Size(40, 39)
        Me.btnyeni.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        'PictureBox2
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(640, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        'btnkaydet
        Me.btnkaydet.Image = CType(resources.GetObject("btnkaydet.Image"), System.Drawing.Image)
        Me.btnkaydet.Location = New System.Drawing.Point(80, 0)
        Me.btnkaydet.Name = "btnkaydet"
        Me.btnkaydet.Size = New System.Drawing.Size(40, 39)
        Me.btnkaydet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnkaydet.Visible = False
        'tabceksenet
        Me.tabceksenet.Controls.Add(Me.tabliste)
        Me.tabceksenet.Controls.Add(Me.tabdetay)
        Me.tabceksenet.Controls.Add(Me.tabsenetler)
        Me.tabceksenet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabceksenet.Location = New System.Drawing.Point(0, 0)
        Me.tabceksenet.Name = "tabceksenet"
        Me.tabceksenet.SelectedIndex = 0
        Me.tabceksenet.Size = New System.Drawing.Size(640, 441)
        Me.tabceksenet.TabIndex = 7
        'tabliste
        Me.tabliste.BackColor = System.Drawing.Color.Tan
        Me.tabliste.Controls.Add(Me.TBLBORDRODataGrid)
        Me.tabliste.Location = New System.Drawing.Point(4, 25)
        Me.tabliste.Name = "tabliste"
        Me.tabliste.Size = New System.Drawing.Size(632, 412)
        Me.tabliste.Text = "Bordrolar"
        'TBLBORDROBindingSource
        Me.TBLBORDROBindingSource.DataMember = "TBLBORDRO"
        Me.TBLBORDROBindingSource.DataSource = Me.PocketDataSet
        'TBLBORDRODataGrid
        Me.TBLBORDRODataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLBORDRODataGrid.DataSource = Me.TBLBORDROBindingSource
        Me.TBLBORDRODataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLBORDRODataGrid.Location = New System.Drawing.Point(0, 0)
        Me.TBLBORDRODataGrid.Name = "TBLBORDRODataGrid"
        Me.TBLBORDRODataGrid.Size = New System.Drawing.Size(632, 412)
        Me.TBLBORDRODataGrid.TabIndex = 0
        Me.TBLBORDRODataGrid.TableStyles.Add(Me.TBLBORDROTableStyleDataGridTableStyle)
        'PocketDataSet
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TBLBORDROTableStyleDataGridTableStyle
        Me.TBLBORDROTableStyleDataGridTableStyle.GridColumnStyles.Add(BordroNoColumn)
        Me.TBLBORDROTableStyleDataGridTableStyle.GridColumnStyles.Add(EvrakTuruColumn)
        Me.TBLBORDROTableStyleDataGridTableStyle.GridColumnStyles.Add(TarihColumn)
        Me.TBLBORDROTableStyleDataGridTableStyle.GridColumnStyles.Add(CariKoduColumn)
        Me.TBLBORDROTableStyleDataGridTableStyle.GridColumnStyles.Add(CariAdiColumn)
        Me.TBLBORDROTableStyleDataGridTableStyle.GridColumnStyles.Add(TutarColumn1)
        Me.TBLBORDROTableStyleDataGridTableStyle.MappingName = "TBLBORDRO"
        'tabdetay
        Me.tabdetay.BackColor = System.Drawing.Color.Tan
        Me.tabdetay.Controls.Add(Me.txtcariadi)
        Me.tabdetay.Controls.Add(Me.txtcarikodu)
        Me.tabdetay.Controls.Add(Me.Label6)
        Me.tabdetay.Controls.Add(Me.txtbordrono)
        Me.tabdetay.Controls.Add(Me.Label4)
        Me.tabdetay.Controls.Add(Me.cmbturu)
        Me.tabdetay.Controls.Add(Me.Label3)
        Me.tabdetay.Controls.Add(Me.TarihDateTime)
        Me.tabdetay.Controls.Add(Me.Label1)
        Me.tabdetay.Controls.Add(Me.btnara)
        Me.tabdetay.Controls.Add(Me.usttuspanel)
        Me.tabdetay.Controls.Add(Me.TBLCEKSENETDataGrid)
        Me.tabdetay.Location = New System.Drawing.Point(4, 25)
        Me.tabdetay.Name = "tabdetay"
        Me.tabdetay.Size = New System.Drawing.Size(632, 412)
        Me.tabdetay.Text = "Detay"
        'txtcariadi
        Me.txtcariadi.Location = New System.Drawing.Point(129, 48)
        Me.txtcariadi.Name = "txtcariadi"
        Me.txtcariadi.ReadOnly = True
        Me.txtcariadi.Size = New System.Drawing.Size(103, 23)
        Me.txtcariadi.TabIndex = 30
        'txtcarikodu
        Me.txtcarikodu.Location = New System.Drawing.Point(38, 48)
        Me.txtcarikodu.Name = "txtcarikodu"
        Me.txtcarikodu.ReadOnly = True
        Me.txtcarikodu.Size = New System.Drawing.Size(71, 23)
        Me.txtcarikodu.TabIndex = 29
        'Label6
        Me.Label6.Location = New System.Drawing.Point(8, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 16)
        Me.Label6.Text = "Cari:"
        'txtbordrono
        Me.txtbordrono.Location = New System.Drawing.Point(204, 2)
        Me.txtbordrono.Name = "txtbordrono"
        Me.txtbordrono.ReadOnly = True
        Me.txtbordrono.Size = New System.Drawing.Size(28, 23)
        Me.txtbordrono.TabIndex = 28
        'Label4
        Me.Label4.Location = New System.Drawing.Point(180, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.Text = "No:"
        'cmbturu
        Me.cmbturu.Enabled = False
        Me.cmbturu.Items.Add("Çek Girişi")
        Me.cmbturu.Items.Add("Senet Girişi")
        Me.cmbturu.Location = New System.Drawing.Point(38, 25)
        Me.cmbturu.Name = "cmbturu"
        Me.cmbturu.Size = New System.Drawing.Size(194, 23)
        Me.cmbturu.TabIndex = 27
        'Label3
        Me.Label3.Location = New System.Drawing.Point(5, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 16)
        Me.Label3.Text = "Türü:"
        'TarihDateTime
        Me.TarihDateTime.Enabled = False
        Me.TarihDateTime.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.TarihDateTime.Location = New System.Drawing.Point(38, 1)
        Me.TarihDateTime.Name = "TarihDateTime"
        Me.TarihDateTime.Size = New System.Drawing.Size(139, 24)
        Me.TarihDateTime.TabIndex = 26
        'Label1
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 16)
        Me.Label1.Text = "Tarih:"
        'btnara
        Me.btnara.BackColor = System.Drawing.Color.Tan
        Me.btnara.Image = CType(resources.GetObject("btnara.Image"), System.Drawing.Image)
        Me.btnara.Location = New System.Drawing.Point(109, 48)
        Me.btnara.Name = "btnara"
        Me.btnara.Size = New System.Drawing.Size(20, 21)
        Me.btnara.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnara.Tag = "Cari Kart Seç"
        Me.btnara.Visible = False
        'usttuspanel
        Me.usttuspanel.BackColor = System.Drawing.Color.Black
        Me.usttuspanel.Controls.Add(Me.lbltoplam)
        Me.usttuspanel.Controls.Add(Me.Label2)
        Me.usttuspanel.Controls.Add(Me.btnsatirsil)
        Me.usttuspanel.Controls.Add(Me.btnsatirekle)
        Me.usttuspanel.Controls.Add(Me.usttusresim)
        Me.usttuspanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.usttuspanel.Location = New System.Drawing.Point(0, 245)
        Me.usttuspanel.Name = "usttuspanel"
        Me.usttuspanel.Size = New System.Drawing.Size(632, 40)
        Me.usttuspanel.Visible = False
        'lbltoplam
        Me.lbltoplam.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbltoplam.ForeColor = System.Drawing.Color.White
        Me.lbltoplam.Location = New System.Drawing.Point(177, 21)
        Me.lbltoplam.Name = "lbltoplam"
        Me.lbltoplam.Size = New System.Drawing.Size(57, 15)
        Me.lbltoplam.Text = "0.00"
        Me.lbltoplam.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label2
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(113, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.Text = "Toplam :"
        'btnsatirsil
        Me.btnsatirsil.BackColor = System.Drawing.Color.White
        Me.btnsatirsil.Image = CType(resources.GetObject("btnsatirsil.Image"), System.Drawing.Image)
        Me.btnsatirsil.Location = New System.Drawing.Point(42, 0)
        Me.btnsatirsil.Name = "btnsatirsil"
        Me.btnsatirsil.Size = New System.Drawing.Size(40, 39)
        Me.btnsatirsil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        'btnsatirekle
        Me.btnsatirekle.BackColor = System.Drawing.Color.White
        Me.btnsatirekle.Image = CType(resources.GetObject("btnsatirekle.Image"), System.Drawing.Image)
        Me.btnsatirekle.Location = New System.Drawing.Point(1, 0)
        Me.btnsatirekle.Name = "btnsatirekle"
        Me.btnsatirekle.Size = New System.Drawing.Size(40, 39)
        Me.btnsatirekle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        'usttusresim
        Me.usttusresim.Image = CType(resources.GetObject("usttusresim.Image"), System.Drawing.Image)
        Me.usttusresim.Location = New System.Drawing.Point(1, 0)
        Me.usttusresim.Name = "usttusresim"
        Me.usttusresim.Size = New System.Drawing.Size(240, 40)
        Me.usttusresim.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        'TBLCEKSENETDataGrid
        Me.TBLCEKSENETDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLCEKSENETDataGrid.DataSource = Me.TBLCEKSENETBindingSource
        Me.TBLCEKSENETDataGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TBLCEKSENETDataGrid.Location = New System.Drawing.Point(0, 285)
        Me.TBLCEKSENETDataGrid.Name = "TBLCEKSENETDataGrid"
        Me.TBLCEKSENETDataGrid.RowHeadersVisible = False
        Me.TBLCEKSENETDataGrid.Size = New System.Drawing.Size(632, 127)
        Me.TBLCEKSENETDataGrid.TabIndex = 1
        Me.TBLCEKSENETDataGrid.TableStyles.Add(Me.TBLCEKSENETTableStyleDataGridTableStyle)
        'TBLCEKSENETTableStyleDataGridTableStyle
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(PortfoyNoColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(BorcluColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(VadeTarihiColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(TutarColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(CiroColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(OdemeYeriColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(VergiDairesiColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(VergiNoColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(HesapNoColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(BankaColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.GridColumnStyles.Add(SubeColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle.MappingName = "TBLCEKSENET"
        'tabsenetler
        Me.tabsenetler.Controls.Add(Me.pnltahsilat)
        Me.tabsenetler.Controls.Add(Me.TBLCEKSENETDataGrid1)
        Me.tabsenetler.Controls.Add(Me.pnltop)
        Me.tabsenetler.Location = New System.Drawing.Point(4, 25)
        Me.tabsenetler.Name = "tabsenetler"
        Me.tabsenetler.Size = New System.Drawing.Size(632, 412)
        Me.tabsenetler.Text = "Çek-Senetler"
        'pnltahsilat
        Me.pnltahsilat.BackColor = System.Drawing.Color.Linen
        Me.pnltahsilat.Controls.Add(Me.rdvisa)
        Me.pnltahsilat.Controls.Add(Me.rdnakit)
        Me.pnltahsilat.Controls.Add(Me.Button2)
        Me.pnltahsilat.Controls.Add(Me.Button1)
        Me.pnltahsilat.Controls.Add(Me.dttahsilattarihi)
        Me.pnltahsilat.Controls.Add(Me.txttahsilattutar)
        Me.pnltahsilat.Controls.Add(Me.lblparcalibakiye)
        Me.pnltahsilat.Controls.Add(Me.Label8)
        Me.pnltahsilat.Controls.Add(Me.Label7)
        Me.pnltahsilat.Controls.Add(Me.Label5)
        Me.pnltahsilat.Location = New System.Drawing.Point(19, 68)
        Me.pnltahsilat.Name = "pnltahsilat"
        Me.pnltahsilat.Size = New System.Drawing.Size(200, 149)
        Me.pnltahsilat.Visible = False
        'rdvisa
        Me.rdvisa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdvisa.ForeColor = System.Drawing.Color.Maroon
        Me.rdvisa.Location = New System.Drawing.Point(109, 89)
        Me.rdvisa.Name = "rdvisa"
        Me.rdvisa.Size = New System.Drawing.Size(72, 20)
        Me.rdvisa.TabIndex = 15
        Me.rdvisa.Text = "Visa"
        'rdnakit
        Me.rdnakit.Checked = True
        Me.rdnakit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdnakit.ForeColor = System.Drawing.Color.Maroon
        Me.rdnakit.Location = New System.Drawing.Point(21, 89)
        Me.rdnakit.Name = "rdnakit"
        Me.rdnakit.Size = New System.Drawing.Size(72, 20)
        Me.rdnakit.TabIndex = 14
        Me.rdnakit.Text = "Nakit"
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(109, 119)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 20)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "İptal"
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(21, 119)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 20)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Kaydet"
        'dttahsilattarihi
        Me.dttahsilattarihi.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dttahsilattarihi.Location = New System.Drawing.Point(109, 30)
        Me.dttahsilattarihi.Name = "dttahsilattarihi"
        Me.dttahsilattarihi.Size = New System.Drawing.Size(85, 24)
        Me.dttahsilattarihi.TabIndex = 7
        'txttahsilattutar
        Me.txttahsilattutar.Location = New System.Drawing.Point(109, 58)
        Me.txttahsilattutar.Name = "txttahsilattutar"
        Me.txttahsilattutar.Size = New System.Drawing.Size(85, 23)
        Me.txttahsilattutar.TabIndex = 6
        'lblparcalibakiye
        Me.lblparcalibakiye.BackColor = System.Drawing.Color.White
        Me.lblparcalibakiye.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblparcalibakiye.ForeColor = System.Drawing.Color.Maroon
        Me.lblparcalibakiye.Location = New System.Drawing.Point(109, 10)
        Me.lblparcalibakiye.Name = "lblparcalibakiye"
        Me.lblparcalibakiye.Size = New System.Drawing.Size(85, 15)
        Me.lblparcalibakiye.Text = "0.00"
        Me.lblparcalibakiye.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label8
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(6, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.Text = "Tutar :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label7
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(6, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.Text = "Tarih :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label5
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(6, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.Text = "Parçalı Bakiye :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TBLCEKSENETBindingSource
        Me.TBLCEKSENETBindingSource.DataMember = "TBLCEKSENET"
        Me.TBLCEKSENETBindingSource.DataSource = Me.PocketDataSet
        Me.TBLCEKSENETBindingSource.Position = 0
        'TBLCEKSENETDataGrid1
        Me.TBLCEKSENETDataGrid1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLCEKSENETDataGrid1.ContextMenu = Me.sagmenu
        Me.TBLCEKSENETDataGrid1.DataSource = Me.TBLCEKSENETBindingSource
        Me.TBLCEKSENETDataGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLCEKSENETDataGrid1.Location = New System.Drawing.Point(0, 21)
        Me.TBLCEKSENETDataGrid1.Name = "TBLCEKSENETDataGrid1"
        Me.TBLCEKSENETDataGrid1.RowHeadersVisible = False
        Me.TBLCEKSENETDataGrid1.Size = New System.Drawing.Size(632, 391)
        Me.TBLCEKSENETDataGrid1.TabIndex = 0
        Me.TBLCEKSENETDataGrid1.TableStyles.Add(Me.TBLCEKSENETTableStyleDataGridTableStyle1)
        'sagmenu
        Me.sagmenu.MenuItems.Add(Me.MenuItem1)
        Me.sagmenu.MenuItems.Add(Me.btnsunucuyaz)
        'MenuItem1
        Me.MenuItem1.Text = "Parçalı Senet Tahsilatı"
        'btnsunucuyaz
        Me.btnsunucuyaz.Text = "Seçili Bordro Sunucuya Yaz"
        'TBLCEKSENETTableStyleDataGridTableStyle1
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(NoidColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(BordroNoColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(EvrakNoColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(PortfoyNoColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(EvrakTuruColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(EvrakDurumColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(TarihColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(CariKoduColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(CariAdiColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(VadeTarihiColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(TutarColumn2)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(CiroColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(BorcluColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(OdemeYeriColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(VergiDairesiColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(VergiNoColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(HesapNoColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(BankaColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(SubeColumn1)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(DurumColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(ParcaliColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(ParcaliBakiyeColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(IslemNoColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.GridColumnStyles.Add(PocketIslemNoColumn)
        Me.TBLCEKSENETTableStyleDataGridTableStyle1.MappingName = "TBLCEKSENET"
        'pnltop
        Me.pnltop.BackColor = System.Drawing.Color.Black
        Me.pnltop.Controls.Add(Me.txtadibul)
        Me.pnltop.Controls.Add(Me.txtkodbul)
        Me.pnltop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnltop.Location = New System.Drawing.Point(0, 0)
        Me.pnltop.Name = "pnltop"
        Me.pnltop.Size = New System.Drawing.Size(632, 21)
        'txtadibul
        Me.txtadibul.BackColor = System.Drawing.Color.White
        Me.txtadibul.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtadibul.Location = New System.Drawing.Point(71, 0)
        Me.txtadibul.Name = "txtadibul"
        Me.txtadibul.Size = New System.Drawing.Size(561, 23)
        Me.txtadibul.TabIndex = 1
        'txtkodbul
        Me.txtkodbul.BackColor = System.Drawing.Color.White
        Me.txtkodbul.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtkodbul.Location = New System.Drawing.Point(0, 0)
        Me.txtkodbul.Name = "txtkodbul"
        Me.txtkodbul.Size = New System.Drawing.Size(71, 23)
        Me.txtkodbul.TabIndex = 0
        'TBLCEKSENETTableAdapter
        Me.TBLCEKSENETTableAdapter.ClearBeforeFill = True
        'TBLBORDROTableAdapter
        Me.TBLBORDROTableAdapter.ClearBeforeFill = True
        'btntahsilat
        Me.btntahsilat.Dock = System.Windows.Forms.DockStyle.Left
        Me.btntahsilat.Image = CType(resources.GetObject("btntahsilat.Image"), System.Drawing.Image)
        Me.btntahsilat.Location = New System.Drawing.Point(80, 0)
        Me.btntahsilat.Name = "btntahsilat"
        Me.btntahsilat.Size = New System.Drawing.Size(40, 39)
        Me.btntahsilat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btniptal)
        Me.Panel1.Controls.Add(Me.btnkaydet)
        Me.Panel1.Controls.Add(Me.btntahsilat)
        Me.Panel1.Controls.Add(Me.btnsil)
        Me.Panel1.Controls.Add(Me.btnyeni)
        Me.Panel1.Controls.Add(Me.btngeri)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 39)
        'CekSenet
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabceksenet)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CekSenet"
        Me.Text = "Çek-Senet İşlemleri"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabceksenet.ResumeLayout(False)
        Me.tabliste.ResumeLayout(False)
        CType(Me.TBLBORDROBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabdetay.ResumeLayout(False)
        Me.usttuspanel.ResumeLayout(False)
        Me.tabsenetler.ResumeLayout(False)
        Me.pnltahsilat.ResumeLayout(False)
        CType(Me.TBLCEKSENETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnltop.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
