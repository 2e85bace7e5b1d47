''' <summary>
''' A form for entering one cheque or promissory note. It checks the entry against the type and date
''' on the CekSenet form, then appends it as a new row to CekSenet's binding source. The focus
''' handlers turn klavye on or off. The amount box instead opens the SayisalKlavye keypad once per
''' focus, controlled by KlavyeAcilacakMi. btnaktar_Click counts passed checks in uygun and calls
''' Aktar only when the count reaches seven. Aktar writes the row, adds the amount to CekSenet's
''' running total, stores the next portfolio number in Sabitler and hides the form.
''' </summary>
Public Class EvrakAktar

    ''' <summary>
    ''' "Evet" lets the next focus on txttutar open the keypad. Opening it sets "Hayır", so focus
    ''' coming back to txttutar does not open the keypad again. Each LostFocus handler sets "Evet"
    ''' again.
    ''' </summary>
    Public KlavyeAcilacakMi As String = "Evet"
    ''' <summary>
    ''' Counts the validation checks passed on the current click. It is reset to zero at the start
    ''' of every btnaktar_Click.
    ''' </summary>
    Public uygun As Integer = 0


    Private Sub txtportfoyno_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtportfoyno.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub txtportfoyno_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtportfoyno.LostFocus
        KlavyeAcilacakMi = "Evet"
    End Sub

    Private Sub txtevrakno_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtevrakno.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub txtevrakno_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtevrakno.LostFocus
        KlavyeAcilacakMi = "Evet"
    End Sub

    Private Sub txttutar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttutar.GotFocus
        If KlavyeAcilacakMi = "Evet" Then
            klavye.Enabled = False
            ' sayi is cleared before Show and filled with the current amount afterwards. GelenForm
            ' and GelenBolum tell the keypad which form and box the typed value is for, and then
            ' FormAyarla is called.
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = txttutar.Text
            SayisalKlavye.GelenForm = "EvrakAktar"
            SayisalKlavye.GelenBolum = "txttutar"
            SayisalKlavye.FormAyarla()
            KlavyeAcilacakMi = "Hayır"
        End If
    End Sub

    Private Sub txttutar_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttutar.LostFocus
        KlavyeAcilacakMi = "Evet"

    End Sub

    Private Sub txtborclu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtborclu.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub txtborclu_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtborclu.LostFocus
        klavye.Enabled = False
    End Sub

    Private Sub txtodemeyeri_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtodemeyeri.GotFocus
        klavye.Enabled = True
    End Sub


    Private Sub txtodemeyeri_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtodemeyeri.LostFocus
        klavye.Enabled = False
    End Sub

    Private Sub txthesapno_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txthesapno.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub txthesapno_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txthesapno.LostFocus
        klavye.Enabled = False
    End Sub

    Private Sub txtbanka_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbanka.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub txtbanka_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbanka.LostFocus
        klavye.Enabled = False

    End Sub

    Private Sub txtsube_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsube.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub txtsube_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsube.LostFocus
        klavye.Enabled = False
    End Sub

    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        Me.Hide()
    End Sub

    Private Sub btnaktar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaktar.Click
        ' Each check that fails shows its own message, so one click can show several. A Senet
        ' entry with amount 150 and a valid due date scores 1 + 1 + 5 = 7. A Çek entry needs both
        ' of those checks plus its five field checks.
        uygun = 0
        ' OrElse skips CDbl when the text is not numeric, since CDbl would throw on such text.
        If Not IsNumeric(txttutar.Text) OrElse CDbl(txttutar.Text) <= 0 Then
            MsgBox("Tutar 0'dan küçük olamaz")
        Else
            uygun = uygun + 1
        End If

        If dtvadetarih.Value.Date < CekSenet.TarihDateTime.Value.Date Then
            MsgBox("Vade tarihi işlem tarihinden eski olamaz")
        Else
            uygun = uygun + 1
        End If

        If CekSenet.cmbturu.Text = "Çek Girişi" Then
            If cmbciro.Text = "" Then
                MsgBox("Ciro Durumu Seçiniz")
            Else
                uygun = uygun + 1
            End If


            If txtbanka.Text = "" Then
                MsgBox("Banka Bilgisini Girmeliniz")
            Else
                uygun = uygun + 1
            End If


            If txtodemeyeri.Text = "" Then
                MsgBox("Ödeme Yeri Bilgisini Girmeliniz")
            Else
                uygun = uygun + 1
            End If


            If txtsube.Text = "" Then
                MsgBox("Şube Bilgisini Girmeliniz")
            Else
                uygun = uygun + 1
            End If


            If txthesapno.Text = "" Then
                MsgBox("Hesap No Bilgisini Girmeliniz")
            Else
                uygun = uygun + 1
            End If

        End If


        ' The five cheque-only field checks are counted as passed for other types, so seven is the
        ' threshold for every type.
        If CekSenet.cmbturu.Text <> "Çek Girişi" Then
            uygun = uygun + 5
        End If

        If uygun = 7 Then
            Cursor.Current = Cursors.WaitCursor
            Aktar()
            Cursor.Current = Cursors.Default
        End If

    End Sub

    Private Sub Aktar()
        Dim turu As String
        ' turu is assigned only for the two known type strings, and it is written to the Durum
        ' column.
        If CekSenet.cmbturu.Text = "Çek Girişi" Then turu = "CG"
        If CekSenet.cmbturu.Text = "Senet Girişi" Then turu = "SG"


        ' An empty document number is stored as "0", and the box itself is also changed to show
        ' it.
        If txtevrakno.Text = "" Then
            txtevrakno.Text = "0"
        End If

        Dim drv As DataRowView
        ' AddNew appends a row to CekSenet's list. Calling EndEdit on both the row and the binding
        ' source commits the new values.
        drv = CekSenet.TBLCEKSENETBindingSource.AddNew

        drv("BordroNo") = CekSenet.txtbordrono.Text
        drv("EvrakNo") = txtevrakno.Text
        drv("PortfoyNo") = txtportfoyno.Text
        drv("EvrakTuru") = CekSenet.cmbturu.Text
        drv("EvrakDurum") = "Portföyde"
        drv("Tarih") = CekSenet.TarihDateTime.Text
        drv("CariKodu") = CekSenet.txtcarikodu.Text
        drv("CariAdi") = CekSenet.txtcariadi.Text
        drv("VadeTarihi") = dtvadetarih.Text
        drv("Tutar") = txttutar.Text
        drv("Ciro") = cmbciro.Text
        drv("Borclu") = txtborclu.Text
        drv("OdemeYeri") = txtodemeyeri.Text
        drv("VergiDairesi") = ""
        drv("VergiNo") = ""
        drv("HesapNo") = txthesapno.Text
        drv("Banka") = txtbanka.Text
        drv("Sube") = txtsube.Text
        drv("Durum") = turu
        drv("Parcali") = "Hayır"
        drv("ParcaliBakiye") = txttutar.Text
        drv("IslemNo") = 0
        ' Links the entry to CekSenet's active operation number, while IslemNo stays 0.
        drv("PocketIslemNo") = CekSenet.AktifIslemNo
        drv.EndEdit()
        CekSenet.TBLCEKSENETBindingSource.EndEdit()
 

        Dim toplam As Double
        ' The label text and the amount text are converted to Double implicitly. For example, a
        ' total of 100 plus an amount of 50 gives 150, formatted with two decimals.
        toplam = CekSenet.lbltoplam.Text
        toplam = toplam + txttutar.Text
        CekSenet.lbltoplam.Text = Format(toplam, "#0.00")

        ' Stores the next portfolio number on the current Sabitler row as the entered number plus
        ' one, for example 41 gives 42. This needs txtportfoyno to be numeric.
        Dim drv1 As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        drv1("PortfoyNo") = CDbl(txtportfoyno.Text) + 1
        Sabitler.TBLSABITLERBindingSource.EndEdit()


        Me.Hide()

    End Sub

    Private Sub cmbciro_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbciro.SelectedIndexChanged
        ' Ciro choice 0 makes the current account's name the debtor, and any other choice empties
        ' the debtor box.
        If cmbciro.SelectedIndex = 0 Then
            txtborclu.Text = CekSenet.txtcariadi.Text
        Else
            txtborclu.Text = ""
        End If
    End Sub

    Private Sub btnBakiyeGetir_Click(sender As System.Object, e As System.EventArgs) Handles btnBakiyeGetir.Click
        Dim drv2 As DataRowView
        Dim bakiye As Double

        If CekSenet.txtcarikodu.Text = "" Then
            MsgBox("Lütfen son bakiye getirmek için bir cari kart seçiniz!")
            Exit Sub
        End If

        ' Single quotes in the account code are doubled so the code stays inside the filter's
        ' string literal. The filter stays applied to CariKartlar after this handler ends.
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu ='" & CekSenet.txtcarikodu.Text.Replace("'", "''") & "'"
        drv2 = CariKartlar.TBLCARIKARTLARBindingSource.Current
        ' Reads Bakiye from the filtered Current row and rounds it to two decimals through Format.
        ' A negative balance is reported and its sign is flipped, so -250.5 fills the amount box
        ' with 250.5.
        bakiye = Format(drv2("Bakiye"), "#0.00")

        If bakiye < 0 Then
            MsgBox("Seçili Kart Alacaklıdır")
            bakiye = -1 * bakiye
        End If
        txttutar.Text = bakiye

    End Sub

    Private Sub dtvadetarih_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtvadetarih.ValueChanged

    End Sub


    Private Sub dtvadetarih_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtvadetarih.LostFocus

        ' Permissions and the server date come from the current row of TBLYETKILER. When
        ' GecmisTarih is "H", a due date earlier than ServerTarih is refused, and the picker is
        ' reset to the server date. The comparison uses the full date-time values.
        Dim drv1 As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        Dim gecmistarih_durum As String = drv1("GecmisTarih").ToString
        Dim sunucutarihi As Date = Convert.ToDateTime(drv1("ServerTarih"))

        If gecmistarih_durum = "H" And dtvadetarih.Value < sunucutarihi Then
            MsgBox("Eski tarihli giriş yapamazsınız !")
            dtvadetarih.Text = Convert.ToDateTime(drv1("ServerTarih")).Date
            dtvadetarih.Value = Convert.ToDateTime(drv1("ServerTarih"))
        End If

    End Sub
End Class
