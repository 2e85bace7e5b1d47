' Drives part of the invoice and order form: it opens the shared SayisalKlavye keypad for the
' extra discount boxes and for editable grid cells, deletes a whole document and reverses its
' effects, recalculates the current line's prices, discounts and KDV, switches the grid's price
' column, and starts a new account transaction from the menu. Each keypad opening hands
' SayisalKlavye the current value plus GelenForm and GelenBolum naming the target, then calls
' FormAyarla last. Deletion keys every table off one PocketIslemNo, sets GC, runs
' StokSonBakiyeYaz, refills the lists and, for invoices, rebuilds the account card's balance. The
' KDV combo decides which price field the grid shows, which one the double-click edits and which
' one Hesapla takes as entered. State shared across handlers includes KlavyeAcilacakMi, islem,
' FormTuru, GC, GenelTutar and KdvTutar.
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    '##################################################

    Private Sub txtekisk3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisk3.GotFocus
        ' The keypad opens only while KlavyeAcilacakMi is "Evet" and the form is not in view-only
        ' "incele" mode.
        If KlavyeAcilacakMi = "Evet" And islem <> "incele" Then
            '##########################################
            SayisalKlavye.sayi.Text = ""
            ' The value box is cleared, the keypad shown and then loaded with the box's current
            ' text; GelenForm and GelenBolum tell it which form and field the typed number belongs
            ' to, and FormAyarla runs after both are set.
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = txtekisk3.Text
            SayisalKlavye.GelenForm = "Fatura"
            SayisalKlavye.GelenBolum = "txtekisk3"
            SayisalKlavye.FormAyarla()
            '##########################################
        End If
    End Sub

    Private Sub txtekisk3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisk3.LostFocus
        If islem <> "incele" Then
            ' Leaving the box sets the keypad flag back to "Evet" and recalculates the bottom
            ' discounts from the new value.
            KlavyeAcilacakMi = "Evet"
            Me.AltIskHesap()
        End If
    End Sub

    Private Sub txtekisk1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisk1.GotFocus
        ' Same keypad opening as for txtekisk3, with txtekisk1 named as the target field.
        If KlavyeAcilacakMi = "Evet" And islem <> "incele" Then
            '##########################################
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = txtekisk1.Text
            SayisalKlavye.GelenForm = "Fatura"
            SayisalKlavye.GelenBolum = "txtekisk1"
            SayisalKlavye.FormAyarla()
            '##########################################
        End If
    End Sub

    Private Sub btnsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsil.Click
        Dim scari, IslemTipi, scarikodu As String
        Dim IslemNo As Integer
        Dim vbMesaj As MsgBoxResult

        ' FormTuru only changes the confirmation wording; the deletion steps are the same for
        ' invoices and orders, and only the account card update further down is limited to
        ' invoices.
        If FormTuru = "Fatura" Then
            vbMesaj = MsgBox("Faturayı Silmek İstediğinize Emin Misiniz?", vbYesNo, "Uyarı")
        Else
            vbMesaj = MsgBox("Siparişi Silmek İstediğinize Emin Misiniz?", vbYesNo, "Uyarı")
        End If

        If vbMesaj = vbYes Then
            '#######################################################################################
            Dim StokHareketRow As System.Data.DataRowView = TBLSTOKHARDETBAGBindingSource.Current
            IslemNo = StokHareketRow("PocketIslemNo")
            scarikodu = StokHareketRow("CariKodu")
            scari = StokHareketRow("CariAdi")
            IslemTipi = StokHareketRow("IslemTipi")
            ' The document's lines are read again before they are deleted, so StokSonBakiyeYaz
            ' below puts their quantities back even when the list holds another document's lines.
            TBLSTOKHARTableAdapter.GetPocketIslemNo(PocketDataSet.TBLSTOKHAR, IslemNo)
            TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & IslemNo

            '###################################################################################
            TBLSTOKHARTableAdapter.StokHareketleriniSil(IslemNo)
            CariIslemler.TBLCARIISLEMLERTableAdapter.CariHareketleriniSil(IslemNo)
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Sil(IslemNo)
            TBLSTOKHARDETBAGTableAdapter.StokHarDetBagSil(IslemNo)
            ' GC is set before StokSonBakiyeYaz runs. An order's type (Alınan, Verilen) leaves it
            ' empty, so an order moves no stock, whatever an earlier deletion left in GC.
            GC = ""
            ' Alış and Satış İade share "C"; Satış and Alış İade share "G"; any other type keeps
            ' GC empty.
            If IslemTipi = "Alış" Or IslemTipi = "Satış İade" Then
                GC = "C"
            End If
            If IslemTipi = "Satış" Or IslemTipi = "Alış İade" Then
                GC = "G"
            End If

            StokSonBakiyeYaz()
            ' The refills come after StokSonBakiyeYaz, since reloading first would drop the
            ' deleted lines it works on; they make the four bound lists match the database again.
            TBLSTOKHARTableAdapter.Fill(PocketDataSet.TBLSTOKHAR)
            TBLSTOKHARDETBAGTableAdapter.Fill(PocketDataSet.TBLSTOKHARDETBAG)
            CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)

            If FormTuru = "Fatura" Then
                Dim CariHareketSayisi As Integer
                Dim borc, alacak, bakiye As Double

                ' The balance is rebuilt from the account's remaining movements; with none left
                ' the three values are set to 0 directly instead of asking for the last debit and
                ' credit.
                CariHareketSayisi = CariIslemler.TBLCARIISLEMLERTableAdapter.HareketSayisiAl(scarikodu)
                If CariHareketSayisi > 0 Then
                    borc = CariIslemler.TBLCARIISLEMLERTableAdapter.SonBorcAl(scarikodu)
                    alacak = CariIslemler.TBLCARIISLEMLERTableAdapter.SonAlacakAl(scarikodu)
                    ' Example: a last debit of 1500 and a last credit of 400 give bakiye 1100,
                    ' written to the card with two decimals.
                    bakiye = borc - alacak
                Else
                    borc = 0
                    alacak = 0
                    bakiye = 0
                End If
                '#######################Cari Kartı Güncelleme ################################################
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & Replace(scarikodu, "'", "''") & "' and CariAdi='" & Replace(scari, "'", "''") & "'"
                Dim CariKartRow As System.Data.DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
                ' With no card of both this code and name, no card is updated.
                If CariKartRow IsNot Nothing Then
                    CariKartRow.Item("Borc") = borc
                    CariKartRow.Item("Alacak") = alacak
                    CariKartRow.Item("Bakiye") = Format(bakiye, "#0.00")
                    CariKartRow.Item("RutIci") = "B"
                End If
                ' EndEdit commits the row edit, Update writes the changed card to the database,
                ' and AcceptChanges then marks the dataset unchanged so a later Update does not
                ' send it again.
                CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
                CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
                CariKartlar.PocketDataSet.AcceptChanges()
                '################################################################################################
            End If
        End If
        '#######################################################################################
    End Sub

    ''' <summary>
    ''' Opens the keypad on the current line's field for grid columns 2, 4 to 8 and 9; columns 4 and
    ''' 9 also need a flag of "E" in the current TBLYETKILER row.
    ''' </summary>
    Private Sub TBLSTOKHARDataGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBLSTOKHARDataGrid.DoubleClick
        If islem <> "incele" Then
            Dim alanadi As String
            Dim drow As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
            ' The current cell's column position picks the field; column 4 is the one cmbkdv
            ' remaps between the two price fields.
            Dim imlecsatiri As Integer = TBLSTOKHARDataGrid.CurrentCell.ColumnNumber
            alanadi = ""

            If imlecsatiri = 2 Then 'Fatura Miktarı
                alanadi = "FaturaMiktari"
            End If


            If imlecsatiri = 4 Then
                If drow("FiyatDegistir") = "E" Then             'Yetki kontrolu
                    ' With price permission the edited field follows the KDV combo's index; an
                    ' index other than 0 or 1 leaves alanadi empty.
                    If cmbkdv.SelectedIndex = 0 Then 'Kdv hariç ise'
                        alanadi = "KdvsizBirimFiyat" 'Kdv hariç fiyat
                    End If
                    If cmbkdv.SelectedIndex = 1 Then 'Kdv dahil ise'
                        alanadi = "KdvliBirimFiyat" 'Kdv dahil fiyat
                    End If
                Else
                    alanadi = ""
                    MsgBox("Fiyat Değiştirme Yetkiniz Yok!")
                End If
            End If


            If imlecsatiri = 5 Then 'Yüzde bir iskonto'
                alanadi = "Isk1" ' yüzde bir iskontosu'
            End If
            If imlecsatiri = 6 Then 'Yüzde iki iskonto'
                alanadi = "Isk2"
            End If
            If imlecsatiri = 7 Then 'Yüzde üç iskontosu'
                alanadi = "Isk3"
            End If
            If imlecsatiri = 8 Then 'Yüzde dort iskontosu'
                alanadi = "Isk4"
            End If


            If imlecsatiri = 9 Then 'Kdv oranı'
                If drow("KdvDegistir") = "E" Then
                    alanadi = "KdvOrani"
                Else
                    alanadi = ""
                    MsgBox("Kdv Oranı Değiştirme Yetkiniz Yok!")
                End If
            End If


            ' A refused permission shows its own message and then this one as well, since it also
            ' leaves alanadi empty.
            If alanadi = "" Then
                MsgBox("Seçili Alanda Değişiklik Yapılamaz!")
            Else
                Dim SatirRow As System.Data.DataRowView = TBLSTOKHARBindingSource.Current
                SayisalKlavye.sayi.Text = ""
                SayisalKlavye.Show()
                SayisalKlavye.sayi.Text = SatirRow.Item(alanadi)
                SayisalKlavye.GelenForm = "Fatura"
                ' GelenBolum here is the data field name, not a text box name as in the focus
                ' handlers.
                SayisalKlavye.GelenBolum = alanadi
                SayisalKlavye.FormAyarla()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recalculates only the current line of TBLSTOKHAR (both unit prices, base-unit quantity,
    ''' cascading line and extra discounts, KDV and totals) and then commits the edit; with no lines
    ''' it does nothing.
    ''' </summary>
    Public Sub Hesapla()
        Dim satirsayisi As Integer = 0

        Dim fiyat As Double
        Dim kdvlifiyat As Double
        Dim kdvsizfiyat As Double
        Dim kdvorani As Double
        Dim ituttar As Double
        Dim miktar As Double
        Dim islemtutari As Double
        Dim iskindirimtutari As Double
        Dim IskTutar1 As Double
        Dim IskTutar2 As Double
        Dim IskTutar3 As Double
        Dim IskTutar4 As Double
        Dim IskTutar5 As Double
        Dim IskTutar6 As Double
        Dim IskTutar7 As Double
        Dim IskTutar8 As Double
        Dim yuzdebirisk As Double
        Dim yuzdeikiisk As Double
        Dim yuzdeucisk As Double
        Dim yuzdedortisk As Double
        Dim ekindirimyuzdebirisk As Double
        Dim ekindirimyuzdeikisk As Double
        Dim ekindirimyuzdeucisk As Double
        Dim ekindirimtutari As Double
        Dim ekIskTutar1 As Double
        Dim ekIskTutar2 As Double
        Dim ekIskTutar3 As Double
        Dim ekIskTutar4 As Double
        Dim ekIskTutar5 As Double
        Dim ekIskTutar6 As Double
        Dim ekiskinirimtutari As Double
        Dim Birim As String
        Dim BirimMiktari As Double
        Dim UrunTutari As Double
        Dim ArttirilmisTutar As Double


        satirsayisi = TBLSTOKHARBindingSource.Count

        If satirsayisi > 0 Then
            Dim satirrow As DataRowView = TBLSTOKHARBindingSource.Current

            ' UrunTutari holds the line's KDV rate, not an amount. Example at rate 18: an entered
            ' tax-excluded 100 gives 118 with tax, and an entered tax-included 118 gives 118 / 118
            ' * 100 = 100 without tax.
            UrunTutari = satirrow("KdvOrani")
            ' This test compares the combo's text, while the grid and double-click handlers test
            ' its index; any text other than "Kdv Hariç" takes the tax-included path.
            If cmbkdv.Text = "Kdv Hariç" Then      ' Girilen birim fiyat Kdv Hariç ise'
                fiyat = satirrow("KdvsizBirimFiyat")
                kdvsizfiyat = fiyat
                kdvlifiyat = fiyat * (1 + UrunTutari / 100) ' hesaplanan fiyat kdvli fiyat'
            Else                                        ' Girilen Birim Fiyat Kdv Dahil ise'
                ArttirilmisTutar = 100 + UrunTutari
                fiyat = satirrow("KdvliBirimFiyat")
                kdvsizfiyat = (fiyat / ArttirilmisTutar) * 100 ' hesaplanan fiyat kdvsiz fiyat '
                kdvlifiyat = fiyat
            End If

            satirrow("KdvsizBirimFiyat") = kdvsizfiyat
            satirrow("KdvliBirimFiyat") = kdvlifiyat

            '##########################################################################################################################
            yuzdebirisk = satirrow("Isk1")
            yuzdeikiisk = satirrow("Isk2")
            yuzdeucisk = satirrow("Isk3")
            yuzdedortisk = satirrow("Isk4")

            '###################################################################################
            'Stok kartlarından gelen o stoğa ait malzeme forumunu seçiyor.
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetir(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, satirrow("StokKodu"))
            ' StokGetir loads the line's stock card, and its current row supplies the unit names
            ' and multipliers.
            Dim StokRow As System.Data.DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
            '###################################################################################

            '####################Ürüne Ait Birim Miktarını hesaplama########################################################################
            If satirrow("Birim") = StokRow("AnaBirim") Then                      ' Stok Hareketindeki birim nesne altında "ANA BİRİM"seçilmişse'
                BirimMiktari = 1
            End If
            If satirrow("Birim") = StokRow("IkinciBirim") Then                   ' Stok Hareketindeki birim nesne altında "İKİNCİ BİRİM" seçilmişse'
                BirimMiktari = StokRow("IkinciBirimMiktari")
            End If
            If satirrow("Birim") = StokRow("UcuncuBirim") Then                   ' Stok Hareketindeki birim nesne altında "ÜÇÜNCÜ BİRİM" seçilmişse'
                BirimMiktari = StokRow("UcuncuBirimMiktari")
            End If
            If satirrow("Birim") = StokRow("DorduncuBirim") Then                 ' Stok Hareketindeki birim nesne altında "DÖRDÜNCÜ BİRİM" seçilmişse'
                BirimMiktari = StokRow("DorduncuBirimMiktari")
            End If

            '#####################################################################################################################

            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()

            '####################Stok Birim miktarının miktar ile çarpılma sonucunucular############################################################
            miktar = satirrow("FaturaMiktari")
            ' Example: 3 of a second unit whose multiplier is 12 give islemtutari 36, stored as
            ' Miktar, while price and discounts work on the entered 3.
            islemtutari = miktar * BirimMiktari
            '#####################################################################################################################
            ituttar = kdvsizfiyat * miktar
            IskTutar1 = yuzdebirisk / 100 * ituttar
            IskTutar2 = ituttar - IskTutar1
            IskTutar3 = yuzdeikiisk / 100 * IskTutar2
            IskTutar4 = IskTutar2 - IskTutar3
            IskTutar5 = yuzdeucisk / 100 * IskTutar4
            IskTutar6 = IskTutar4 - IskTutar5
            IskTutar7 = yuzdedortisk / 100 * IskTutar6
            IskTutar8 = IskTutar6 - IskTutar7
            iskindirimtutari = IskTutar1 + IskTutar3 + IskTutar5 + IskTutar7


            ' An empty extra discount box counts as 0; any other text in the three boxes must
            ' be numeric before this runs.
            ekindirimyuzdebirisk = EkIskDegeri(txtekisk1.Text)
            ekindirimyuzdeikisk = EkIskDegeri(txtekisk2.Text)
            ekindirimyuzdeucisk = EkIskDegeri(txtekisk3.Text)
            ' The extra discounts cascade the same way on the amount left after the line
            ' discounts. Example: 855 with 10 in the first box loses 85.5, leaving ekIskTutar6 at
            ' 769.5 when the other boxes are 0.
            ekindirimtutari = ituttar - iskindirimtutari
            ekIskTutar1 = ekindirimyuzdebirisk / 100 * ekindirimtutari
            ekIskTutar2 = ekindirimtutari - ekIskTutar1
            ekIskTutar3 = ekindirimyuzdeikisk / 100 * ekIskTutar2
            ekIskTutar4 = ekIskTutar2 - ekIskTutar3
            ekIskTutar5 = ekindirimyuzdeucisk / 100 * ekIskTutar4
            ekIskTutar6 = ekIskTutar4 - ekIskTutar5
            ekiskinirimtutari = ekIskTutar1 + ekIskTutar3 + ekIskTutar5
            ' GenelTutar and KdvTutar are not declared in this method, so the last line's values
            ' remain after the call. Example at rate 18: 769.5 * 1.18 = 908.01, and KdvTutar is
            ' 138.51.
            GenelTutar = ((100 + UrunTutari) / 100) * ekIskTutar6
            KdvTutar = GenelTutar - ekIskTutar6

            satirrow("Miktar") = islemtutari
            satirrow("IsksizTutar") = ituttar
            satirrow("SatirIskTutar") = iskindirimtutari
            satirrow("IskliTutar") = ituttar - iskindirimtutari
            ' IskliFiyat is the discounted amount per base unit. Example: 855 / 36 = 23.75.
            satirrow("IskliFiyat") = (ituttar - iskindirimtutari) / islemtutari
            satirrow("EkIskTutar") = ekiskinirimtutari
            satirrow("IskTutar") = iskindirimtutari + ekiskinirimtutari
            satirrow("KdvTutar") = KdvTutar
            satirrow("GenelTutar") = GenelTutar

            ' EndEdit commits all the field writes to the current row at once.
            TBLSTOKHARBindingSource.EndEdit()

            '#######################################################################################################################


            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()

        End If
    End Sub

    Friend Function EkIskDegeri(ByVal metin As String) As Double
        ' Whitespace-only text also counts as 0; other text goes through CDbl, which reads it with
        ' the current culture's decimal separator and throws if it is not a number.
        If metin Is Nothing OrElse metin.Trim() = "" Then Return 0
        Return CDbl(metin)
    End Function

    Private Sub cmbkdv_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbkdv.SelectedIndexChanged


        ' Grid column 4 shows the price field matching the combo's index, the same field the
        ' double-click handler edits; indices other than 0 and 1 leave the mapping unchanged.
        If cmbkdv.SelectedIndex = 0 Then 'Kdv hariç ise'
            TBLSTOKHARDataGrid.TableStyles(0).GridColumnStyles(4).MappingName = "KdvsizBirimFiyat" 'Kdv hariç fiyat
        End If
        If cmbkdv.SelectedIndex = 1 Then 'Kdv dahil ise'
            TBLSTOKHARDataGrid.TableStyles(0).GridColumnStyles(4).MappingName = "KdvliBirimFiyat" 'Kdv dahil fiyat' 
        End If
    End Sub

    ''' <summary>
    ''' Opens CariIslemler for a new transaction with blank account fields, a new document number
    ''' from Sabitler, today's date and the transaction type at index 2.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Dim drow As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        ' DataGirisModuAc runs before the fields are filled; islem is set to "yeni" and the form
        ' is shown only after them.
        CariIslemler.DataGirisModuAc()
        CariIslemler.CariKoduTextBox.Focus()
        CariIslemler.CariKoduTextBox.Text = ""
        CariIslemler.CariAdiTextBox.Text = ""
        CariIslemler.BelgeNoTextBox.Text = Sabitler.BelgeNoAl()
        CariIslemler.TarihDateTimePicker.Text = Date.Today
        CariIslemler.IslemTuruComboBox.SelectedIndex = 2
        CariIslemler.AciklamaTextBox.Text = ""
        CariIslemler.TutarTextBox.Text = "0"
        CariIslemler.KasaKoduComboBox.SelectedIndex = 0
        CariIslemler.KasaAdiComboBox.SelectedIndex = 0
        CariIslemler.KasaTipiCombobox.SelectedIndex = 0
        ' The cash code and name combos are first set to their first entry and then locked.
        CariIslemler.KasaKoduComboBox.Enabled = False
        CariIslemler.KasaAdiComboBox.Enabled = False
        CariIslemler.islem = "yeni"
        CariIslemler.tabcariislemler.SelectedIndex = 1
        CariIslemler.Show()
        '#####################################################################################
    End Sub
End Class
