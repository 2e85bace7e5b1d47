<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlisSatisDetayRaporu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AlisSatisDetayRaporu))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnrapor = New System.Windows.Forms.Button
        Me.dtbitis = New System.Windows.Forms.DateTimePicker
        Me.dtbaslangic = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblnkalan = New System.Windows.Forms.Label
        Me.lblvodeme = New System.Windows.Forms.Label
        Me.lblgiris = New System.Windows.Forms.Label
        Me.lblsatisiade = New System.Windows.Forms.Label
        Me.lblvkalan = New System.Windows.Forms.Label
        Me.lblalistoplam = New System.Windows.Forms.Label
        Me.lblnodeme = New System.Windows.Forms.Label
        Me.lblcikis = New System.Windows.Forms.Label
        Me.lblalisiade = New System.Windows.Forms.Label
        Me.lblntahsilat = New System.Windows.Forms.Label
        Me.lblvtahsilat = New System.Windows.Forms.Label
        Me.lblsatistoplam = New System.Windows.Forms.Label
        Me.chkcari = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btngeri = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.chkstok = New System.Windows.Forms.CheckBox
        Me.rdtum = New System.Windows.Forms.RadioButton
        Me.rdislem = New System.Windows.Forms.RadioButton
        Me.chksenettahsilat = New System.Windows.Forms.CheckBox
        Me.chktahsilat = New System.Windows.Forms.CheckBox
        Me.chktoplam = New System.Windows.Forms.CheckBox
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.TBLCARIKARTLARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCARIKARTLARTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLCARIKARTLARTableAdapter
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCARIKARTLARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnrapor.Location = New System.Drawing.Point(181, 4)
        Me.btnrapor.Name = "btnrapor"
        Me.btnrapor.Size = New System.Drawing.Size(50, 49)
        Me.btnrapor.TabIndex = 5
        Me.btnrapor.Text = "Yazdır"
        '
        'dtbitis
        '
        Me.dtbitis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtbitis.Location = New System.Drawing.Point(86, 31)
        Me.dtbitis.Name = "dtbitis"
        Me.dtbitis.Size = New System.Drawing.Size(92, 24)
        Me.dtbitis.TabIndex = 4
        '
        'dtbaslangic
        '
        Me.dtbaslangic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtbaslangic.Location = New System.Drawing.Point(86, 4)
        Me.dtbaslangic.Name = "dtbaslangic"
        Me.dtbaslangic.Size = New System.Drawing.Size(92, 24)
        Me.dtbaslangic.TabIndex = 3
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
        'lblnkalan
        '
        Me.lblnkalan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblnkalan.ForeColor = System.Drawing.Color.OldLace
        Me.lblnkalan.Location = New System.Drawing.Point(3, 236)
        Me.lblnkalan.Name = "lblnkalan"
        Me.lblnkalan.Size = New System.Drawing.Size(35, 15)
        Me.lblnkalan.Text = "0,00"
        Me.lblnkalan.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblnkalan.Visible = False
        '
        'lblvodeme
        '
        Me.lblvodeme.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblvodeme.ForeColor = System.Drawing.Color.OldLace
        Me.lblvodeme.Location = New System.Drawing.Point(7, 236)
        Me.lblvodeme.Name = "lblvodeme"
        Me.lblvodeme.Size = New System.Drawing.Size(31, 15)
        Me.lblvodeme.Text = "0,00"
        Me.lblvodeme.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblvodeme.Visible = False
        '
        'lblgiris
        '
        Me.lblgiris.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblgiris.Location = New System.Drawing.Point(7, 236)
        Me.lblgiris.Name = "lblgiris"
        Me.lblgiris.Size = New System.Drawing.Size(31, 15)
        Me.lblgiris.Text = "0,00"
        Me.lblgiris.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblgiris.Visible = False
        '
        'lblsatisiade
        '
        Me.lblsatisiade.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblsatisiade.Location = New System.Drawing.Point(7, 236)
        Me.lblsatisiade.Name = "lblsatisiade"
        Me.lblsatisiade.Size = New System.Drawing.Size(31, 15)
        Me.lblsatisiade.Text = "0,00"
        Me.lblsatisiade.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblsatisiade.Visible = False
        '
        'lblvkalan
        '
        Me.lblvkalan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblvkalan.ForeColor = System.Drawing.Color.OldLace
        Me.lblvkalan.Location = New System.Drawing.Point(3, 236)
        Me.lblvkalan.Name = "lblvkalan"
        Me.lblvkalan.Size = New System.Drawing.Size(35, 15)
        Me.lblvkalan.Text = "0,00"
        Me.lblvkalan.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblvkalan.Visible = False
        '
        'lblalistoplam
        '
        Me.lblalistoplam.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblalistoplam.Location = New System.Drawing.Point(5, 236)
        Me.lblalistoplam.Name = "lblalistoplam"
        Me.lblalistoplam.Size = New System.Drawing.Size(33, 15)
        Me.lblalistoplam.Text = "0,00"
        Me.lblalistoplam.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblalistoplam.Visible = False
        '
        'lblnodeme
        '
        Me.lblnodeme.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblnodeme.ForeColor = System.Drawing.Color.OldLace
        Me.lblnodeme.Location = New System.Drawing.Point(7, 236)
        Me.lblnodeme.Name = "lblnodeme"
        Me.lblnodeme.Size = New System.Drawing.Size(31, 15)
        Me.lblnodeme.Text = "0,00"
        Me.lblnodeme.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblnodeme.Visible = False
        '
        'lblcikis
        '
        Me.lblcikis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblcikis.Location = New System.Drawing.Point(3, 236)
        Me.lblcikis.Name = "lblcikis"
        Me.lblcikis.Size = New System.Drawing.Size(35, 15)
        Me.lblcikis.Text = "0,00"
        Me.lblcikis.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblcikis.Visible = False
        '
        'lblalisiade
        '
        Me.lblalisiade.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblalisiade.Location = New System.Drawing.Point(7, 236)
        Me.lblalisiade.Name = "lblalisiade"
        Me.lblalisiade.Size = New System.Drawing.Size(31, 15)
        Me.lblalisiade.Text = "0,00"
        Me.lblalisiade.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblalisiade.Visible = False
        '
        'lblntahsilat
        '
        Me.lblntahsilat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblntahsilat.ForeColor = System.Drawing.Color.OldLace
        Me.lblntahsilat.Location = New System.Drawing.Point(7, 236)
        Me.lblntahsilat.Name = "lblntahsilat"
        Me.lblntahsilat.Size = New System.Drawing.Size(31, 15)
        Me.lblntahsilat.Text = "0,00"
        Me.lblntahsilat.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblntahsilat.Visible = False
        '
        'lblvtahsilat
        '
        Me.lblvtahsilat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblvtahsilat.ForeColor = System.Drawing.Color.OldLace
        Me.lblvtahsilat.Location = New System.Drawing.Point(7, 236)
        Me.lblvtahsilat.Name = "lblvtahsilat"
        Me.lblvtahsilat.Size = New System.Drawing.Size(31, 15)
        Me.lblvtahsilat.Text = "0,00"
        Me.lblvtahsilat.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblvtahsilat.Visible = False
        '
        'lblsatistoplam
        '
        Me.lblsatistoplam.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblsatistoplam.Location = New System.Drawing.Point(7, 236)
        Me.lblsatistoplam.Name = "lblsatistoplam"
        Me.lblsatistoplam.Size = New System.Drawing.Size(31, 15)
        Me.lblsatistoplam.Text = "0,00"
        Me.lblsatistoplam.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblsatistoplam.Visible = False
        '
        'chkcari
        '
        Me.chkcari.Checked = True
        Me.chkcari.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkcari.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkcari.Location = New System.Drawing.Point(0, 62)
        Me.chkcari.Name = "chkcari"
        Me.chkcari.Size = New System.Drawing.Size(640, 20)
        Me.chkcari.TabIndex = 53
        Me.chkcari.Text = "Cari Satış Raporu"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.btngeri)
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
        'chkstok
        '
        Me.chkstok.Checked = True
        Me.chkstok.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkstok.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkstok.Location = New System.Drawing.Point(0, 82)
        Me.chkstok.Name = "chkstok"
        Me.chkstok.Size = New System.Drawing.Size(640, 20)
        Me.chkstok.TabIndex = 86
        Me.chkstok.Text = "Stok Durum Raporu"
        '
        'rdtum
        '
        Me.rdtum.Dock = System.Windows.Forms.DockStyle.Top
        Me.rdtum.Location = New System.Drawing.Point(0, 102)
        Me.rdtum.Name = "rdtum"
        Me.rdtum.Size = New System.Drawing.Size(640, 20)
        Me.rdtum.TabIndex = 87
        Me.rdtum.TabStop = False
        Me.rdtum.Text = "Tüm Stok Kartları"
        '
        'rdislem
        '
        Me.rdislem.Checked = True
        Me.rdislem.Dock = System.Windows.Forms.DockStyle.Top
        Me.rdislem.Location = New System.Drawing.Point(0, 122)
        Me.rdislem.Name = "rdislem"
        Me.rdislem.Size = New System.Drawing.Size(640, 20)
        Me.rdislem.TabIndex = 88
        Me.rdislem.Text = "Sadece Hareket Görenler"
        '
        'chksenettahsilat
        '
        Me.chksenettahsilat.Checked = True
        Me.chksenettahsilat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chksenettahsilat.Dock = System.Windows.Forms.DockStyle.Top
        Me.chksenettahsilat.Location = New System.Drawing.Point(0, 142)
        Me.chksenettahsilat.Name = "chksenettahsilat"
        Me.chksenettahsilat.Size = New System.Drawing.Size(640, 20)
        Me.chksenettahsilat.TabIndex = 89
        Me.chksenettahsilat.Text = "Senet Tahsilatları"
        '
        'chktahsilat
        '
        Me.chktahsilat.Checked = True
        Me.chktahsilat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chktahsilat.Dock = System.Windows.Forms.DockStyle.Top
        Me.chktahsilat.Location = New System.Drawing.Point(0, 162)
        Me.chktahsilat.Name = "chktahsilat"
        Me.chktahsilat.Size = New System.Drawing.Size(640, 20)
        Me.chktahsilat.TabIndex = 90
        Me.chktahsilat.Text = "Tahsilat ve Ödemeler"
        '
        'chktoplam
        '
        Me.chktoplam.Checked = True
        Me.chktoplam.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chktoplam.Dock = System.Windows.Forms.DockStyle.Top
        Me.chktoplam.Location = New System.Drawing.Point(0, 182)
        Me.chktoplam.Name = "chktoplam"
        Me.chktoplam.Size = New System.Drawing.Size(640, 20)
        Me.chktoplam.TabIndex = 91
        Me.chktoplam.Text = "Toplam Bilgileri"
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLCARIKARTLARBindingSource
        '
        Me.TBLCARIKARTLARBindingSource.DataMember = "TBLCARIKARTLAR"
        Me.TBLCARIKARTLARBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLCARIKARTLARTableAdapter
        '
        Me.TBLCARIKARTLARTableAdapter.ClearBeforeFill = True
        '
        'AlisSatisDetayRaporu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.chktoplam)
        Me.Controls.Add(Me.chktahsilat)
        Me.Controls.Add(Me.chksenettahsilat)
        Me.Controls.Add(Me.rdislem)
        Me.Controls.Add(Me.rdtum)
        Me.Controls.Add(Me.chkstok)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.chkcari)
        Me.Controls.Add(Me.lblnkalan)
        Me.Controls.Add(Me.lblvodeme)
        Me.Controls.Add(Me.lblgiris)
        Me.Controls.Add(Me.lblsatisiade)
        Me.Controls.Add(Me.lblvkalan)
        Me.Controls.Add(Me.lblalistoplam)
        Me.Controls.Add(Me.lblnodeme)
        Me.Controls.Add(Me.lblcikis)
        Me.Controls.Add(Me.lblalisiade)
        Me.Controls.Add(Me.lblntahsilat)
        Me.Controls.Add(Me.lblvtahsilat)
        Me.Controls.Add(Me.lblsatistoplam)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AlisSatisDetayRaporu"
        Me.Text = "Detaylı Rapor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCARIKARTLARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnrapor As System.Windows.Forms.Button
    Friend WithEvents dtbitis As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtbaslangic As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblnkalan As System.Windows.Forms.Label
    Friend WithEvents lblvodeme As System.Windows.Forms.Label
    Friend WithEvents lblgiris As System.Windows.Forms.Label
    Friend WithEvents lblsatisiade As System.Windows.Forms.Label
    Friend WithEvents lblvkalan As System.Windows.Forms.Label
    Friend WithEvents lblalistoplam As System.Windows.Forms.Label
    Friend WithEvents lblnodeme As System.Windows.Forms.Label
    Friend WithEvents lblcikis As System.Windows.Forms.Label
    Friend WithEvents lblalisiade As System.Windows.Forms.Label
    Friend WithEvents lblntahsilat As System.Windows.Forms.Label
    Friend WithEvents lblvtahsilat As System.Windows.Forms.Label
    Friend WithEvents lblsatistoplam As System.Windows.Forms.Label
    Friend WithEvents chkcari As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btngeri As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents chkstok As System.Windows.Forms.CheckBox
    Friend WithEvents rdtum As System.Windows.Forms.RadioButton
    Friend WithEvents rdislem As System.Windows.Forms.RadioButton
    Friend WithEvents chksenettahsilat As System.Windows.Forms.CheckBox
    Friend WithEvents chktahsilat As System.Windows.Forms.CheckBox
    Friend WithEvents chktoplam As System.Windows.Forms.CheckBox
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLCARIKARTLARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCARIKARTLARTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLCARIKARTLARTableAdapter

End Class
