Public Class SayisalKlavye
    Public GelenForm As String = ""
    Public GelenBolum As String = ""
    Public GelenParametre As String = ""

    Public Sub FormAyarla()
    End Sub
End Class
