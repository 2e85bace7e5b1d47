<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlisSatisRaporu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AlisSatisRaporu))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnrapor = New System.Windows.Forms.Button()
        Me.dtbitis = New System.Windows.Forms.DateTimePicker()
        Me.dtbaslangic = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblsatistoplam = New System.Windows.Forms.Label()
        Me.lblalisiade = New System.Windows.Forms.Label()
        Me.lblcikis = New System.Windows.Forms.Label()
        Me.lblgiris = New System.Windows.Forms.Label()
        Me.lblsatisiade = New System.Windows.Forms.Label()
        Me.lblalistoplam = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblvkalan = New System.Windows.Forms.Label()
        Me.lblnkalan = New System.Windows.Forms.Label()
        Me.lblvodeme = New System.Windows.Forms.Label()
        Me.lblnodeme = New System.Windows.Forms.Label()
        Me.lblvtahsilat = New System.Windows.Forms.Label()
        Me.lblntahsilat = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btngeri = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btnrapor)
        Me.Panel1.Controls.Add(Me.dtbitis)
        Me.Panel1.Controls.Add(Me.dtbaslangic)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 62)
        '
        'btnrapor
        '
        Me.btnrapor.BackColor = System.Drawing.SystemColors.Control
        Me.btnrapor.Location = New System.Drawing.Point(184, 4)
        Me.btnrapor.Name = "btnrapor"
        Me.btnrapor.Size = New System.Drawing.Size(50, 49)
        Me.btnrapor.TabIndex = 5
        Me.btnrapor.Text = "Rapor"
        '
        'dtbitis
        '
        Me.dtbitis.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtbitis.Location = New System.Drawing.Point(89, 31)
        Me.dtbitis.Name = "dtbitis"
        Me.dtbitis.Size = New System.Drawing.Size(92, 24)
        Me.dtbitis.TabIndex = 4
        Me.dtbitis.Value = New Date(2011, 9, 15, 23, 59, 59, 0)
        '
        'dtbaslangic
        '
        Me.dtbaslangic.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtbaslangic.Location = New System.Drawing.Point(89, 4)
        Me.dtbaslangic.Name = "dtbaslangic"
        Me.dtbaslangic.Size = New System.Drawing.Size(92, 24)
        Me.dtbaslangic.TabIndex = 3
        Me.dtbaslangic.Value = New Date(2011, 9, 15, 0, 0, 1, 0)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(2, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 20)
        Me.Label2.Text = "Bitiş T.:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 20)
        Me.Label1.Text = "Başlangıç T.:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(120, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 15)
        Me.Label5.Text = "Girişler Toplamı"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(5, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 15)
        Me.Label6.Text = "Çıkışlar Toplamı"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(120, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 15)
        Me.Label3.Text = "Satış-İadeler Tpl."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(5, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 15)
        Me.Label4.Text = "Alış-İadeler Tpl."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(120, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 15)
        Me.Label7.Text = "Alışlar Toplamı"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(5, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 15)
        Me.Label8.Text = "Satışlar Toplamı"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsatistoplam
        '
        Me.lblsatistoplam.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblsatistoplam.Location = New System.Drawing.Point(10, 81)
        Me.lblsatistoplam.Name = "lblsatistoplam"
        Me.lblsatistoplam.Size = New System.Drawing.Size(99, 15)
        Me.lblsatistoplam.Text = "0,00"
        Me.lblsatistoplam.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblalisiade
        '
        Me.lblalisiade.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblalisiade.Location = New System.Drawing.Point(10, 116)
        Me.lblalisiade.Name = "lblalisiade"
        Me.lblalisiade.Size = New System.Drawing.Size(99, 15)
        Me.lblalisiade.Text = "0,00"
        Me.lblalisiade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblcikis
        '
        Me.lblcikis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblcikis.Location = New System.Drawing.Point(10, 154)
        Me.lblcikis.Name = "lblcikis"
        Me.lblcikis.Size = New System.Drawing.Size(99, 15)
        Me.lblcikis.Text = "0,00"
        Me.lblcikis.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblgiris
        '
        Me.lblgiris.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblgiris.Location = New System.Drawing.Point(135, 154)
        Me.lblgiris.Name = "lblgiris"
        Me.lblgiris.Size = New System.Drawing.Size(97, 15)
        Me.lblgiris.Text = "0,00"
        Me.lblgiris.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsatisiade
        '
        Me.lblsatisiade.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblsatisiade.Location = New System.Drawing.Point(135, 116)
        Me.lblsatisiade.Name = "lblsatisiade"
        Me.lblsatisiade.Size = New System.Drawing.Size(97, 16)
        Me.lblsatisiade.Text = "0,00"
        Me.lblsatisiade.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblalistoplam
        '
        Me.lblalistoplam.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblalistoplam.Location = New System.Drawing.Point(135, 81)
        Me.lblalistoplam.Name = "lblalistoplam"
        Me.lblalistoplam.Size = New System.Drawing.Size(97, 15)
        Me.lblalistoplam.Text = "0,00"
        Me.lblalistoplam.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Sienna
        Me.Panel2.Controls.Add(Me.lblvkalan)
        Me.Panel2.Controls.Add(Me.lblnkalan)
        Me.Panel2.Controls.Add(Me.lblvodeme)
        Me.Panel2.Controls.Add(Me.lblnodeme)
        Me.Panel2.Controls.Add(Me.lblvtahsilat)
        Me.Panel2.Controls.Add(Me.lblntahsilat)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 359)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(640, 82)
        '
        'lblvkalan
        '
        Me.lblvkalan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblvkalan.ForeColor = System.Drawing.Color.OldLace
        Me.lblvkalan.Location = New System.Drawing.Point(177, 54)
        Me.lblvkalan.Name = "lblvkalan"
        Me.lblvkalan.Size = New System.Drawing.Size(60, 15)
        Me.lblvkalan.Text = "0,00"
        Me.lblvkalan.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblnkalan
        '
        Me.lblnkalan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblnkalan.ForeColor = System.Drawing.Color.OldLace
        Me.lblnkalan.Location = New System.Drawing.Point(177, 27)
        Me.lblnkalan.Name = "lblnkalan"
        Me.lblnkalan.Size = New System.Drawing.Size(60, 15)
        Me.lblnkalan.Text = "0,00"
        Me.lblnkalan.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblvodeme
        '
        Me.lblvodeme.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblvodeme.ForeColor = System.Drawing.Color.OldLace
        Me.lblvodeme.Location = New System.Drawing.Point(113, 55)
        Me.lblvodeme.Name = "lblvodeme"
        Me.lblvodeme.Size = New System.Drawing.Size(60, 15)
        Me.lblvodeme.Text = "0,00"
        Me.lblvodeme.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblnodeme
        '
        Me.lblnodeme.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblnodeme.ForeColor = System.Drawing.Color.OldLace
        Me.lblnodeme.Location = New System.Drawing.Point(113, 28)
        Me.lblnodeme.Name = "lblnodeme"
        Me.lblnodeme.Size = New System.Drawing.Size(60, 15)
        Me.lblnodeme.Text = "0,00"
        Me.lblnodeme.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblvtahsilat
        '
        Me.lblvtahsilat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblvtahsilat.ForeColor = System.Drawing.Color.OldLace
        Me.lblvtahsilat.Location = New System.Drawing.Point(47, 54)
        Me.lblvtahsilat.Name = "lblvtahsilat"
        Me.lblvtahsilat.Size = New System.Drawing.Size(60, 15)
        Me.lblvtahsilat.Text = "0,00"
        Me.lblvtahsilat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblntahsilat
        '
        Me.lblntahsilat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblntahsilat.ForeColor = System.Drawing.Color.OldLace
        Me.lblntahsilat.Location = New System.Drawing.Point(47, 27)
        Me.lblntahsilat.Name = "lblntahsilat"
        Me.lblntahsilat.Size = New System.Drawing.Size(60, 15)
        Me.lblntahsilat.Text = "0,00"
        Me.lblntahsilat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(175, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 15)
        Me.Label19.Text = "Kalan"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(111, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 15)
        Me.Label17.Text = "Ödeme"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(47, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 15)
        Me.Label18.Text = "Tahsilat"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(5, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 20)
        Me.Label15.Text = "Visa:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(5, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 20)
        Me.Label16.Text = "Nakit:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.btngeri)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 441)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(640, 39)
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
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(640, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'AlisSatisRaporu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lblgiris)
        Me.Controls.Add(Me.lblsatisiade)
        Me.Controls.Add(Me.lblalistoplam)
        Me.Controls.Add(Me.lblcikis)
        Me.Controls.Add(Me.lblalisiade)
        Me.Controls.Add(Me.lblsatistoplam)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AlisSatisRaporu"
        Me.Text = "Günlük Alış-Satış Raporu"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnrapor As System.Windows.Forms.Button
    Friend WithEvents dtbitis As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtbaslangic As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblsatistoplam As System.Windows.Forms.Label
    Friend WithEvents lblalisiade As System.Windows.Forms.Label
    Friend WithEvents lblcikis As System.Windows.Forms.Label
    Friend WithEvents lblgiris As System.Windows.Forms.Label
    Friend WithEvents lblsatisiade As System.Windows.Forms.Label
    Friend WithEvents lblalistoplam As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblvkalan As System.Windows.Forms.Label
    Friend WithEvents lblnkalan As System.Windows.Forms.Label
    Friend WithEvents lblvodeme As System.Windows.Forms.Label
    Friend WithEvents lblnodeme As System.Windows.Forms.Label
    Friend WithEvents lblvtahsilat As System.Windows.Forms.Label
    Friend WithEvents lblntahsilat As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btngeri As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
