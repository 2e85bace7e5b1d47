' Builds a one-unit invoice line from the selected stock card and shows or filters the stock list.
' Both transfer routines follow the same steps. They map the invoice's price group to its KDV flag
' column and pick purchase or sales KDV and discount fields by invoice type. They split the stored
' price into KDV-excluded and KDV-included amounts, compound four discounts on the excluded price,
' then fill the target form and call its Hesapla. Filtering runs a local table-adapter query
' unless Login's online checkbox is set, in which case the button path calls OnlineStokGetir.
' State is shared through the default instances of Fatura, Login, SatirAktar, PetrolSatis and
' HarfKlavye.
Partial Public Class StokKartlari
    Inherits System.Windows.Forms.Form

    Private Sub SatirAktaraGonder()
        ' In online mode OnlineStokFiyatOku runs before the current row is read;
        ' PetrolSatisaGonder has no such step.
        If Login.chkonlineaktif.Checked = True Then OnlineStokFiyatOku()
        Dim fiyat As Double
        Dim fiyatkdvgrup As String
        Dim kdvtutari As Double
        Dim Isk1, Isk2, Isk3, Isk4, BrutFiTutar, NetFiTutar, GenelTutar As Double
        Dim KdvHaricFiyati, KdvDahilFiyati, Iskonto1, Iskonto2, Iskonto3, Iskonto4 As Double
        Dim kampanyayok As Integer

        With TBLSTOKKARTLARIBindingSource
            ' The stock card selected in the grid; if the binding source has no current item, row
            ' is Nothing and the first column read fails.
            Dim row As DataRowView = CType(.Current, DataRowView)

            'stok kart tablosundan çekilmem gereken fiyat grubunu buluyoruz..
            If Fatura.FiyatGrup = "F1Fiyat" Then fiyatkdvgrup = "F1Kdv"
            ' Each FnFiyat group from F1 to F20 maps to its FnKdv flag column; any other FiyatGrup
            ' leaves fiyatkdvgrup Nothing, so the later row(fiyatkdvgrup) lookup has no column
            ' name to use.
            If Fatura.FiyatGrup = "F2Fiyat" Then fiyatkdvgrup = "F2Kdv"
            If Fatura.FiyatGrup = "F3Fiyat" Then fiyatkdvgrup = "F3Kdv"
            If Fatura.FiyatGrup = "F4Fiyat" Then fiyatkdvgrup = "F4Kdv"
            If Fatura.FiyatGrup = "F5Fiyat" Then fiyatkdvgrup = "F5Kdv"
            If Fatura.FiyatGrup = "F6Fiyat" Then fiyatkdvgrup = "F6Kdv"
            If Fatura.FiyatGrup = "F7Fiyat" Then fiyatkdvgrup = "F7Kdv"
            If Fatura.FiyatGrup = "F8Fiyat" Then fiyatkdvgrup = "F8Kdv"
            If Fatura.FiyatGrup = "F9Fiyat" Then fiyatkdvgrup = "F9Kdv"
            If Fatura.FiyatGrup = "F10Fiyat" Then fiyatkdvgrup = "F10Kdv"
            If Fatura.FiyatGrup = "F11Fiyat" Then fiyatkdvgrup = "F11Kdv"
            If Fatura.FiyatGrup = "F12Fiyat" Then fiyatkdvgrup = "F12Kdv"
            If Fatura.FiyatGrup = "F13Fiyat" Then fiyatkdvgrup = "F13Kdv"
            If Fatura.FiyatGrup = "F14Fiyat" Then fiyatkdvgrup = "F14Kdv"
            If Fatura.FiyatGrup = "F15Fiyat" Then fiyatkdvgrup = "F15Kdv"
            If Fatura.FiyatGrup = "F16Fiyat" Then fiyatkdvgrup = "F16Kdv"
            If Fatura.FiyatGrup = "F17Fiyat" Then fiyatkdvgrup = "F17Kdv"
            If Fatura.FiyatGrup = "F18Fiyat" Then fiyatkdvgrup = "F18Kdv"
            If Fatura.FiyatGrup = "F19Fiyat" Then fiyatkdvgrup = "F19Kdv"
            If Fatura.FiyatGrup = "F20Fiyat" Then fiyatkdvgrup = "F20Kdv"

            'kdv Orani Belirliyoruz..
            Dim kdv As Double
            ' Purchase-side types ("Alış", "Verilen", "Alış İade") take AlisKdv; every other type,
            ' including an empty selection, takes SatisKdv.
            If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Verilen" Or Fatura.cmbturu.Text = "Alış İade" Then
                kdv = row("AlisKdv")
            Else
                kdv = row("SatisKdv")
            End If

            'Fiyat Kdv Hariç ise
            If row(fiyatkdvgrup) = "H" Then
                ' Flag "H" means the stored price excludes KDV, e.g. price 100 with kdv 18 gives
                ' 100 excluded and 118 included.
                fiyat = row(Fatura.FiyatGrup)
                KdvHaricFiyati = fiyat
                KdvDahilFiyati = fiyat * (1 + (kdv / 100))
                'Fiyat Kdv Dahil ise
            Else
                Dim kdv1 As Double
                kdv1 = 100 + kdv
                fiyat = row(Fatura.FiyatGrup)
                ' Any flag other than "H" is treated as KDV-included, e.g. 118 with kdv 18 gives
                ' 118 / 118 * 100 = 100 excluded.
                KdvHaricFiyati = fiyat / kdv1 * 100
                KdvDahilFiyati = fiyat
            End If

            'cari hareket ise alış iskonto.. stok ise satış iskonto kullan
            If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Verilen" Or Fatura.cmbturu.Text = "Alış İade" Then
                ' Discount rates follow the same purchase/sales split as the KDV rate above.
                Iskonto1 = row("AlisIndirim1")
                Iskonto2 = row("AlisIndirim2")
                Iskonto3 = row("AlisIndirim3")
                Iskonto4 = row("AlisIndirim4")
            Else
                Iskonto1 = row("SatisIndirim1")
                Iskonto2 = row("SatisIndirim2")
                Iskonto3 = row("SatisIndirim3")
                Iskonto4 = row("SatisIndirim4")
            End If

            'Önce Kampanya Burada Varmı Bir Ona Bakıyoruz..
            TBLKAMPANYABindingSource.Filter = String.Format("CariKodu='{0}' And StokKodu='{1}'", Fatura.txtcarikodu.Text.Replace("'", "''"), row("StokKodu").ToString().Replace("'", "''"))
            kampanyayok = 0
            ' Number of campaign rows for this account and stock code after the filter; quotes
            ' were doubled so codes containing ' stay valid in the filter expression.
            kampanyayok = TBLKAMPANYABindingSource.Count

            '----Kampanya varsa- kampanyayı okuyalım--
            If kampanyayok > 0 Then
                ' Only the filtered source's Current row is read, so if several campaigns match,
                ' the rest are ignored.
                Dim kampanyarow As DataRowView = CType(TBLKAMPANYABindingSource.Current, DataRowView)
                ' A campaign replaces both prices and all four discount rates, but the KDV rate
                ' still comes from the stock card.
                KdvHaricFiyati = kampanyarow("KdvHaricFiyat")
                KdvDahilFiyati = kampanyarow("KdvDahilFiyat")
                Iskonto1 = kampanyarow("Iskonto1")
                Iskonto2 = kampanyarow("Iskonto2")
                Iskonto3 = kampanyarow("Iskonto3")
                Iskonto4 = kampanyarow("Iskonto4")
                ' Only on the campaign path does the invoice's KDV mode choose the unit price;
                ' otherwise fiyat stays the raw stored group price.
                If Fatura.cmbkdv.Text = "Kdv Hariç" Then fiyat = KdvHaricFiyati Else fiyat = KdvDahilFiyati
            End If

            ' Discounts compound on the KDV-excluded price of one unit: Isk1, Isk2, Isk4 and Isk5
            ' are discount amounts, while Isk3 carries the running net. E.g. 100 with rates 10,
            ' 10, 0, 0 gives Isk1 10, net 90, Isk2 9, Isk3 81, then 81 left.
            BrutFiTutar = KdvHaricFiyati * 1
            Isk1 = Iskonto1 / 100 * BrutFiTutar
            NetFiTutar = BrutFiTutar - Isk1
            Isk2 = Iskonto2 / 100 * NetFiTutar
            Isk3 = NetFiTutar - Isk2
            Isk4 = Iskonto3 / 100 * Isk3
            Isk3 = Isk3 - Isk4
            Dim Isk5 As Double
            Isk5 = Iskonto4 / 100 * Isk3
            Dim YeniIsk2 As Double
            YeniIsk2 = Isk3 - Isk5

            ' KDV is added after all discounts, e.g. 81 with kdv 18 gives GenelTutar 95.58 and
            ' kdvtutari 14.58.
            GenelTutar = (100 + kdv) / 100 * YeniIsk2
            kdvtutari = GenelTutar - YeniIsk2

            '***Satır Aktarma Penceresine Doğru değerlere gönderelım
            SatirAktar.fiyatkdvgrup = row(fiyatkdvgrup)
            ' SatirAktar receives the raw flag value of the group ("H" or otherwise) together with
            ' the code, name and a quantity of 1.
            SatirAktar.txtsatirstokkodu.Text = row("StokKodu")
            SatirAktar.txtsatirstokadi.Text = row("StokAdi")
            SatirAktar.txtsatirfaturamiktari.Text = "1"
            ' This is the stored group price (or the campaign price), so it may include or exclude
            ' KDV depending on the flag and the campaign path.
            SatirAktar.txtsatirbirimfiyati.Text = fiyat
            SatirAktar.txtsatirisk1.Text = Iskonto1
            SatirAktar.txtsatirisk2.Text = Iskonto2
            SatirAktar.txtsatirisk3.Text = Iskonto3
            SatirAktar.txtsatirisk4.Text = Iskonto4
            SatirAktar.txtsatirkdvorani.Text = kdv
            ' The total discount is the sum of the four compounded amounts, 10 + 9 + 0 + 0 = 19 in
            ' the example above.
            SatirAktar.lblsatiriskontotutari.Text = Isk1 + Isk2 + Isk4 + Isk5
            SatirAktar.lblsatirkdvtutari.Text = kdvtutari
            SatirAktar.lblsatirgeneltutari.Text = GenelTutar
            ' The first unit in the list is always preselected.
            SatirAktar.cmbsatirbirim.SelectedIndex = 0
            ' Hesapla runs last, after every field it may read has been filled.
            SatirAktar.Hesapla()
        End With
    End Sub

    ''' <summary>
    ''' Uses the same pricing and discount chain as SatirAktaraGonder, but without the online
    ''' refresh or campaign lookup, and passes PetrolSatis only the price, KDV and total rather than
    ''' discount rates.
    ''' </summary>
    Private Sub PetrolSatisaGonder()
        Dim fiyat As Double
        Dim fiyatkdvgrup As String
        Dim kdvtutari As Double
        Dim Isk1, Isk2, Isk3, Isk4, BrutFiTutar, NetFiTutar, GenelTutar As Double
        Dim KdvHaricFiyati, KdvDahilFiyati, Iskonto1, Iskonto2, Iskonto3, Iskonto4 As Double
        Dim kdv As Double

        With TBLSTOKKARTLARIBindingSource
            Dim row As DataRowView = CType(.Current, DataRowView)

            'stok kart tablosundan çekilmem gereken fiyat grubunu buluyoruz..
            If Fatura.FiyatGrup = "F1Fiyat" Then fiyatkdvgrup = "F1Kdv"
            If Fatura.FiyatGrup = "F2Fiyat" Then fiyatkdvgrup = "F2Kdv"
            If Fatura.FiyatGrup = "F3Fiyat" Then fiyatkdvgrup = "F3Kdv"
            If Fatura.FiyatGrup = "F4Fiyat" Then fiyatkdvgrup = "F4Kdv"
            If Fatura.FiyatGrup = "F5Fiyat" Then fiyatkdvgrup = "F5Kdv"
            If Fatura.FiyatGrup = "F6Fiyat" Then fiyatkdvgrup = "F6Kdv"
            If Fatura.FiyatGrup = "F7Fiyat" Then fiyatkdvgrup = "F7Kdv"
            If Fatura.FiyatGrup = "F8Fiyat" Then fiyatkdvgrup = "F8Kdv"
            If Fatura.FiyatGrup = "F9Fiyat" Then fiyatkdvgrup = "F9Kdv"
            If Fatura.FiyatGrup = "F10Fiyat" Then fiyatkdvgrup = "F10Kdv"
            If Fatura.FiyatGrup = "F11Fiyat" Then fiyatkdvgrup = "F11Kdv"
            If Fatura.FiyatGrup = "F12Fiyat" Then fiyatkdvgrup = "F12Kdv"
            If Fatura.FiyatGrup = "F13Fiyat" Then fiyatkdvgrup = "F13Kdv"
            If Fatura.FiyatGrup = "F14Fiyat" Then fiyatkdvgrup = "F14Kdv"
            If Fatura.FiyatGrup = "F15Fiyat" Then fiyatkdvgrup = "F15Kdv"
            If Fatura.FiyatGrup = "F16Fiyat" Then fiyatkdvgrup = "F16Kdv"
            If Fatura.FiyatGrup = "F17Fiyat" Then fiyatkdvgrup = "F17Kdv"
            If Fatura.FiyatGrup = "F18Fiyat" Then fiyatkdvgrup = "F18Kdv"
            If Fatura.FiyatGrup = "F19Fiyat" Then fiyatkdvgrup = "F19Kdv"
            If Fatura.FiyatGrup = "F20Fiyat" Then fiyatkdvgrup = "F20Kdv"

            'kdv Orani Belirliyoruz..
            If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Verilen" Or Fatura.cmbturu.Text = "Alış İade" Then
                kdv = row("AlisKdv")
            Else
                kdv = row("SatisKdv")
            End If

            'Fiyat Kdv Hariç ise
            If row(fiyatkdvgrup) = "H" Then
                fiyat = row(Fatura.FiyatGrup)
                KdvHaricFiyati = fiyat
                KdvDahilFiyati = fiyat * (1 + (kdv / 100))
                'Fiyat Kdv Dahil ise
            Else
                Dim kdv1 As Double
                kdv1 = 100 + kdv
                fiyat = row(Fatura.FiyatGrup)
                KdvHaricFiyati = fiyat / kdv1 * 100
                KdvDahilFiyati = fiyat
            End If

            'cari hareket ise alış iskonto.. stok ise satış iskonto kullan
            If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Verilen" Or Fatura.cmbturu.Text = "Alış İade" Then
                Iskonto1 = row("AlisIndirim1")
                Iskonto2 = row("AlisIndirim2")
                Iskonto3 = row("AlisIndirim3")
                Iskonto4 = row("AlisIndirim4")
            Else
                Iskonto1 = row("SatisIndirim1")
                Iskonto2 = row("SatisIndirim2")
                Iskonto3 = row("SatisIndirim3")
                Iskonto4 = row("SatisIndirim4")
            End If

            BrutFiTutar = KdvHaricFiyati * 1
            Isk1 = Iskonto1 / 100 * BrutFiTutar
            NetFiTutar = BrutFiTutar - Isk1
            Isk2 = Iskonto2 / 100 * NetFiTutar
            Isk3 = NetFiTutar - Isk2
            Isk4 = Iskonto3 / 100 * Isk3
            Isk3 = Isk3 - Isk4
            Dim Isk5 As Double
            Isk5 = Iskonto4 / 100 * Isk3
            Dim YeniIsk2 As Double
            YeniIsk2 = Isk3 - Isk5

            GenelTutar = (100 + kdv) / 100 * YeniIsk2
            kdvtutari = GenelTutar - YeniIsk2

            PetrolSatis.fiyatkdvgrup = row(fiyatkdvgrup)
            PetrolSatis.txtsatirstokkodu.Text = row("StokKodu")
            PetrolSatis.txtsatirstokadi.Text = row("StokAdi")
            PetrolSatis.lblmiktar.Text = "1"
            PetrolSatis.lblbirimfiyati.Text = fiyat
            PetrolSatis.txtsatirkdvorani.Text = kdv
            ' kdvtutari and GenelTutar already have the card's discounts applied, although the
            ' rates themselves are not sent.
            PetrolSatis.txtsatirkdvtutari.Text = kdvtutari
            PetrolSatis.lbltutar.Text = GenelTutar
            ' Unlike the invoice path, the unit comes from the card's AnaBirim instead of the
            ' first list entry.
            PetrolSatis.txtsatirbirim.Text = row("AnaBirim")
            ' Focus moves to PetrolSatis.TextBox1 before Hesapla runs.
            PetrolSatis.TextBox1.Focus()
            PetrolSatis.Hesapla()
        End With
    End Sub

    'FİLTRELEME BÖLMESİ
    Private Sub txtkodbul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.GotFocus
        ' klavye is enabled on every focus; the on-screen keyboard opens only when
        ' KlavyeAcilacakMi is exactly "Evet". It receives the current text and the names of this
        ' form and this box.
        klavye.Enabled = True
        If KlavyeAcilacakMi = "Evet" Then
            HarfKlavye.lblyazi.Text = txtkodbul.Text
            HarfKlavye.GelenForm = "StokKartlari"
            HarfKlavye.GelenTextBox = "txtkodbul"
            HarfKlavye.Show()
        End If
    End Sub

    Private Sub txtadibul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.GotFocus
        klavye.Enabled = True
        If KlavyeAcilacakMi = "Evet" Then
            HarfKlavye.lblyazi.Text = txtadibul.Text
            HarfKlavye.GelenForm = "StokKartlari"
            HarfKlavye.GelenTextBox = "txtadibul"
            HarfKlavye.Show()
        End If
    End Sub

    Private Sub tabdetaylibilgi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabdetaylibilgi.SelectedIndexChanged
        Try
            ' Only the fourth tab (index 3) filters the description list by the shown stock code,
            ' and any error from that filter is silently ignored.
            If tabdetaylibilgi.SelectedIndex = 3 Then
                TBLACIKLAMABindingSource.Filter = String.Format("Kodu='{0}'", StokKoduTextBox.Text.Replace("'", "''"))
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The search button and both combo box changes share this path: offline it filters locally,
    ''' online it calls OnlineStokGetir, with a wait cursor while it runs.
    ''' </summary>
    Private Sub btnKayitGetir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbstokdurum.SelectedIndexChanged, cmburetici.SelectedIndexChanged, btnKayitGetir.Click
        Cursor.Current = Cursors.WaitCursor
        If Login.chkonlineaktif.Checked = False Then
            StokFiltrele()
        Else
            OnlineStokGetir()
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Every keystroke re-runs the query, but StokFiltrele does nothing while online mode is on.
    ''' </summary>
    Private Sub txtkodbul_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.TextChanged
        StokFiltrele()
    End Sub

    Private Sub txtadibul_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.TextChanged
        StokFiltrele()
    End Sub

    Private Sub StokFiltrele()
        Try
            ' Yukleniyor blocks re-queries while the form is still loading, when control changes
            ' would otherwise fire this repeatedly.
            If Yukleniyor = False Then

                If Login.chkonlineaktif.Checked = False Then
                    Dim Sayfa As Integer
                    Sayfa = 0
                    If MevcutOlanlar <> "" Then Sayfa = 0
                    ' The table is refilled rather than filtered in memory. A trailing % is
                    ' appended to each criterion, so an empty box passes just %.
                    Me.TBLSTOKKARTLARITableAdapter.StokGetir15Adet(Me.PocketDataSet.TBLSTOKKARTLARI, KampanyaCariKodu + "%", txtadibul.Text + "%", txtkodbul.Text + "%", cmbstokdurum.Text + "%", cmburetici.Text + "%")
                End If
            End If
        Catch ex As Exception
            ' Any query failure is shown to the user with the exception text appended, and the
            ' table is left as the adapter left it.
            MsgBox("Lütfen Geçerli Bir Karakter Giriniz!" + ex.Message)
        End Try
    End Sub
End Class
