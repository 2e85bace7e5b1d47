<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login))
        Me.bardurum = New System.Windows.Forms.ProgressBar
        Me.lbladim = New System.Windows.Forms.Label
        Me.pnlonline = New System.Windows.Forms.Panel
        Me.chkonlineaktif = New System.Windows.Forms.CheckBox
        Me.TBLSABITLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.btnkaydet = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtfirma = New System.Windows.Forms.TextBox
        Me.txtsunucu = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbkullanici = New System.Windows.Forms.ComboBox
        Me.txtsifre = New System.Windows.Forms.TextBox
        Me.btngiris = New System.Windows.Forms.Button
        Me.btnkapat = New System.Windows.Forms.Button
        Me.btnonline = New System.Windows.Forms.Button
        Me.TBLSABITLERTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLSABITLERTableAdapter
        Me.TBLKULLANICILARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKULLANICILARTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLKULLANICILARTableAdapter
        Me.inputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.pnlonline.SuspendLayout()
        CType(Me.TBLSABITLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKULLANICILARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bardurum
        '
        Me.bardurum.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bardurum.Location = New System.Drawing.Point(0, 469)
        Me.bardurum.Maximum = 9
        Me.bardurum.Name = "bardurum"
        Me.bardurum.Size = New System.Drawing.Size(640, 11)
        '
        'lbladim
        '
        Me.lbladim.BackColor = System.Drawing.Color.White
        Me.lbladim.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbladim.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbladim.Location = New System.Drawing.Point(0, 451)
        Me.lbladim.Name = "lbladim"
        Me.lbladim.Size = New System.Drawing.Size(640, 18)
        '
        'pnlonline
        '
        Me.pnlonline.BackColor = System.Drawing.Color.Maroon
        Me.pnlonline.Controls.Add(Me.chkonlineaktif)
        Me.pnlonline.Controls.Add(Me.btnkaydet)
        Me.pnlonline.Controls.Add(Me.Label4)
        Me.pnlonline.Controls.Add(Me.Label3)
        Me.pnlonline.Controls.Add(Me.txtfirma)
        Me.pnlonline.Controls.Add(Me.txtsunucu)
        Me.pnlonline.Location = New System.Drawing.Point(4, 121)
        Me.pnlonline.Name = "pnlonline"
        Me.pnlonline.Size = New System.Drawing.Size(240, 109)
        Me.pnlonline.Visible = False
        '
        'chkonlineaktif
        '
        Me.chkonlineaktif.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TBLSABITLERBindingSource, "Online", True))
        Me.chkonlineaktif.ForeColor = System.Drawing.Color.White
        Me.chkonlineaktif.Location = New System.Drawing.Point(76, 60)
        Me.chkonlineaktif.Name = "chkonlineaktif"
        Me.chkonlineaktif.Size = New System.Drawing.Size(145, 20)
        Me.chkonlineaktif.TabIndex = 11
        Me.chkonlineaktif.Text = "Online Bağlantı"
        '
        'TBLSABITLERBindingSource
        '
        Me.TBLSABITLERBindingSource.DataMember = "TBLSABITLER"
        Me.TBLSABITLERBindingSource.DataSource = Me.PocketDataSet
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnkaydet
        '
        Me.btnkaydet.Location = New System.Drawing.Point(76, 86)
        Me.btnkaydet.Name = "btnkaydet"
        Me.btnkaydet.Size = New System.Drawing.Size(150, 20)
        Me.btnkaydet.TabIndex = 10
        Me.btnkaydet.Text = "Kaydet"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(4, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 16)
        Me.Label4.Text = "Firma : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(4, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 16)
        Me.Label3.Text = "Sunucu : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtfirma
        '
        Me.txtfirma.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSABITLERBindingSource, "Firma", True))
        Me.txtfirma.Location = New System.Drawing.Point(76, 33)
        Me.txtfirma.Name = "txtfirma"
        Me.txtfirma.Size = New System.Drawing.Size(150, 23)
        Me.txtfirma.TabIndex = 1
        '
        'txtsunucu
        '
        Me.txtsunucu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TBLSABITLERBindingSource, "Sunucu", True))
        Me.txtsunucu.Location = New System.Drawing.Point(76, 6)
        Me.txtsunucu.Name = "txtsunucu"
        Me.txtsunucu.Size = New System.Drawing.Size(150, 23)
        Me.txtsunucu.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(4, 141)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 16)
        Me.Label1.Text = "Kullanıcı : "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(4, 169)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.Text = "Şifre : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmbkullanici
        '
        Me.cmbkullanici.Location = New System.Drawing.Point(77, 137)
        Me.cmbkullanici.Name = "cmbkullanici"
        Me.cmbkullanici.Size = New System.Drawing.Size(149, 23)
        Me.cmbkullanici.TabIndex = 7
        '
        'txtsifre
        '
        Me.txtsifre.Location = New System.Drawing.Point(77, 165)
        Me.txtsifre.Name = "txtsifre"
        Me.txtsifre.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtsifre.Size = New System.Drawing.Size(149, 23)
        Me.txtsifre.TabIndex = 8
        '
        'btngiris
        '
        Me.btngiris.Location = New System.Drawing.Point(154, 192)
        Me.btngiris.Name = "btngiris"
        Me.btngiris.Size = New System.Drawing.Size(72, 20)
        Me.btngiris.TabIndex = 9
        Me.btngiris.Text = "Giriş"
        '
        'btnkapat
        '
        Me.btnkapat.Location = New System.Drawing.Point(76, 192)
        Me.btnkapat.Name = "btnkapat"
        Me.btnkapat.Size = New System.Drawing.Size(72, 20)
        Me.btnkapat.TabIndex = 10
        Me.btnkapat.Text = "Kapat"
        '
        'btnonline
        '
        Me.btnonline.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.btnonline.Location = New System.Drawing.Point(216, 0)
        Me.btnonline.Name = "btnonline"
        Me.btnonline.Size = New System.Drawing.Size(24, 16)
        Me.btnonline.TabIndex = 11
        Me.btnonline.Text = "<>"
        '
        'TBLSABITLERTableAdapter
        '
        Me.TBLSABITLERTableAdapter.ClearBeforeFill = True
        '
        'TBLKULLANICILARBindingSource
        '
        Me.TBLKULLANICILARBindingSource.DataMember = "TBLKULLANICILAR"
        Me.TBLKULLANICILARBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLKULLANICILARTableAdapter
        '
        Me.TBLKULLANICILARTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(640, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(0, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(640, 15)
        Me.Label5.Text = "v3.0build14052014"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.pnlonline)
        Me.Controls.Add(Me.btnonline)
        Me.Controls.Add(Me.btnkapat)
        Me.Controls.Add(Me.btngiris)
        Me.Controls.Add(Me.txtsifre)
        Me.Controls.Add(Me.cmbkullanici)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbladim)
        Me.Controls.Add(Me.bardurum)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Login"
        Me.Text = "DalviNia Pocket Edition"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlonline.ResumeLayout(False)
        CType(Me.TBLSABITLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLKULLANICILARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bardurum As System.Windows.Forms.ProgressBar
    Friend WithEvents lbladim As System.Windows.Forms.Label
    Friend WithEvents pnlonline As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbkullanici As System.Windows.Forms.ComboBox
    Friend WithEvents txtsifre As System.Windows.Forms.TextBox
    Friend WithEvents btngiris As System.Windows.Forms.Button
    Friend WithEvents btnkapat As System.Windows.Forms.Button
    Friend WithEvents btnonline As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtfirma As System.Windows.Forms.TextBox
    Friend WithEvents txtsunucu As System.Windows.Forms.TextBox
    Friend WithEvents chkonlineaktif As System.Windows.Forms.CheckBox
    Friend WithEvents btnkaydet As System.Windows.Forms.Button
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLSABITLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSABITLERTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLSABITLERTableAdapter
    Friend WithEvents TBLKULLANICILARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKULLANICILARTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLKULLANICILARTableAdapter
    Friend WithEvents inputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
