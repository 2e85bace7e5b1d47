<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SatirAktar
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.txtsatirstokkodu = New System.Windows.Forms.TextBox
        Me.txtsatirstokadi = New System.Windows.Forms.TextBox
        Me.txtsatirfaturamiktari = New System.Windows.Forms.TextBox
        Me.txtsatirbirimfiyati = New System.Windows.Forms.TextBox
        Me.txtsatirisk1 = New System.Windows.Forms.TextBox
        Me.txtsatirisk2 = New System.Windows.Forms.TextBox
        Me.txtsatirisk3 = New System.Windows.Forms.TextBox
        Me.txtsatirisk4 = New System.Windows.Forms.TextBox
        Me.txtsatirkdvorani = New System.Windows.Forms.TextBox
        Me.lblsatiriskontotutari = New System.Windows.Forms.Label
        Me.lblsatirkdvtutari = New System.Windows.Forms.Label
        Me.lblsatirgeneltutari = New System.Windows.Forms.Label
        Me.lblfaltisktutari = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbsatirbirim = New System.Windows.Forms.ComboBox
        Me.FiyatMenu = New System.Windows.Forms.ContextMenu
    End Sub
    Friend WithEvents txtsatirstokkodu As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirstokadi As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirfaturamiktari As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirbirimfiyati As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirisk1 As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirisk2 As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirisk3 As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirisk4 As System.Windows.Forms.TextBox
    Friend WithEvents txtsatirkdvorani As System.Windows.Forms.TextBox
    Friend WithEvents lblsatiriskontotutari As System.Windows.Forms.Label
    Friend WithEvents lblsatirkdvtutari As System.Windows.Forms.Label
    Friend WithEvents lblsatirgeneltutari As System.Windows.Forms.Label
    Friend WithEvents lblfaltisktutari As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbsatirbirim As System.Windows.Forms.ComboBox
    Friend WithEvents FiyatMenu As System.Windows.Forms.ContextMenu
End Class
