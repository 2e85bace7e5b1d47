<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DepoVirman
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DepoVirman))
        Dim DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
        Me.btnsil = New System.Windows.Forms.PictureBox()
        Me.btnduzelt = New System.Windows.Forms.PictureBox()
        Me.btngeri = New System.Windows.Forms.PictureBox()
        Me.btnyeni = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btniptal = New System.Windows.Forms.PictureBox()
        Me.btnkaydet = New System.Windows.Forms.PictureBox()
        Me.tabdepo = New System.Windows.Forms.TabControl()
        Me.tabliste = New System.Windows.Forms.TabPage()
        Me.TBLDEPOHARDETBAGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLDEPOHARDETBAGDataGrid = New System.Windows.Forms.DataGrid()
        Me.PocketDataSet = New DalviNia.PocketDataSet()
        Me.TBLDEPOHARDETBAGTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        Me.tabdetay = New System.Windows.Forms.TabPage()
        Me.TBLSTOKHARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKHARDataGrid = New System.Windows.Forms.DataGrid()
        Me.TBLSTOKHARTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.usttuspanel = New System.Windows.Forms.Panel()
        Me.btnsatirsil = New System.Windows.Forms.PictureBox()
        Me.btnlistesatis = New System.Windows.Forms.PictureBox()
        Me.lblsatirsayisi = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.usttusresim = New System.Windows.Forms.PictureBox()
        Me.pnlbarkod = New System.Windows.Forms.Panel()
        Me.btnbarkodkapat = New System.Windows.Forms.Button()
        Me.btnsonduzelt = New System.Windows.Forms.Button()
        Me.lblsonbarkod = New System.Windows.Forms.Label()
        Me.lblsonmiktar = New System.Windows.Forms.Label()
        Me.txtbarkodu = New System.Windows.Forms.TextBox()
        Me.txtcarpan = New System.Windows.Forms.TextBox()
        Me.pnlustmain = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TarihDateTime = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtfisno = New System.Windows.Forms.TextBox()
        Me.TBLGRUPBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbgirisdepo = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TBLGRUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbcikisdepo = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnyazdir = New System.Windows.Forms.PictureBox()
        Me.btnbarkod = New System.Windows.Forms.Button()
        Me.TBLDEPOHARDETBAGTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLDEPOHARDETBAGTableAdapter()
        Me.TBLSTOKHARTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter()
        Me.TBLGRUPTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLGRUPTableAdapter()
        DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.tabdepo.SuspendLayout()
        Me.tabliste.SuspendLayout()
        CType(Me.TBLDEPOHARDETBAGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabdetay.SuspendLayout()
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.usttuspanel.SuspendLayout()
        Me.pnlbarkod.SuspendLayout()
        Me.pnlustmain.SuspendLayout()
        CType(Me.TBLGRUPBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLGRUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridTextBoxColumn4
        '
        DataGridTextBoxColumn4.Format = ""
        DataGridTextBoxColumn4.FormatInfo = Nothing
        DataGridTextBoxColumn4.HeaderText = "Tarih"
        DataGridTextBoxColumn4.MappingName = "Tarih"
        '
        'DataGridTextBoxColumn5
        '
        DataGridTextBoxColumn5.Format = ""
        DataGridTextBoxColumn5.FormatInfo = Nothing
        DataGridTextBoxColumn5.HeaderText = "Çıkış D."
        DataGridTextBoxColumn5.MappingName = "CikisDepo"
        '
        'DataGridTextBoxColumn6
        '
        DataGridTextBoxColumn6.Format = ""
        DataGridTextBoxColumn6.FormatInfo = Nothing
        DataGridTextBoxColumn6.HeaderText = "Giriş D."
        DataGridTextBoxColumn6.MappingName = "GirisDepo"
        '
        'DataGridTextBoxColumn7
        '
        DataGridTextBoxColumn7.Format = ""
        DataGridTextBoxColumn7.FormatInfo = Nothing
        DataGridTextBoxColumn7.HeaderText = "F.No"
        DataGridTextBoxColumn7.MappingName = "FisNo"
        '
        'DataGridTextBoxColumn2
        '
        DataGridTextBoxColumn2.Format = ""
        DataGridTextBoxColumn2.FormatInfo = Nothing
        DataGridTextBoxColumn2.HeaderText = "StokKodu"
        DataGridTextBoxColumn2.MappingName = "StokKodu"
        '
        'DataGridTextBoxColumn3
        '
        DataGridTextBoxColumn3.Format = ""
        DataGridTextBoxColumn3.FormatInfo = Nothing
        DataGridTextBoxColumn3.HeaderText = "StokAdi"
        DataGridTextBoxColumn3.MappingName = "StokAdi"
        '
        'DataGridTextBoxColumn1
        '
        DataGridTextBoxColumn1.Format = ""
        DataGridTextBoxColumn1.FormatInfo = Nothing
        DataGridTextBoxColumn1.HeaderText = "FaturaMiktari"
        DataGridTextBoxColumn1.MappingName = "FaturaMiktari"
        '
        'DataGridTextBoxColumn8
        '
        DataGridTextBoxColumn8.Format = ""
        DataGridTextBoxColumn8.FormatInfo = Nothing
        DataGridTextBoxColumn8.HeaderText = "Birim"
        DataGridTextBoxColumn8.MappingName = "Birim"
        '
        'btnsil
        '
        Me.btnsil.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnsil.Image = CType(resources.GetObject("btnsil.Image"), System.Drawing.Image)
        Me.btnsil.Location = New System.Drawing.Point(80, 0)
        Me.btnsil.Name = "btnsil"
        Me.btnsil.Size = New System.Drawing.Size(40, 39)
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
        Me.btngeri.Location = New System.Drawing.Point(600, 0)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(40, 39)
        Me.btngeri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        'btniptal
        '
        Me.btniptal.Image = CType(resources.GetObject("btniptal.Image"), System.Drawing.Image)
        Me.btniptal.Location = New System.Drawing.Point(120, 0)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(40, 39)
        Me.btniptal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btniptal.Visible = False
        '
        'btnkaydet
        '
        Me.btnkaydet.Image = CType(resources.GetObject("btnkaydet.Image"), System.Drawing.Image)
        Me.btnkaydet.Location = New System.Drawing.Point(81, 0)
        Me.btnkaydet.Name = "btnkaydet"
        Me.btnkaydet.Size = New System.Drawing.Size(40, 39)
        Me.btnkaydet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnkaydet.Visible = False
        '
        'tabdepo
        '
        Me.tabdepo.Controls.Add(Me.tabliste)
        Me.tabdepo.Controls.Add(Me.tabdetay)
        Me.tabdepo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabdepo.Location = New System.Drawing.Point(0, 0)
        Me.tabdepo.Name = "tabdepo"
        Me.tabdepo.SelectedIndex = 0
        Me.tabdepo.Size = New System.Drawing.Size(640, 441)
        Me.tabdepo.TabIndex = 14
        '
        'tabliste
        '
        Me.tabliste.Controls.Add(Me.TBLDEPOHARDETBAGDataGrid)
        Me.tabliste.Location = New System.Drawing.Point(4, 25)
        Me.tabliste.Name = "tabliste"
        Me.tabliste.Size = New System.Drawing.Size(632, 412)
        Me.tabliste.Text = "Fişler"
        '
        'TBLDEPOHARDETBAGBindingSource
        '
        Me.TBLDEPOHARDETBAGBindingSource.DataMember = "TBLDEPOHARDETBAG"
        Me.TBLDEPOHARDETBAGBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLDEPOHARDETBAGDataGrid
        '
        Me.TBLDEPOHARDETBAGDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLDEPOHARDETBAGDataGrid.DataSource = Me.TBLDEPOHARDETBAGBindingSource
        Me.TBLDEPOHARDETBAGDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLDEPOHARDETBAGDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.TBLDEPOHARDETBAGDataGrid.Name = "TBLDEPOHARDETBAGDataGrid"
        Me.TBLDEPOHARDETBAGDataGrid.Size = New System.Drawing.Size(632, 412)
        Me.TBLDEPOHARDETBAGDataGrid.TabIndex = 0
        Me.TBLDEPOHARDETBAGDataGrid.TableStyles.Add(Me.TBLDEPOHARDETBAGTableStyleDataGridTableStyle)
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLDEPOHARDETBAGTableStyleDataGridTableStyle
        '
        Me.TBLDEPOHARDETBAGTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn7)
        Me.TBLDEPOHARDETBAGTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn4)
        Me.TBLDEPOHARDETBAGTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn5)
        Me.TBLDEPOHARDETBAGTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn6)
        Me.TBLDEPOHARDETBAGTableStyleDataGridTableStyle.MappingName = "TBLDEPOHARDETBAG"
        '
        'tabdetay
        '
        Me.tabdetay.BackColor = System.Drawing.Color.Tan
        Me.tabdetay.Controls.Add(Me.TBLSTOKHARDataGrid)
        Me.tabdetay.Controls.Add(Me.usttuspanel)
        Me.tabdetay.Controls.Add(Me.pnlbarkod)
        Me.tabdetay.Controls.Add(Me.pnlustmain)
        Me.tabdetay.Location = New System.Drawing.Point(4, 25)
        Me.tabdetay.Name = "tabdetay"
        Me.tabdetay.Size = New System.Drawing.Size(632, 412)
        Me.tabdetay.Text = "Detay"
        '
        'TBLSTOKHARBindingSource
        '
        Me.TBLSTOKHARBindingSource.DataMember = "TBLSTOKHAR"
        Me.TBLSTOKHARBindingSource.DataSource = Me.PocketDataSet
        Me.TBLSTOKHARBindingSource.Position = 0
        '
        'TBLSTOKHARDataGrid
        '
        Me.TBLSTOKHARDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLSTOKHARDataGrid.DataSource = Me.TBLSTOKHARBindingSource
        Me.TBLSTOKHARDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLSTOKHARDataGrid.Location = New System.Drawing.Point(0, 182)
        Me.TBLSTOKHARDataGrid.Name = "TBLSTOKHARDataGrid"
        Me.TBLSTOKHARDataGrid.Size = New System.Drawing.Size(632, 230)
        Me.TBLSTOKHARDataGrid.TabIndex = 23
        Me.TBLSTOKHARDataGrid.TableStyles.Add(Me.TBLSTOKHARTableStyleDataGridTableStyle)
        '
        'TBLSTOKHARTableStyleDataGridTableStyle
        '
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.DataGridTextBoxColumn2)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn2)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn3)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn1)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn8)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.DataGridTextBoxColumn1)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.MappingName = "TBLSTOKHAR"
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Okutma S."
        Me.DataGridTextBoxColumn2.MappingName = "ToplamOkutma"
        Me.DataGridTextBoxColumn2.NullText = "0"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "B.Fiyat"
        Me.DataGridTextBoxColumn1.MappingName = "KdvsizBirimFiyat"
        Me.DataGridTextBoxColumn1.NullText = "0"
        '
        'usttuspanel
        '
        Me.usttuspanel.BackColor = System.Drawing.Color.Black
        Me.usttuspanel.Controls.Add(Me.btnsatirsil)
        Me.usttuspanel.Controls.Add(Me.btnlistesatis)
        Me.usttuspanel.Controls.Add(Me.lblsatirsayisi)
        Me.usttuspanel.Controls.Add(Me.Label22)
        Me.usttuspanel.Controls.Add(Me.usttusresim)
        Me.usttuspanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.usttuspanel.Location = New System.Drawing.Point(0, 142)
        Me.usttuspanel.Name = "usttuspanel"
        Me.usttuspanel.Size = New System.Drawing.Size(632, 40)
        Me.usttuspanel.Visible = False
        '
        'btnsatirsil
        '
        Me.btnsatirsil.BackColor = System.Drawing.Color.White
        Me.btnsatirsil.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnsatirsil.Image = CType(resources.GetObject("btnsatirsil.Image"), System.Drawing.Image)
        Me.btnsatirsil.Location = New System.Drawing.Point(40, 0)
        Me.btnsatirsil.Name = "btnsatirsil"
        Me.btnsatirsil.Size = New System.Drawing.Size(40, 40)
        Me.btnsatirsil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnlistesatis
        '
        Me.btnlistesatis.BackColor = System.Drawing.Color.White
        Me.btnlistesatis.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnlistesatis.Image = CType(resources.GetObject("btnlistesatis.Image"), System.Drawing.Image)
        Me.btnlistesatis.Location = New System.Drawing.Point(0, 0)
        Me.btnlistesatis.Name = "btnlistesatis"
        Me.btnlistesatis.Size = New System.Drawing.Size(40, 40)
        Me.btnlistesatis.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'lblsatirsayisi
        '
        Me.lblsatirsayisi.BackColor = System.Drawing.Color.Black
        Me.lblsatirsayisi.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblsatirsayisi.ForeColor = System.Drawing.Color.White
        Me.lblsatirsayisi.Location = New System.Drawing.Point(211, 22)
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
        Me.Label22.Location = New System.Drawing.Point(125, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 15)
        Me.Label22.Text = "Satır Sayısı :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'pnlbarkod
        '
        Me.pnlbarkod.BackColor = System.Drawing.Color.SteelBlue
        Me.pnlbarkod.Controls.Add(Me.btnbarkodkapat)
        Me.pnlbarkod.Controls.Add(Me.btnsonduzelt)
        Me.pnlbarkod.Controls.Add(Me.lblsonbarkod)
        Me.pnlbarkod.Controls.Add(Me.lblsonmiktar)
        Me.pnlbarkod.Controls.Add(Me.txtbarkodu)
        Me.pnlbarkod.Controls.Add(Me.txtcarpan)
        Me.pnlbarkod.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlbarkod.Location = New System.Drawing.Point(0, 71)
        Me.pnlbarkod.Name = "pnlbarkod"
        Me.pnlbarkod.Size = New System.Drawing.Size(632, 71)
        Me.pnlbarkod.Visible = False
        '
        'btnbarkodkapat
        '
        Me.btnbarkodkapat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnbarkodkapat.Location = New System.Drawing.Point(59, 52)
        Me.btnbarkodkapat.Name = "btnbarkodkapat"
        Me.btnbarkodkapat.Size = New System.Drawing.Size(573, 19)
        Me.btnbarkodkapat.TabIndex = 9
        Me.btnbarkodkapat.Text = "Gizle"
        '
        'btnsonduzelt
        '
        Me.btnsonduzelt.Location = New System.Drawing.Point(220, 31)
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
        'pnlustmain
        '
        Me.pnlustmain.BackColor = System.Drawing.Color.PeachPuff
        Me.pnlustmain.Controls.Add(Me.Label1)
        Me.pnlustmain.Controls.Add(Me.TarihDateTime)
        Me.pnlustmain.Controls.Add(Me.Label4)
        Me.pnlustmain.Controls.Add(Me.txtfisno)
        Me.pnlustmain.Controls.Add(Me.cmbgirisdepo)
        Me.pnlustmain.Controls.Add(Me.Label3)
        Me.pnlustmain.Controls.Add(Me.Label2)
        Me.pnlustmain.Controls.Add(Me.cmbcikisdepo)
        Me.pnlustmain.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlustmain.Location = New System.Drawing.Point(0, 0)
        Me.pnlustmain.Name = "pnlustmain"
        Me.pnlustmain.Size = New System.Drawing.Size(632, 71)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 16)
        Me.Label1.Text = "Tarih:"
        '
        'TarihDateTime
        '
        Me.TarihDateTime.Enabled = False
        Me.TarihDateTime.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.TarihDateTime.Location = New System.Drawing.Point(46, 5)
        Me.TarihDateTime.Name = "TarihDateTime"
        Me.TarihDateTime.Size = New System.Drawing.Size(85, 24)
        Me.TarihDateTime.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(139, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.Text = "No:"
        '
        'txtfisno
        '
        Me.txtfisno.Location = New System.Drawing.Point(163, 6)
        Me.txtfisno.Name = "txtfisno"
        Me.txtfisno.ReadOnly = True
        Me.txtfisno.Size = New System.Drawing.Size(74, 23)
        Me.txtfisno.TabIndex = 16
        '
        'TBLGRUPBindingSource1
        '
        Me.TBLGRUPBindingSource1.DataMember = "TBLGRUP"
        Me.TBLGRUPBindingSource1.DataSource = Me.PocketDataSet
        Me.TBLGRUPBindingSource1.Filter = "Turu='D'"
        '
        'cmbgirisdepo
        '
        Me.cmbgirisdepo.DataSource = Me.TBLGRUPBindingSource1
        Me.cmbgirisdepo.DisplayMember = "GrupAdi"
        Me.cmbgirisdepo.Enabled = False
        Me.cmbgirisdepo.Location = New System.Drawing.Point(163, 30)
        Me.cmbgirisdepo.Name = "cmbgirisdepo"
        Me.cmbgirisdepo.Size = New System.Drawing.Size(74, 23)
        Me.cmbgirisdepo.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 16)
        Me.Label3.Text = "Çıkış"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(131, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 16)
        Me.Label2.Text = "Giriş"
        '
        'TBLGRUPBindingSource
        '
        Me.TBLGRUPBindingSource.DataMember = "TBLGRUP"
        Me.TBLGRUPBindingSource.DataSource = Me.PocketDataSet
        Me.TBLGRUPBindingSource.Filter = "Turu='D'"
        '
        'cmbcikisdepo
        '
        Me.cmbcikisdepo.DataSource = Me.TBLGRUPBindingSource
        Me.cmbcikisdepo.DisplayMember = "GrupAdi"
        Me.cmbcikisdepo.Enabled = False
        Me.cmbcikisdepo.Location = New System.Drawing.Point(46, 30)
        Me.cmbcikisdepo.Name = "cmbcikisdepo"
        Me.cmbcikisdepo.Size = New System.Drawing.Size(86, 23)
        Me.cmbcikisdepo.TabIndex = 19
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btnyazdir)
        Me.Panel1.Controls.Add(Me.btnbarkod)
        Me.Panel1.Controls.Add(Me.btniptal)
        Me.Panel1.Controls.Add(Me.btnkaydet)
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
        'btnyazdir
        '
        Me.btnyazdir.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnyazdir.Image = CType(resources.GetObject("btnyazdir.Image"), System.Drawing.Image)
        Me.btnyazdir.Location = New System.Drawing.Point(120, 0)
        Me.btnyazdir.Name = "btnyazdir"
        Me.btnyazdir.Size = New System.Drawing.Size(40, 39)
        Me.btnyazdir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnbarkod
        '
        Me.btnbarkod.BackColor = System.Drawing.Color.FloralWhite
        Me.btnbarkod.Location = New System.Drawing.Point(0, 0)
        Me.btnbarkod.Name = "btnbarkod"
        Me.btnbarkod.Size = New System.Drawing.Size(79, 38)
        Me.btnbarkod.TabIndex = 10
        Me.btnbarkod.Text = "Barkod"
        Me.btnbarkod.Visible = False
        '
        'TBLDEPOHARDETBAGTableAdapter
        '
        Me.TBLDEPOHARDETBAGTableAdapter.ClearBeforeFill = True
        '
        'TBLSTOKHARTableAdapter
        '
        Me.TBLSTOKHARTableAdapter.ClearBeforeFill = True
        '
        'TBLGRUPTableAdapter
        '
        Me.TBLGRUPTableAdapter.ClearBeforeFill = True
        '
        'DepoVirman
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabdepo)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DepoVirman"
        Me.Text = "DepoVirman"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabdepo.ResumeLayout(False)
        Me.tabliste.ResumeLayout(False)
        CType(Me.TBLDEPOHARDETBAGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabdetay.ResumeLayout(False)
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.usttuspanel.ResumeLayout(False)
        Me.pnlbarkod.ResumeLayout(False)
        Me.pnlustmain.ResumeLayout(False)
        CType(Me.TBLGRUPBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLGRUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnsil As System.Windows.Forms.PictureBox
    Friend WithEvents btnduzelt As System.Windows.Forms.PictureBox
    Friend WithEvents btngeri As System.Windows.Forms.PictureBox
    Friend WithEvents btnyeni As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btniptal As System.Windows.Forms.PictureBox
    Friend WithEvents btnkaydet As System.Windows.Forms.PictureBox
    Friend WithEvents tabdepo As System.Windows.Forms.TabControl
    Friend WithEvents tabdetay As System.Windows.Forms.TabPage
    Friend WithEvents tabliste As System.Windows.Forms.TabPage
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLDEPOHARDETBAGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLDEPOHARDETBAGTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLDEPOHARDETBAGTableAdapter
    Friend WithEvents TBLDEPOHARDETBAGDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLDEPOHARDETBAGTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents TarihDateTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtfisno As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbgirisdepo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbcikisdepo As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TBLSTOKHARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSTOKHARTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter
    Friend WithEvents TBLSTOKHARDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLSTOKHARTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents TBLGRUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLGRUPTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLGRUPTableAdapter
    Friend WithEvents TBLGRUPBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlbarkod As System.Windows.Forms.Panel
    Friend WithEvents btnsonduzelt As System.Windows.Forms.Button
    Friend WithEvents lblsonbarkod As System.Windows.Forms.Label
    Friend WithEvents lblsonmiktar As System.Windows.Forms.Label
    Friend WithEvents txtbarkodu As System.Windows.Forms.TextBox
    Friend WithEvents txtcarpan As System.Windows.Forms.TextBox
    Friend WithEvents btnbarkodkapat As System.Windows.Forms.Button
    Friend WithEvents btnbarkod As System.Windows.Forms.Button
    Friend WithEvents btnyazdir As System.Windows.Forms.PictureBox
    Friend WithEvents usttuspanel As System.Windows.Forms.Panel
    Friend WithEvents btnsatirsil As System.Windows.Forms.PictureBox
    Friend WithEvents btnlistesatis As System.Windows.Forms.PictureBox
    Friend WithEvents lblsatirsayisi As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents usttusresim As System.Windows.Forms.PictureBox
    Friend WithEvents pnlustmain As System.Windows.Forms.Panel
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
End Class
