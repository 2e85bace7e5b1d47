Public Class SatirAktar
    Public fiyatkdvgrup As String = ""

    Public Sub Hesapla()
    End Sub
End Class
