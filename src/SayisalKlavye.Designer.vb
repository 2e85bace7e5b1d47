<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SayisalKlavye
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
        Me.sayi = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button0 = New System.Windows.Forms.Button
        Me.btnnokta = New System.Windows.Forms.Button
        Me.btnsil = New System.Windows.Forms.Button
        Me.btniptal = New System.Windows.Forms.Button
        Me.btntamam = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'sayi
        '
        Me.sayi.BackColor = System.Drawing.Color.White
        Me.sayi.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.sayi.ForeColor = System.Drawing.Color.Maroon
        Me.sayi.Location = New System.Drawing.Point(3, 3)
        Me.sayi.Name = "sayi"
        Me.sayi.Size = New System.Drawing.Size(234, 30)
        Me.sayi.TabIndex = 0
        Me.sayi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.OldLace
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button7.Location = New System.Drawing.Point(0, 38)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 52)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "7"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.OldLace
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button8.Location = New System.Drawing.Point(80, 38)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 52)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "8"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.OldLace
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button9.Location = New System.Drawing.Point(160, 38)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 52)
        Me.Button9.TabIndex = 3
        Me.Button9.Text = "9"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.OldLace
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.Location = New System.Drawing.Point(0, 90)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 52)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "4"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.OldLace
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button5.Location = New System.Drawing.Point(80, 90)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 52)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "5"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.OldLace
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.Location = New System.Drawing.Point(160, 90)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 52)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "6"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.OldLace
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(0, 142)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 52)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "1"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.OldLace
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(80, 142)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 52)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "2"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.OldLace
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(160, 142)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 52)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "3"
        '
        'Button0
        '
        Me.Button0.BackColor = System.Drawing.Color.OldLace
        Me.Button0.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Button0.Location = New System.Drawing.Point(0, 194)
        Me.Button0.Name = "Button0"
        Me.Button0.Size = New System.Drawing.Size(80, 52)
        Me.Button0.TabIndex = 10
        Me.Button0.Text = "0"
        '
        'btnnokta
        '
        Me.btnnokta.BackColor = System.Drawing.Color.OldLace
        Me.btnnokta.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btnnokta.Location = New System.Drawing.Point(80, 194)
        Me.btnnokta.Name = "btnnokta"
        Me.btnnokta.Size = New System.Drawing.Size(80, 52)
        Me.btnnokta.TabIndex = 11
        Me.btnnokta.Text = "."
        '
        'btnsil
        '
        Me.btnsil.BackColor = System.Drawing.Color.OldLace
        Me.btnsil.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnsil.Location = New System.Drawing.Point(160, 194)
        Me.btnsil.Name = "btnsil"
        Me.btnsil.Size = New System.Drawing.Size(80, 52)
        Me.btnsil.TabIndex = 12
        Me.btnsil.Text = "Sil"
        '
        'btniptal
        '
        Me.btniptal.BackColor = System.Drawing.Color.MistyRose
        Me.btniptal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btniptal.Location = New System.Drawing.Point(0, 246)
        Me.btniptal.Name = "btniptal"
        Me.btniptal.Size = New System.Drawing.Size(80, 48)
        Me.btniptal.TabIndex = 13
        Me.btniptal.Text = "İptal"
        '
        'btntamam
        '
        Me.btntamam.BackColor = System.Drawing.Color.Honeydew
        Me.btntamam.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btntamam.Location = New System.Drawing.Point(80, 246)
        Me.btntamam.Name = "btntamam"
        Me.btntamam.Size = New System.Drawing.Size(160, 48)
        Me.btntamam.TabIndex = 14
        Me.btntamam.Text = "Tamam"
        '
        'SayisalKlavye
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.btntamam)
        Me.Controls.Add(Me.btniptal)
        Me.Controls.Add(Me.btnsil)
        Me.Controls.Add(Me.btnnokta)
        Me.Controls.Add(Me.Button0)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.sayi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SayisalKlavye"
        Me.Text = "SayisalKlavye"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sayi As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents btnnokta As System.Windows.Forms.Button
    Friend WithEvents btnsil As System.Windows.Forms.Button
    Friend WithEvents btniptal As System.Windows.Forms.Button
    Friend WithEvents btntamam As System.Windows.Forms.Button
End Class
