<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KasaIslemleri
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
        Dim CariKoduBS As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariAdiBS As System.Windows.Forms.DataGridTextBoxColumn
        Dim GirenBS As System.Windows.Forms.DataGridTextBoxColumn
        Dim CikanBS As System.Windows.Forms.DataGridTextBoxColumn
        Dim BakiyeBS As System.Windows.Forms.DataGridTextBoxColumn
        Dim TarihBS As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariKoduH As System.Windows.Forms.DataGridTextBoxColumn
        Dim CariAdiH As System.Windows.Forms.DataGridTextBoxColumn
        Dim Borc As System.Windows.Forms.DataGridTextBoxColumn
        Dim Alacak As System.Windows.Forms.DataGridTextBoxColumn
        Dim TCTipi As System.Windows.Forms.DataGridTextBoxColumn
        Dim Aciklama As System.Windows.Forms.DataGridTextBoxColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KasaIslemleri))
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.TBLKASAHAREKETLERIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKASAHAREKETLERITableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLKASAHAREKETLERITableAdapter
        Me.btngeri = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TBLKASABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKASATableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLKASATableAdapter
        Me.TBLKASADataGrid = New System.Windows.Forms.DataGrid
        Me.TBLKASATableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.TBLKASAHAREKETLERIDataGrid = New System.Windows.Forms.DataGrid
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnsil = New System.Windows.Forms.PictureBox
        CariKoduBS = New System.Windows.Forms.DataGridTextBoxColumn
        CariAdiBS = New System.Windows.Forms.DataGridTextBoxColumn
        GirenBS = New System.Windows.Forms.DataGridTextBoxColumn
        CikanBS = New System.Windows.Forms.DataGridTextBoxColumn
        BakiyeBS = New System.Windows.Forms.DataGridTextBoxColumn
        TarihBS = New System.Windows.Forms.DataGridTextBoxColumn
        CariKoduH = New System.Windows.Forms.DataGridTextBoxColumn
        CariAdiH = New System.Windows.Forms.DataGridTextBoxColumn
        Borc = New System.Windows.Forms.DataGridTextBoxColumn
        Alacak = New System.Windows.Forms.DataGridTextBoxColumn
        TCTipi = New System.Windows.Forms.DataGridTextBoxColumn
        Aciklama = New System.Windows.Forms.DataGridTextBoxColumn
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKASAHAREKETLERIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKASABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CariKoduBS
        '
        CariKoduBS.Format = ""
        CariKoduBS.FormatInfo = Nothing
        CariKoduBS.HeaderText = "Kodu"
        CariKoduBS.MappingName = "KasaKodu"
        CariKoduBS.NullText = ""
        CariKoduBS.Width = 35
        '
        'CariAdiBS
        '
        CariAdiBS.Format = ""
        CariAdiBS.FormatInfo = Nothing
        CariAdiBS.HeaderText = "K.Adı"
        CariAdiBS.MappingName = "KasaAdi"
        '
        'GirenBS
        '
        GirenBS.Format = ""
        GirenBS.FormatInfo = Nothing
        GirenBS.HeaderText = "Giren"
        GirenBS.MappingName = "Giren"
        GirenBS.NullText = "0"
        GirenBS.Width = 40
        '
        'CikanBS
        '
        CikanBS.Format = ""
        CikanBS.FormatInfo = Nothing
        CikanBS.HeaderText = "Çıkan"
        CikanBS.MappingName = "Cikan"
        CikanBS.NullText = "0"
        CikanBS.Width = 40
        '
        'BakiyeBS
        '
        BakiyeBS.Format = ""
        BakiyeBS.FormatInfo = Nothing
        BakiyeBS.HeaderText = "Bakiye"
        BakiyeBS.MappingName = "Bakiye"
        BakiyeBS.NullText = "0"
        BakiyeBS.Width = 40
        '
        'TarihBS
        '
        TarihBS.Format = ""
        TarihBS.FormatInfo = Nothing
        TarihBS.HeaderText = "Tarih"
        TarihBS.MappingName = "Tarih"
        '
        'CariKoduH
        '
        CariKoduH.Format = ""
        CariKoduH.FormatInfo = Nothing
        CariKoduH.HeaderText = "C.Kodu"
        CariKoduH.MappingName = "CariKodu"
        '
        'CariAdiH
        '
        CariAdiH.Format = ""
        CariAdiH.FormatInfo = Nothing
        CariAdiH.HeaderText = "Cari Adı"
        CariAdiH.MappingName = "CariAdi"
        '
        'Borc
        '
        Borc.Format = ""
        Borc.FormatInfo = Nothing
        Borc.HeaderText = "Borç"
        Borc.MappingName = "Borc"
        '
        'Alacak
        '
        Alacak.Format = ""
        Alacak.FormatInfo = Nothing
        Alacak.HeaderText = "Alacak"
        Alacak.MappingName = "Alacak"
        '
        'TCTipi
        '
        TCTipi.Format = ""
        TCTipi.FormatInfo = Nothing
        TCTipi.HeaderText = "I.Tipi"
        TCTipi.MappingName = "IslemTipi"
        '
        'Aciklama
        '
        Aciklama.Format = ""
        Aciklama.FormatInfo = Nothing
        Aciklama.HeaderText = "Açıklama"
        Aciklama.MappingName = "Aciklama"
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLKASAHAREKETLERIBindingSource
        '
        Me.TBLKASAHAREKETLERIBindingSource.DataMember = "TBLKASAHAREKETLERI"
        Me.TBLKASAHAREKETLERIBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLKASAHAREKETLERITableAdapter
        '
        Me.TBLKASAHAREKETLERITableAdapter.ClearBeforeFill = True
        '
        'btngeri
        '
        Me.btngeri.Dock = System.Windows.Forms.DockStyle.Right
        Me.btngeri.Image = CType(resources.GetObject("btngeri.Image"), System.Drawing.Image)
        Me.btngeri.Location = New System.Drawing.Point(600, 0)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(40, 39)
        Me.btngeri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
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
        'TBLKASABindingSource
        '
        Me.TBLKASABindingSource.DataMember = "TBLKASA"
        Me.TBLKASABindingSource.DataSource = Me.PocketDataSet
        '
        'TBLKASATableAdapter
        '
        Me.TBLKASATableAdapter.ClearBeforeFill = True
        '
        'TBLKASADataGrid
        '
        Me.TBLKASADataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLKASADataGrid.DataSource = Me.TBLKASABindingSource
        Me.TBLKASADataGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.TBLKASADataGrid.Location = New System.Drawing.Point(0, 0)
        Me.TBLKASADataGrid.Name = "TBLKASADataGrid"
        Me.TBLKASADataGrid.RowHeadersVisible = False
        Me.TBLKASADataGrid.Size = New System.Drawing.Size(640, 82)
        Me.TBLKASADataGrid.TabIndex = 2
        Me.TBLKASADataGrid.TableStyles.Add(Me.TBLKASATableStyleDataGridTableStyle)
        '
        'TBLKASATableStyleDataGridTableStyle
        '
        Me.TBLKASATableStyleDataGridTableStyle.GridColumnStyles.Add(CariKoduBS)
        Me.TBLKASATableStyleDataGridTableStyle.GridColumnStyles.Add(CariAdiBS)
        Me.TBLKASATableStyleDataGridTableStyle.GridColumnStyles.Add(GirenBS)
        Me.TBLKASATableStyleDataGridTableStyle.GridColumnStyles.Add(CikanBS)
        Me.TBLKASATableStyleDataGridTableStyle.GridColumnStyles.Add(BakiyeBS)
        Me.TBLKASATableStyleDataGridTableStyle.MappingName = "TBLKASA"
        '
        'TBLKASAHAREKETLERIDataGrid
        '
        Me.TBLKASAHAREKETLERIDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TBLKASAHAREKETLERIDataGrid.DataSource = Me.TBLKASAHAREKETLERIBindingSource
        Me.TBLKASAHAREKETLERIDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TBLKASAHAREKETLERIDataGrid.Location = New System.Drawing.Point(0, 82)
        Me.TBLKASAHAREKETLERIDataGrid.Name = "TBLKASAHAREKETLERIDataGrid"
        Me.TBLKASAHAREKETLERIDataGrid.RowHeadersVisible = False
        Me.TBLKASAHAREKETLERIDataGrid.Size = New System.Drawing.Size(640, 359)
        Me.TBLKASAHAREKETLERIDataGrid.TabIndex = 3
        Me.TBLKASAHAREKETLERIDataGrid.TableStyles.Add(Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle)
        '
        'TBLKASAHAREKETLERITableStyleDataGridTableStyle
        '
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(TarihBS)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(CariKoduH)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(CariAdiH)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(Borc)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(Alacak)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(TCTipi)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.GridColumnStyles.Add(Aciklama)
        Me.TBLKASAHAREKETLERITableStyleDataGridTableStyle.MappingName = "TBLKASAHAREKETLERI"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.btnsil)
        Me.Panel1.Controls.Add(Me.btngeri)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 39)
        '
        'btnsil
        '
        Me.btnsil.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnsil.Image = CType(resources.GetObject("btnsil.Image"), System.Drawing.Image)
        Me.btnsil.Location = New System.Drawing.Point(0, 0)
        Me.btnsil.Name = "btnsil"
        Me.btnsil.Size = New System.Drawing.Size(40, 39)
        Me.btnsil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'KasaIslemleri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.TBLKASAHAREKETLERIDataGrid)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TBLKASADataGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "KasaIslemleri"
        Me.Text = "Kasa İşlemleri"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLKASAHAREKETLERIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLKASABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLKASAHAREKETLERIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKASAHAREKETLERITableAdapter As DalviNia.PocketDataSetTableAdapters.TBLKASAHAREKETLERITableAdapter
    Friend WithEvents btngeri As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TBLKASABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKASATableAdapter As DalviNia.PocketDataSetTableAdapters.TBLKASATableAdapter
    Friend WithEvents TBLKASADataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLKASATableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents TBLKASAHAREKETLERIDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TBLKASAHAREKETLERITableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnsil As System.Windows.Forms.PictureBox
End Class
