<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SayisalKlavye
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.sayi = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        Me.sayi.Location = New System.Drawing.Point(3, 3)
        Me.sayi.Name = "sayi"
        Me.sayi.Size = New System.Drawing.Size(234, 21)
        Me.Controls.Add(Me.sayi)
        Me.Name = "SayisalKlavye"
        Me.Text = "SayisalKlavye"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents sayi As System.Windows.Forms.TextBox
End Class
