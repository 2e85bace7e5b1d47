<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EvrakAktar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EvrakAktar))
        Me.btniptal = New System.Windows.Forms.PictureBox()
        Me.btnaktar = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.txtportfoyno = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtevrakno = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtvadetarih = New System.Windows.Forms.DateTimePicker()
        Me.txttutar = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbciro = New System.Windows.Forms.ComboBox()
        Me.klavye = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.BankaLabel = New System.Windows.Forms.Label()
        Me.OdemeYeriLabel = New System.Windows.Forms.Label()
        Me.BorcluLabel = New System.Windows.Forms.Label()
        Me.txtodemeyeri = New System.Windows.Forms.TextBox()
        Me.txtborclu = New System.Windows.Forms.TextBox()
        Me.txthesapno = New System.Windows.Forms.TextBox()
        Me.txtsube = New System.Windows.Forms.TextBox()
        Me.txtbanka = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnBakiyeGetir = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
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
        'txtportfoyno
        '
        Me.txtportfoyno.Location = New System.Drawing.Point(92, 3)
        Me.txtportfoyno.Name = "txtportfoyno"
        Me.txtportfoyno.ReadOnly = True
        Me.txtportfoyno.Size = New System.Drawing.Size(142, 23)
        Me.txtportfoyno.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(3, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 16)
        Me.Label2.Text = "Evr.No :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 16)
        Me.Label1.Text = "Prt.No :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtevrakno
        '
        Me.txtevrakno.Location = New System.Drawing.Point(92, 25)
        Me.txtevrakno.Name = "txtevrakno"
        Me.txtevrakno.Size = New System.Drawing.Size(142, 23)
        Me.txtevrakno.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(3, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 16)
        Me.Label3.Text = "Vade Tarih :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dtvadetarih
        '
        Me.dtvadetarih.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtvadetarih.Location = New System.Drawing.Point(92, 47)
        Me.dtvadetarih.Name = "dtvadetarih"
        Me.dtvadetarih.Size = New System.Drawing.Size(142, 24)
        Me.dtvadetarih.TabIndex = 26
        '
        'txttutar
        '
        Me.txttutar.Location = New System.Drawing.Point(92, 70)
        Me.txttutar.Name = "txttutar"
        Me.txttutar.Size = New System.Drawing.Size(96, 23)
        Me.txttutar.TabIndex = 28
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(3, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 16)
        Me.Label4.Text = "Tutar :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(3, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 16)
        Me.Label5.Text = "Ciro :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbciro
        '
        Me.cmbciro.Items.Add("Hayır")
        Me.cmbciro.Items.Add("Evet")
        Me.cmbciro.Location = New System.Drawing.Point(92, 92)
        Me.cmbciro.Name = "cmbciro"
        Me.cmbciro.Size = New System.Drawing.Size(142, 23)
        Me.cmbciro.TabIndex = 33
        '
        'BankaLabel
        '
        Me.BankaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BankaLabel.Location = New System.Drawing.Point(12, 164)
        Me.BankaLabel.Name = "BankaLabel"
        Me.BankaLabel.Size = New System.Drawing.Size(78, 14)
        Me.BankaLabel.Text = "Bnk/Şube :"
        Me.BankaLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'OdemeYeriLabel
        '
        Me.OdemeYeriLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OdemeYeriLabel.Location = New System.Drawing.Point(7, 141)
        Me.OdemeYeriLabel.Name = "OdemeYeriLabel"
        Me.OdemeYeriLabel.Size = New System.Drawing.Size(83, 14)
        Me.OdemeYeriLabel.Text = "Ö.Yeri/H.N.:"
        Me.OdemeYeriLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BorcluLabel
        '
        Me.BorcluLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BorcluLabel.Location = New System.Drawing.Point(24, 119)
        Me.BorcluLabel.Name = "BorcluLabel"
        Me.BorcluLabel.Size = New System.Drawing.Size(66, 14)
        Me.BorcluLabel.Text = "Borçlu :"
        Me.BorcluLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtodemeyeri
        '
        Me.txtodemeyeri.Location = New System.Drawing.Point(92, 137)
        Me.txtodemeyeri.Name = "txtodemeyeri"
        Me.txtodemeyeri.Size = New System.Drawing.Size(71, 23)
        Me.txtodemeyeri.TabIndex = 41
        '
        'txtborclu
        '
        Me.txtborclu.Location = New System.Drawing.Point(92, 115)
        Me.txtborclu.Name = "txtborclu"
        Me.txtborclu.Size = New System.Drawing.Size(142, 23)
        Me.txtborclu.TabIndex = 40
        '
        'txthesapno
        '
        Me.txthesapno.Location = New System.Drawing.Point(164, 137)
        Me.txthesapno.Name = "txthesapno"
        Me.txthesapno.Size = New System.Drawing.Size(70, 23)
        Me.txthesapno.TabIndex = 42
        '
        'txtsube
        '
        Me.txtsube.Location = New System.Drawing.Point(164, 159)
        Me.txtsube.Name = "txtsube"
        Me.txtsube.Size = New System.Drawing.Size(70, 23)
        Me.txtsube.TabIndex = 44
        '
        'txtbanka
        '
        Me.txtbanka.Location = New System.Drawing.Point(92, 159)
        Me.txtbanka.Name = "txtbanka"
        Me.txtbanka.Size = New System.Drawing.Size(71, 23)
        Me.txtbanka.TabIndex = 43
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btnaktar)
        Me.Panel1.Controls.Add(Me.btniptal)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 39)
        '
        'btnBakiyeGetir
        '
        Me.btnBakiyeGetir.Location = New System.Drawing.Point(191, 71)
        Me.btnBakiyeGetir.Name = "btnBakiyeGetir"
        Me.btnBakiyeGetir.Size = New System.Drawing.Size(43, 20)
        Me.btnBakiyeGetir.TabIndex = 53
        Me.btnBakiyeGetir.Text = "<<"
        '
        'EvrakAktar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnBakiyeGetir)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtsube)
        Me.Controls.Add(Me.txtbanka)
        Me.Controls.Add(Me.txthesapno)
        Me.Controls.Add(Me.txtodemeyeri)
        Me.Controls.Add(Me.txtborclu)
        Me.Controls.Add(Me.BankaLabel)
        Me.Controls.Add(Me.OdemeYeriLabel)
        Me.Controls.Add(Me.BorcluLabel)
        Me.Controls.Add(Me.cmbciro)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txttutar)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dtvadetarih)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtevrakno)
        Me.Controls.Add(Me.txtportfoyno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "EvrakAktar"
        Me.Text = "Evrak Aktar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btniptal As System.Windows.Forms.PictureBox
    Friend WithEvents btnaktar As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtportfoyno As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtevrakno As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtvadetarih As System.Windows.Forms.DateTimePicker
    Friend WithEvents txttutar As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbciro As System.Windows.Forms.ComboBox
    Friend WithEvents klavye As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents BankaLabel As System.Windows.Forms.Label
    Friend WithEvents OdemeYeriLabel As System.Windows.Forms.Label
    Friend WithEvents BorcluLabel As System.Windows.Forms.Label
    Friend WithEvents txtodemeyeri As System.Windows.Forms.TextBox
    Friend WithEvents txtborclu As System.Windows.Forms.TextBox
    Friend WithEvents txthesapno As System.Windows.Forms.TextBox
    Friend WithEvents txtsube As System.Windows.Forms.TextBox
    Friend WithEvents txtbanka As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnBakiyeGetir As System.Windows.Forms.Button
End Class
