<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PetrolSatis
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PetrolSatis))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblbirimfiyati = New System.Windows.Forms.Label
        Me.btniptal = New System.Windows.Forms.PictureBox
        Me.btnaktar = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.txtsatirstokkodu = New System.Windows.Forms.TextBox
        Me.txtsatirstokadi = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtsatirkdvorani = New System.Windows.Forms.TextBox
        Me.txtsatirkdvtutari = New System.Windows.Forms.TextBox
        Me.txtsatirbirim = New System.Windows.Forms.TextBox
        Me.lblmiktar = New System.Windows.Forms.TextBox
        Me.lbltutar = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(640, 76)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(6, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 20)
        Me.Label1.Text = "Litre Fiyatı :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(6, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 20)
        Me.Label2.Text = "Verilen Litre :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(6, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 20)
        Me.Label3.Text = "Tutar :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblbirimfiyati
        '
        Me.lblbirimfiyati.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblbirimfiyati.ForeColor = System.Drawing.Color.Maroon
        Me.lblbirimfiyati.Location = New System.Drawing.Point(123, 104)
        Me.lblbirimfiyati.Name = "lblbirimfiyati"
        Me.lblbirimfiyati.Size = New System.Drawing.Size(90, 20)
        Me.lblbirimfiyati.Text = "0.00"
        Me.lblbirimfiyati.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btniptal
        '
        Me.btniptal.Image = CType(resources.GetObject("btniptal.Image"), System.Drawing.Image)
        Me.btniptal.Location = New System.Drawing.Point(0, 255)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(40, 38)
        '
        'btnaktar
        '
        Me.btnaktar.Image = CType(resources.GetObject("btnaktar.Image"), System.Drawing.Image)
        Me.btnaktar.Location = New System.Drawing.Point(200, 255)
        Me.btnaktar.Name = "btnaktar"
        Me.btnaktar.Size = New System.Drawing.Size(40, 38)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 254)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(240, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'txtsatirstokkodu
        '
        Me.txtsatirstokkodu.Location = New System.Drawing.Point(6, 228)
        Me.txtsatirstokkodu.Name = "txtsatirstokkodu"
        Me.txtsatirstokkodu.Size = New System.Drawing.Size(34, 23)
        Me.txtsatirstokkodu.TabIndex = 1
        Me.txtsatirstokkodu.Visible = False
        '
        'txtsatirstokadi
        '
        Me.txtsatirstokadi.Location = New System.Drawing.Point(54, 228)
        Me.txtsatirstokadi.Name = "txtsatirstokadi"
        Me.txtsatirstokadi.Size = New System.Drawing.Size(36, 23)
        Me.txtsatirstokadi.TabIndex = 19
        Me.txtsatirstokadi.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(213, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 20)
        Me.Label4.Text = "TL"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(213, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 20)
        Me.Label5.Text = "Lt"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(213, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 20)
        Me.Label6.Text = "TL"
        '
        'txtsatirkdvorani
        '
        Me.txtsatirkdvorani.Location = New System.Drawing.Point(105, 227)
        Me.txtsatirkdvorani.Name = "txtsatirkdvorani"
        Me.txtsatirkdvorani.Size = New System.Drawing.Size(36, 23)
        Me.txtsatirkdvorani.TabIndex = 26
        Me.txtsatirkdvorani.Text = "0"
        Me.txtsatirkdvorani.Visible = False
        '
        'txtsatirkdvtutari
        '
        Me.txtsatirkdvtutari.Location = New System.Drawing.Point(149, 226)
        Me.txtsatirkdvtutari.Name = "txtsatirkdvtutari"
        Me.txtsatirkdvtutari.Size = New System.Drawing.Size(36, 23)
        Me.txtsatirkdvtutari.TabIndex = 27
        Me.txtsatirkdvtutari.Text = "0"
        Me.txtsatirkdvtutari.Visible = False
        '
        'txtsatirbirim
        '
        Me.txtsatirbirim.Location = New System.Drawing.Point(191, 226)
        Me.txtsatirbirim.Name = "txtsatirbirim"
        Me.txtsatirbirim.Size = New System.Drawing.Size(26, 23)
        Me.txtsatirbirim.TabIndex = 28
        Me.txtsatirbirim.Visible = False
        '
        'lblmiktar
        '
        Me.lblmiktar.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblmiktar.ForeColor = System.Drawing.Color.Maroon
        Me.lblmiktar.Location = New System.Drawing.Point(123, 144)
        Me.lblmiktar.Name = "lblmiktar"
        Me.lblmiktar.Size = New System.Drawing.Size(90, 26)
        Me.lblmiktar.TabIndex = 29
        Me.lblmiktar.Text = "1"
        '
        'lbltutar
        '
        Me.lbltutar.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbltutar.ForeColor = System.Drawing.Color.Maroon
        Me.lbltutar.Location = New System.Drawing.Point(123, 188)
        Me.lbltutar.Name = "lbltutar"
        Me.lbltutar.Size = New System.Drawing.Size(90, 26)
        Me.lbltutar.TabIndex = 30
        Me.lbltutar.Text = "0"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(66, 276)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(10, 16)
        Me.TextBox1.TabIndex = 0
        '
        'PetrolSatis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lbltutar)
        Me.Controls.Add(Me.lblmiktar)
        Me.Controls.Add(Me.txtsatirbirim)
        Me.Controls.Add(Me.txtsatirkdvtutari)
        Me.Controls.Add(Me.txtsatirkdvorani)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtsatirstokadi)
        Me.Controls.Add(Me.txtsatirstokkodu)
        Me.Controls.Add(Me.btniptal)
        Me.Controls.Add(Me.btnaktar)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblbirimfiyati)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "PetrolSatis"
        Me.Text = "Petrol Satış İşlemleri"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblbirimfiyati As System.Windows.Forms.Label
    Friend WithEvents btniptal As System.Windows.Forms.PictureBox
    Friend WithEvents btnaktar As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtsatirstokkodu As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirstokadi As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtsatirkdvorani As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirkdvtutari As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirbirim As System.Windows.Forms.TextBox
    Friend WithEvents lblmiktar As System.Windows.Forms.TextBox
    Friend WithEvents lbltutar As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
