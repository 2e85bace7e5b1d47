Partial Class CariIslemler
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CariIslemler))
        Dim DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariKoduLabel As System.Windows.Forms.Label
        Dim DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariAdiLabel As System.Windows.Forms.Label
        Dim DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
        Dim TarihLabel As System.Windows.Forms.Label
        Dim AciklamaLabel As System.Windows.Forms.Label
        Dim DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
        Dim MakbuzNoLabel As System.Windows.Forms.Label
        Dim KasaKoduLabel As System.Windows.Forms.Label
        Dim KasaAdiLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.btngeri = New System.Windows.Forms.PictureBox
        Me.btniptal = New System.Windows.Forms.PictureBox
        Me.btnkaydet = New System.Windows.Forms.PictureBox
        Me.btnyeni = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnduzelt = New System.Windows.Forms.PictureBox
        Me.btnsil = New System.Windows.Forms.PictureBox
        Me.tabcariislemler = New System.Windows.Forms.TabControl
        Me.tabliste = New System.Windows.Forms.TabPage
        Me.pnlyaz = New System.Windows.Forms.Panel
        Me.chkdahiliyazici = New System.Windows.Forms.CheckBox
        Me.btyaz2 = New System.Windows.Forms.PictureBox
        Me.btnyaz1 = New System.Windows.Forms.PictureBox
        Me.btnyaziptal = New System.Windows.Forms.Button
        Me.TBLCARIISLEMLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCARIISLEMLERDataGrid = New System.Windows.Forms.DataGrid
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.pnltop = New System.Windows.Forms.Panel
        Me.cmbtipibul = New System.Windows.Forms.ComboBox
        Me.txtadibul = New System.Windows.Forms.TextBox
        Me.txtkodbul = New System.Windows.Forms.TextBox
        Me.tabdetay = New System.Windows.Forms.TabPage
        Me.chkdahiliyazici2 = New System.Windows.Forms.CheckBox
        Me.pnlbilgi = New System.Windows.Forms.Panel
        Me.txtrisklimiti = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LinkHareketler = New System.Windows.Forms.LinkLabel
        Me.txtbakiye = New System.Windows.Forms.Label
        Me.txtalacak = New System.Windows.Forms.Label
        Me.txtborc = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnara = New System.Windows.Forms.PictureBox
        Me.pnlkasa = New System.Windows.Forms.Panel
        Me.KasaTipiCombobox = New System.Windows.Forms.ComboBox
        Me.TBLKASABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KasaAdiComboBox = New System.Windows.Forms.ComboBox
        Me.KasaKoduComboBox = New System.Windows.Forms.ComboBox
        Me.TutarTextBox = New System.Windows.Forms.TextBox
        Me.IslemTuruComboBox = New System.Windows.Forms.ComboBox
        Me.TarihDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.BelgeNoTextBox = New System.Windows.Forms.TextBox
        Me.AciklamaTextBox = New System.Windows.Forms.TextBox
        Me.CariAdiTextBox = New System.Windows.Forms.TextBox
        Me.CariKoduTextBox = New System.Windows.Forms.TextBox
        Me.btnsonbakiye = New System.Windows.Forms.Button
        Me.TBLCARIISLEMLERTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLCARIISLEMLERTableAdapter
        Me.TBLKASATableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLKASATableAdapter
        Me.btncogalt = New System.Windows.Forms.PictureBox
        Me.klavye = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.btnyazdir = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        CariKoduLabel = New System.Windows.Forms.Label
        DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        CariAdiLabel = New System.Windows.Forms.Label
        DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        TarihLabel = New System.Windows.Forms.Label
        AciklamaLabel = New System.Windows.Forms.Label
        DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        MakbuzNoLabel = New System.Windows.Forms.Label
        KasaKoduLabel = New System.Windows.Forms.Label
        KasaAdiLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Me.tabcariislemler.SuspendLayout()
        Me.tabliste.SuspendLayout()
        Me.pnlyaz.SuspendLayout()
        CType(Me.TBLCARIISLEMLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnltop.SuspendLayout()
        Me.tabdetay.SuspendLayout()
        Me.pnlbilgi.SuspendLayout()
        Me.pnlkasa.SuspendLayout()
        CType(Me.TBLKASABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridTextBoxColumn1
        '
        DataGridTextBoxColumn1.Format = ""
        DataGridTextBoxColumn1.FormatInfo = Nothing
        DataGridTextBoxColumn1.HeaderText = "Kodu"
        DataGridTextBoxColumn1.MappingName = "CariKodu"
        DataGridTextBoxColumn1.NullText = ""
        DataGridTextBoxColumn1.Width = 40
        '
        'CariKoduLabel
        '
        CariKoduLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        CariKoduLabel.Location = New System.Drawing.Point(4, 8)
        CariKoduLabel.Name = "CariKoduLabel"
        CariKoduLabel.Size = New System.Drawing.Size(65, 14)
        CariKoduLabel.Text = "C.Kodu:"
        CariKoduLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridTextBoxColumn3
        '
        DataGridTextBoxColumn3.Format = ""
        DataGridTextBoxColumn3.FormatInfo = Nothing
        DataGridTextBoxColumn3.HeaderText = "Cari Adı"
        DataGridTextBoxColumn3.MappingName = "CariAdi"
        DataGridTextBoxColumn3.NullText = ""
        DataGridTextBoxColumn3.Width = 60
        '
        'DataGridTextBoxColumn4
        '
        DataGridTextBoxColumn4.Format = ""
        DataGridTextBoxColumn4.FormatInfo = Nothing
        DataGridTextBoxColumn4.HeaderText = "Tarih"
        DataGridTextBoxColumn4.MappingName = "Tarih"
        DataGridTextBoxColumn4.NullText = ""
        '
        'CariAdiLabel
        '
        CariAdiLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        CariAdiLabel.Location = New System.Drawing.Point(4, 31)
        CariAdiLabel.Name = "CariAdiLabel"
        CariAdiLabel.Size = New System.Drawing.Size(65, 14)
        CariAdiLabel.Text = "Cari Adı:"
        CariAdiLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridTextBoxColumn5
        '
        DataGridTextBoxColumn5.Format = ""
        DataGridTextBoxColumn5.FormatInfo = Nothing
        DataGridTextBoxColumn5.HeaderText = "I.Tipi"
        DataGridTextBoxColumn5.MappingName = "IslemTipi"
        DataGridTextBoxColumn5.NullText = ""
        '
        'TarihLabel
        '
        TarihLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TarihLabel.Location = New System.Drawing.Point(4, 56)
        TarihLabel.Name = "TarihLabel"
        TarihLabel.Size = New System.Drawing.Size(65, 14)
        TarihLabel.Text = "Trh/İşl.:"
        TarihLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AciklamaLabel
        '
        AciklamaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        AciklamaLabel.Location = New System.Drawing.Point(4, 80)
        AciklamaLabel.Name = "AciklamaLabel"
        AciklamaLabel.Size = New System.Drawing.Size(66, 14)
        AciklamaLabel.Text = "Açıklama:"
        AciklamaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridTextBoxColumn6
        '
        DataGridTextBoxColumn6.Format = ""
        DataGridTextBoxColumn6.FormatInfo = Nothing
        DataGridTextBoxColumn6.HeaderText = "Borç"
        DataGridTextBoxColumn6.MappingName = "Borc"
        DataGridTextBoxColumn6.NullText = "0"
        '
        'DataGridTextBoxColumn7
        '
        DataGridTextBoxColumn7.Format = ""
        DataGridTextBoxColumn7.FormatInfo = Nothing
        DataGridTextBoxColumn7.HeaderText = "Alacak"
        DataGridTextBoxColumn7.MappingName = "Alacak"
        DataGridTextBoxColumn7.NullText = "0"
        '
        'DataGridTextBoxColumn2
        '
        DataGridTextBoxColumn2.Format = ""
        DataGridTextBoxColumn2.FormatInfo = Nothing
        DataGridTextBoxColumn2.HeaderText = "Açıklama"
        DataGridTextBoxColumn2.MappingName = "Aciklama"
        '
        'MakbuzNoLabel
        '
        MakbuzNoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        MakbuzNoLabel.Location = New System.Drawing.Point(159, 7)
        MakbuzNoLabel.Name = "MakbuzNoLabel"
        MakbuzNoLabel.Size = New System.Drawing.Size(26, 14)
        MakbuzNoLabel.Text = "No:"
        MakbuzNoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KasaKoduLabel
        '
        KasaKoduLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        KasaKoduLabel.ForeColor = System.Drawing.Color.White
        KasaKoduLabel.Location = New System.Drawing.Point(7, 35)
        KasaKoduLabel.Name = "KasaKoduLabel"
        KasaKoduLabel.Size = New System.Drawing.Size(62, 14)
        KasaKoduLabel.Text = "K.Kodu:"
        KasaKoduLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KasaAdiLabel
        '
        KasaAdiLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        KasaAdiLabel.ForeColor = System.Drawing.Color.White
        KasaAdiLabel.Location = New System.Drawing.Point(7, 59)
        KasaAdiLabel.Name = "KasaAdiLabel"
        KasaAdiLabel.Size = New System.Drawing.Size(62, 14)
        KasaAdiLabel.Text = "K.Adı:"
        KasaAdiLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label1.Location = New System.Drawing.Point(3, 104)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(66, 14)
        Label1.Text = "Tutar:"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label2.ForeColor = System.Drawing.Color.White
        Label2.Location = New System.Drawing.Point(7, 12)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(62, 14)
        Label2.Text = "K.Tipi:"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btngeri
        '
        Me.btngeri.Dock = System.Windows.Forms.DockStyle.Right
        Me.btngeri.Image = CType(resources.GetObject("btngeri.Image"), System.Drawing.Image)
        Me.btngeri.Location = New System.Drawing.Point(600, 0)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(40, 39)
        Me.btngeri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'btniptal
        '
        Me.btniptal.Image = CType(resources.GetObject("btniptal.Image"), System.Drawing.Image)
        Me.btniptal.Location = New System.Drawing.Point(160, 0)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(40, 39)
        Me.btniptal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btniptal.Visible = False
        '
        'btnkaydet
        '
        Me.btnkaydet.Image = CType(resources.GetObject("btnkaydet.Image"), System.Drawing.Image)
        Me.btnkaydet.Location = New System.Drawing.Point(120, 0)
        Me.btnkaydet.Name = "btnkaydet"
        Me.btnkaydet.Size = New System.Drawing.Size(40, 39)
        Me.btnkaydet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnkaydet.Visible = False
        '
        'btnyeni
        '
        Me.btnyeni.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnyeni.Image = CType(resources.GetObject("btnyeni.Image"), System.Drawing.Image)
        Me.btnyeni.Location = New System.Drawing.Point(0, 0)
        Me.btnyeni.Name = "btnyeni"
        Me.btnyeni.Size = New System.Drawing.Size(40, 39)
        Me.btnyeni.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(640, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'btnduzelt
        '
        Me.btnduzelt.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnduzelt.Image = CType(resources.GetObject("btnduzelt.Image"), System.Drawing.Image)
        Me.btnduzelt.Location = New System.Drawing.Point(40, 0)
        Me.btnduzelt.Name = "btnduzelt"
        Me.btnduzelt.Size = New System.Drawing.Size(40, 39)
        Me.btnduzelt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'btnsil
        '
        Me.btnsil.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnsil.Image = CType(resources.GetObject("btnsil.Image"), System.Drawing.Image)
        Me.btnsil.Location = New System.Drawing.Point(120, 0)
        Me.btnsil.Name = "btnsil"
        Me.btnsil.Size = New System.Drawing.Size(40, 39)
        Me.btnsil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'tabcariislemler
        '
        Me.tabcariislemler.Controls.Add(Me.tabliste)
        Me.tabcariislemler.Controls.Add(Me.tabdetay)
        Me.tabcariislemler.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabcariislemler.Location = New System.Drawing.Point(0, 0)
        Me.tabcariislemler.Name = "tabcariislemler"
        Me.tabcariislemler.SelectedIndex = 0
        Me.tabcariislemler.Size = New System.Drawing.Size(640, 441)
        Me.tabcariislemler.TabIndex = 7
        '
        'tabliste
        '
        Me.tabliste.Controls.Add(Me.pnlyaz)
        Me.tabliste.Controls.Add(Me.TBLCARIISLEMLERDataGrid)
        Me.tabliste.Controls.Add(Me.pnltop)
        Me.tabliste.Location = New System.Drawing.Point(4, 25)
        Me.tabliste.Name = "tabliste"
        Me.tabliste.Size = New System.Drawing.Size(632, 412)
        Me.tabliste.Text = "Cari İşlemler"
        '
        'pnlyaz
        '
        Me.pnlyaz.BackColor = System.Drawing.Color.Maroon
        Me.pnlyaz.Controls.Add(Me.chkdahiliyazici)
        Me.pnlyaz.Controls.Add(Me.btyaz2)
        Me.pnlyaz.Controls.Add(Me.btnyaz1)
        Me.pnlyaz.Controls.Add(Me.btnyaziptal)
        Me.pnlyaz.Location = New System.Drawing.Point(42, 76)
        Me.pnlyaz.Name = "pnlyaz"
        Me.pnlyaz.Size = New System.Drawing.Size(160, 101)
        Me.pnlyaz.Visible = False
        '
        'chkdahiliyazici
        '
        Me.chkdahiliyazici.ForeColor = System.Drawing.Color.White
        Me.chkdahiliyazici.Location = New System.Drawing.Point(29, 55)
        Me.chkdahiliyazici.Name = "chkdahiliyazici"
        Me.chkdahiliyazici.Size = New System.Drawing.Size(106, 20)
        Me.chkdahiliyazici.TabIndex = 2
        Me.chkdahiliyazici.Text = "Dahili Yazıcı"
        '
        'btyaz2
        '
        Me.btyaz2.Image = CType(resources.GetObject("btyaz2.Image"), System.Drawing.Image)
        Me.btyaz2.Location = New System.Drawing.Point(103, 17)
        Me.btyaz2.Name = "btyaz2"
        Me.btyaz2.Size = New System.Drawing.Size(32, 32)
        '
        'btnyaz1
        '
        Me.btnyaz1.Image = CType(resources.GetObject("btnyaz1.Image"), System.Drawing.Image)
        Me.btnyaz1.Location = New System.Drawing.Point(29, 17)
        Me.btnyaz1.Name = "btnyaz1"
        Me.btnyaz1.Size = New System.Drawing.Size(32, 32)
        '
        'btnyaziptal
        '
        Me.btnyaziptal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnyaziptal.Location = New System.Drawing.Point(0, 81)
        Me.btnyaziptal.Name = "btnyaziptal"
        Me.btnyaziptal.Size = New System.Drawing.Size(160, 20)
        Me.btnyaziptal.TabIndex = 0
        Me.btnyaziptal.Text = "Yazdırmayı İptal Et"
        '
        'TBLCARIISLEMLERBindingSource
        '
        Me.TBLCARIISLEMLERBindingSource.DataMember = "TBLCARIISLEMLER"
        Me.TBLCARIISLEMLERBindingSource.DataSource = Me.PocketDataSet
        Me.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
        Me.TBLCARIISLEMLERBindingSource.Sort = ""
        '
        'TBLCARIISLEMLERDataGrid
        '
        Me.TBLCARIISLEMLERDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLCARIISLEMLERDataGrid.DataSource = Me.TBLCARIISLEMLERBindingSource
        Me.TBLCARIISLEMLERDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLCARIISLEMLERDataGrid.Location = New System.Drawing.Point(0, 21)
        Me.TBLCARIISLEMLERDataGrid.Name = "TBLCARIISLEMLERDataGrid"
        Me.TBLCARIISLEMLERDataGrid.RowHeadersVisible = False
        Me.TBLCARIISLEMLERDataGrid.Size = New System.Drawing.Size(632, 391)
        Me.TBLCARIISLEMLERDataGrid.TabIndex = 0
        Me.TBLCARIISLEMLERDataGrid.TableStyles.Add(Me.TBLCARIISLEMLERTableStyleDataGridTableStyle)
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLCARIISLEMLERTableStyleDataGridTableStyle
        '
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn1)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn3)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn4)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn5)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn6)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn7)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn2)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.MappingName = "TBLCARIISLEMLER"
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
        Me.cmbtipibul.Items.Add("Borç")
        Me.cmbtipibul.Items.Add("Alacak")
        Me.cmbtipibul.Items.Add("Tahsilat")
        Me.cmbtipibul.Items.Add("Ödeme")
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
        'tabdetay
        '
        Me.tabdetay.BackColor = System.Drawing.Color.Tan
        Me.tabdetay.Controls.Add(Me.chkdahiliyazici2)
        Me.tabdetay.Controls.Add(Me.pnlbilgi)
        Me.tabdetay.Controls.Add(Me.btnara)
        Me.tabdetay.Controls.Add(Me.pnlkasa)
        Me.tabdetay.Controls.Add(Label1)
        Me.tabdetay.Controls.Add(Me.TutarTextBox)
        Me.tabdetay.Controls.Add(Me.IslemTuruComboBox)
        Me.tabdetay.Controls.Add(Me.TarihDateTimePicker)
        Me.tabdetay.Controls.Add(MakbuzNoLabel)
        Me.tabdetay.Controls.Add(Me.BelgeNoTextBox)
        Me.tabdetay.Controls.Add(AciklamaLabel)
        Me.tabdetay.Controls.Add(Me.AciklamaTextBox)
        Me.tabdetay.Controls.Add(TarihLabel)
        Me.tabdetay.Controls.Add(CariAdiLabel)
        Me.tabdetay.Controls.Add(Me.CariAdiTextBox)
        Me.tabdetay.Controls.Add(CariKoduLabel)
        Me.tabdetay.Controls.Add(Me.CariKoduTextBox)
        Me.tabdetay.Controls.Add(Me.btnsonbakiye)
        Me.tabdetay.Location = New System.Drawing.Point(4, 25)
        Me.tabdetay.Name = "tabdetay"
        Me.tabdetay.Size = New System.Drawing.Size(632, 412)
        Me.tabdetay.Text = "Detaylı Bilgi"
        '
        'chkdahiliyazici2
        '
        Me.chkdahiliyazici2.ForeColor = System.Drawing.Color.Black
        Me.chkdahiliyazici2.Location = New System.Drawing.Point(67, 124)
        Me.chkdahiliyazici2.Name = "chkdahiliyazici2"
        Me.chkdahiliyazici2.Size = New System.Drawing.Size(169, 20)
        Me.chkdahiliyazici2.TabIndex = 29
        Me.chkdahiliyazici2.Text = "Dahili Yazıcı Kullan"
        '
        'pnlbilgi
        '
        Me.pnlbilgi.BackColor = System.Drawing.Color.Linen
        Me.pnlbilgi.Controls.Add(Me.txtrisklimiti)
        Me.pnlbilgi.Controls.Add(Me.Label11)
        Me.pnlbilgi.Controls.Add(Me.LinkHareketler)
        Me.pnlbilgi.Controls.Add(Me.txtbakiye)
        Me.pnlbilgi.Controls.Add(Me.txtalacak)
        Me.pnlbilgi.Controls.Add(Me.txtborc)
        Me.pnlbilgi.Controls.Add(Me.Label5)
        Me.pnlbilgi.Controls.Add(Me.Label4)
        Me.pnlbilgi.Controls.Add(Me.Label3)
        Me.pnlbilgi.Location = New System.Drawing.Point(99, 33)
        Me.pnlbilgi.Name = "pnlbilgi"
        Me.pnlbilgi.Size = New System.Drawing.Size(132, 84)
        Me.pnlbilgi.Visible = False
        '
        'txtrisklimiti
        '
        Me.txtrisklimiti.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtrisklimiti.ForeColor = System.Drawing.Color.Maroon
        Me.txtrisklimiti.Location = New System.Drawing.Point(63, 51)
        Me.txtrisklimiti.Name = "txtrisklimiti"
        Me.txtrisklimiti.Size = New System.Drawing.Size(66, 16)
        Me.txtrisklimiti.Text = "0,00"
        Me.txtrisklimiti.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(5, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 16)
        Me.Label11.Text = "Risk L.  :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkHareketler
        '
        Me.LinkHareketler.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.LinkHareketler.Location = New System.Drawing.Point(51, 67)
        Me.LinkHareketler.Name = "LinkHareketler"
        Me.LinkHareketler.Size = New System.Drawing.Size(79, 14)
        Me.LinkHareketler.TabIndex = 11
        Me.LinkHareketler.Text = "Cari Hareketler"
        '
        'txtbakiye
        '
        Me.txtbakiye.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtbakiye.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtbakiye.Location = New System.Drawing.Point(63, 34)
        Me.txtbakiye.Name = "txtbakiye"
        Me.txtbakiye.Size = New System.Drawing.Size(66, 16)
        Me.txtbakiye.Text = "0,00"
        Me.txtbakiye.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtalacak
        '
        Me.txtalacak.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtalacak.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtalacak.Location = New System.Drawing.Point(63, 17)
        Me.txtalacak.Name = "txtalacak"
        Me.txtalacak.Size = New System.Drawing.Size(66, 16)
        Me.txtalacak.Text = "0,00"
        Me.txtalacak.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtborc
        '
        Me.txtborc.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtborc.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtborc.Location = New System.Drawing.Point(63, 2)
        Me.txtborc.Name = "txtborc"
        Me.txtborc.Size = New System.Drawing.Size(66, 16)
        Me.txtborc.Text = "0,00"
        Me.txtborc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label5.Location = New System.Drawing.Point(4, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 16)
        Me.Label5.Text = "Bakiye  :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label4.Location = New System.Drawing.Point(4, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 16)
        Me.Label4.Text = "Alacak  :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label3.Location = New System.Drawing.Point(4, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 16)
        Me.Label3.Text = "Borç  :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnara
        '
        Me.btnara.BackColor = System.Drawing.Color.Tan
        Me.btnara.Image = CType(resources.GetObject("btnara.Image"), System.Drawing.Image)
        Me.btnara.Location = New System.Drawing.Point(141, 4)
        Me.btnara.Name = "btnara"
        Me.btnara.Size = New System.Drawing.Size(20, 21)
        Me.btnara.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnara.Tag = "Cari Kart Seç"
        Me.btnara.Visible = False
        '
        'pnlkasa
        '
        Me.pnlkasa.BackColor = System.Drawing.Color.SaddleBrown
        Me.pnlkasa.Controls.Add(Me.KasaTipiCombobox)
        Me.pnlkasa.Controls.Add(Label2)
        Me.pnlkasa.Controls.Add(Me.KasaAdiComboBox)
        Me.pnlkasa.Controls.Add(KasaKoduLabel)
        Me.pnlkasa.Controls.Add(KasaAdiLabel)
        Me.pnlkasa.Controls.Add(Me.KasaKoduComboBox)
        Me.pnlkasa.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlkasa.Location = New System.Drawing.Point(0, 332)
        Me.pnlkasa.Name = "pnlkasa"
        Me.pnlkasa.Size = New System.Drawing.Size(632, 80)
        Me.pnlkasa.Visible = False
        '
        'KasaTipiCombobox
        '
        Me.KasaTipiCombobox.Enabled = False
        Me.KasaTipiCombobox.Items.Add("Nakit")
        Me.KasaTipiCombobox.Items.Add("Visa")
        Me.KasaTipiCombobox.Location = New System.Drawing.Point(71, 7)
        Me.KasaTipiCombobox.Name = "KasaTipiCombobox"
        Me.KasaTipiCombobox.Size = New System.Drawing.Size(161, 23)
        Me.KasaTipiCombobox.TabIndex = 23
        '
        'TBLKASABindingSource
        '
        Me.TBLKASABindingSource.DataMember = "TBLKASA"
        Me.TBLKASABindingSource.DataSource = Me.PocketDataSet
        '
        'KasaAdiComboBox
        '
        Me.KasaAdiComboBox.DataSource = Me.TBLKASABindingSource
        Me.KasaAdiComboBox.DisplayMember = "KasaAdi"
        Me.KasaAdiComboBox.Enabled = False
        Me.KasaAdiComboBox.Location = New System.Drawing.Point(71, 55)
        Me.KasaAdiComboBox.Name = "KasaAdiComboBox"
        Me.KasaAdiComboBox.Size = New System.Drawing.Size(161, 23)
        Me.KasaAdiComboBox.TabIndex = 20
        '
        'KasaKoduComboBox
        '
        Me.KasaKoduComboBox.DataSource = Me.TBLKASABindingSource
        Me.KasaKoduComboBox.DisplayMember = "KasaKodu"
        Me.KasaKoduComboBox.Enabled = False
        Me.KasaKoduComboBox.Location = New System.Drawing.Point(71, 31)
        Me.KasaKoduComboBox.Name = "KasaKoduComboBox"
        Me.KasaKoduComboBox.Size = New System.Drawing.Size(161, 23)
        Me.KasaKoduComboBox.TabIndex = 19
        '
        'TutarTextBox
        '
        Me.TutarTextBox.Location = New System.Drawing.Point(71, 101)
        Me.TutarTextBox.Name = "TutarTextBox"
        Me.TutarTextBox.ReadOnly = True
        Me.TutarTextBox.Size = New System.Drawing.Size(121, 23)
        Me.TutarTextBox.TabIndex = 22
        '
        'IslemTuruComboBox
        '
        Me.IslemTuruComboBox.Enabled = False
        Me.IslemTuruComboBox.Items.Add("Borç")
        Me.IslemTuruComboBox.Items.Add("Alacak")
        Me.IslemTuruComboBox.Items.Add("Tahsilat")
        Me.IslemTuruComboBox.Items.Add("Ödeme")
        Me.IslemTuruComboBox.Location = New System.Drawing.Point(160, 52)
        Me.IslemTuruComboBox.Name = "IslemTuruComboBox"
        Me.IslemTuruComboBox.Size = New System.Drawing.Size(76, 23)
        Me.IslemTuruComboBox.TabIndex = 18
        '
        'TarihDateTimePicker
        '
        Me.TarihDateTimePicker.Enabled = False
        Me.TarihDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TarihDateTimePicker.Location = New System.Drawing.Point(71, 52)
        Me.TarihDateTimePicker.Name = "TarihDateTimePicker"
        Me.TarihDateTimePicker.Size = New System.Drawing.Size(82, 24)
        Me.TarihDateTimePicker.TabIndex = 17
        '
        'BelgeNoTextBox
        '
        Me.BelgeNoTextBox.Location = New System.Drawing.Point(185, 4)
        Me.BelgeNoTextBox.Name = "BelgeNoTextBox"
        Me.BelgeNoTextBox.ReadOnly = True
        Me.BelgeNoTextBox.Size = New System.Drawing.Size(46, 23)
        Me.BelgeNoTextBox.TabIndex = 14
        '
        'AciklamaTextBox
        '
        Me.AciklamaTextBox.Location = New System.Drawing.Point(71, 77)
        Me.AciklamaTextBox.Name = "AciklamaTextBox"
        Me.AciklamaTextBox.ReadOnly = True
        Me.AciklamaTextBox.Size = New System.Drawing.Size(161, 23)
        Me.AciklamaTextBox.TabIndex = 9
        '
        'CariAdiTextBox
        '
        Me.CariAdiTextBox.Location = New System.Drawing.Point(71, 28)
        Me.CariAdiTextBox.Name = "CariAdiTextBox"
        Me.CariAdiTextBox.ReadOnly = True
        Me.CariAdiTextBox.Size = New System.Drawing.Size(161, 23)
        Me.CariAdiTextBox.TabIndex = 3
        '
        'CariKoduTextBox
        '
        Me.CariKoduTextBox.Location = New System.Drawing.Point(71, 4)
        Me.CariKoduTextBox.Name = "CariKoduTextBox"
        Me.CariKoduTextBox.ReadOnly = True
        Me.CariKoduTextBox.Size = New System.Drawing.Size(71, 23)
        Me.CariKoduTextBox.TabIndex = 1
        '
        'btnsonbakiye
        '
        Me.btnsonbakiye.BackColor = System.Drawing.Color.White
        Me.btnsonbakiye.Enabled = False
        Me.btnsonbakiye.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnsonbakiye.Location = New System.Drawing.Point(194, 102)
        Me.btnsonbakiye.Name = "btnsonbakiye"
        Me.btnsonbakiye.Size = New System.Drawing.Size(37, 20)
        Me.btnsonbakiye.TabIndex = 28
        Me.btnsonbakiye.Text = "<<"
        '
        'TBLCARIISLEMLERTableAdapter
        '
        Me.TBLCARIISLEMLERTableAdapter.ClearBeforeFill = True
        '
        'TBLKASATableAdapter
        '
        Me.TBLKASATableAdapter.ClearBeforeFill = True
        '
        'btncogalt
        '
        Me.btncogalt.Dock = System.Windows.Forms.DockStyle.Left
        Me.btncogalt.Image = CType(resources.GetObject("btncogalt.Image"), System.Drawing.Image)
        Me.btncogalt.Location = New System.Drawing.Point(80, 0)
        Me.btncogalt.Name = "btncogalt"
        Me.btncogalt.Size = New System.Drawing.Size(40, 39)
        Me.btncogalt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'btnyazdir
        '
        Me.btnyazdir.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnyazdir.Image = CType(resources.GetObject("btnyazdir.Image"), System.Drawing.Image)
        Me.btnyazdir.Location = New System.Drawing.Point(160, 0)
        Me.btnyazdir.Name = "btnyazdir"
        Me.btnyazdir.Size = New System.Drawing.Size(40, 39)
        Me.btnyazdir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btniptal)
        Me.Panel1.Controls.Add(Me.btnkaydet)
        Me.Panel1.Controls.Add(Me.btnyazdir)
        Me.Panel1.Controls.Add(Me.btnsil)
        Me.Panel1.Controls.Add(Me.btncogalt)
        Me.Panel1.Controls.Add(Me.btnduzelt)
        Me.Panel1.Controls.Add(Me.btnyeni)
        Me.Panel1.Controls.Add(Me.btngeri)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 39)
        '
        'CariIslemler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabcariislemler)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CariIslemler"
        Me.Text = "Cari İşlemler"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabcariislemler.ResumeLayout(False)
        Me.tabliste.ResumeLayout(False)
        Me.pnlyaz.ResumeLayout(False)
        CType(Me.TBLCARIISLEMLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnltop.ResumeLayout(False)
        Me.tabdetay.ResumeLayout(False)
        Me.pnlbilgi.ResumeLayout(False)
        Me.pnlkasa.ResumeLayout(False)
        CType(Me.TBLKASABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
