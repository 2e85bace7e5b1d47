<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ziyaret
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
        Dim CariKoduDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim MakbuzNoLabel As System.Windows.Forms.Label
        Dim CariAdiDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim AciklamaLabel As System.Windows.Forms.Label
        Dim TarihDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
        Dim TarihLabel As System.Windows.Forms.Label
        Dim AciklamaDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariAdiLabel As System.Windows.Forms.Label
        Dim ZiyaretSaatiDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariKoduLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ziyaret))
        Me.btngeri = New System.Windows.Forms.PictureBox()
        Me.btniptal = New System.Windows.Forms.PictureBox()
        Me.btnyeni = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnkaydet = New System.Windows.Forms.PictureBox()
        Me.tabziyaretler = New System.Windows.Forms.TabControl()
        Me.tabziyaret = New System.Windows.Forms.TabPage()
        Me.TBLZIYARETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLZIYARETDataGrid = New System.Windows.Forms.DataGrid()
        Me.PocketDataSet = New DalviNia.PocketDataSet()
        Me.TBLZIYARETTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        Me.AdresNoDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.pnltop = New System.Windows.Forms.Panel()
        Me.txtadibul = New System.Windows.Forms.TextBox()
        Me.txtkodbul = New System.Windows.Forms.TextBox()
        Me.tabdetay = New System.Windows.Forms.TabPage()
        Me.btnekle = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.btnara = New System.Windows.Forms.PictureBox()
        Me.TarihDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SaatiTextBox = New System.Windows.Forms.TextBox()
        Me.AciklamaTextBox = New System.Windows.Forms.TextBox()
        Me.CariAdiTextBox = New System.Windows.Forms.TextBox()
        Me.CariKoduTextBox = New System.Windows.Forms.TextBox()
        Me.TBLZIYARETTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLZIYARETTableAdapter()
        Me.klavye = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        CariKoduDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        MakbuzNoLabel = New System.Windows.Forms.Label()
        CariAdiDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        AciklamaLabel = New System.Windows.Forms.Label()
        TarihDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        TarihLabel = New System.Windows.Forms.Label()
        AciklamaDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        CariAdiLabel = New System.Windows.Forms.Label()
        ZiyaretSaatiDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        CariKoduLabel = New System.Windows.Forms.Label()
        Me.tabziyaretler.SuspendLayout()
        Me.tabziyaret.SuspendLayout()
        CType(Me.TBLZIYARETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnltop.SuspendLayout()
        Me.tabdetay.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CariKoduDataGridTextBoxColumn
        '
        CariKoduDataGridTextBoxColumn.Format = ""
        CariKoduDataGridTextBoxColumn.FormatInfo = Nothing
        CariKoduDataGridTextBoxColumn.HeaderText = "C.Kodu"
        CariKoduDataGridTextBoxColumn.MappingName = "CariKodu"
        CariKoduDataGridTextBoxColumn.NullText = ""
        '
        'MakbuzNoLabel
        '
        MakbuzNoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        MakbuzNoLabel.Location = New System.Drawing.Point(24, 77)
        MakbuzNoLabel.Name = "MakbuzNoLabel"
        MakbuzNoLabel.Size = New System.Drawing.Size(47, 14)
        MakbuzNoLabel.Text = "Saat:"
        MakbuzNoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CariAdiDataGridTextBoxColumn
        '
        CariAdiDataGridTextBoxColumn.Format = ""
        CariAdiDataGridTextBoxColumn.FormatInfo = Nothing
        CariAdiDataGridTextBoxColumn.HeaderText = "Cari Adı"
        CariAdiDataGridTextBoxColumn.MappingName = "CariAdi"
        CariAdiDataGridTextBoxColumn.NullText = ""
        CariAdiDataGridTextBoxColumn.Width = 90
        '
        'AciklamaLabel
        '
        AciklamaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        AciklamaLabel.Location = New System.Drawing.Point(2, 137)
        AciklamaLabel.Name = "AciklamaLabel"
        AciklamaLabel.Size = New System.Drawing.Size(66, 14)
        AciklamaLabel.Text = "Açıklama:"
        AciklamaLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TarihDataGridTextBoxColumn1
        '
        TarihDataGridTextBoxColumn1.Format = ""
        TarihDataGridTextBoxColumn1.FormatInfo = Nothing
        TarihDataGridTextBoxColumn1.HeaderText = "Tarih"
        TarihDataGridTextBoxColumn1.MappingName = "Tarih"
        TarihDataGridTextBoxColumn1.NullText = ""
        '
        'TarihLabel
        '
        TarihLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        TarihLabel.Location = New System.Drawing.Point(3, 55)
        TarihLabel.Name = "TarihLabel"
        TarihLabel.Size = New System.Drawing.Size(65, 14)
        TarihLabel.Text = "Tarih:"
        TarihLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AciklamaDataGridTextBoxColumn
        '
        AciklamaDataGridTextBoxColumn.Format = ""
        AciklamaDataGridTextBoxColumn.FormatInfo = Nothing
        AciklamaDataGridTextBoxColumn.HeaderText = "Açıklama"
        AciklamaDataGridTextBoxColumn.MappingName = "Aciklama"
        AciklamaDataGridTextBoxColumn.NullText = ""
        '
        'CariAdiLabel
        '
        CariAdiLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        CariAdiLabel.Location = New System.Drawing.Point(3, 32)
        CariAdiLabel.Name = "CariAdiLabel"
        CariAdiLabel.Size = New System.Drawing.Size(65, 14)
        CariAdiLabel.Text = "Cari Adı:"
        CariAdiLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ZiyaretSaatiDataGridTextBoxColumn
        '
        ZiyaretSaatiDataGridTextBoxColumn.Format = ""
        ZiyaretSaatiDataGridTextBoxColumn.FormatInfo = Nothing
        ZiyaretSaatiDataGridTextBoxColumn.HeaderText = "Saat"
        ZiyaretSaatiDataGridTextBoxColumn.MappingName = "ZiyaretSaati"
        ZiyaretSaatiDataGridTextBoxColumn.NullText = ""
        ZiyaretSaatiDataGridTextBoxColumn.Width = 35
        '
        'CariKoduLabel
        '
        CariKoduLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        CariKoduLabel.Location = New System.Drawing.Point(3, 11)
        CariKoduLabel.Name = "CariKoduLabel"
        CariKoduLabel.Size = New System.Drawing.Size(65, 14)
        CariKoduLabel.Text = "C.Kodu:"
        CariKoduLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.btniptal.Location = New System.Drawing.Point(120, 0)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(40, 39)
        Me.btniptal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btniptal.Visible = False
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
        'btnkaydet
        '
        Me.btnkaydet.Image = CType(resources.GetObject("btnkaydet.Image"), System.Drawing.Image)
        Me.btnkaydet.Location = New System.Drawing.Point(80, 0)
        Me.btnkaydet.Name = "btnkaydet"
        Me.btnkaydet.Size = New System.Drawing.Size(40, 39)
        Me.btnkaydet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnkaydet.Visible = False
        '
        'tabziyaretler
        '
        Me.tabziyaretler.Controls.Add(Me.tabziyaret)
        Me.tabziyaretler.Controls.Add(Me.tabdetay)
        Me.tabziyaretler.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabziyaretler.Location = New System.Drawing.Point(0, 0)
        Me.tabziyaretler.Name = "tabziyaretler"
        Me.tabziyaretler.SelectedIndex = 0
        Me.tabziyaretler.Size = New System.Drawing.Size(640, 441)
        Me.tabziyaretler.TabIndex = 14
        '
        'tabziyaret
        '
        Me.tabziyaret.Controls.Add(Me.TBLZIYARETDataGrid)
        Me.tabziyaret.Controls.Add(Me.pnltop)
        Me.tabziyaret.Location = New System.Drawing.Point(4, 25)
        Me.tabziyaret.Name = "tabziyaret"
        Me.tabziyaret.Size = New System.Drawing.Size(632, 412)
        Me.tabziyaret.Text = "Ziyaretler"
        '
        'TBLZIYARETBindingSource
        '
        Me.TBLZIYARETBindingSource.DataMember = "TBLZIYARET"
        Me.TBLZIYARETBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLZIYARETDataGrid
        '
        Me.TBLZIYARETDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLZIYARETDataGrid.DataSource = Me.TBLZIYARETBindingSource
        Me.TBLZIYARETDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLZIYARETDataGrid.Location = New System.Drawing.Point(0, 21)
        Me.TBLZIYARETDataGrid.Name = "TBLZIYARETDataGrid"
        Me.TBLZIYARETDataGrid.RowHeadersVisible = False
        Me.TBLZIYARETDataGrid.Size = New System.Drawing.Size(632, 391)
        Me.TBLZIYARETDataGrid.TabIndex = 0
        Me.TBLZIYARETDataGrid.TableStyles.Add(Me.TBLZIYARETTableStyleDataGridTableStyle)
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLZIYARETTableStyleDataGridTableStyle
        '
        Me.TBLZIYARETTableStyleDataGridTableStyle.GridColumnStyles.Add(CariKoduDataGridTextBoxColumn)
        Me.TBLZIYARETTableStyleDataGridTableStyle.GridColumnStyles.Add(CariAdiDataGridTextBoxColumn)
        Me.TBLZIYARETTableStyleDataGridTableStyle.GridColumnStyles.Add(TarihDataGridTextBoxColumn1)
        Me.TBLZIYARETTableStyleDataGridTableStyle.GridColumnStyles.Add(AciklamaDataGridTextBoxColumn)
        Me.TBLZIYARETTableStyleDataGridTableStyle.GridColumnStyles.Add(ZiyaretSaatiDataGridTextBoxColumn)
        Me.TBLZIYARETTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.AdresNoDataGridTextBoxColumn)
        Me.TBLZIYARETTableStyleDataGridTableStyle.MappingName = "TBLZIYARET"
        '
        'AdresNoDataGridTextBoxColumn
        '
        Me.AdresNoDataGridTextBoxColumn.Format = ""
        Me.AdresNoDataGridTextBoxColumn.FormatInfo = Nothing
        Me.AdresNoDataGridTextBoxColumn.HeaderText = "Adres No"
        Me.AdresNoDataGridTextBoxColumn.MappingName = "AdresNo"
        Me.AdresNoDataGridTextBoxColumn.Width = 60
        '
        'pnltop
        '
        Me.pnltop.BackColor = System.Drawing.Color.Black
        Me.pnltop.Controls.Add(Me.txtadibul)
        Me.pnltop.Controls.Add(Me.txtkodbul)
        Me.pnltop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnltop.Location = New System.Drawing.Point(0, 0)
        Me.pnltop.Name = "pnltop"
        Me.pnltop.Size = New System.Drawing.Size(632, 21)
        '
        'txtadibul
        '
        Me.txtadibul.BackColor = System.Drawing.Color.White
        Me.txtadibul.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtadibul.Location = New System.Drawing.Point(42, 0)
        Me.txtadibul.Name = "txtadibul"
        Me.txtadibul.Size = New System.Drawing.Size(197, 23)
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
        Me.tabdetay.Controls.Add(Me.btnekle)
        Me.tabdetay.Controls.Add(Me.ComboBox1)
        Me.tabdetay.Controls.Add(Me.btnara)
        Me.tabdetay.Controls.Add(Me.TarihDateTimePicker)
        Me.tabdetay.Controls.Add(MakbuzNoLabel)
        Me.tabdetay.Controls.Add(Me.SaatiTextBox)
        Me.tabdetay.Controls.Add(AciklamaLabel)
        Me.tabdetay.Controls.Add(Me.AciklamaTextBox)
        Me.tabdetay.Controls.Add(TarihLabel)
        Me.tabdetay.Controls.Add(CariAdiLabel)
        Me.tabdetay.Controls.Add(Me.CariAdiTextBox)
        Me.tabdetay.Controls.Add(CariKoduLabel)
        Me.tabdetay.Controls.Add(Me.CariKoduTextBox)
        Me.tabdetay.Location = New System.Drawing.Point(4, 25)
        Me.tabdetay.Name = "tabdetay"
        Me.tabdetay.Size = New System.Drawing.Size(632, 412)
        Me.tabdetay.Text = "Detay"
        '
        'btnekle
        '
        Me.btnekle.Enabled = False
        Me.btnekle.Location = New System.Drawing.Point(74, 119)
        Me.btnekle.Name = "btnekle"
        Me.btnekle.Size = New System.Drawing.Size(161, 15)
        Me.btnekle.TabIndex = 35
        Me.btnekle.Text = "Ekle"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.Add("Diğer")
        Me.ComboBox1.Items.Add("Yetkili Yerinde Yok")
        Me.ComboBox1.Items.Add("İşyeri Kapalı")
        Me.ComboBox1.Items.Add("Daha Sonra Uğranacak")
        Me.ComboBox1.Location = New System.Drawing.Point(74, 96)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(161, 23)
        Me.ComboBox1.TabIndex = 34
        '
        'btnara
        '
        Me.btnara.BackColor = System.Drawing.Color.Tan
        Me.btnara.Image = CType(resources.GetObject("btnara.Image"), System.Drawing.Image)
        Me.btnara.Location = New System.Drawing.Point(215, 7)
        Me.btnara.Name = "btnara"
        Me.btnara.Size = New System.Drawing.Size(20, 21)
        Me.btnara.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnara.Tag = "Cari Kart Seç"
        Me.btnara.Visible = False
        '
        'TarihDateTimePicker
        '
        Me.TarihDateTimePicker.Enabled = False
        Me.TarihDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TarihDateTimePicker.Location = New System.Drawing.Point(74, 51)
        Me.TarihDateTimePicker.Name = "TarihDateTimePicker"
        Me.TarihDateTimePicker.Size = New System.Drawing.Size(161, 24)
        Me.TarihDateTimePicker.TabIndex = 28
        '
        'SaatiTextBox
        '
        Me.SaatiTextBox.Location = New System.Drawing.Point(74, 74)
        Me.SaatiTextBox.Name = "SaatiTextBox"
        Me.SaatiTextBox.ReadOnly = True
        Me.SaatiTextBox.Size = New System.Drawing.Size(161, 23)
        Me.SaatiTextBox.TabIndex = 27
        '
        'AciklamaTextBox
        '
        Me.AciklamaTextBox.Location = New System.Drawing.Point(74, 135)
        Me.AciklamaTextBox.Multiline = True
        Me.AciklamaTextBox.Name = "AciklamaTextBox"
        Me.AciklamaTextBox.ReadOnly = True
        Me.AciklamaTextBox.Size = New System.Drawing.Size(161, 60)
        Me.AciklamaTextBox.TabIndex = 26
        '
        'CariAdiTextBox
        '
        Me.CariAdiTextBox.Location = New System.Drawing.Point(74, 29)
        Me.CariAdiTextBox.Name = "CariAdiTextBox"
        Me.CariAdiTextBox.ReadOnly = True
        Me.CariAdiTextBox.Size = New System.Drawing.Size(161, 23)
        Me.CariAdiTextBox.TabIndex = 25
        '
        'CariKoduTextBox
        '
        Me.CariKoduTextBox.Location = New System.Drawing.Point(74, 7)
        Me.CariKoduTextBox.Name = "CariKoduTextBox"
        Me.CariKoduTextBox.ReadOnly = True
        Me.CariKoduTextBox.Size = New System.Drawing.Size(141, 23)
        Me.CariKoduTextBox.TabIndex = 24
        '
        'TBLZIYARETTableAdapter
        '
        Me.TBLZIYARETTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btniptal)
        Me.Panel1.Controls.Add(Me.btnkaydet)
        Me.Panel1.Controls.Add(Me.btnyeni)
        Me.Panel1.Controls.Add(Me.btngeri)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 39)
        '
        'Ziyaret
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.tabziyaretler)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Ziyaret"
        Me.Text = "Ziyaret İşlemleri"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabziyaretler.ResumeLayout(False)
        Me.tabziyaret.ResumeLayout(False)
        CType(Me.TBLZIYARETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnltop.ResumeLayout(False)
        Me.tabdetay.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btngeri As System.Windows.Forms.PictureBox
    Friend WithEvents btniptal As System.Windows.Forms.PictureBox
    Friend WithEvents btnyeni As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnkaydet As System.Windows.Forms.PictureBox
    Friend WithEvents tabziyaretler As System.Windows.Forms.TabControl
    Friend WithEvents tabziyaret As System.Windows.Forms.TabPage
    Friend WithEvents tabdetay As System.Windows.Forms.TabPage
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLZIYARETBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLZIYARETTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLZIYARETTableAdapter
    Friend WithEvents TBLZIYARETDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLZIYARETTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents pnltop As System.Windows.Forms.Panel
    Friend WithEvents txtadibul As System.Windows.Forms.TextBox
    Friend WithEvents txtkodbul As System.Windows.Forms.TextBox
    Friend WithEvents klavye As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents btnara As System.Windows.Forms.PictureBox
    Friend WithEvents TarihDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SaatiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AciklamaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CariAdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CariKoduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnekle As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AdresNoDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
End Class
