<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnaMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnaMenu))
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblbilgi = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lstAna = New System.Windows.Forms.ListView
        Me.Resimler = New System.Windows.Forms.ImageList
        Me.lstCari = New System.Windows.Forms.ListView
        Me.lstStok = New System.Windows.Forms.ListView
        Me.lstSiparis = New System.Windows.Forms.ListView
        Me.lstFatura = New System.Windows.Forms.ListView
        Me.lstKasa = New System.Windows.Forms.ListView
        Me.lstBordrolar = New System.Windows.Forms.ListView
        Me.lstGelirGider = New System.Windows.Forms.ListView
        Me.lstSistem = New System.Windows.Forms.ListView
        Me.lstRapor = New System.Windows.Forms.ListView
        Me.tmrsaat = New System.Windows.Forms.Timer
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(638, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'lblbilgi
        '
        Me.lblbilgi.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblbilgi.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblbilgi.ForeColor = System.Drawing.SystemColors.Menu
        Me.lblbilgi.Location = New System.Drawing.Point(0, 22)
        Me.lblbilgi.Name = "lblbilgi"
        Me.lblbilgi.Size = New System.Drawing.Size(638, 17)
        Me.lblbilgi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.lblbilgi)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 416)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(638, 39)
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(638, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'lstAna
        '
        Me.lstAna.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lstAna.Dock = System.Windows.Forms.DockStyle.Left
        Me.lstAna.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.lstAna.FullRowSelect = True
        Me.lstAna.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        ListViewItem21.ImageIndex = 2
        ListViewItem21.Text = "Cari"
        ListViewItem27.ImageIndex = 15
        ListViewItem27.Text = "Stok"
        ListViewItem29.ImageIndex = 14
        ListViewItem29.Text = "Sipariş"
        ListViewItem30.ImageIndex = 7
        ListViewItem30.Text = "Fatura"
        ListViewItem31.ImageIndex = 12
        ListViewItem31.Text = "Kasa"
        ListViewItem37.ImageIndex = 0
        ListViewItem37.Text = "Çek-Senet"
        ListViewItem38.ImageIndex = 8
        ListViewItem38.Text = "Gelir-Gider"
        ListViewItem39.ImageIndex = 9
        ListViewItem39.Text = "Genel"
        ListViewItem40.ImageIndex = 13
        ListViewItem40.Text = "Raporlar"
        ListViewItem22.ImageIndex = 4
        ListViewItem22.Text = "Çıkış"
        Me.lstAna.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem21, ListViewItem27, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem37, ListViewItem38, ListViewItem39, ListViewItem40, ListViewItem22})
        Me.lstAna.LargeImageList = Me.Resimler
        Me.lstAna.Location = New System.Drawing.Point(0, 60)
        Me.lstAna.Name = "lstAna"
        Me.lstAna.Size = New System.Drawing.Size(115, 356)
        Me.lstAna.SmallImageList = Me.Resimler
        Me.lstAna.TabIndex = 2
        Me.lstAna.View = System.Windows.Forms.View.SmallIcon
        '
        'Resimler
        '
        Me.Resimler.ImageSize = New System.Drawing.Size(32, 32)
        Me.Resimler.Images.Clear()
        Me.Resimler.Images.Add(CType(resources.GetObject("resource"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource1"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource2"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource3"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource4"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource5"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource6"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource7"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource8"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource9"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource10"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource11"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource12"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource13"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource14"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource15"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource16"), System.Drawing.Image))
        Me.Resimler.Images.Add(CType(resources.GetObject("resource17"), System.Drawing.Image))
        '
        'lstCari
        '
        Me.lstCari.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.lstCari.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        ListViewItem23.ImageIndex = 2
        ListViewItem23.Text = "Cari Kartlar"
        ListViewItem24.ImageIndex = 1
        ListViewItem24.Text = "Cari İşlemler"
        ListViewItem25.ImageIndex = 17
        ListViewItem25.Text = "Ziyaret İşlemleri"
        Me.lstCari.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem23, ListViewItem24, ListViewItem25})
        Me.lstCari.LargeImageList = Me.Resimler
        Me.lstCari.Location = New System.Drawing.Point(105, 55)
        Me.lstCari.Name = "lstCari"
        Me.lstCari.Size = New System.Drawing.Size(61, 43)
        Me.lstCari.SmallImageList = Me.Resimler
        Me.lstCari.TabIndex = 3
        Me.lstCari.View = System.Windows.Forms.View.SmallIcon
        '
        'lstStok
        '
        Me.lstStok.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.lstStok.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        ListViewItem26.ImageIndex = 15
        ListViewItem26.Text = "Stok Kartları"
        ListViewItem28.ImageIndex = 5
        ListViewItem28.Text = "Depo Virman"
        Me.lstStok.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem26, ListViewItem28})
        Me.lstStok.LargeImageList = Me.Resimler
        Me.lstStok.Location = New System.Drawing.Point(105, 100)
        Me.lstStok.Name = "lstStok"
        Me.lstStok.Size = New System.Drawing.Size(61, 37)
        Me.lstStok.SmallImageList = Me.Resimler
        Me.lstStok.TabIndex = 4
        Me.lstStok.View = System.Windows.Forms.View.SmallIcon
        Me.lstStok.Visible = False
        '
        'lstSiparis
        '
        Me.lstSiparis.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.lstSiparis.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        ListViewItem32.ImageIndex = 14
        ListViewItem32.Text = "Sipariş İşlemleri"
        Me.lstSiparis.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem32})
        Me.lstSiparis.LargeImageList = Me.Resimler
        Me.lstSiparis.Location = New System.Drawing.Point(172, 55)
        Me.lstSiparis.Name = "lstSiparis"
        Me.lstSiparis.Size = New System.Drawing.Size(54, 43)
        Me.lstSiparis.SmallImageList = Me.Resimler
        Me.lstSiparis.TabIndex = 5
        Me.lstSiparis.View = System.Windows.Forms.View.SmallIcon
        Me.lstSiparis.Visible = False
        '
        'lstFatura
        '
        Me.lstFatura.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.lstFatura.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        ListViewItem33.ImageIndex = 7
        ListViewItem33.Text = "Fatura İşlemleri"
        Me.lstFatura.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem33})
        Me.lstFatura.LargeImageList = Me.Resimler
        Me.lstFatura.Location = New System.Drawing.Point(171, 100)
        Me.lstFatura.Name = "lstFatura"
        Me.lstFatura.Size = New System.Drawing.Size(55, 37)
        Me.lstFatura.SmallImageList = Me.Resimler
        Me.lstFatura.TabIndex = 6
        Me.lstFatura.View = System.Windows.Forms.View.SmallIcon
        Me.lstFatura.Visible = False
        '
        'lstKasa
        '
        Me.lstKasa.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.lstKasa.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        ListViewItem34.ImageIndex = 12
        ListViewItem34.Text = "Kasa İşlemleri"
        Me.lstKasa.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem34})
        Me.lstKasa.LargeImageList = Me.Resimler
        Me.lstKasa.Location = New System.Drawing.Point(105, 140)
        Me.lstKasa.Name = "lstKasa"
        Me.lstKasa.Size = New System.Drawing.Size(61, 38)
        Me.lstKasa.SmallImageList = Me.Resimler
        Me.lstKasa.TabIndex = 7
        Me.lstKasa.View = System.Windows.Forms.View.SmallIcon
        Me.lstKasa.Visible = False
        '
        'lstBordrolar
        '
        Me.lstBordrolar.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.lstBordrolar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        ListViewItem35.ImageIndex = 0
        ListViewItem35.Text = "Bordrolar"
        ListViewItem36.ImageIndex = 3
        ListViewItem36.Text = "Çekler-Senetler"
        Me.lstBordrolar.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem35, ListViewItem36})
        Me.lstBordrolar.LargeImageList = Me.Resimler
        Me.lstBordrolar.Location = New System.Drawing.Point(171, 140)
        Me.lstBordrolar.Name = "lstBordrolar"
        Me.lstBordrolar.Size = New System.Drawing.Size(55, 38)
        Me.lstBordrolar.SmallImageList = Me.Resimler
        Me.lstBordrolar.TabIndex = 8
        Me.lstBordrolar.View = System.Windows.Forms.View.SmallIcon
        Me.lstBordrolar.Visible = False
        '
        'lstGelirGider
        '
        Me.lstGelirGider.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.lstGelirGider.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        ListViewItem41.ImageIndex = 8
        ListViewItem41.Text = "Gelir-Gider İşlemleri"
        Me.lstGelirGider.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem41})
        Me.lstGelirGider.LargeImageList = Me.Resimler
        Me.lstGelirGider.Location = New System.Drawing.Point(105, 181)
        Me.lstGelirGider.Name = "lstGelirGider"
        Me.lstGelirGider.Size = New System.Drawing.Size(61, 38)
        Me.lstGelirGider.SmallImageList = Me.Resimler
        Me.lstGelirGider.TabIndex = 9
        Me.lstGelirGider.View = System.Windows.Forms.View.SmallIcon
        Me.lstGelirGider.Visible = False
        '
        'lstSistem
        '
        Me.lstSistem.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.lstSistem.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        ListViewItem42.ImageIndex = 11
        ListViewItem42.Text = "İrsaliye Yazdır"
        ListViewItem43.ImageIndex = 16
        ListViewItem43.Text = "Yedek Al"
        Me.lstSistem.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem42, ListViewItem43})
        Me.lstSistem.LargeImageList = Me.Resimler
        Me.lstSistem.Location = New System.Drawing.Point(171, 181)
        Me.lstSistem.Name = "lstSistem"
        Me.lstSistem.Size = New System.Drawing.Size(55, 38)
        Me.lstSistem.SmallImageList = Me.Resimler
        Me.lstSistem.TabIndex = 10
        Me.lstSistem.View = System.Windows.Forms.View.SmallIcon
        Me.lstSistem.Visible = False
        '
        'lstRapor
        '
        Me.lstRapor.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.lstRapor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        ListViewItem44.ImageIndex = 10
        ListViewItem44.Text = "Genel Alış-Satış"
        ListViewItem45.ImageIndex = 6
        ListViewItem45.Text = "Detaylı Alış-Satış"
        Me.lstRapor.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem44, ListViewItem45})
        Me.lstRapor.LargeImageList = Me.Resimler
        Me.lstRapor.Location = New System.Drawing.Point(105, 221)
        Me.lstRapor.Name = "lstRapor"
        Me.lstRapor.Size = New System.Drawing.Size(61, 45)
        Me.lstRapor.SmallImageList = Me.Resimler
        Me.lstRapor.TabIndex = 11
        Me.lstRapor.View = System.Windows.Forms.View.SmallIcon
        Me.lstRapor.Visible = False
        '
        'tmrsaat
        '
        Me.tmrsaat.Interval = 600
        '
        'AnaMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(638, 455)
        Me.ControlBox = False
        Me.Controls.Add(Me.lstRapor)
        Me.Controls.Add(Me.lstSistem)
        Me.Controls.Add(Me.lstGelirGider)
        Me.Controls.Add(Me.lstBordrolar)
        Me.Controls.Add(Me.lstKasa)
        Me.Controls.Add(Me.lstFatura)
        Me.Controls.Add(Me.lstSiparis)
        Me.Controls.Add(Me.lstStok)
        Me.Controls.Add(Me.lstCari)
        Me.Controls.Add(Me.lstAna)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "AnaMenu"
        Me.Text = "prireRa Yazılım Mobil Satış"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblbilgi As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lstAna As System.Windows.Forms.ListView
    Friend WithEvents lstCari As System.Windows.Forms.ListView
    Friend WithEvents Resimler As System.Windows.Forms.ImageList
    Friend WithEvents lstStok As System.Windows.Forms.ListView
    Friend WithEvents lstSiparis As System.Windows.Forms.ListView
    Friend WithEvents lstFatura As System.Windows.Forms.ListView
    Friend WithEvents lstKasa As System.Windows.Forms.ListView
    Friend WithEvents lstBordrolar As System.Windows.Forms.ListView
    Friend WithEvents lstGelirGider As System.Windows.Forms.ListView
    Friend WithEvents lstSistem As System.Windows.Forms.ListView
    Friend WithEvents lstRapor As System.Windows.Forms.ListView
    Friend WithEvents tmrsaat As System.Windows.Forms.Timer
End Class
