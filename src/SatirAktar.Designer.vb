<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SatirAktar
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
        Me.lblbaslik = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtsatirstokkodu = New System.Windows.Forms.TextBox
        Me.txtsatirstokadi = New System.Windows.Forms.TextBox
        Me.txtsatirfaturamiktari = New System.Windows.Forms.TextBox
        Me.cmbsatirbirim = New System.Windows.Forms.ComboBox
        Me.txtsatirbirimfiyati = New System.Windows.Forms.TextBox
        Me.txtsatirkdvorani = New System.Windows.Forms.TextBox
        Me.txtsatirisk1 = New System.Windows.Forms.TextBox
        Me.txtsatirisk2 = New System.Windows.Forms.TextBox
        Me.txtsatirisk3 = New System.Windows.Forms.TextBox
        Me.txtsatirisk4 = New System.Windows.Forms.TextBox
        Me.lblsatiriskontotutari = New System.Windows.Forms.Label
        Me.lblfaltisktutari = New System.Windows.Forms.Label
        Me.lblsatirkdvtutari = New System.Windows.Forms.Label
        Me.lblsatirgeneltutari = New System.Windows.Forms.Label
        Me.btniptal = New System.Windows.Forms.Button
        Me.btnaktar = New System.Windows.Forms.Button
        Me.FiyatMenu = New System.Windows.Forms.ContextMenu
        Me.SuspendLayout()
        '
        'lblbaslik
        '
        Me.lblbaslik.BackColor = System.Drawing.Color.SteelBlue
        Me.lblbaslik.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblbaslik.ForeColor = System.Drawing.Color.White
        Me.lblbaslik.Location = New System.Drawing.Point(0, 0)
        Me.lblbaslik.Name = "lblbaslik"
        Me.lblbaslik.Size = New System.Drawing.Size(240, 24)
        Me.lblbaslik.Text = "Satır Bilgileri"
        Me.lblbaslik.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(0, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.Text = "Stok Kodu :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtsatirstokkodu
        '
        Me.txtsatirstokkodu.Location = New System.Drawing.Point(82, 28)
        Me.txtsatirstokkodu.Name = "txtsatirstokkodu"
        Me.txtsatirstokkodu.ReadOnly = True
        Me.txtsatirstokkodu.Size = New System.Drawing.Size(156, 21)
        Me.txtsatirstokkodu.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(0, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.Text = "Stok Adı :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtsatirstokadi
        '
        Me.txtsatirstokadi.Location = New System.Drawing.Point(82, 52)
        Me.txtsatirstokadi.Name = "txtsatirstokadi"
        Me.txtsatirstokadi.ReadOnly = True
        Me.txtsatirstokadi.Size = New System.Drawing.Size(156, 21)
        Me.txtsatirstokadi.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(0, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.Text = "Miktar :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtsatirfaturamiktari
        '
        Me.txtsatirfaturamiktari.Location = New System.Drawing.Point(82, 76)
        Me.txtsatirfaturamiktari.Name = "txtsatirfaturamiktari"
        Me.txtsatirfaturamiktari.Size = New System.Drawing.Size(70, 21)
        Me.txtsatirfaturamiktari.TabIndex = 2
        Me.txtsatirfaturamiktari.Text = "1"
        Me.txtsatirfaturamiktari.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbsatirbirim
        '
        Me.cmbsatirbirim.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbsatirbirim.Location = New System.Drawing.Point(156, 76)
        Me.cmbsatirbirim.Name = "cmbsatirbirim"
        Me.cmbsatirbirim.Size = New System.Drawing.Size(82, 22)
        Me.cmbsatirbirim.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(0, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 20)
        Me.Label5.Text = "Birim Fiyat :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtsatirbirimfiyati
        '
        Me.txtsatirbirimfiyati.Location = New System.Drawing.Point(82, 100)
        Me.txtsatirbirimfiyati.Name = "txtsatirbirimfiyati"
        Me.txtsatirbirimfiyati.Size = New System.Drawing.Size(70, 21)
        Me.txtsatirbirimfiyati.TabIndex = 4
        Me.txtsatirbirimfiyati.Text = "0"
        Me.txtsatirbirimfiyati.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(152, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 20)
        Me.Label4.Text = "Kdv % :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtsatirkdvorani
        '
        Me.txtsatirkdvorani.Location = New System.Drawing.Point(200, 100)
        Me.txtsatirkdvorani.Name = "txtsatirkdvorani"
        Me.txtsatirkdvorani.Size = New System.Drawing.Size(38, 21)
        Me.txtsatirkdvorani.TabIndex = 5
        Me.txtsatirkdvorani.Text = "0"
        Me.txtsatirkdvorani.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(0, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.Text = "İskonto % :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtsatirisk1
        '
        Me.txtsatirisk1.Location = New System.Drawing.Point(82, 124)
        Me.txtsatirisk1.Name = "txtsatirisk1"
        Me.txtsatirisk1.Size = New System.Drawing.Size(38, 21)
        Me.txtsatirisk1.TabIndex = 6
        Me.txtsatirisk1.Text = "0"
        Me.txtsatirisk1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsatirisk2
        '
        Me.txtsatirisk2.Location = New System.Drawing.Point(121, 124)
        Me.txtsatirisk2.Name = "txtsatirisk2"
        Me.txtsatirisk2.Size = New System.Drawing.Size(38, 21)
        Me.txtsatirisk2.TabIndex = 7
        Me.txtsatirisk2.Text = "0"
        Me.txtsatirisk2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsatirisk3
        '
        Me.txtsatirisk3.Location = New System.Drawing.Point(160, 124)
        Me.txtsatirisk3.Name = "txtsatirisk3"
        Me.txtsatirisk3.Size = New System.Drawing.Size(38, 21)
        Me.txtsatirisk3.TabIndex = 8
        Me.txtsatirisk3.Text = "0"
        Me.txtsatirisk3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsatirisk4
        '
        Me.txtsatirisk4.Location = New System.Drawing.Point(199, 124)
        Me.txtsatirisk4.Name = "txtsatirisk4"
        Me.txtsatirisk4.Size = New System.Drawing.Size(39, 21)
        Me.txtsatirisk4.TabIndex = 9
        Me.txtsatirisk4.Text = "0"
        Me.txtsatirisk4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(0, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 20)
        Me.Label7.Text = "Satır İskontosu :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsatiriskontotutari
        '
        Me.lblsatiriskontotutari.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblsatiriskontotutari.ForeColor = System.Drawing.Color.Maroon
        Me.lblsatiriskontotutari.Location = New System.Drawing.Point(120, 154)
        Me.lblsatiriskontotutari.Name = "lblsatiriskontotutari"
        Me.lblsatiriskontotutari.Size = New System.Drawing.Size(118, 20)
        Me.lblsatiriskontotutari.Text = "0.00"
        Me.lblsatiriskontotutari.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(0, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 20)
        Me.Label8.Text = "Alt İskonto :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblfaltisktutari
        '
        Me.lblfaltisktutari.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblfaltisktutari.ForeColor = System.Drawing.Color.Maroon
        Me.lblfaltisktutari.Location = New System.Drawing.Point(120, 176)
        Me.lblfaltisktutari.Name = "lblfaltisktutari"
        Me.lblfaltisktutari.Size = New System.Drawing.Size(118, 20)
        Me.lblfaltisktutari.Text = "0.00"
        Me.lblfaltisktutari.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(0, 198)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 20)
        Me.Label9.Text = "Kdv Tutarı :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsatirkdvtutari
        '
        Me.lblsatirkdvtutari.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblsatirkdvtutari.ForeColor = System.Drawing.Color.Maroon
        Me.lblsatirkdvtutari.Location = New System.Drawing.Point(120, 198)
        Me.lblsatirkdvtutari.Name = "lblsatirkdvtutari"
        Me.lblsatirkdvtutari.Size = New System.Drawing.Size(118, 20)
        Me.lblsatirkdvtutari.Text = "0.00"
        Me.lblsatirkdvtutari.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(0, 222)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 22)
        Me.Label10.Text = "Genel Tutar :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblsatirgeneltutari
        '
        Me.lblsatirgeneltutari.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblsatirgeneltutari.ForeColor = System.Drawing.Color.Maroon
        Me.lblsatirgeneltutari.Location = New System.Drawing.Point(120, 222)
        Me.lblsatirgeneltutari.Name = "lblsatirgeneltutari"
        Me.lblsatirgeneltutari.Size = New System.Drawing.Size(118, 22)
        Me.lblsatirgeneltutari.Text = "0.00"
        Me.lblsatirgeneltutari.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btniptal
        '
        Me.btniptal.BackColor = System.Drawing.Color.MistyRose
        Me.btniptal.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btniptal.Location = New System.Drawing.Point(0, 254)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(80, 38)
        Me.btniptal.TabIndex = 11
        Me.btniptal.Text = "İptal"
        '
        'btnaktar
        '
        Me.btnaktar.BackColor = System.Drawing.Color.Honeydew
        Me.btnaktar.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnaktar.Location = New System.Drawing.Point(160, 254)
        Me.btnaktar.Name = "btnaktar"
        Me.btnaktar.Size = New System.Drawing.Size(80, 38)
        Me.btnaktar.TabIndex = 10
        Me.btnaktar.Text = "Aktar"
        '
        'SatirAktar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnaktar)
        Me.Controls.Add(Me.btniptal)
        Me.Controls.Add(Me.lblsatirgeneltutari)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblsatirkdvtutari)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblfaltisktutari)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblsatiriskontotutari)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtsatirisk4)
        Me.Controls.Add(Me.txtsatirisk3)
        Me.Controls.Add(Me.txtsatirisk2)
        Me.Controls.Add(Me.txtsatirisk1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtsatirkdvorani)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtsatirbirimfiyati)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbsatirbirim)
        Me.Controls.Add(Me.txtsatirfaturamiktari)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtsatirstokadi)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtsatirstokkodu)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblbaslik)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SatirAktar"
        Me.Text = "Satır Aktar"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblbaslik As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtsatirstokkodu As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirstokadi As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirfaturamiktari As System.Windows.Forms.TextBox
    Friend WithEvents cmbsatirbirim As System.Windows.Forms.ComboBox
    Friend WithEvents txtsatirbirimfiyati As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirkdvorani As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirisk1 As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirisk2 As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirisk3 As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirisk4 As System.Windows.Forms.TextBox
    Friend WithEvents lblsatiriskontotutari As System.Windows.Forms.Label
    Friend WithEvents lblfaltisktutari As System.Windows.Forms.Label
    Friend WithEvents lblsatirkdvtutari As System.Windows.Forms.Label
    Friend WithEvents lblsatirgeneltutari As System.Windows.Forms.Label
    Friend WithEvents btniptal As System.Windows.Forms.Button
    Friend WithEvents btnaktar As System.Windows.Forms.Button
    Friend WithEvents FiyatMenu As System.Windows.Forms.ContextMenu
End Class
