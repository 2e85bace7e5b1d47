<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GelirGider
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
        Me.components = New System.ComponentModel.Container
        Dim VATLabel As System.Windows.Forms.Label
        Dim DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
        Dim AciklamaLabel As System.Windows.Forms.Label
        Dim TarihLabel As System.Windows.Forms.Label
        Dim GGAdiLabel As System.Windows.Forms.Label
        Dim GGKoduLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim PPLabel As System.Windows.Forms.Label
        Dim BelgeNoLabel As System.Windows.Forms.Label
        Dim ComponentResourceManager1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GelirGider))
        Dim GelirGiderDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
        Me.btnduzelt = New System.Windows.Forms.PictureBox
        Me.btngeri = New System.Windows.Forms.PictureBox
        Me.btniptal = New System.Windows.Forms.PictureBox
        Me.btnyeni = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnkaydet = New System.Windows.Forms.PictureBox
        Me.tabgelirgider = New System.Windows.Forms.TabControl
        Me.tabliste = New System.Windows.Forms.TabPage
        Me.TBLGELIRGIDERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLGELIRGIDERDataGrid = New System.Windows.Forms.DataGrid
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.TBLGELIRGIDERTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.tabdetay = New System.Windows.Forms.TabPage
        Me.TBLGELIRGIDERTANIMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLGELIRGIDERTANIMDataGrid = New System.Windows.Forms.DataGrid
        Me.TBLGELIRGIDERTANIMTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.IslemTuruComboBox = New System.Windows.Forms.ComboBox
        Me.btnara = New System.Windows.Forms.PictureBox
        Me.TutarTextBox = New System.Windows.Forms.TextBox
        Me.TarihDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.AciklamaTextBox = New System.Windows.Forms.TextBox
        Me.GGAdiTextBox = New System.Windows.Forms.TextBox
        Me.GGKoduTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btncarisec = New System.Windows.Forms.PictureBox
        Me.HesapAdiTextBox = New System.Windows.Forms.TextBox
        Me.HesapKoduTextBox = New System.Windows.Forms.TextBox
        Me.rdkasa = New System.Windows.Forms.RadioButton
        Me.rdcari = New System.Windows.Forms.RadioButton
        Me.TBLGELIRGIDERTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLGELIRGIDERTableAdapter
        Me.TBLGELIRGIDERTANIMTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLGELIRGIDERTANIMTableAdapter
        Me.klavye = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.btnsil = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        VATLabel = New System.Windows.Forms.Label
        DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
        AciklamaLabel = New System.Windows.Forms.Label
        TarihLabel = New System.Windows.Forms.Label
        GGAdiLabel = New System.Windows.Forms.Label
        GGKoduLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        PPLabel = New System.Windows.Forms.Label
        BelgeNoLabel = New System.Windows.Forms.Label
        GelirGiderDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.tabgelirgider.SuspendLayout()
        Me.tabliste.SuspendLayout()
        CType(Me.TBLGELIRGIDERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabdetay.SuspendLayout()
        CType(Me.TBLGELIRGIDERTANIMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'VATLabel
        '
        VATLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        VATLabel.Location = New System.Drawing.Point(1, 117)
        VATLabel.Name = "Label1"
        VATLabel.Size = New System.Drawing.Size(66, 14)
        VATLabel.Text = "Tutar:"
        VATLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataGridTextBoxColumn1
        '
        DataGridTextBoxColumn1.Format = ""
        DataGridTextBoxColumn1.FormatInfo = Nothing
        DataGridTextBoxColumn1.HeaderText = "GGKodu"
        DataGridTextBoxColumn1.MappingName = "GGKodu"
        DataGridTextBoxColumn1.NullText = ""
        '
        'DataGridTextBoxColumn2
        '
        DataGridTextBoxColumn2.Format = ""
        DataGridTextBoxColumn2.FormatInfo = Nothing
        DataGridTextBoxColumn2.HeaderText = "GG Adı"
        DataGridTextBoxColumn2.MappingName = "GGAdi"
        DataGridTextBoxColumn2.NullText = ""
        '
        'DataGridTextBoxColumn3
        '
        DataGridTextBoxColumn3.Format = ""
        DataGridTextBoxColumn3.FormatInfo = Nothing
        DataGridTextBoxColumn3.HeaderText = "Tarih"
        DataGridTextBoxColumn3.MappingName = "Tarih"
        '
        'DataGridTextBoxColumn4
        '
        DataGridTextBoxColumn4.Format = ""
        DataGridTextBoxColumn4.FormatInfo = Nothing
        DataGridTextBoxColumn4.HeaderText = "I.Turu"
        DataGridTextBoxColumn4.MappingName = "IslemTuru"
        '
        'DataGridTextBoxColumn5
        '
        DataGridTextBoxColumn5.Format = ""
        DataGridTextBoxColumn5.FormatInfo = Nothing
        DataGridTextBoxColumn5.HeaderText = "Borç"
        DataGridTextBoxColumn5.MappingName = "Borc"
        '
        'DataGridTextBoxColumn8
        '
        DataGridTextBoxColumn8.Format = ""
        DataGridTextBoxColumn8.FormatInfo = Nothing
        DataGridTextBoxColumn8.HeaderText = "Alacak"
        DataGridTextBoxColumn8.MappingName = "Alacak"
        '
        'AciklamaLabel
        '
        AciklamaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        AciklamaLabel.Location = New System.Drawing.Point(1, 90)
        AciklamaLabel.Name = "AciklamaLabel"
        AciklamaLabel.Size = New System.Drawing.Size(66, 14)
        AciklamaLabel.Text = "Açıklama:"
        AciklamaLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TarihLabel
        '
        TarihLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TarihLabel.Location = New System.Drawing.Point(2, 63)
        TarihLabel.Name = "TarihLabel"
        TarihLabel.Size = New System.Drawing.Size(65, 14)
        TarihLabel.Text = "Trh/İşl.:"
        TarihLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GGAdiLabel
        '
        GGAdiLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        GGAdiLabel.Location = New System.Drawing.Point(2, 35)
        GGAdiLabel.Name = "GGAdiLabel"
        GGAdiLabel.Size = New System.Drawing.Size(65, 14)
        GGAdiLabel.Text = "GG.Adı:"
        GGAdiLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GGKoduLabel
        '
        GGKoduLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        GGKoduLabel.Location = New System.Drawing.Point(2, 9)
        GGKoduLabel.Name = "GGKoduLabel"
        GGKoduLabel.Size = New System.Drawing.Size(65, 14)
        GGKoduLabel.Text = "GG.Kodu:"
        GGKoduLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label1.ForeColor = System.Drawing.Color.White
        Label1.Location = New System.Drawing.Point(1, 5)
        Label1.Name = "Label2"
        Label1.Size = New System.Drawing.Size(66, 14)
        Label1.Text = "K.Hesap:"
        Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PPLabel
        '
        PPLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        PPLabel.ForeColor = System.Drawing.Color.White
        PPLabel.Location = New System.Drawing.Point(1, 31)
        PPLabel.Name = "Label3"
        PPLabel.Size = New System.Drawing.Size(66, 14)
        PPLabel.Text = "H.Kodu:"
        PPLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BelgeNoLabel
        '
        BelgeNoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        BelgeNoLabel.ForeColor = System.Drawing.Color.White
        BelgeNoLabel.Location = New System.Drawing.Point(1, 56)
        BelgeNoLabel.Name = "Label4"
        BelgeNoLabel.Size = New System.Drawing.Size(66, 14)
        BelgeNoLabel.Text = "H.Adı:"
        BelgeNoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GelirGiderDataGridTextBoxColumn1
        '
        GelirGiderDataGridTextBoxColumn1.Format = ""
        GelirGiderDataGridTextBoxColumn1.FormatInfo = Nothing
        GelirGiderDataGridTextBoxColumn1.HeaderText = "Kodu"
        GelirGiderDataGridTextBoxColumn1.MappingName = "GGKodu"
        '
        'DataGridTextBoxColumn6
        '
        DataGridTextBoxColumn6.Format = ""
        DataGridTextBoxColumn6.FormatInfo = Nothing
        DataGridTextBoxColumn6.HeaderText = "Gelir-Gider"
        DataGridTextBoxColumn6.MappingName = "GGAdi"
        DataGridTextBoxColumn6.NullText = ""
        DataGridTextBoxColumn6.Width = 90
        '
        'DataGridTextBoxColumn7
        '
        DataGridTextBoxColumn7.Format = ""
        DataGridTextBoxColumn7.FormatInfo = Nothing
        DataGridTextBoxColumn7.HeaderText = "Türü"
        DataGridTextBoxColumn7.MappingName = "Turu"
        DataGridTextBoxColumn7.NullText = ""
        DataGridTextBoxColumn7.Width = 35
        '
        'btnduzelt
        '
        Me.btnduzelt.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnduzelt.Image = CType(ComponentResourceManager1.GetObject("btnduzelt.Image"), System.Drawing.Image)
        Me.btnduzelt.Location = New System.Drawing.Point(40, 0)
        Me.btnduzelt.Name = "btnduzelt"
        Me.btnduzelt.Size = New System.Drawing.Size(40, 39)
        Me.btnduzelt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btngeri
        '
        Me.btngeri.Dock = System.Windows.Forms.DockStyle.Right
        Me.btngeri.Image = CType(ComponentResourceManager1.GetObject("btngeri.Image"), System.Drawing.Image)
        Me.btngeri.Location = New System.Drawing.Point(600, 0)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(40, 39)
        Me.btngeri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btniptal
        '
        Me.btniptal.Image = CType(ComponentResourceManager1.GetObject("btniptal.Image"), System.Drawing.Image)
        Me.btniptal.Location = New System.Drawing.Point(120, 0)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(40, 39)
        Me.btniptal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btniptal.Visible = False
        '
        'btnyeni
        '
        Me.btnyeni.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnyeni.Image = CType(ComponentResourceManager1.GetObject("btnyeni.Image"), System.Drawing.Image)
        Me.btnyeni.Location = New System.Drawing.Point(0, 0)
        Me.btnyeni.Name = "btnyeni"
        Me.btnyeni.Size = New System.Drawing.Size(40, 39)
        Me.btnyeni.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(ComponentResourceManager1.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(640, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnkaydet
        '
        Me.btnkaydet.Image = CType(ComponentResourceManager1.GetObject("btnkaydet.Image"), System.Drawing.Image)
        Me.btnkaydet.Location = New System.Drawing.Point(80, 0)
        Me.btnkaydet.Name = "btnkaydet"
        Me.btnkaydet.Size = New System.Drawing.Size(40, 39)
        Me.btnkaydet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnkaydet.Visible = False
        '
        'tabgelirgider
        '
        Me.tabgelirgider.Controls.Add(Me.tabliste)
        Me.tabgelirgider.Controls.Add(Me.tabdetay)
        Me.tabgelirgider.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabgelirgider.Location = New System.Drawing.Point(0, 0)
        Me.tabgelirgider.Name = "tabgelirgider"
        Me.tabgelirgider.SelectedIndex = 0
        Me.tabgelirgider.Size = New System.Drawing.Size(640, 441)
        Me.tabgelirgider.TabIndex = 12
        '
        'tabliste
        '
        Me.tabliste.Controls.Add(Me.TBLGELIRGIDERDataGrid)
        Me.tabliste.Location = New System.Drawing.Point(4, 25)
        Me.tabliste.Name = "tabliste"
        Me.tabliste.Size = New System.Drawing.Size(632, 412)
        Me.tabliste.Text = "Gelir-Gider"
        '
        'TBLGELIRGIDERBindingSource
        '
        Me.TBLGELIRGIDERBindingSource.DataMember = "TBLGELIRGIDER"
        Me.TBLGELIRGIDERBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLGELIRGIDERDataGrid
        '
        Me.TBLGELIRGIDERDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLGELIRGIDERDataGrid.DataSource = Me.TBLGELIRGIDERBindingSource
        Me.TBLGELIRGIDERDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLGELIRGIDERDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.TBLGELIRGIDERDataGrid.Name = "TBLGELIRGIDERDataGrid"
        Me.TBLGELIRGIDERDataGrid.Size = New System.Drawing.Size(632, 412)
        Me.TBLGELIRGIDERDataGrid.TabIndex = 0
        Me.TBLGELIRGIDERDataGrid.TableStyles.Add(Me.TBLGELIRGIDERTableStyleDataGridTableStyle)
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLGELIRGIDERTableStyleDataGridTableStyle
        '
        Me.TBLGELIRGIDERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn1)
        Me.TBLGELIRGIDERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn2)
        Me.TBLGELIRGIDERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn3)
        Me.TBLGELIRGIDERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn4)
        Me.TBLGELIRGIDERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn5)
        Me.TBLGELIRGIDERTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn8)
        Me.TBLGELIRGIDERTableStyleDataGridTableStyle.MappingName = "TBLGELIRGIDER"
        '
        'tabdetay
        '
        Me.tabdetay.BackColor = System.Drawing.Color.Tan
        Me.tabdetay.Controls.Add(Me.TBLGELIRGIDERTANIMDataGrid)
        Me.tabdetay.Controls.Add(Me.IslemTuruComboBox)
        Me.tabdetay.Controls.Add(Me.btnara)
        Me.tabdetay.Controls.Add(VATLabel)
        Me.tabdetay.Controls.Add(Me.TutarTextBox)
        Me.tabdetay.Controls.Add(Me.TarihDateTimePicker)
        Me.tabdetay.Controls.Add(AciklamaLabel)
        Me.tabdetay.Controls.Add(Me.AciklamaTextBox)
        Me.tabdetay.Controls.Add(TarihLabel)
        Me.tabdetay.Controls.Add(GGAdiLabel)
        Me.tabdetay.Controls.Add(Me.GGAdiTextBox)
        Me.tabdetay.Controls.Add(GGKoduLabel)
        Me.tabdetay.Controls.Add(Me.GGKoduTextBox)
        Me.tabdetay.Controls.Add(Me.Panel1)
        Me.tabdetay.Location = New System.Drawing.Point(4, 25)
        Me.tabdetay.Name = "tabdetay"
        Me.tabdetay.Size = New System.Drawing.Size(632, 412)
        Me.tabdetay.Text = "Detay"
        '
        'TBLGELIRGIDERTANIMBindingSource
        '
        Me.TBLGELIRGIDERTANIMBindingSource.DataMember = "TBLGELIRGIDERTANIM"
        Me.TBLGELIRGIDERTANIMBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLGELIRGIDERTANIMDataGrid
        '
        Me.TBLGELIRGIDERTANIMDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLGELIRGIDERTANIMDataGrid.DataSource = Me.TBLGELIRGIDERTANIMBindingSource
        Me.TBLGELIRGIDERTANIMDataGrid.Location = New System.Drawing.Point(7, 59)
        Me.TBLGELIRGIDERTANIMDataGrid.Name = "TBLGELIRGIDERTANIMDataGrid"
        Me.TBLGELIRGIDERTANIMDataGrid.Size = New System.Drawing.Size(227, 107)
        Me.TBLGELIRGIDERTANIMDataGrid.TabIndex = 45
        Me.TBLGELIRGIDERTANIMDataGrid.TableStyles.Add(Me.TBLGELIRGIDERTANIMTableStyleDataGridTableStyle)
        Me.TBLGELIRGIDERTANIMDataGrid.Visible = False
        '
        'TBLGELIRGIDERTANIMTableStyleDataGridTableStyle
        '
        Me.TBLGELIRGIDERTANIMTableStyleDataGridTableStyle.GridColumnStyles.Add(GelirGiderDataGridTextBoxColumn1)
        Me.TBLGELIRGIDERTANIMTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn6)
        Me.TBLGELIRGIDERTANIMTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn7)
        Me.TBLGELIRGIDERTANIMTableStyleDataGridTableStyle.MappingName = "TBLGELIRGIDERTANIM"
        '
        'IslemTuruComboBox
        '
        Me.IslemTuruComboBox.Enabled = False
        Me.IslemTuruComboBox.Items.Add("Gelir")
        Me.IslemTuruComboBox.Items.Add("Gider")
        Me.IslemTuruComboBox.Location = New System.Drawing.Point(160, 59)
        Me.IslemTuruComboBox.Name = "IslemTuruComboBox"
        Me.IslemTuruComboBox.Size = New System.Drawing.Size(74, 23)
        Me.IslemTuruComboBox.TabIndex = 38
        '
        'btnara
        '
        Me.btnara.BackColor = System.Drawing.Color.Tan
        Me.btnara.Image = CType(ComponentResourceManager1.GetObject("btnara.Image"), System.Drawing.Image)
        Me.btnara.Location = New System.Drawing.Point(212, 5)
        Me.btnara.Name = "btnara"
        Me.btnara.Size = New System.Drawing.Size(20, 21)
        Me.btnara.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnara.Tag = ""
        Me.btnara.Visible = False
        '
        'TutarTextBox
        '
        Me.TutarTextBox.Location = New System.Drawing.Point(73, 114)
        Me.TutarTextBox.Name = "TutarTextBox"
        Me.TutarTextBox.ReadOnly = True
        Me.TutarTextBox.Size = New System.Drawing.Size(161, 23)
        Me.TutarTextBox.TabIndex = 33
        '
        'TarihDateTimePicker
        '
        Me.TarihDateTimePicker.Enabled = False
        Me.TarihDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TarihDateTimePicker.Location = New System.Drawing.Point(73, 59)
        Me.TarihDateTimePicker.Name = "TarihDateTimePicker"
        Me.TarihDateTimePicker.Size = New System.Drawing.Size(82, 24)
        Me.TarihDateTimePicker.TabIndex = 32
        '
        'AciklamaTextBox
        '
        Me.AciklamaTextBox.Location = New System.Drawing.Point(73, 87)
        Me.AciklamaTextBox.Name = "AciklamaTextBox"
        Me.AciklamaTextBox.ReadOnly = True
        Me.AciklamaTextBox.Size = New System.Drawing.Size(161, 23)
        Me.AciklamaTextBox.TabIndex = 31
        '
        'GGAdiTextBox
        '
        Me.GGAdiTextBox.Location = New System.Drawing.Point(73, 32)
        Me.GGAdiTextBox.Name = "GGAdiTextBox"
        Me.GGAdiTextBox.ReadOnly = True
        Me.GGAdiTextBox.Size = New System.Drawing.Size(158, 23)
        Me.GGAdiTextBox.TabIndex = 30
        '
        'GGKoduTextBox
        '
        Me.GGKoduTextBox.Location = New System.Drawing.Point(73, 5)
        Me.GGKoduTextBox.Name = "GGKoduTextBox"
        Me.GGKoduTextBox.ReadOnly = True
        Me.GGKoduTextBox.Size = New System.Drawing.Size(139, 23)
        Me.GGKoduTextBox.TabIndex = 27
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SaddleBrown
        Me.Panel1.Controls.Add(Me.btncarisec)
        Me.Panel1.Controls.Add(Me.HesapAdiTextBox)
        Me.Panel1.Controls.Add(Me.HesapKoduTextBox)
        Me.Panel1.Controls.Add(BelgeNoLabel)
        Me.Panel1.Controls.Add(PPLabel)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.rdkasa)
        Me.Panel1.Controls.Add(Me.rdcari)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 327)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(632, 85)
        '
        'btncarisec
        '
        Me.btncarisec.BackColor = System.Drawing.Color.Tan
        Me.btncarisec.Image = CType(ComponentResourceManager1.GetObject("btncarisec.Image"), System.Drawing.Image)
        Me.btncarisec.Location = New System.Drawing.Point(212, 26)
        Me.btncarisec.Name = "btncarisec"
        Me.btncarisec.Size = New System.Drawing.Size(20, 21)
        Me.btncarisec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btncarisec.Tag = "Cari Kart Seç"
        Me.btncarisec.Visible = False
        '
        'HesapAdiTextBox
        '
        Me.HesapAdiTextBox.Location = New System.Drawing.Point(73, 53)
        Me.HesapAdiTextBox.Name = "HesapAdiTextBox"
        Me.HesapAdiTextBox.ReadOnly = True
        Me.HesapAdiTextBox.Size = New System.Drawing.Size(158, 23)
        Me.HesapAdiTextBox.TabIndex = 33
        '
        'HesapKoduTextBox
        '
        Me.HesapKoduTextBox.Location = New System.Drawing.Point(73, 26)
        Me.HesapKoduTextBox.Name = "HesapKoduTextBox"
        Me.HesapKoduTextBox.ReadOnly = True
        Me.HesapKoduTextBox.Size = New System.Drawing.Size(139, 23)
        Me.HesapKoduTextBox.TabIndex = 32
        '
        'rdkasa
        '
        Me.rdkasa.Enabled = False
        Me.rdkasa.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdkasa.ForeColor = System.Drawing.Color.White
        Me.rdkasa.Location = New System.Drawing.Point(160, 3)
        Me.rdkasa.Name = "rdkasa"
        Me.rdkasa.Size = New System.Drawing.Size(69, 20)
        Me.rdkasa.TabIndex = 1
        Me.rdkasa.TabStop = False
        Me.rdkasa.Text = "Kasa"
        '
        'rdcari
        '
        Me.rdcari.Checked = True
        Me.rdcari.Enabled = False
        Me.rdcari.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdcari.ForeColor = System.Drawing.Color.White
        Me.rdcari.Location = New System.Drawing.Point(85, 3)
        Me.rdcari.Name = "rdcari"
        Me.rdcari.Size = New System.Drawing.Size(69, 20)
        Me.rdcari.TabIndex = 0
        Me.rdcari.Text = "Cari"
        '
        'TBLGELIRGIDERTableAdapter
        '
        Me.TBLGELIRGIDERTableAdapter.ClearBeforeFill = True
        '
        'TBLGELIRGIDERTANIMTableAdapter
        '
        Me.TBLGELIRGIDERTANIMTableAdapter.ClearBeforeFill = True
        '
        'btnsil
        '
        Me.btnsil.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnsil.Image = CType(ComponentResourceManager1.GetObject("btnsil.Image"), System.Drawing.Image)
        Me.btnsil.Location = New System.Drawing.Point(80, 0)
        Me.btnsil.Name = "btnsil"
        Me.btnsil.Size = New System.Drawing.Size(36, 39)
        Me.btnsil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.btniptal)
        Me.Panel2.Controls.Add(Me.btnkaydet)
        Me.Panel2.Controls.Add(Me.btnsil)
        Me.Panel2.Controls.Add(Me.btnduzelt)
        Me.Panel2.Controls.Add(Me.btnyeni)
        Me.Panel2.Controls.Add(Me.btngeri)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 441)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(640, 39)
        '
        'GelirGider
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabgelirgider)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GelirGider"
        Me.Text = "GelirGider"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabgelirgider.ResumeLayout(False)
        Me.tabliste.ResumeLayout(False)
        CType(Me.TBLGELIRGIDERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabdetay.ResumeLayout(False)
        CType(Me.TBLGELIRGIDERTANIMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnduzelt As System.Windows.Forms.PictureBox
    Friend WithEvents btngeri As System.Windows.Forms.PictureBox
    Friend WithEvents btniptal As System.Windows.Forms.PictureBox
    Friend WithEvents btnyeni As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnkaydet As System.Windows.Forms.PictureBox
    Friend WithEvents tabgelirgider As System.Windows.Forms.TabControl
    Friend WithEvents tabliste As System.Windows.Forms.TabPage
    Friend WithEvents tabdetay As System.Windows.Forms.TabPage
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLGELIRGIDERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLGELIRGIDERTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLGELIRGIDERTableAdapter
    Friend WithEvents TBLGELIRGIDERDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLGELIRGIDERTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnara As System.Windows.Forms.PictureBox
    Friend WithEvents TutarTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TarihDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AciklamaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GGAdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GGKoduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IslemTuruComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btncarisec As System.Windows.Forms.PictureBox
    Friend WithEvents HesapAdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HesapKoduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents rdkasa As System.Windows.Forms.RadioButton
    Friend WithEvents rdcari As System.Windows.Forms.RadioButton
    Friend WithEvents TBLGELIRGIDERTANIMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLGELIRGIDERTANIMTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLGELIRGIDERTANIMTableAdapter
    Friend WithEvents TBLGELIRGIDERTANIMDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLGELIRGIDERTANIMTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents klavye As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents btnsil As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
