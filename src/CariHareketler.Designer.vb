<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CariHareketler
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
        Dim Tarih As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CariHareketler))
        Dim IslemTipi As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Aciklama As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Borc As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Alacak As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim PocketIslemNo As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim KasaKodu As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim KasaAdi As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Borc1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Alacak1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Aciklama1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim StokKodu As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim StokAdi As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim FaturaMiktari As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Birim As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim KdvsizBirimFiyat As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim KdvliBirimFiyat As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Isk1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Isk2 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Isk3 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim Isk4 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim KdvOrani As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim GenelTutar As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.TBLCARIISLEMLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PocketDataSet = New DalviNia.PocketDataSet()
        Me.TBLCARIISLEMLERDataGrid = New System.Windows.Forms.DataGrid()
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        Me.BakiyeDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.TBLKASAHAREKETLERIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKASAHAREKETLERIDataGrid = New System.Windows.Forms.DataGrid()
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        Me.TBLCARIISLEMLERTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLCARIISLEMLERTableAdapter()
        Me.TBLKASAHAREKETLERITableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLKASAHAREKETLERITableAdapter()
        Me.TBLSTOKHARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKHARTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter()
        Me.TBLSTOKHARDataGrid = New System.Windows.Forms.DataGrid()
        Me.TBLSTOKHARTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnyazdir = New System.Windows.Forms.PictureBox()
        Me.btngeri = New System.Windows.Forms.PictureBox()
        Me.btnincele = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.TBLCARIISLEMLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKASAHAREKETLERIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tarih
        '
        Tarih.Format = ""
        Tarih.FormatInfo = Nothing
        Tarih.HeaderText = "Tarih"
        Tarih.MappingName = "Tarih"
        Tarih.NullText = ""
        '
        'IslemTipi
        '
        IslemTipi.Format = ""
        IslemTipi.FormatInfo = Nothing
        IslemTipi.HeaderText = "I.Tipi"
        IslemTipi.MappingName = "IslemTipi"
        IslemTipi.NullText = ""
        '
        'Aciklama
        '
        Aciklama.Format = ""
        Aciklama.FormatInfo = Nothing
        Aciklama.HeaderText = "Açıklama"
        Aciklama.MappingName = "Aciklama"
        Aciklama.NullText = ""
        Aciklama.Width = 75
        '
        'Borc
        '
        Borc.Format = ""
        Borc.FormatInfo = Nothing
        Borc.HeaderText = "Borç"
        Borc.MappingName = "Borc"
        Borc.NullText = "0"
        '
        'Alacak
        '
        Alacak.Format = ""
        Alacak.FormatInfo = Nothing
        Alacak.HeaderText = "Alacak"
        Alacak.MappingName = "Alacak"
        Alacak.NullText = "0"
        '
        'PocketIslemNo
        '
        PocketIslemNo.Format = ""
        PocketIslemNo.FormatInfo = Nothing
        PocketIslemNo.HeaderText = "I.No"
        PocketIslemNo.MappingName = "PocketIslemNo"
        PocketIslemNo.NullText = ""
        PocketIslemNo.Width = 35
        '
        'KasaKodu
        '
        KasaKodu.Format = ""
        KasaKodu.FormatInfo = Nothing
        KasaKodu.HeaderText = "K.Kodu"
        KasaKodu.MappingName = "KasaKodu"
        KasaKodu.NullText = ""
        '
        'KasaAdi
        '
        KasaAdi.Format = ""
        KasaAdi.FormatInfo = Nothing
        KasaAdi.HeaderText = "Kasa Adı"
        KasaAdi.MappingName = "KasaAdi"
        KasaAdi.NullText = ""
        '
        'Borc1
        '
        Borc1.Format = ""
        Borc1.FormatInfo = Nothing
        Borc1.HeaderText = "Borç"
        Borc1.MappingName = "Borc"
        Borc1.NullText = "0"
        '
        'Alacak1
        '
        Alacak1.Format = ""
        Alacak1.FormatInfo = Nothing
        Alacak1.HeaderText = "Alacak"
        Alacak1.MappingName = "Alacak"
        Alacak1.NullText = "0"
        '
        'Aciklama1
        '
        Aciklama1.Format = ""
        Aciklama1.FormatInfo = Nothing
        Aciklama1.HeaderText = "Açıklama"
        Aciklama1.MappingName = "Aciklama"
        Aciklama1.NullText = ""
        '
        'StokKodu
        '
        StokKodu.Format = ""
        StokKodu.FormatInfo = Nothing
        StokKodu.HeaderText = "S.Kodu"
        StokKodu.MappingName = "StokKodu"
        StokKodu.NullText = ""
        '
        'StokAdi
        '
        StokAdi.Format = ""
        StokAdi.FormatInfo = Nothing
        StokAdi.HeaderText = "Stok Adı"
        StokAdi.MappingName = "StokAdi"
        StokAdi.NullText = ""
        StokAdi.Width = 75
        '
        'FaturaMiktari
        '
        FaturaMiktari.Format = ""
        FaturaMiktari.FormatInfo = Nothing
        FaturaMiktari.HeaderText = "Mkt"
        FaturaMiktari.MappingName = "FaturaMiktari"
        FaturaMiktari.NullText = "0"
        FaturaMiktari.Width = 35
        '
        'Birim
        '
        Birim.Format = ""
        Birim.FormatInfo = Nothing
        Birim.HeaderText = "Brm"
        Birim.MappingName = "Birim"
        Birim.NullText = ""
        Birim.Width = 35
        '
        'KdvsizBirimFiyat
        '
        KdvsizBirimFiyat.Format = ""
        KdvsizBirimFiyat.FormatInfo = Nothing
        KdvsizBirimFiyat.HeaderText = "KdvsizB.Fyt"
        KdvsizBirimFiyat.MappingName = "KdvsizBirimFiyat"
        KdvsizBirimFiyat.NullText = "0"
        '
        'KdvliBirimFiyat
        '
        KdvliBirimFiyat.Format = ""
        KdvliBirimFiyat.FormatInfo = Nothing
        KdvliBirimFiyat.HeaderText = "KdvliB.Fyt"
        KdvliBirimFiyat.MappingName = "KdvliBirimFiyat"
        KdvliBirimFiyat.NullText = "0"
        '
        'Isk1
        '
        Isk1.Format = ""
        Isk1.FormatInfo = Nothing
        Isk1.HeaderText = "Isk1"
        Isk1.MappingName = "Isk1"
        Isk1.NullText = "0"
        Isk1.Width = 35
        '
        'Isk2
        '
        Isk2.Format = ""
        Isk2.FormatInfo = Nothing
        Isk2.HeaderText = "Isk2"
        Isk2.MappingName = "Isk2"
        Isk2.NullText = "0"
        Isk2.Width = 35
        '
        'Isk3
        '
        Isk3.Format = ""
        Isk3.FormatInfo = Nothing
        Isk3.HeaderText = "Isk3"
        Isk3.MappingName = "Isk3"
        Isk3.NullText = "0"
        Isk3.Width = 35
        '
        'Isk4
        '
        Isk4.Format = ""
        Isk4.FormatInfo = Nothing
        Isk4.HeaderText = "Isk4"
        Isk4.MappingName = "Isk4"
        Isk4.NullText = "0"
        Isk4.Width = 35
        '
        'KdvOrani
        '
        KdvOrani.Format = ""
        KdvOrani.FormatInfo = Nothing
        KdvOrani.HeaderText = "Kdv"
        KdvOrani.MappingName = "KdvOrani"
        KdvOrani.NullText = "0"
        KdvOrani.Width = 35
        '
        'GenelTutar
        '
        GenelTutar.Format = ""
        GenelTutar.FormatInfo = Nothing
        GenelTutar.HeaderText = "G.Tutar"
        GenelTutar.MappingName = "GenelTutar"
        GenelTutar.NullText = "0"
        '
        'TBLCARIISLEMLERBindingSource
        '
        Me.TBLCARIISLEMLERBindingSource.DataMember = "TBLCARIISLEMLER"
        Me.TBLCARIISLEMLERBindingSource.DataSource = Me.PocketDataSet
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLCARIISLEMLERDataGrid
        '
        Me.TBLCARIISLEMLERDataGrid.BackgroundColor = System.Drawing.Color.SlateGray
        Me.TBLCARIISLEMLERDataGrid.DataSource = Me.TBLCARIISLEMLERBindingSource
        Me.TBLCARIISLEMLERDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLCARIISLEMLERDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.TBLCARIISLEMLERDataGrid.Name = "TBLCARIISLEMLERDataGrid"
        Me.TBLCARIISLEMLERDataGrid.RowHeadersVisible = False
        Me.TBLCARIISLEMLERDataGrid.Size = New System.Drawing.Size(240, 156)
        Me.TBLCARIISLEMLERDataGrid.TabIndex = 0
        Me.TBLCARIISLEMLERDataGrid.TableStyles.Add(Me.TBLCARIISLEMLERTableStyleDataGridTableStyle)
        '
        'TBLCARIISLEMLERTableStyleDataGridTableStyle
        '
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(Tarih)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(IslemTipi)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(Borc)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(Alacak)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.BakiyeDataGridTextBoxColumn)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(Aciklama)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.GridColumnStyles.Add(PocketIslemNo)
        Me.TBLCARIISLEMLERTableStyleDataGridTableStyle.MappingName = "TBLCARIISLEMLER"
        '
        'BakiyeDataGridTextBoxColumn
        '
        Me.BakiyeDataGridTextBoxColumn.Format = ""
        Me.BakiyeDataGridTextBoxColumn.FormatInfo = Nothing
        Me.BakiyeDataGridTextBoxColumn.HeaderText = "Bakiye"
        Me.BakiyeDataGridTextBoxColumn.MappingName = "Bakiye"
        Me.BakiyeDataGridTextBoxColumn.NullText = "0"
        '
        'TBLKASAHAREKETLERIBindingSource
        '
        Me.TBLKASAHAREKETLERIBindingSource.DataMember = "TBLKASAHAREKETLERI"
        Me.TBLKASAHAREKETLERIBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLKASAHAREKETLERIDataGrid
        '
        Me.TBLKASAHAREKETLERIDataGrid.BackgroundColor = System.Drawing.Color.Maroon
        Me.TBLKASAHAREKETLERIDataGrid.DataSource = Me.TBLKASAHAREKETLERIBindingSource
        Me.TBLKASAHAREKETLERIDataGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TBLKASAHAREKETLERIDataGrid.Location = New System.Drawing.Point(0, 226)
        Me.TBLKASAHAREKETLERIDataGrid.Name = "TBLKASAHAREKETLERIDataGrid"
        Me.TBLKASAHAREKETLERIDataGrid.RowHeadersVisible = False
        Me.TBLKASAHAREKETLERIDataGrid.Size = New System.Drawing.Size(240, 55)
        Me.TBLKASAHAREKETLERIDataGrid.TabIndex = 7
        Me.TBLKASAHAREKETLERIDataGrid.TableStyles.Add(Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle)
        '
        'TBLKASAHAREKETLERITableStyleDataGridTableStyle
        '
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(KasaKodu)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(KasaAdi)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(Borc1)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(Alacak1)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(Aciklama1)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.MappingName = "TBLKASAHAREKETLERI"
        '
        'TBLCARIISLEMLERTableAdapter
        '
        Me.TBLCARIISLEMLERTableAdapter.ClearBeforeFill = True
        '
        'TBLKASAHAREKETLERITableAdapter
        '
        Me.TBLKASAHAREKETLERITableAdapter.ClearBeforeFill = True
        '
        'TBLSTOKHARBindingSource
        '
        Me.TBLSTOKHARBindingSource.DataMember = "TBLSTOKHAR"
        Me.TBLSTOKHARBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSTOKHARTableAdapter
        '
        Me.TBLSTOKHARTableAdapter.ClearBeforeFill = True
        '
        'TBLSTOKHARDataGrid
        '
        Me.TBLSTOKHARDataGrid.BackgroundColor = System.Drawing.Color.Maroon
        Me.TBLSTOKHARDataGrid.DataSource = Me.TBLSTOKHARBindingSource
        Me.TBLSTOKHARDataGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TBLSTOKHARDataGrid.Location = New System.Drawing.Point(0, 156)
        Me.TBLSTOKHARDataGrid.Name = "TBLSTOKHARDataGrid"
        Me.TBLSTOKHARDataGrid.Size = New System.Drawing.Size(240, 70)
        Me.TBLSTOKHARDataGrid.TabIndex = 10
        Me.TBLSTOKHARDataGrid.TableStyles.Add(Me.TBLSTOKHARTableStyleDataGridTableStyle)
        Me.TBLSTOKHARDataGrid.Visible = False
        '
        'TBLSTOKHARTableStyleDataGridTableStyle
        '
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(StokKodu)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(StokAdi)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(FaturaMiktari)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Birim)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(KdvsizBirimFiyat)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(KdvliBirimFiyat)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Isk1)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Isk2)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Isk3)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(Isk4)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(KdvOrani)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.GridColumnStyles.Add(GenelTutar)
        Me.TBLSTOKHARTableStyleDataGridTableStyle.MappingName = "TBLSTOKHAR"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btnyazdir)
        Me.Panel1.Controls.Add(Me.btngeri)
        Me.Panel1.Controls.Add(Me.btnincele)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 281)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 39)
        '
        'btnyazdir
        '
        Me.btnyazdir.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnyazdir.Image = CType(resources.GetObject("btnyazdir.Image"), System.Drawing.Image)
        Me.btnyazdir.Location = New System.Drawing.Point(40, 0)
        Me.btnyazdir.Name = "btnyazdir"
        Me.btnyazdir.Size = New System.Drawing.Size(40, 39)
        Me.btnyazdir.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btngeri
        '
        Me.btngeri.Dock = System.Windows.Forms.DockStyle.Right
        Me.btngeri.Image = CType(resources.GetObject("btngeri.Image"), System.Drawing.Image)
        Me.btngeri.Location = New System.Drawing.Point(200, 0)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(40, 39)
        Me.btngeri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'btnincele
        '
        Me.btnincele.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnincele.Image = CType(resources.GetObject("btnincele.Image"), System.Drawing.Image)
        Me.btnincele.Location = New System.Drawing.Point(0, 0)
        Me.btnincele.Name = "btnincele"
        Me.btnincele.Size = New System.Drawing.Size(40, 39)
        Me.btnincele.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnincele.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(240, 39)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'CariHareketler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.TBLCARIISLEMLERDataGrid)
        Me.Controls.Add(Me.TBLSTOKHARDataGrid)
        Me.Controls.Add(Me.TBLKASAHAREKETLERIDataGrid)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "CariHareketler"
        Me.Text = "Cari Hareketler"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TBLCARIISLEMLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLKASAHAREKETLERIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLCARIISLEMLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCARIISLEMLERTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLCARIISLEMLERTableAdapter
    Friend WithEvents TBLCARIISLEMLERDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLCARIISLEMLERTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents BakiyeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TBLKASAHAREKETLERIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKASAHAREKETLERITableAdapter As DalviNia.PocketDataSetTableAdapters.TBLKASAHAREKETLERITableAdapter
    Friend WithEvents TBLKASAHAREKETLERIDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLKASAHAREKETLERITableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents TBLSTOKHARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSTOKHARTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter
    Friend WithEvents TBLSTOKHARDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLSTOKHARTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnyazdir As System.Windows.Forms.PictureBox
    Friend WithEvents btngeri As System.Windows.Forms.PictureBox
    Friend WithEvents btnincele As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
