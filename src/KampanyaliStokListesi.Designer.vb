<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KampanyaliStokListesi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KampanyaliStokListesi))
        Me.TBLKAMPANYALISTOKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.TBLKAMPANYALISTOKTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.SecilenCariKodu = New System.Windows.Forms.DataGridTextBoxColumn
        Me.StokAdi = New System.Windows.Forms.DataGridTextBoxColumn
        Me.KdvDahilFiyat = New System.Windows.Forms.DataGridTextBoxColumn
        Me.KdvHaricFiyat = New System.Windows.Forms.DataGridTextBoxColumn
        Me.KampanyaAdi = New System.Windows.Forms.DataGridTextBoxColumn
        Me.BaslangicTarihi = New System.Windows.Forms.DataGridTextBoxColumn
        Me.BitisTarihi = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Aciklama1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Aciklama2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Iskonto1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Iskonto2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Iskonto3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Iskonto4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Iskonto5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Iskonto6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblCariAlani = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnsatirekle = New System.Windows.Forms.PictureBox
        Me.btngeri = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TBLKAMPANYALISTOKTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLKAMPANYALISTOKTableAdapter
        CType(Me.TBLKAMPANYALISTOKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TBLKAMPANYALISTOKBindingSource
        '
        Me.TBLKAMPANYALISTOKBindingSource.DataMember = "TBLKAMPANYALISTOK"
        Me.TBLKAMPANYALISTOKBindingSource.DataSource = Me.PocketDataSet
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGrid1.DataSource = Me.TBLKAMPANYALISTOKBindingSource
        Me.DataGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid1.Location = New System.Drawing.Point(0, 39)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(640, 441)
        Me.DataGrid1.TabIndex = 0
        Me.DataGrid1.TableStyles.Add(Me.TBLKAMPANYALISTOKTableStyle1)
        '
        'TBLKAMPANYALISTOKTableStyle1
        '
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.SecilenCariKodu)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.StokAdi)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.KdvDahilFiyat)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.KdvHaricFiyat)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.KampanyaAdi)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.BaslangicTarihi)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.BitisTarihi)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.Aciklama1)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.Aciklama2)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.Iskonto1)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.Iskonto2)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.Iskonto3)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.Iskonto4)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.Iskonto5)
        Me.TBLKAMPANYALISTOKTableStyle1.GridColumnStyles.Add(Me.Iskonto6)
        Me.TBLKAMPANYALISTOKTableStyle1.MappingName = "TBLKAMPANYALISTOK"
        '
        'SecilenCariKodu
        '
        Me.SecilenCariKodu.Format = ""
        Me.SecilenCariKodu.FormatInfo = Nothing
        Me.SecilenCariKodu.HeaderText = "Seç"
        Me.SecilenCariKodu.MappingName = "SecilenCariKodu"
        Me.SecilenCariKodu.NullText = "_"
        Me.SecilenCariKodu.Width = 25
        '
        'StokAdi
        '
        Me.StokAdi.Format = ""
        Me.StokAdi.FormatInfo = Nothing
        Me.StokAdi.HeaderText = "Stok Adı"
        Me.StokAdi.MappingName = "StokAdi"
        Me.StokAdi.Width = 180
        '
        'KdvDahilFiyat
        '
        Me.KdvDahilFiyat.Format = ""
        Me.KdvDahilFiyat.FormatInfo = Nothing
        Me.KdvDahilFiyat.HeaderText = "Kdv Dahil"
        Me.KdvDahilFiyat.MappingName = "KdvDahilFiyat"
        Me.KdvDahilFiyat.Width = 57
        '
        'KdvHaricFiyat
        '
        Me.KdvHaricFiyat.Format = ""
        Me.KdvHaricFiyat.FormatInfo = Nothing
        Me.KdvHaricFiyat.HeaderText = "Kdv Hariç"
        Me.KdvHaricFiyat.MappingName = "KdvHaricFiyat"
        Me.KdvHaricFiyat.Width = 57
        '
        'KampanyaAdi
        '
        Me.KampanyaAdi.Format = ""
        Me.KampanyaAdi.FormatInfo = Nothing
        Me.KampanyaAdi.HeaderText = "Kampanya Adı"
        Me.KampanyaAdi.MappingName = "KampanyaAdi"
        Me.KampanyaAdi.Width = 100
        '
        'BaslangicTarihi
        '
        Me.BaslangicTarihi.Format = ""
        Me.BaslangicTarihi.FormatInfo = Nothing
        Me.BaslangicTarihi.HeaderText = "Başlangıç Tarihi"
        Me.BaslangicTarihi.MappingName = "BaslangicTarihi"
        '
        'BitisTarihi
        '
        Me.BitisTarihi.Format = ""
        Me.BitisTarihi.FormatInfo = Nothing
        Me.BitisTarihi.HeaderText = "Bitiş Tarihi"
        Me.BitisTarihi.MappingName = "BitisTarihi"
        '
        'Aciklama1
        '
        Me.Aciklama1.Format = ""
        Me.Aciklama1.FormatInfo = Nothing
        Me.Aciklama1.HeaderText = "Açıklama - 1"
        Me.Aciklama1.MappingName = "Aciklama1"
        Me.Aciklama1.Width = 150
        '
        'Aciklama2
        '
        Me.Aciklama2.Format = ""
        Me.Aciklama2.FormatInfo = Nothing
        Me.Aciklama2.HeaderText = "Açıklama - 2"
        Me.Aciklama2.MappingName = "Aciklama2"
        Me.Aciklama2.Width = 150
        '
        'Iskonto1
        '
        Me.Iskonto1.Format = ""
        Me.Iskonto1.FormatInfo = Nothing
        Me.Iskonto1.HeaderText = "Iskonto1"
        Me.Iskonto1.MappingName = "Iskonto1"
        '
        'Iskonto2
        '
        Me.Iskonto2.Format = ""
        Me.Iskonto2.FormatInfo = Nothing
        Me.Iskonto2.HeaderText = "Iskonto2"
        Me.Iskonto2.MappingName = "Iskonto2"
        '
        'Iskonto3
        '
        Me.Iskonto3.Format = ""
        Me.Iskonto3.FormatInfo = Nothing
        Me.Iskonto3.HeaderText = "Iskonto3"
        Me.Iskonto3.MappingName = "Iskonto3"
        '
        'Iskonto4
        '
        Me.Iskonto4.Format = ""
        Me.Iskonto4.FormatInfo = Nothing
        Me.Iskonto4.HeaderText = "Iskonto4"
        Me.Iskonto4.MappingName = "Iskonto4"
        '
        'Iskonto5
        '
        Me.Iskonto5.Format = ""
        Me.Iskonto5.FormatInfo = Nothing
        Me.Iskonto5.HeaderText = "Iskonto5"
        Me.Iskonto5.MappingName = "Iskonto5"
        '
        'Iskonto6
        '
        Me.Iskonto6.Format = ""
        Me.Iskonto6.FormatInfo = Nothing
        Me.Iskonto6.HeaderText = "Iskonto6"
        Me.Iskonto6.MappingName = "Iskonto6"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.btnsatirekle)
        Me.Panel1.Controls.Add(Me.btngeri)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 39)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblCariAlani)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(40, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(570, 39)
        '
        'lblCariAlani
        '
        Me.lblCariAlani.BackColor = System.Drawing.SystemColors.MenuText
        Me.lblCariAlani.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblCariAlani.ForeColor = System.Drawing.Color.White
        Me.lblCariAlani.Location = New System.Drawing.Point(0, 3)
        Me.lblCariAlani.Name = "lblCariAlani"
        Me.lblCariAlani.Size = New System.Drawing.Size(570, 18)
        Me.lblCariAlani.Text = "..."
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.MenuText
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(570, 18)
        Me.Label1.Text = "İşaretlemek için kayda tıklayınız.."
        '
        'btnsatirekle
        '
        Me.btnsatirekle.BackColor = System.Drawing.Color.White
        Me.btnsatirekle.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnsatirekle.Image = CType(resources.GetObject("btnsatirekle.Image"), System.Drawing.Image)
        Me.btnsatirekle.Location = New System.Drawing.Point(0, 0)
        Me.btnsatirekle.Name = "btnsatirekle"
        Me.btnsatirekle.Size = New System.Drawing.Size(40, 39)
        Me.btnsatirekle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(640, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'TBLKAMPANYALISTOKTableAdapter
        '
        Me.TBLKAMPANYALISTOKTableAdapter.ClearBeforeFill = True
        '
        'KampanyaliStokListesi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "KampanyaliStokListesi"
        Me.Text = "KampanyaliStokListesi"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TBLKAMPANYALISTOKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLKAMPANYALISTOKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKAMPANYALISTOKTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLKAMPANYALISTOKTableAdapter
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents TBLKAMPANYALISTOKTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents KampanyaAdi As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents StokAdi As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents KdvDahilFiyat As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents KdvHaricFiyat As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents BitisTarihi As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents BaslangicTarihi As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Aciklama1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Aciklama2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Iskonto1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Iskonto2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Iskonto3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Iskonto4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Iskonto5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Iskonto6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btngeri As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SecilenCariKodu As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents btnsatirekle As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblCariAlani As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
