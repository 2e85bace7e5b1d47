<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CariBarkodlari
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
        Dim CariAdiLabel As System.Windows.Forms.Label
        Dim CariKoduLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim AciklamaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CariBarkodlari))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnekle = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.AciklamaTextBox = New System.Windows.Forms.TextBox
        Me.txtbarkodu = New System.Windows.Forms.TextBox
        Me.btnara = New System.Windows.Forms.PictureBox
        Me.CariAdiTextBox = New System.Windows.Forms.TextBox
        Me.CariKoduTextBox = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btngeri = New System.Windows.Forms.PictureBox
        Me.btnkaydet = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.TBLCARIBARKODLARIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCARIBARKODLARITableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLCARIBARKODLARITableAdapter
        CariAdiLabel = New System.Windows.Forms.Label
        CariKoduLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        AciklamaLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCARIBARKODLARIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CariAdiLabel
        '
        CariAdiLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        CariAdiLabel.Location = New System.Drawing.Point(13, 33)
        CariAdiLabel.Name = "CariAdiLabel"
        CariAdiLabel.Size = New System.Drawing.Size(65, 14)
        CariAdiLabel.Text = "Cari Adı:"
        CariAdiLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CariKoduLabel
        '
        CariKoduLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        CariKoduLabel.Location = New System.Drawing.Point(13, 10)
        CariKoduLabel.Name = "CariKoduLabel"
        CariKoduLabel.Size = New System.Drawing.Size(65, 14)
        CariKoduLabel.Text = "C.Kodu:"
        CariKoduLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Label1.Location = New System.Drawing.Point(13, 160)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(65, 14)
        Label1.Text = "Barkodu:"
        Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AciklamaLabel
        '
        AciklamaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        AciklamaLabel.Location = New System.Drawing.Point(8, 96)
        AciklamaLabel.Name = "AciklamaLabel"
        AciklamaLabel.Size = New System.Drawing.Size(66, 14)
        AciklamaLabel.Text = "Açıklama:"
        AciklamaLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Tan
        Me.Panel1.Controls.Add(Me.btnekle)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(AciklamaLabel)
        Me.Panel1.Controls.Add(Me.AciklamaTextBox)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.txtbarkodu)
        Me.Panel1.Controls.Add(Me.btnara)
        Me.Panel1.Controls.Add(CariAdiLabel)
        Me.Panel1.Controls.Add(Me.CariAdiTextBox)
        Me.Panel1.Controls.Add(CariKoduLabel)
        Me.Panel1.Controls.Add(Me.CariKoduTextBox)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 480)
        '
        'btnekle
        '
        Me.btnekle.Location = New System.Drawing.Point(80, 78)
        Me.btnekle.Name = "btnekle"
        Me.btnekle.Size = New System.Drawing.Size(131, 15)
        Me.btnekle.TabIndex = 39
        Me.btnekle.Text = "Ekle"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.Add("Diğer")
        Me.ComboBox1.Items.Add("Demirbaş Bulunamadı")
        Me.ComboBox1.Items.Add("Çalınmış")
        Me.ComboBox1.Items.Add("Arıza Yaptığı İçin Kullanılmıyor")
        Me.ComboBox1.Location = New System.Drawing.Point(80, 55)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(131, 23)
        Me.ComboBox1.TabIndex = 38
        '
        'AciklamaTextBox
        '
        Me.AciklamaTextBox.Location = New System.Drawing.Point(80, 94)
        Me.AciklamaTextBox.Multiline = True
        Me.AciklamaTextBox.Name = "AciklamaTextBox"
        Me.AciklamaTextBox.Size = New System.Drawing.Size(131, 60)
        Me.AciklamaTextBox.TabIndex = 37
        '
        'txtbarkodu
        '
        Me.txtbarkodu.BackColor = System.Drawing.Color.Red
        Me.txtbarkodu.ForeColor = System.Drawing.Color.White
        Me.txtbarkodu.Location = New System.Drawing.Point(80, 155)
        Me.txtbarkodu.MaxLength = 16
        Me.txtbarkodu.Name = "txtbarkodu"
        Me.txtbarkodu.Size = New System.Drawing.Size(131, 23)
        Me.txtbarkodu.TabIndex = 10
        '
        'btnara
        '
        Me.btnara.BackColor = System.Drawing.Color.Tan
        Me.btnara.Image = CType(resources.GetObject("btnara.Image"), System.Drawing.Image)
        Me.btnara.Location = New System.Drawing.Point(150, 6)
        Me.btnara.Name = "btnara"
        Me.btnara.Size = New System.Drawing.Size(20, 21)
        Me.btnara.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnara.Tag = "Cari Kart Seç"
        '
        'CariAdiTextBox
        '
        Me.CariAdiTextBox.Location = New System.Drawing.Point(80, 30)
        Me.CariAdiTextBox.Name = "CariAdiTextBox"
        Me.CariAdiTextBox.ReadOnly = True
        Me.CariAdiTextBox.Size = New System.Drawing.Size(131, 23)
        Me.CariAdiTextBox.TabIndex = 8
        '
        'CariKoduTextBox
        '
        Me.CariKoduTextBox.Location = New System.Drawing.Point(80, 6)
        Me.CariKoduTextBox.Name = "CariKoduTextBox"
        Me.CariKoduTextBox.ReadOnly = True
        Me.CariKoduTextBox.Size = New System.Drawing.Size(71, 23)
        Me.CariKoduTextBox.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.btngeri)
        Me.Panel2.Controls.Add(Me.btnkaydet)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 441)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(640, 39)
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
        'btnkaydet
        '
        Me.btnkaydet.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnkaydet.Image = CType(resources.GetObject("btnkaydet.Image"), System.Drawing.Image)
        Me.btnkaydet.Location = New System.Drawing.Point(0, 0)
        Me.btnkaydet.Name = "btnkaydet"
        Me.btnkaydet.Size = New System.Drawing.Size(40, 39)
        Me.btnkaydet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLCARIBARKODLARIBindingSource
        '
        Me.TBLCARIBARKODLARIBindingSource.DataMember = "TBLCARIBARKODLARI"
        Me.TBLCARIBARKODLARIBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLCARIBARKODLARITableAdapter
        '
        Me.TBLCARIBARKODLARITableAdapter.ClearBeforeFill = True
        '
        'CariBarkodlari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "CariBarkodlari"
        Me.Text = "Cari Barkodları"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCARIBARKODLARIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnara As System.Windows.Forms.PictureBox
    Friend WithEvents CariAdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CariKoduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtbarkodu As System.Windows.Forms.TextBox
    Friend WithEvents btnekle As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents AciklamaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnkaydet As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLCARIBARKODLARIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCARIBARKODLARITableAdapter As DalviNia.PocketDataSetTableAdapters.TBLCARIBARKODLARITableAdapter
    Friend WithEvents btngeri As System.Windows.Forms.PictureBox
End Class
