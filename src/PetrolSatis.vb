Public Class PetrolSatis
    Public KlavyeAcilacakMi As String = "Evet"
    Public fiyatkdvgrup As String
    Public yenitutar As Double = 0

    'Fatura Hesaplama Değişkenleri
    Private satirisktutari As Double
    Private ekisktutari As Double
    Private miktari As Double
    Private carpan As Double
    Private faturamiktari As Double
    Private birimfiyat As Double
    Private kdvsi As Double
    Private kdvorani As Double

    Private isk1 As Double
    Private isk1t As Double
    Private isk1litutar As Double
    Private isk2 As Double
    Private isk2t As Double
    Private isk2litutar As Double
    Private isk3 As Double
    Private isk3t As Double
    Private isk3lututar As Double
    Private isk4 As Double
    Private isk4t As Double
    Private isk4lututar As Double
    Private ekisk1 As Double
    Private ekisk1t As Double
    Private ekisk2 As Double
    Private ekisk2t As Double
    Private ekisk3 As Double
    Private ekisk3t As Double
    Private ekisk1litutar As Double
    Private ekisk2litutar As Double
    Private ekisk3lututar As Double
    Private hesaplanacaktutar As Double
    Private kdvsizbirimfiyat As Double
    Private kdvlibirimfiyat As Double
    Private isksiztutar As Double
    Private kdvtutar As Double
    Private geneltutar As Double
    '-----------------------------------------

    Private kayituygun As Integer = 0

    Public Sub Hesapla()

        Try
            kayituygun = 0

            'Hesaplamadan kullanılacak bilgilere veri ve parametre file'larından erişiliyor.

            Dim birim = CType(StokKartlari.TBLSTOKKARTLARIBindingSource.Current, DataRowView) 'Kilo bilgileri için stok birimi
            ' Text fields convert implicitly to Double. Empty or non-numeric text throws and lands
            ' in the Catch, which leaves the result fields at their previous values.
            kdvorani = txtsatirkdvorani.Text

            If fiyatkdvgrup = "H" Then
                birimfiyat = lblbirimfiyati.Text
                kdvsizbirimfiyat = birimfiyat 'kdvsiz birim fiyat = ham fiyat obluyor
                ' Adds VAT to an exclusive price: 10 at 18% gives 10 * 1.18 = 11.80.
                kdvlibirimfiyat = birimfiyat * (1 + kdvorani / 100) 'kdvsiz fiyatın üzerine kdv eklendi
            Else
                ' Removes VAT from an inclusive price: 11.80 at 18% gives 11.80 / 118 * 100 = 10.
                kdvsi = 100 + kdvorani
                birimfiyat = lblbirimfiyati.Text 'ham bilgi kdvli fiyat
                kdvsizbirimfiyat = birimfiyat / kdvsi * 100 'kdv hariç fiyat bulunuyor
                kdvlibirimfiyat = birimfiyat ' zaten kdv sistemi üzerine kurulu
            End If

            'Stok kartından İskonto Miktarları Alınıyor. Şimdilik iptal edildi.
            isk1 = 0 ' stokkartlarindan
            isk2 = 0 'stokkartlarindan
            isk3 = 0 ' stokkartlarindan
            isk4 = 0 ' stokkartlarindan

            carpan = 1 ' stokkartlarindan
            faturamiktari = lblmiktar.Text 'Miktar = Petrol ise alınan toplam litre
            miktari = faturamiktari * carpan
            isksiztutar = kdvsizbirimfiyat * faturamiktari 'Stok karttan litre fiyatı x verilen miktar yapıyot
            'isksiz tutar litreye verebileceğiniz tutarlar fatura olsun menü fark etmez

            ''1.iskonto
            isk1t = isk1 / 100 * isksiztutar 'isk1 iskonto yüzdesi
            isk1litutar = isksiztutar - isk1t 'isk1t yüzdelik çıkarılan tutar

            ''2.iskonto
            isk2t = isk2 / 100 * isk1litutar 'isk2 iskonto yüzdesi
            isk2litutar = isk1litutar - isk2t 'isk2t yüzdelik çıkarılan tutar

            ''3.iskonto
            isk3t = isk3 / 100 * isk2litutar 'isk3 iskonto yüzdesi
            isk3lututar = isk2litutar - isk3t 'isk3t yüzdelik çıkarılan tutar

            '4.iskonto

            isk4t = isk4 / 100 * isk3lututar 'isk4 iskonto yüzdesi 
            isk4lututar = isk3lututar - isk4t ' isk4t yüzdesi 

            ''toplam iskontolar
            satirisktutari = isk1t + isk2t + isk3t + isk4t
            'EkIskontolar Alınıyor'
            ekisk1 = Fatura.EkIskDegeri(Fatura.txtekisk1.Text) 'Fatura sekmesinden ekisk1 alınıyor
            ekisk2 = Fatura.EkIskDegeri(Fatura.txtekisk2.Text) 'Fatura sekmesinden ekisk2 alınıyor
            ekisk3 = Fatura.EkIskDegeri(Fatura.txtekisk3.Text) 'Fatura sekmesinden ekisk3 alınıyor

            'iskontosuz tutarla yapılan işlem tekrarlanıyor yukarıda stoktan alındı şimdi ise fatura sekmesinde
            hesaplanacaktutar = isksiztutar - satirisktutari
            '1.ek iskonto
            ekisk1t = ekisk1 / 100 * hesaplanacaktutar
            ' Each extra discount applies to what the previous one left, so they compound: 100
            ' with 10% and then 10% becomes 90 and then 81, a 19% cut, not 20%.
            ekisk1litutar = hesaplanacaktutar - ekisk1t

            '2.ek iskonto
            ekisk2t = ekisk2 / 100 * ekisk1litutar
            ekisk2litutar = ekisk1litutar - ekisk2t

            '3.ek iskonto
            ekisk3t = ekisk3 / 100 * ekisk2litutar
            ekisk3lututar = ekisk2litutar - ekisk3t

            'kdv tutarı bulunuyor ve ekleniyor
            ekisktutari = ekisk1t + ekisk2t + ekisk3t 'Ek iskontolar topluyor
            ' VAT is added to the net after all discounts: 81 at 18% gives 95.58, so kdvtutar is
            ' 14.58.
            geneltutar = ((100 + kdvorani) / 100) * ekisk3lututar 'kdv hesaplaması yapılıyor
            kdvtutar = geneltutar - ekisk3lututar 'kdv tutarı bulunyor

            'Hesaplamadan elde ettiği değerleri alttaki texboxlara yerleştiriyor.
            txtsatirkdvtutari.Text = Format(kdvtutar, "#0.0000")
            ' Aktar stores this text as GenelTutar, so the row keeps the total rounded to two
            ' decimals while KdvTutar keeps four.
            lbltutar.Text = Format(geneltutar, "#0.00")
            kayituygun = 1
        Catch ex As Exception
            MsgBox("Hesaplama Yapılamadı. Lütfen Kontrol Edininiz!")
        End Try
    End Sub

    ''' <summary>
    ''' Divides by the litre price with the VAT group and the extra discounts applied, so Hesapla
    ''' gives back the entered total. A zero price gives an infinite or NaN quantity, since Double
    ''' division does not throw.
    ''' </summary>
    Public Sub TutardanHesapla()
        'Girilen Tutardan litre hesaplamak için
        Dim litrefiyati As Double = lblbirimfiyati.Text
        Dim oran As Double = txtsatirkdvorani.Text
        If fiyatkdvgrup = "H" Then litrefiyati = litrefiyati * (1 + oran / 100)
        litrefiyati = litrefiyati * (1 - Fatura.EkIskDegeri(Fatura.txtekisk1.Text) / 100) * (1 - Fatura.EkIskDegeri(Fatura.txtekisk2.Text) / 100) * (1 - Fatura.EkIskDegeri(Fatura.txtekisk3.Text) / 100)
        Dim yenimiktar As Double = yenitutar / litrefiyati
        lblmiktar.Text = Format(yenimiktar, "#0.0000")
    End Sub

    Private Sub Aktar()

        'Hesaplanmış olan satır bilgileri Fatura'nın stok hareketlerine aktarılıyor.
        'Bazı bilgiler sabitlerden, bazıları fatura ana başlığından alınıyor.
        Dim carptir As String
        Dim hreketturu As String
        'Alış satış türüne göre Satır tipini değiştir
        If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Satış" Or Fatura.cmbturu.Text = "Alış İade" Or Fatura.cmbturu.Text = "Satış İade" Then
            hreketturu = "F"
            If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Satış İade" Then
                carptir = "G"
            End If
            If Fatura.cmbturu.Text = "Satış" Or Fatura.cmbturu.Text = "Alış İade" Then
                carptir = "C"
            End If
        Else
            ' In this branch carptir is set only for "Alınan" and "Verilen"; any other type leaves
            ' it Nothing when it is written to GC.
            If Fatura.cmbturu.Text = "Alınan" Or Fatura.cmbturu.Text = "Verilen" Then
                carptir = "B"
            End If
            hreketturu = "S"
        End If

        'Kdv hariç dahil ayar
        Dim fiyatkdvgrubs As String
        ' Any text other than "Kdv Hariç" counts as VAT-inclusive "D". This is read from the
        ' invoice, while Hesapla uses fiyatkdvgrup.
        If Fatura.cmbkdv.Text = "Kdv Hariç" Then
            fiyatkdvgrubs = "H"
        Else
            fiyatkdvgrubs = "D"
        End If

        Dim dr_sbt As DataRowView
        Dim strSabit = CType(Sabitler.TBLSABITLERBindingSource.Current, DataRowView)

        ' The new row stays in edit until EndEdit, so every column must be set before it is
        ' committed.
        dr_sbt = CType(Fatura.TBLSTOKHARBindingSource.AddNew(), DataRowView)
        dr_sbt("FisNo") = Fatura.txtfisno.Text
        dr_sbt("HareketTuru") = hreketturu
        dr_sbt("CariNo") = Fatura.IslemCariNo
        dr_sbt("CariKodu") = Fatura.txtcarikodu.Text
        dr_sbt("CariAdi") = Fatura.txtcariadi.Text
        dr_sbt("IslemTipi") = Fatura.cmbturu.Text
        dr_sbt("StokNo") = 0
        dr_sbt("StokKodu") = txtsatirstokkodu.Text
        dr_sbt("StokAdi") = txtsatirstokadi.Text
        ' carpan is 1, so Miktar and FaturaMiktari both hold the entered litres.
        dr_sbt("Miktar") = miktari
        dr_sbt("FaturaMiktari") = miktari
        dr_sbt("Birim") = txtsatirbirim.Text
        dr_sbt("KdvsizBirimFiyat") = kdvsizbirimfiyat
        dr_sbt("KdvliBirimFiyat") = kdvlibirimfiyat
        dr_sbt("Isk1") = 0
        dr_sbt("Isk2") = 0
        dr_sbt("Isk3") = 0
        dr_sbt("Isk4") = 0
        dr_sbt("EkIsk1") = ekisk1
        dr_sbt("EkIsk2") = ekisk2
        dr_sbt("EkIsk3") = ekisk3
        dr_sbt("KdvOrani") = txtsatirkdvorani.Text
        dr_sbt("IsksizTutar") = isksiztutar
        dr_sbt("SatirIskTutar") = satirisktutari
        dr_sbt("EkIskTutar") = ekisktutari
        dr_sbt("IskTutar") = satirisktutari + ekisktutari
        dr_sbt("KdvTutar") = txtsatirkdvtutari.Text
        dr_sbt("GenelTutar") = lbltutar.Text
        dr_sbt("Depo") = strSabit("VDepoAdi")
        dr_sbt("GC") = carptir
        dr_sbt("KdvHD") = fiyatkdvgrubs
        dr_sbt("IslemNo") = 0
        dr_sbt("PocketIslemNo") = Fatura.FisIslemNo
        Fatura.TBLSTOKHARBindingSource.EndEdit()
    End Sub
    'Miktar alanının focus olduğu zaman SayisalKlavye Formunu açar.
    Private Sub lblmiktar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblmiktar.GotFocus
        If KlavyeAcilacakMi = "Evet" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = lblmiktar.Text
            SayisalKlavye.GelenForm = "PetrolSatis"
            SayisalKlavye.GelenBolum = "lblmiktar"
            SayisalKlavye.FormAyarla()
        End If
    End Sub
    Private Sub lbltutar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbltutar.GotFocus
        'Toplam Tutarının focus olduğu zaman SayisalKlavye Formunu açar.
        If KlavyeAcilacakMi = "Evet" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = lbltutar.Text
            SayisalKlavye.GelenForm = "PetrolSatis"
            SayisalKlavye.GelenBolum = "lbltutar"
            SayisalKlavye.FormAyarla()
        End If
    End Sub
    'Bilgiler girilir girilmez Butona Basmadan hesaplıyor.
    Private Sub lblmiktar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblmiktar.LostFocus
        ' Only the exact text "Evet" opens the keypad; resetting it here makes the next focus open
        ' it again.
        KlavyeAcilacakMi = "Evet"
        Hesapla()
    End Sub
    ''' <summary>
    ''' Hesapla recomputes lbltutar from lblmiktar, so an amount typed into lbltutar is overwritten
    ''' when the field loses focus. The amount only takes effect once TutardanHesapla has turned it
    ''' into litres.
    ''' </summary>
    Private Sub lbltutar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbltutar.LostFocus
        KlavyeAcilacakMi = "Evet"
        Hesapla()
    End Sub
    Private Sub btniptal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btniptal.Click
        ' Clears the stock card filter before returning to the invoice, as the Aktar path also
        ' does.
        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        TextBox1.Focus() ' as Aktar does
        Fatura.Show()
        Me.Hide()
    End Sub

    Private Sub btnaktar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnaktar.Click

        ' An empty quantity and quantities below 0.00001, including zero and negatives, are refused.
        If lblmiktar.Text = "" OrElse lblmiktar.Text < 0.00001 Then
            MsgBox("Lütfen Miktar Bilgisini Giriniz!")
            Exit Sub
        End If
        'Aktar butonuna bastığı zaman değerleri hesaplayarak faturaya aktarıyor.
        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        ' Recalculates so the row uses the current fields even if no LostFocus ran. Hesapla shows
        ' its own error, and then Aktar is not run.
        Hesapla()
        If kayituygun = 0 Then Exit Sub
        Aktar()
        ' The focus leaves the litre box before the form hides (its LostFocus lets the next line's tap
        ' open the keypad) for TextBox1, where PetrolSatisaGonder also puts it: Mono gives none to the
        ' hidden stock code box, and its next Show gave it back to the litre box, opening the keypad.
        TextBox1.Focus()
        ' Counted after EndEdit, so the new row is included.
        Fatura.lblsatirsayisi.Text = Fatura.TBLSTOKHARBindingSource.Count
        Fatura.Show()
        Me.Hide()
    End Sub

End Class
