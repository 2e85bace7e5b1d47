''' <summary>
''' Line form for the stock item picked in StokKartlari. StokKartlari.SatirAktaraGonder fills the
''' boxes and calls Hesapla; Aktar adds the line to Fatura's TBLSTOKHAR and returns to Fatura.
''' </summary>
Public Class SatirAktar
    Public KlavyeAcilacakMi As String = "Evet"
    ''' <summary>
    ''' "H" when txtsatirbirimfiyati excludes VAT, anything else when it includes VAT. StokKartlari
    ''' sets it from the FnKdv column of the invoice's price group.
    ''' </summary>
    Public fiyatkdvgrup As String = ""

    ' Multipliers of the card's units, in the order cmbsatirbirim lists them.
    Private birimcarpani(3) As Double
    Private BirimYukleniyor As Boolean = False
    Private hesaplandi As Boolean = False

    'Satır Hesaplama Değişkenleri
    Private faturamiktari, miktari, carpan, birimfiyat, kdvorani, kdvsi As Double
    Private kdvsizbirimfiyat, kdvlibirimfiyat, isksiztutar, satirisktutari As Double
    Private isk1, isk1t, isk1litutar, isk2, isk2t, isk2litutar, isk3, isk3t, isk3lututar, isk4, isk4t, isk4lututar As Double
    Private ekisk1, ekisk1t, ekisk1litutar, ekisk2, ekisk2t, ekisk2litutar, ekisk3, ekisk3t, ekisk3lututar As Double
    Private hesaplanacaktutar, ekisktutari, kdvtutar, geneltutar As Double

    ''' <summary>
    ''' Works the line out from the boxes as Fatura.Hesapla and BarkodHesapla do. The price box
    ''' holds the price of the main unit; the chosen unit's multiplier scales it. A box that is not
    ''' a number shows the message and leaves the amounts as they were.
    ''' </summary>
    Public Sub Hesapla()
        hesaplandi = False
        Try
            carpan = 1
            If cmbsatirbirim.SelectedIndex > 0 Then carpan = birimcarpani(cmbsatirbirim.SelectedIndex)
            faturamiktari = txtsatirfaturamiktari.Text
            ' Miktar is in main units: 3 of a box of 12 gives 36.
            miktari = faturamiktari * carpan
            kdvorani = txtsatirkdvorani.Text

            birimfiyat = txtsatirbirimfiyati.Text
            birimfiyat = birimfiyat * carpan
            If fiyatkdvgrup = "H" Then
                kdvsizbirimfiyat = birimfiyat
                kdvlibirimfiyat = birimfiyat * (1 + kdvorani / 100)
            Else
                kdvsi = 100 + kdvorani
                kdvsizbirimfiyat = birimfiyat / kdvsi * 100
                kdvlibirimfiyat = birimfiyat
            End If

            isk1 = txtsatirisk1.Text
            isk2 = txtsatirisk2.Text
            isk3 = txtsatirisk3.Text
            isk4 = txtsatirisk4.Text
            ' Line discounts compound, each on what the previous ones left: 100 with 10 and 10
            ' gives 10 then 9.
            isksiztutar = kdvsizbirimfiyat * faturamiktari
            isk1t = isk1 / 100 * isksiztutar
            isk1litutar = isksiztutar - isk1t
            isk2t = isk2 / 100 * isk1litutar
            isk2litutar = isk1litutar - isk2t
            isk3t = isk3 / 100 * isk2litutar
            isk3lututar = isk2litutar - isk3t
            isk4t = isk4 / 100 * isk3lututar
            isk4lututar = isk3lututar - isk4t
            satirisktutari = isk1t + isk2t + isk3t + isk4t

            ' The invoice's three extra discounts follow, compounding the same way.
            ekisk1 = Fatura.EkIskDegeri(Fatura.txtekisk1.Text)
            ekisk2 = Fatura.EkIskDegeri(Fatura.txtekisk2.Text)
            ekisk3 = Fatura.EkIskDegeri(Fatura.txtekisk3.Text)
            hesaplanacaktutar = isksiztutar - satirisktutari
            ekisk1t = ekisk1 / 100 * hesaplanacaktutar
            ekisk1litutar = hesaplanacaktutar - ekisk1t
            ekisk2t = ekisk2 / 100 * ekisk1litutar
            ekisk2litutar = ekisk1litutar - ekisk2t
            ekisk3t = ekisk3 / 100 * ekisk2litutar
            ekisk3lututar = ekisk2litutar - ekisk3t
            ekisktutari = ekisk1t + ekisk2t + ekisk3t

            ' VAT on what is left after all discounts: 81 at 18% gives 95.58.
            geneltutar = (100 + kdvorani) / 100 * ekisk3lututar
            kdvtutar = geneltutar - ekisk3lututar

            lblsatiriskontotutari.Text = Format(satirisktutari, "#0.00")
            lblfaltisktutari.Text = Format(ekisktutari, "#0.00")
            lblsatirkdvtutari.Text = Format(kdvtutar, "#0.00")
            lblsatirgeneltutari.Text = Format(geneltutar, "#0.00")
            hesaplandi = True
        Catch ex As Exception
            MsgBox("Hesaplama Yapılamadı. Lütfen Kontrol Ediniz!")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the worked-out line to the invoice with the columns Fatura.SatirYaz writes.
    ''' </summary>
    Private Sub Aktar()
        Dim Donusum As String
        Dim HareketTuru As String
        ' Invoice types are F, orders S. Alış and Satış İade bring goods in (G), Satış and Alış
        ' İade send them out (C), Alınan and Verilen orders get B.
        If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Satış" Or Fatura.cmbturu.Text = "Alış İade" Or Fatura.cmbturu.Text = "Satış İade" Then
            HareketTuru = "F"
            If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Satış İade" Then Donusum = "G"
            If Fatura.cmbturu.Text = "Satış" Or Fatura.cmbturu.Text = "Alış İade" Then Donusum = "C"
        Else
            If Fatura.cmbturu.Text = "Alınan" Or Fatura.cmbturu.Text = "Verilen" Then Donusum = "B"
            HareketTuru = "S"
        End If
        Dim KdvTuru As String
        If Fatura.cmbkdv.Text = "Kdv Hariç" Then
            KdvTuru = "H"
        Else
            KdvTuru = "D"
        End If
        Dim Sabit As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        Dim Satir As DataRowView = Fatura.TBLSTOKHARBindingSource.AddNew

        Satir("FisNo") = Fatura.txtfisno.Text
        Satir("HareketTuru") = HareketTuru
        Satir("CariNo") = Fatura.IslemCariNo
        Satir("CariKodu") = Fatura.txtcarikodu.Text
        Satir("CariAdi") = Fatura.txtcariadi.Text
        Satir("IslemTipi") = Fatura.cmbturu.Text
        Satir("StokNo") = 0
        Satir("StokKodu") = txtsatirstokkodu.Text
        Satir("StokAdi") = txtsatirstokadi.Text
        Satir("Miktar") = miktari
        Satir("FaturaMiktari") = faturamiktari
        Satir("Birim") = cmbsatirbirim.Text
        Satir("KdvsizBirimFiyat") = kdvsizbirimfiyat
        Satir("KdvliBirimFiyat") = kdvlibirimfiyat
        Satir("Isk1") = isk1
        Satir("Isk2") = isk2
        Satir("Isk3") = isk3
        Satir("Isk4") = isk4
        Satir("EkIsk1") = ekisk1
        Satir("EkIsk2") = ekisk2
        Satir("EkIsk3") = ekisk3
        Satir("KdvOrani") = kdvorani
        Satir("IsksizTutar") = isksiztutar
        Satir("SatirIskTutar") = satirisktutari
        Satir("IskliTutar") = isksiztutar - satirisktutari
        Satir("IskliFiyat") = (isksiztutar - satirisktutari) / miktari
        Satir("EkIskTutar") = ekisktutari
        Satir("IskTutar") = satirisktutari + ekisktutari
        Satir("KdvTutar") = kdvtutar
        Satir("GenelTutar") = geneltutar
        Satir("Depo") = Sabit("VDepoAdi")
        Satir("GC") = Donusum
        Satir("KdvHD") = KdvTuru
        Satir("IslemNo") = 0
        Satir("PocketIslemNo") = Fatura.FisIslemNo
        Satir("ToplamOkutma") = 1
        Satir("StokAgirlik") = 1
        Satir("Tevkifat") = 0
        Satir("TevkifatTutar") = 0
        Satir("IstasyonKodu") = ""
        Satir("Tarih") = Fatura.TarihDateTime.Value
        Satir("Barkod") = ""
        Satir.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        Fatura.TBLSTOKHARBindingSource.EndEdit()
    End Sub

    Private Sub btnaktar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaktar.Click
        ' Recalculated from the boxes as they are now, even if no box has lost focus.
        Hesapla()
        If hesaplandi = False Then Exit Sub
        If faturamiktari < 0.00001 Then
            MsgBox("Lütfen Miktar Bilgisini Giriniz!")
            Exit Sub
        End If
        Aktar()
        ' Counted after EndEdit, so the new line is included. Fatura's totals are worked out from
        ' its lines when the totals tab opens and on save.
        Fatura.lblsatirsayisi.Text = Fatura.TBLSTOKHARBindingSource.Count
        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        txtsatirstokkodu.Focus()
        Fatura.Show()
        Me.Hide()
    End Sub

    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        ' Focus is parked on the code box so the next Show does not open the pad by itself.
        txtsatirstokkodu.Focus()
        Fatura.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' StokKartlari writes the code of its current card just before it selects the first unit, so
    ''' the unit list is built from that card here. Empty unit names are left out.
    ''' </summary>
    Private Sub txtsatirstokkodu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsatirstokkodu.TextChanged
        If StokKartlari.TBLSTOKKARTLARIBindingSource.Count = 0 Then Exit Sub
        Dim Kart As DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
        If Kart("StokKodu").ToString <> txtsatirstokkodu.Text Then Exit Sub
        BirimYukleniyor = True
        cmbsatirbirim.Items.Clear()
        cmbsatirbirim.Items.Add(Kart("AnaBirim").ToString)
        birimcarpani(0) = 1
        If Kart("IkinciBirim").ToString <> "" Then BirimEkle(Kart("IkinciBirim").ToString, Kart("IkinciBirimMiktari"))
        If Kart("UcuncuBirim").ToString <> "" Then BirimEkle(Kart("UcuncuBirim").ToString, Kart("UcuncuBirimMiktari"))
        If Kart("DorduncuBirim").ToString <> "" Then BirimEkle(Kart("DorduncuBirim").ToString, Kart("DorduncuBirimMiktari"))
        BirimYukleniyor = False
    End Sub

    Private Sub BirimEkle(ByVal Birim As String, ByVal BirimMiktari As Double)
        birimcarpani(cmbsatirbirim.Items.Count) = BirimMiktari
        cmbsatirbirim.Items.Add(Birim)
    End Sub

    Private Sub cmbsatirbirim_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsatirbirim.SelectedIndexChanged
        If BirimYukleniyor = False And cmbsatirbirim.SelectedIndex > -1 Then
            Hesapla()
        End If
    End Sub

    ''' <summary>
    ''' Number boxes open the pad when they take focus, unless they are read-only (no right to
    ''' change them). The pad writes the box back and sets KlavyeAcilacakMi to "Hayır".
    ''' </summary>
    Private Sub SayiKutusu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsatirfaturamiktari.GotFocus, txtsatirbirimfiyati.GotFocus, txtsatirkdvorani.GotFocus, txtsatirisk1.GotFocus, txtsatirisk2.GotFocus, txtsatirisk3.GotFocus, txtsatirisk4.GotFocus
        Dim Kutu As TextBox = sender
        If KlavyeAcilacakMi = "Evet" And Kutu.ReadOnly = False Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = Kutu.Text
            SayisalKlavye.GelenForm = "SatirAktar"
            SayisalKlavye.GelenBolum = Kutu.Name
            SayisalKlavye.FormAyarla()
        End If
    End Sub

    'Bilgiler girilir girilmez butona basmadan hesaplıyor.
    Private Sub SayiKutusu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsatirfaturamiktari.LostFocus, txtsatirbirimfiyati.LostFocus, txtsatirkdvorani.LostFocus, txtsatirisk1.LostFocus, txtsatirisk2.LostFocus, txtsatirisk3.LostFocus, txtsatirisk4.LostFocus
        KlavyeAcilacakMi = "Evet"
        Hesapla()
    End Sub

    ''' <summary>
    ''' Attached to Label5 only with the FiyatDegistir right. Lists the card's non-zero prices;
    ''' the one picked goes to the price box with its own VAT flag.
    ''' </summary>
    Private Sub FiyatMenu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles FiyatMenu.Popup
        FiyatMenu.MenuItems.Clear()
        If StokKartlari.TBLSTOKKARTLARIBindingSource.Count = 0 Then Exit Sub
        Dim Kart As DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
        If Kart("StokKodu").ToString <> txtsatirstokkodu.Text Then Exit Sub
        For i As Integer = 1 To 20
            If Not IsDBNull(Kart("F" & i & "Fiyat")) AndAlso Kart("F" & i & "Fiyat") <> 0 Then
                Dim Secenek As New MenuItem
                Secenek.Text = "F" & i & " : " & Format(Kart("F" & i & "Fiyat"), "#0.00")
                AddHandler Secenek.Click, AddressOf FiyatSecildi
                FiyatMenu.MenuItems.Add(Secenek)
            End If
        Next
    End Sub

    Private Sub FiyatSecildi(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Kart As DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
        Dim Grup As String = Split(CType(sender, MenuItem).Text, " ")(0)
        txtsatirbirimfiyati.Text = Kart(Grup & "Fiyat")
        fiyatkdvgrup = Kart(Grup & "Kdv").ToString
        Hesapla()
    End Sub

End Class
