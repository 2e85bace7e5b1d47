' Closes an invoice with a promissory note, and runs the invoice form's keypad, receipt and print
' buttons. FaturaSenetKapat takes the next bordro, portfolio and transaction numbers from the
' current Sabitler row and saves them incremented. It then writes a bordro row and a note row
' through the CekSenet form, and a credit row through CariIslemler, all carrying the same
' transaction number. The receipt button copies the selected invoice's party into CariIslemler and
' opens that form in new-entry mode with the default kasa locked. The print button shows the print
' panel, asking first when the invoice is already marked as printed.
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    Private Sub FaturaSenetKapat()
        ' Showing CekSenet and hiding it at once runs its load handling without leaving it on
        ' screen, and its binding sources are used below.
        CekSenet.Show()
        CekSenet.Hide()
        Dim DRSabitIslemNo, DRBordroNo, DRPortfoyNo As Integer
        Dim DRSabitler As DataRowView
        ' The current counters are kept in locals, so every row written below gets the number from
        ' before the increment.
        DRSabitler = Sabitler.TBLSABITLERBindingSource.Current
        DRBordroNo = DRSabitler("BordroNo")
        DRPortfoyNo = DRSabitler("PortfoyNo")
        DRSabitIslemNo = DRSabitler("PocketIslemNo")

        ' The counters are saved before any row is added, so if a later step throws, these numbers
        ' stay used. For example, a stored BordroNo of 12 gives this bordro 12 and leaves 13 in
        ' Sabitler.
        DRSabitler("BordroNo") = DRBordroNo + 1
        DRSabitler("PortfoyNo") = DRPortfoyNo + 1
        DRSabitler("PocketIslemNo") = DRSabitIslemNo + 1
        Sabitler.TBLSABITLERBindingSource.EndEdit()
        Sabitler.TBLSABITLERTableAdapter.Update(Sabitler.PocketDataSet.TBLSABITLER)
        Sabitler.PocketDataSet.AcceptChanges()

        Dim DRBordro As DataRowView
        DRBordro = CekSenet.TBLBORDROBindingSource.AddNew
        DRBordro("BordroNo") = DRBordroNo
        DRBordro("Tarih") = TarihDateTime.Text
        DRBordro("CariKodu") = txtcarikodu.Text
        DRBordro("CariAdi") = txtcariadi.Text
        DRBordro("EvrakTuru") = "Senet Girişi"
        ' The amount is assigned as text, so it relies on the column converting the text box
        ' contents.
        DRBordro("Tutar") = txtgeneltutar.Text
        DRBordro("IslemNo") = 0
        DRBordro("PocketIslemNo") = DRSabitIslemNo
        DRBordro.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current


        Dim DRCekSenet As DataRowView
        DRCekSenet = CekSenet.TBLCEKSENETBindingSource.AddNew
        DRCekSenet("BordroNo") = DRBordroNo
        ' EvrakNo is fixed at "1" because this bordro holds exactly one note.
        DRCekSenet("EvrakNo") = "1"
        DRCekSenet("PortfoyNo") = DRPortfoyNo
        DRCekSenet("EvrakTuru") = "Senet Girişi"
        DRCekSenet("EvrakDurum") = "Portföyde"
        DRCekSenet("Tarih") = TarihDateTime.Text
        DRCekSenet("CariKodu") = txtcarikodu.Text
        DRCekSenet("CariAdi") = txtcariadi.Text
        DRCekSenet("VadeTarihi") = dtvade.Text
        DRCekSenet("Tutar") = txtgeneltutar.Text
        DRCekSenet("Ciro") = "Hayır"
        DRCekSenet("Borclu") = txtcariadi.Text
        DRCekSenet("OdemeYeri") = ""
        DRCekSenet("VergiDairesi") = ""
        DRCekSenet("VergiNo") = ""
        DRCekSenet("HesapNo") = ""
        DRCekSenet("Banka") = ""
        DRCekSenet("Sube") = ""
        DRCekSenet("Durum") = "SG"
        DRCekSenet("Parcali") = "Hayır"
        ' The note is not split, so its remaining balance starts at the full invoice total.
        DRCekSenet("ParcaliBakiye") = txtgeneltutar.Text
        DRCekSenet("IslemNo") = 0
        DRCekSenet("PocketIslemNo") = DRSabitIslemNo
        DRCekSenet.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current

        ' The bordro table is written before the note table, and changes are accepted only after
        ' both updates.
        CekSenet.TBLBORDROTableAdapter.Update(CekSenet.PocketDataSet.TBLBORDRO)
        CekSenet.TBLCEKSENETTableAdapter.Update(CekSenet.PocketDataSet.TBLCEKSENET)
        CekSenet.PocketDataSet.AcceptChanges()

        Dim DRCariIslem As DataRowView
        DRCariIslem = CariIslemler.TBLCARIISLEMLERBindingSource.AddNew

        DRCariIslem("CariNo") = IslemCariNo
        DRCariIslem("CariKodu") = txtcarikodu.Text
        DRCariIslem("CariAdi") = txtcariadi.Text

        DRCariIslem("Tarih") = TarihDateTime.Text
        DRCariIslem("IslemTipi") = "Senet Girişi"
        ' For example, bordro number 12 gives the description "12 No.lu Bordro".
        DRCariIslem("Aciklama") = DRBordroNo & " No.lu Bordro"
        ' The note credits the party: side "A", Borc 0 and the total under Alacak.
        DRCariIslem("BA") = "A"
        DRCariIslem("Borc") = 0
        DRCariIslem("Alacak") = txtgeneltutar.Text
        DRCariIslem("MakbuzNo") = 0
        DRCariIslem("FaturaNo") = 0
        DRCariIslem("KasaTipi") = ""
        DRCariIslem("KasaKodu") = ""
        DRCariIslem("KasaAdi") = ""
        DRCariIslem("IslemNo") = 0
        DRCariIslem("PocketIslemNo") = DRSabitIslemNo
        DRCariIslem.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current

        CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        CariIslemler.PocketDataSet.AcceptChanges()

        ' The table is refilled from the database after saving, and the filter then shows only
        ' rows whose PocketIslemNo is above zero.
        CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        CariIslemler.TBLCARIISLEMLERBindingSource.RemoveFilter()
        CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
    End Sub

    Private Sub btnfatkapatiptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfatkapatiptal.Click
        ' Cancelling only hides the panel and writes nothing.
        pnlfaturakapat.Visible = False
    End Sub

    Private Sub txtfisno_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfisno.GotFocus
        ' The keypad opens only when the flag is "Evet" and the form is not in "incele" mode.
        If KlavyeAcilacakMi = "Evet" And Not (islem = "incele") Then
            ' The keypad's field is cleared before Show and then loaded with the current receipt
            ' number.
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = txtfisno.Text
            SayisalKlavye.GelenForm = "Fatura"
            SayisalKlavye.GelenBolum = "txtfisno"
            SayisalKlavye.FormAyarla()
        End If
    End Sub

    Private Sub txtfisno_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfisno.LostFocus
        ' Setting "Evet" on leaving means any suppression of the keypad lasts only until the field
        ' loses focus.
        KlavyeAcilacakMi = "Evet"
    End Sub

    Private Sub btntahsilat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntahsilat.Click
        ' With no invoice selected the receipt form is not opened.
        If TBLSTOKHARDETBAGBindingSource.Current Is Nothing Then
            MsgBox("Fatura Bağlı Tahsilat İçin Bir Fatura Seçmelisiniz")
            Exit Sub
        End If
        Try
            CariIslemler.GelenForm = "Fatura"
            CariIslemler.Show()
            Dim DRFatura, DRSabitler As DataRowView
            DRFatura = TBLSTOKHARDETBAGBindingSource.Current
            DRSabitler = Sabitler.TBLSABITLERBindingSource.Current
            CariIslemler.DataGirisModuAc()
            CariIslemler.CariKoduTextBox.Focus()
            ' The invoice's party number, code and name are copied, so the receipt is posted to
            ' the same party.
            CariIslemler.IslemCariNo = DRFatura("CariNo")
            CariIslemler.CariKoduTextBox.Text = DRFatura("CariKodu")
            CariIslemler.CariAdiTextBox.Text = DRFatura("CariAdi")

            CariIslemler.BelgeNoTextBox.Text = Sabitler.BelgeNoAl()

            CariIslemler.IslemTuruComboBox.SelectedIndex = 2
            CariIslemler.AciklamaTextBox.Text = ""
            CariIslemler.TutarTextBox.Text = "0"
            ' Only kasa rows with KasaTuru 'N' stay visible to the receipt form.
            CariIslemler.TBLKASABindingSource.Filter = "KasaTuru='N'"
            CariIslemler.KasaKoduComboBox.Enabled = True
            CariIslemler.KasaAdiComboBox.Enabled = True
            ' The combos are enabled only while the default kasa from Sabitler is written, then
            ' disabled so the user cannot change it.
            CariIslemler.KasaAdiComboBox.Text = DRSabitler("VKasaAdi")
            CariIslemler.KasaKoduComboBox.Text = DRSabitler("VKasaKodu")
            CariIslemler.KasaKoduComboBox.Enabled = False
            CariIslemler.KasaAdiComboBox.Enabled = False
            CariIslemler.KasaTipiCombobox.SelectedIndex = 0
            CariIslemler.islem = "yeni"
            CariIslemler.TarihDateTimePicker.Text = Date.Today
            ' Value is set after Text, so the current date and time are what remain.
            CariIslemler.TarihDateTimePicker.Value = Date.Now
            ' Switches the receipt form to its second tab.
            CariIslemler.tabcariislemler.SelectedIndex = 1

        Catch ex As Exception
            ' Any other failure is shown as it is. The receipt form stays open, and its İptal
            ' leaves entry mode and returns here.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnyazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyazdir.Click
        Dim DRFatura As DataRowView
        DRFatura = Me.TBLSTOKHARDETBAGBindingSource.Current
        If DRFatura Is Nothing Then Exit Sub
        ' "E" marks an invoice already printed, so reprinting needs a Yes; any other value opens
        ' the print panel directly.
        If DRFatura("Yazdir") = "E" Then
            Dim sonuc As Microsoft.VisualBasic.MsgBoxResult
            sonuc = MsgBox("Bu Fatura Daha Önce Yazdırılmıştır. Tekrar Yazdırılsın Mı?", MsgBoxStyle.YesNo)
            If sonuc = MsgBoxResult.Yes Then
                pnlyazdir.Visible = True
            End If
        Else
            pnlyazdir.Visible = True
        End If
    End Sub

End Class
