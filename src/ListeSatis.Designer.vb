<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeSatis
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListeSatis))
        Dim DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn38 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
        Me.btniptal = New System.Windows.Forms.PictureBox
        Me.btnaktar = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TBLSTOKKARTLARIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.TBLSTOKKARTLARIDataGrid = New System.Windows.Forms.DataGrid
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TBLGRUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbstokdurum = New System.Windows.Forms.ComboBox
        Me.txtadibul = New System.Windows.Forms.TextBox
        Me.txtkodbul = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.klavye = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.txtgonderadet = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbltoplam = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkanlasma = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtGonderBirim = New System.Windows.Forms.TextBox
        Me.cmbsatirbirim = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TBLSTOKKARTLARITableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLSTOKKARTLARITableAdapter
        Me.TBLGRUPTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLGRUPTableAdapter
        Me.TBLKAMPANYABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKAMPANYATableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLKAMPANYATableAdapter
        Me.btnYenile = New System.Windows.Forms.Button
        DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn38 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLGRUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.TBLKAMPANYABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridTextBoxColumn1
        '
        DataGridTextBoxColumn1.Format = ""
        DataGridTextBoxColumn1.FormatInfo = Nothing
        DataGridTextBoxColumn1.HeaderText = "Kodu"
        DataGridTextBoxColumn1.MappingName = "StokKodu"
        DataGridTextBoxColumn1.NullText = ""
        DataGridTextBoxColumn1.Width = 35
        '
        'DataGridTextBoxColumn5
        '
        DataGridTextBoxColumn5.Format = ""
        DataGridTextBoxColumn5.FormatInfo = Nothing
        DataGridTextBoxColumn5.HeaderText = "Stok Adı"
        DataGridTextBoxColumn5.MappingName = "StokAdi"
        DataGridTextBoxColumn5.NullText = ""
        DataGridTextBoxColumn5.Width = 85
        '
        'DataGridTextBoxColumn4
        '
        DataGridTextBoxColumn4.Format = ""
        DataGridTextBoxColumn4.FormatInfo = Nothing
        DataGridTextBoxColumn4.HeaderText = "B.Fyt"
        DataGridTextBoxColumn4.MappingName = "F1Fiyat"
        DataGridTextBoxColumn4.NullText = ""
        '
        'DataGridTextBoxColumn3
        '
        DataGridTextBoxColumn3.Format = ""
        DataGridTextBoxColumn3.FormatInfo = Nothing
        DataGridTextBoxColumn3.HeaderText = "Akt.Mkt"
        DataGridTextBoxColumn3.MappingName = "GonderAdet"
        DataGridTextBoxColumn3.NullText = ""
        DataGridTextBoxColumn3.Width = 45
        '
        'DataGridTextBoxColumn38
        '
        DataGridTextBoxColumn38.Format = ""
        DataGridTextBoxColumn38.FormatInfo = Nothing
        DataGridTextBoxColumn38.HeaderText = "M.Mkt"
        DataGridTextBoxColumn38.MappingName = "StokAdedi"
        DataGridTextBoxColumn38.NullText = ""
        DataGridTextBoxColumn38.Width = 37
        '
        'DataGridTextBoxColumn6
        '
        DataGridTextBoxColumn6.Format = ""
        DataGridTextBoxColumn6.FormatInfo = Nothing
        DataGridTextBoxColumn6.HeaderText = "2.B.Fyt"
        DataGridTextBoxColumn6.MappingName = "GonderFiyat"
        DataGridTextBoxColumn6.NullText = ""
        '
        'btniptal
        '
        Me.btniptal.Dock = System.Windows.Forms.DockStyle.Left
        Me.btniptal.Image = CType(resources.GetObject("btniptal.Image"), System.Drawing.Image)
        Me.btniptal.Location = New System.Drawing.Point(0, 0)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(40, 39)
        Me.btniptal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnaktar
        '
        Me.btnaktar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnaktar.Image = CType(resources.GetObject("btnaktar.Image"), System.Drawing.Image)
        Me.btnaktar.Location = New System.Drawing.Point(600, 0)
        Me.btnaktar.Name = "btnaktar"
        Me.btnaktar.Size = New System.Drawing.Size(40, 39)
        Me.btnaktar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        'TBLSTOKKARTLARIBindingSource
        '
        Me.TBLSTOKKARTLARIBindingSource.DataMember = "TBLSTOKKARTLARI"
        Me.TBLSTOKKARTLARIBindingSource.DataSource = Me.PocketDataSet
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLSTOKKARTLARIDataGrid
        '
        Me.TBLSTOKKARTLARIDataGrid.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TBLSTOKKARTLARIDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLSTOKKARTLARIDataGrid.DataSource = Me.TBLSTOKKARTLARIBindingSource
        Me.TBLSTOKKARTLARIDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLSTOKKARTLARIDataGrid.Location = New System.Drawing.Point(0, 21)
        Me.TBLSTOKKARTLARIDataGrid.Name = "TBLSTOKKARTLARIDataGrid"
        Me.TBLSTOKKARTLARIDataGrid.RowHeadersVisible = False
        Me.TBLSTOKKARTLARIDataGrid.Size = New System.Drawing.Size(640, 335)
        Me.TBLSTOKKARTLARIDataGrid.TabIndex = 5
        Me.TBLSTOKKARTLARIDataGrid.TableStyles.Add(Me.TBLSTOKKARTLARITableStyleDataGridTableStyle)
        '
        'TBLSTOKKARTLARITableStyleDataGridTableStyle
        '
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn5)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn3)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn4)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn6)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn38)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(Me.DataGridTextBoxColumn2)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(Me.DataGridTextBoxColumn1)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn1)
        Me.TBLSTOKKARTLARITableStyleDataGridTableStyle.MappingName = "TBLSTOKKARTLARI"
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Akt.Birim"
        Me.DataGridTextBoxColumn2.MappingName = "GonderBirim"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Barkod"
        Me.DataGridTextBoxColumn1.MappingName = "Barkodu"
        Me.DataGridTextBoxColumn1.NullText = ""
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
        Me.cmbstokdurum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbstokdurum.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.cmbstokdurum.Location = New System.Drawing.Point(157, 0)
        Me.cmbstokdurum.Name = "cmbstokdurum"
        Me.cmbstokdurum.Size = New System.Drawing.Size(483, 19)
        Me.cmbstokdurum.TabIndex = 11
        '
        'txtadibul
        '
        Me.txtadibul.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtadibul.Location = New System.Drawing.Point(59, 0)
        Me.txtadibul.Name = "txtadibul"
        Me.txtadibul.Size = New System.Drawing.Size(98, 23)
        Me.txtadibul.TabIndex = 10
        '
        'txtkodbul
        '
        Me.txtkodbul.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtkodbul.Location = New System.Drawing.Point(0, 0)
        Me.txtkodbul.Name = "txtkodbul"
        Me.txtkodbul.Size = New System.Drawing.Size(59, 23)
        Me.txtkodbul.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.OldLace
        Me.Button1.Location = New System.Drawing.Point(3, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 30)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "1"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.OldLace
        Me.Button2.Location = New System.Drawing.Point(42, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 30)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "2"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.OldLace
        Me.Button4.Location = New System.Drawing.Point(120, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 30)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "4"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.OldLace
        Me.Button3.Location = New System.Drawing.Point(81, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 30)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "3"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.OldLace
        Me.Button5.Location = New System.Drawing.Point(159, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 30)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "5"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.OldLace
        Me.Button6.Location = New System.Drawing.Point(198, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 30)
        Me.Button6.TabIndex = 17
        Me.Button6.Text = "."
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.OldLace
        Me.Button7.Location = New System.Drawing.Point(198, 29)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 30)
        Me.Button7.TabIndex = 23
        Me.Button7.Text = "C"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.OldLace
        Me.Button8.Location = New System.Drawing.Point(159, 29)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 30)
        Me.Button8.TabIndex = 22
        Me.Button8.Text = "0"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.OldLace
        Me.Button9.Location = New System.Drawing.Point(120, 29)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 30)
        Me.Button9.TabIndex = 21
        Me.Button9.Text = "9"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.OldLace
        Me.Button10.Location = New System.Drawing.Point(81, 29)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 30)
        Me.Button10.TabIndex = 20
        Me.Button10.Text = "8"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.OldLace
        Me.Button11.Location = New System.Drawing.Point(42, 29)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 30)
        Me.Button11.TabIndex = 19
        Me.Button11.Text = "7"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.OldLace
        Me.Button12.Location = New System.Drawing.Point(3, 29)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 30)
        Me.Button12.TabIndex = 18
        Me.Button12.Text = "6"
        '
        'txtgonderadet
        '
        Me.txtgonderadet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "GonderAdet", True))
        Me.txtgonderadet.Location = New System.Drawing.Point(81, 60)
        Me.txtgonderadet.Name = "txtgonderadet"
        Me.txtgonderadet.Size = New System.Drawing.Size(100, 23)
        Me.txtgonderadet.TabIndex = 27
        Me.txtgonderadet.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(42, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.Text = "Toplam :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbltoplam
        '
        Me.lbltoplam.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbltoplam.ForeColor = System.Drawing.Color.White
        Me.lbltoplam.Location = New System.Drawing.Point(110, 22)
        Me.lbltoplam.Name = "lbltoplam"
        Me.lbltoplam.Size = New System.Drawing.Size(69, 15)
        Me.lbltoplam.Text = "0.00"
        Me.lbltoplam.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.chkanlasma)
        Me.Panel1.Controls.Add(Me.btniptal)
        Me.Panel1.Controls.Add(Me.btnaktar)
        Me.Panel1.Controls.Add(Me.lbltoplam)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 39)
        '
        'chkanlasma
        '
        Me.chkanlasma.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkanlasma.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.chkanlasma.ForeColor = System.Drawing.Color.White
        Me.chkanlasma.Location = New System.Drawing.Point(40, 0)
        Me.chkanlasma.Name = "chkanlasma"
        Me.chkanlasma.Size = New System.Drawing.Size(560, 20)
        Me.chkanlasma.TabIndex = 5
        Me.chkanlasma.Text = "Sadece Anlaşmalı Ürünler"
        Me.chkanlasma.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.txtGonderBirim)
        Me.Panel2.Controls.Add(Me.cmbsatirbirim)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 356)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(640, 85)
        '
        'txtGonderBirim
        '
        Me.txtGonderBirim.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSTOKKARTLARIBindingSource, "GonderBirim", True))
        Me.txtGonderBirim.Location = New System.Drawing.Point(262, 14)
        Me.txtGonderBirim.Name = "txtGonderBirim"
        Me.txtGonderBirim.Size = New System.Drawing.Size(100, 23)
        Me.txtGonderBirim.TabIndex = 28
        '
        'cmbsatirbirim
        '
        Me.cmbsatirbirim.Location = New System.Drawing.Point(68, 59)
        Me.cmbsatirbirim.Name = "cmbsatirbirim"
        Me.cmbsatirbirim.Size = New System.Drawing.Size(162, 23)
        Me.cmbsatirbirim.TabIndex = 26
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(7, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 16)
        Me.Label3.Text = "2. Birim :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.cmbstokdurum)
        Me.Panel3.Controls.Add(Me.txtadibul)
        Me.Panel3.Controls.Add(Me.txtkodbul)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(640, 21)
        '
        'TBLSTOKKARTLARITableAdapter
        '
        Me.TBLSTOKKARTLARITableAdapter.ClearBeforeFill = True
        '
        'TBLGRUPTableAdapter
        '
        Me.TBLGRUPTableAdapter.ClearBeforeFill = True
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
        'btnYenile
        '
        Me.btnYenile.BackColor = System.Drawing.SystemColors.Control
        Me.btnYenile.Location = New System.Drawing.Point(21, 60)
        Me.btnYenile.Name = "btnYenile"
        Me.btnYenile.Size = New System.Drawing.Size(123, 82)
        Me.btnYenile.TabIndex = 28
        Me.btnYenile.Text = "Liste Yenile"
        '
        'ListeSatis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnYenile)
        Me.Controls.Add(Me.TBLSTOKKARTLARIDataGrid)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtgonderadet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "ListeSatis"
        Me.Text = "Liste Satış"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TBLSTOKKARTLARIBindingSource.Sort = "StokAdi"
        CType(Me.TBLGRUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.TBLKAMPANYABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btniptal As System.Windows.Forms.PictureBox
    Friend WithEvents btnaktar As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLSTOKKARTLARIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSTOKKARTLARITableAdapter As DalviNia.PocketDataSetTableAdapters.TBLSTOKKARTLARITableAdapter
    Friend WithEvents TBLSTOKKARTLARIDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLSTOKKARTLARITableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents cmbstokdurum As System.Windows.Forms.ComboBox
    Friend WithEvents txtadibul As System.Windows.Forms.TextBox
    Friend WithEvents txtkodbul As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents klavye As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents TBLGRUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLGRUPTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLGRUPTableAdapter
    Friend WithEvents txtgonderadet As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbltoplam As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents chkanlasma As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents cmbsatirbirim As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents txtGonderBirim As System.Windows.Forms.TextBox
    Friend WithEvents TBLKAMPANYABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKAMPANYATableAdapter As DalviNia.PocketDataSetTableAdapters.TBLKAMPANYATableAdapter
    Friend WithEvents btnYenile As System.Windows.Forms.Button
End Class
