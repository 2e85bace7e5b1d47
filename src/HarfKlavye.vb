''' <summary>
''' An on-screen keyboard form that builds a string in the label lblyazi from clicks on picture
''' boxes and then writes that string into a text box on another form. Most picture boxes append one
''' fixed character, one clears the text, and PictureBox39 confirms. On confirm, GelenForm picks the
''' target form and GelenTextBox picks the text box on it. The code sets that form's
''' KlavyeAcilacakMi to "Hayır", copies the label text through the form's default instance, and then
''' hides the keyboard. The caller must set both fields before the confirm click.
''' </summary>
Public Class HarfKlavye
    ''' <summary>
    ''' The target form for the confirm click. Only "CariKartlar", "StokKartlari", "CariIslemler"
    ''' and "Fatura" cause a copy. Any other value, including Nothing, makes confirm just hide the
    ''' keyboard.
    ''' </summary>
    Public GelenForm As String
    ''' <summary>
    ''' The name of the target text box. "txtkodbul" and "txtadibul" work for all four forms, and
    ''' "AciklamaTextBox" works only for CariIslemler. An unmatched name copies nothing, but the
    ''' target's KlavyeAcilacakMi is still set.
    ''' </summary>
    Public GelenTextBox As String

    ''' <summary>
    ''' Each key handler concatenates one character onto the end of the current text, with no cursor
    ''' or length limit. For example, "A1" becomes "A12" after the "2" key. Picture box numbers do
    ''' not run in key order (PictureBox5 types "3" and PictureBox4 types "4"), so check the handler
    ''' body before changing a key.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "1"
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "2"
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "3"
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "4"
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "5"
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "6"
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "7"
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "8"
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "9"
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "0"
    End Sub

    ''' <summary>
    ''' Letter keys produce only uppercase characters, because no handler here appends lowercase.
    ''' </summary>
    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "Q"
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "W"
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "E"
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "R"
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "T"
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "Y"
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "U"
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "I"
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "O"
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "P"
    End Sub

    ''' <summary>
    ''' The middle letter row follows the same append rule. PictureBox27 types "D" and PictureBox28
    ''' types "F", which is out of numeric order.
    ''' </summary>
    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "A"
    End Sub

    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "S"
    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "D"
    End Sub

    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "F"
    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "G"
    End Sub

    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "H"
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "J"
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "K"
    End Sub

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "L"
    End Sub

    ''' <summary>
    ''' The bottom letter row. PictureBox35 types "C" and PictureBox36 types "V".
    ''' </summary>
    Private Sub PictureBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "Z"
    End Sub

    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "X"
    End Sub

    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "C"
    End Sub

    Private Sub PictureBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox36.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "V"
    End Sub

    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "B"
    End Sub

    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "N"
    End Sub

    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "M"
    End Sub

    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "."
    End Sub

    ''' <summary>
    ''' The space is appended as is, so leading or trailing spaces reach the target text box
    ''' unchanged.
    ''' </summary>
    Private Sub PictureBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.Click
        Me.lblyazi.Text = Me.lblyazi.Text + " "
    End Sub

    Private Sub PictureBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.Click
        Me.lblyazi.Text = Me.lblyazi.Text + "%"
    End Sub

    ''' <summary>
    ''' Resets the whole text to an empty string. Among these handlers there is no single-character
    ''' delete. If confirm follows, an empty string is what gets written to the target.
    ''' </summary>
    Private Sub PictureBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.Click
        Me.lblyazi.Text = ""
    End Sub

    ''' <summary>
    ''' The four If blocks are independent, but GelenForm holds one value, so at most one of them
    ''' runs. Hide runs whatever GelenForm holds.
    ''' </summary>
    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        If GelenForm = "CariKartlar" Then
            ' The flag is written before the text box is updated, so anything the target form does
            ' in response to the text change already sees "Hayır". The same order is used for each
            ' target below.
            CariKartlar.KlavyeAcilacakMi = "Hayır"
            CariKartlaraAktar()
        End If
        If GelenForm = "StokKartlari" Then
            StokKartlari.KlavyeAcilacakMi = "Hayır"
            StokKartlaraAktar()
        End If
        If GelenForm = "CariIslemler" Then
            CariIslemler.KlavyeAcilacakMi = "Hayır"
            CariIslemlereAktar()
        End If
        If GelenForm = "Fatura" Then
            Fatura.KlavyeAcilacakMi = "Hayır"
            FaturayaAktar()
        End If
        ' Hide keeps this instance alive. If the same instance is shown again, lblyazi still holds
        ' the previous text unless the clear key is pressed or the caller resets it.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Copies lblyazi.Text to CariKartlar.txtkodbul or txtadibul, depending on GelenTextBox. The
    ''' value is an exact string match, so a misspelled name updates neither box.
    ''' </summary>
    Private Sub CariKartlaraAktar()
        If GelenTextBox = "txtkodbul" Then
            CariKartlar.txtkodbul.Text = lblyazi.Text
        End If
        If GelenTextBox = "txtadibul" Then
            CariKartlar.txtadibul.Text = lblyazi.Text
        End If
    End Sub

    ''' <summary>
    ''' Same matching as for CariKartlar, but writes to StokKartlari's search boxes.
    ''' </summary>
    Private Sub StokKartlaraAktar()
        If GelenTextBox = "txtkodbul" Then
            StokKartlari.txtkodbul.Text = lblyazi.Text
        End If
        If GelenTextBox = "txtadibul" Then
            StokKartlari.txtadibul.Text = lblyazi.Text
        End If
    End Sub

    ''' <summary>
    ''' Same matching, writing to Fatura's txtkodbul or txtadibul.
    ''' </summary>
    Private Sub FaturayaAktar()
        If GelenTextBox = "txtkodbul" Then
            Fatura.txtkodbul.Text = lblyazi.Text
        End If
        If GelenTextBox = "txtadibul" Then
            Fatura.txtadibul.Text = lblyazi.Text
        End If
    End Sub

    ''' <summary>
    ''' CariIslemler is the only target that also accepts "AciklamaTextBox". That lets the keyboard
    ''' fill a description field as well as the two search boxes.
    ''' </summary>
    Private Sub CariIslemlereAktar()
        If GelenTextBox = "AciklamaTextBox" Then
            CariIslemler.AciklamaTextBox.Text = lblyazi.Text
        End If
        If GelenTextBox = "txtkodbul" Then
            CariIslemler.txtkodbul.Text = lblyazi.Text
        End If
        If GelenTextBox = "txtadibul" Then
            CariIslemler.txtadibul.Text = lblyazi.Text
        End If
    End Sub

End Class
