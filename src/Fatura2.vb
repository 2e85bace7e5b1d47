' Handles the line-entry, tab-navigation, totals and save workflow of the invoice/order form. Line
' rows in TBLSTOKHARBindingSource are tied to a document by FisIslemNo. FaturaToplamlarHesapla and
' AltIskHesap compute totals from those rows. IslemiKaydet runs the checks and then
' FaturaKaydetBaslat writes stock, header, customer, visit and stock-balance records in a fixed
' order. The module-level state islem ("yeni" or "incele"), FormTuru and KaydaUygun steers every
' handler, so callers must set it consistently before invoking them.
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    Private Sub btnsatirekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsatirekle.Click
        AcikKalmaSn = 0
        If CariKilitli = "E" Then
            MsgBox("Cari Kart Kilitlidir.İşleme Devam Edilemez")
        Else
            If txtcarikodu.Text = "" Then
                MsgBox("Lütfen Cari Kart Seçiniz!")
            Else
                ' This is a text equality test, so the limit prompt appears only when the count
                ' label exactly matches maxsatirsayisi.
                If lblsatirsayisi.Text = maxsatirsayisi Then
                    Dim insecenek As MsgBoxResult = MsgBox("Satır Sayısı Limiti Dolmuştur.Kayıt Ederek Yeni Fişe Geçmek İstermisiniz?", MsgBoxStyle.YesNo)
                    If insecenek = Windows.Forms.DialogResult.Yes Then
                        Dim EskiCariKodu, EskiCariAdi, EskiVadeGun As String
                        EskiCariKodu = txtcarikodu.Text
                        EskiCariAdi = txtcariadi.Text
                        EskiVadeGun = txtvadegun.Text

                        ' The customer fields are captured first and written back after
                        ' btnyeni_Click, so the follow-on document keeps the same customer and
                        ' due-day values.
                        btnkaydet_Click(Me, New System.EventArgs)
                        btnyeni_Click(Me, New System.EventArgs)

                        txtcarikodu.Text = EskiCariKodu
                        txtcariadi.Text = EskiCariAdi
                        txtvadegun.Text = EskiVadeGun
                    End If
                Else
                    Cursor.Current = Cursors.WaitCursor
                    klavye.Enabled = False
                    SatirAktar.lblfaltisktutari.Text = "0.00"
                    SatirAktar.lblsatirgeneltutari.Text = "0.00"
                    SatirAktar.lblsatiriskontotutari.Text = "0.00"
                    SatirAktar.lblsatirkdvtutari.Text = "0.00"
                    ' These settings prepare the shared StokKartlari form before it is shown; it
                    ' reads GelenForm, the campaign code and the stock filter fragments to decide
                    ' what to list.
                    StokKartlari.GelenForm = "Fatura"

                    Dim kampanyavarmi As Integer = 0
                    ' A positive count from KampanyaVarmi passes the customer code to
                    ' StokKartlari; zero clears it so no customer campaign is applied.
                    kampanyavarmi = StokKartlari.TBLSTOKKARTLARITableAdapter.KampanyaVarmi(txtcarikodu.Text)
                    If kampanyavarmi > 0 Then
                        StokKartlari.KampanyaCariKodu = txtcarikodu.Text
                    Else
                        StokKartlari.KampanyaCariKodu = ""
                    End If
                    ' The stock-on-hand condition is stored twice: once bare and once prefixed
                    ' with " And ", so StokKartlari can use it alone or append it to another
                    ' filter.
                    If FormTuru = "Fatura" And Login.FaturaMevcutStok Then
                        StokKartlari.MevcutOlanlar = " (StokAdedi > 0.00001)"
                        StokKartlari.MevcutOlanlarAndli = " And " + StokKartlari.MevcutOlanlar
                    Else
                        StokKartlari.MevcutOlanlar = ""
                        StokKartlari.MevcutOlanlarAndli = ""
                    End If
                    ' Remapping grid column 3 to the column named by FiyatGrup makes the price
                    ' column show the price group chosen for this document.
                    StokKartlari.TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(3).MappingName = FiyatGrup
                    StokKartlari.tabstokkartlari.SelectedIndex = 0
                    StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
                    StokKartlari.txtkodbul.Text = ""
                    StokKartlari.txtadibul.Text = ""
                    StokKartlari.TBLSTOKKARTLARIBindingSource.MoveFirst()

                    If Login.chkonlineaktif.Checked Then
                        ' The count is read once when the loop starts, and each pass removes the
                        ' current row, so the stock list is emptied before the form opens in
                        ' online mode.
                        For i = 1 To StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveCurrent()
                        Next
                    End If

                    StokKartlari.Show()
                    Cursor.Current = Cursors.Default

                End If
            End If
        End If
    End Sub

    Private Sub btnsatirsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsatirsil.Click
        AcikKalmaSn = 0
        Dim insecenek As MsgBoxResult = MsgBox("Satırı Silmek İstediğinize Emin Misiniz?", MsgBoxStyle.YesNo, "Uyarı")
        If insecenek = DialogResult.Yes Then
            ' The Count guard keeps RemoveCurrent from running on an empty line list; the label is
            ' refreshed either way.
            If TBLSTOKHARBindingSource.Count > 0 Then TBLSTOKHARBindingSource.RemoveCurrent()
            lblsatirsayisi.Text = TBLSTOKHARBindingSource.Count
            Sonsecilen = 0
        End If
    End Sub

    Private Sub tabfaturalar_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabfaturalar.SelectedIndexChanged
        Try

            ' Outside inspect mode the list tab (index 0) cannot stay selected and is forced to
            ' the line tab.
            If islem <> "incele" And tabfaturalar.SelectedIndex = 0 Then
                tabfaturalar.SelectedIndex = 1
            End If

            ' When editing or inspecting an existing document, the header controls are loaded from
            ' the selected list row. In "yeni" mode they keep what the user typed.
            If tabfaturalar.SelectedIndex > 0 And islem <> "yeni" Then
                Dim row As DataRowView = _
                    TBLSTOKHARDETBAGBindingSource.Current()
                TarihDateTime.Value = row("IslemTarihi")

                ' A KdvHD value of "H" selects the first VAT option; any other value selects the
                ' second.
                If row("KdvHD") = "H" Then
                    cmbkdv.SelectedIndex = 0
                Else
                    cmbkdv.SelectedIndex = 1
                End If

                cmbturu.Text = row("IslemTipi")
                cmbak.Text = row("AcikKapali")
                txtfisno.Text = row("FisNo")
                txtcarikodu.Text = row("CariKodu")
                txtcariadi.Text = row("CariAdi")
                PckCariAdresNo = row("AdresNo")
                FisIslemNo = row("PocketIslemNo")
                txtvadegun.Text = row("VadeGun")
                txtirsaliyeno.Text = row("IrsaliyeNo")
                dtirsaliyetarihi.Value = row("IrsaliyeTarihi")
                txtaciklama1.Text = row("Aciklama1")
                txtaciklama2.Text = row("Aciklama2")
                txtaciklama3.Text = row("Aciklama3")
                txttevkifatorani.Text = row("Tevkifat")
                txttevkifattutari.Text = row("TevkifatTutar")

                FisIslemNo = row("PocketIslemNo")
            End If


            ' Filtering by FisIslemNo restricts the line list to the current document. The row
            ' count label is then refreshed from that filter.
            TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" + CStr(FisIslemNo)
            lblsatirsayisi.Text = TBLSTOKHARBindingSource.Count

            ' On the totals tab, totals are recomputed from the lines while editing. In inspect
            ' mode they are read back from the stored header instead.
            If tabfaturalar.SelectedIndex = 2 And islem <> "incele" Then
                FaturaToplamlarHesapla()
            End If

            If tabfaturalar.SelectedIndex = 2 And islem = "incele" Then
                Dim row As DataRowView = _
                    TBLSTOKHARDETBAGBindingSource.Current()
                txtekisk1.Text = row("EkIsk1")
                txtekisk2.Text = row("EkIsk2")
                txtekisk3.Text = row("EkIsk3")
                txttutar.Text = row("Tutar")
                txtsatirisktutar.Text = row("SatirIskTutar")
                txtekisktutar.Text = row("EkIskTutar")
                txtisktutar.Text = row("SatirIskTutar") + row("EkIskTutar")
                txtkdvtutar.Text = row("KdvTutar")
                txtgeneltutar.Text = row("GenelTutar")

            End If

        Catch ex As Exception
            ' Any exception in this handler ends here, including a missing current row when the
            ' document list is empty, and shows the not-found message.
            MsgBox("İncelenecek Kayıt Bulunamadı")
        End Try


    End Sub

    Private Sub btnkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkaydet.Click
        IslemiKaydet()
    End Sub

    ''' <summary>
    ''' Each check that passes adds 1 to KaydaUygun, and saving needs all three. For example, lines
    ''' present (1), risk check passed or disabled (2) and a fis number not above 1000000 (3).
    ''' Kaydedildi becomes True only on the direct save path.
    ''' </summary>
    Private Sub IslemiKaydet()

        Kaydedildi = False
        AcikKalmaSn = 0

        Dim b As String = "0"

        KaydaUygun = 0


        b = "1"
        ' Totals are computed first because RiskLimitiKontrol reads txtgeneltutar.
        FaturaToplamlarHesapla() 'Önce toplamları hesapla

        b = "2"
        GenelKontrol()
        b = "3"

        Dim YetkiRow As DataRowView = Sabitler.TBLYETKILERBindingSource.Current

        If YetkiRow("RiskKontrol") = "E" Then
            RiskLimitiKontrol()
        Else
            KaydaUygun = KaydaUygun + 1
        End If
        b = "4"
        ' CInt requires a numeric fis number; a non-numeric value raises an exception out of this
        ' method.
        If CInt(txtfisno.Text) > 1000000 Then
            MsgBox("Lütfen FişNo Kontrol Ediniz!")
        Else
            KaydaUygun = KaydaUygun + 1
        End If
        b = "5"
        If KaydaUygun = 3 Then
            ' For an "K" document the closing panel is shown instead of saving, and Kaydedildi
            ' stays False.
            If cmbak.Text = "K" Then
                pnlfaturakapat.Visible = True
            Else
                b = "5.1"
                FaturaKaydetBaslat()
                Kaydedildi = True
                b = "5.2"
            End If


        End If

    End Sub

    ''' <summary>
    ''' The number counter is advanced before any records are written. Stock lines go before the
    ''' header, and customer records are written only for invoices.
    ''' </summary>
    Private Sub FaturaKaydetBaslat()


        Cursor.Current = Cursors.WaitCursor
        ' Moving focus and calling DataGirisModuKapat come before writing, so the entry mode is
        ' closed before any records are saved.
        txttutar.Focus()
        DataGirisModuKapat()

        'Önce Fiş No Artır
        If islem = "yeni" And cmbturu.Text = "Satış" Then
            Sabitler.FaturaNoArtir(txtfisno.Text)
        End If

        'Önce Sipariş No Artır
        If islem = "yeni" And cmbturu.Text = "Alınan" Then
            Sabitler.SiparisNoArtir(txtfisno.Text)
        End If


        'Önce Stok Hareketlerini Yaz
        StokHareketleriniYaz()

        FaturaKaydet()
        'Önce Cari Hareketi Yaz
        If FormTuru = "Fatura" Then
            CariIslemYaz()
            'Önce Cari Son Bakiyeyi Yaz

            CariSonBakiyeYaz()
        End If

        If islem = "yeni" Then
            ZiyaretYaz("")
        End If
        If FormTuru = "Fatura" Then
            ' GC gives the stock direction: Alış and Satış İade are "G", Satış and Alış İade are
            ' "C". StokSonBakiyeYaz runs after GC is set.
            If cmbturu.Text = "Alış" Or cmbturu.Text = "Satış İade" Then GC = "G"
            If cmbturu.Text = "Satış" Or cmbturu.Text = "Alış İade" Then GC = "C"
            StokSonBakiyeYaz()
        End If
        ' Once saved, the form switches to inspect mode, reloads the document list and selects its
        ' last row. This assumes the newly saved document appears there.
        islem = "incele"
        TBLSTOKHARDETBAGTableAdapter.Fill(Me.PocketDataSet.TBLSTOKHARDETBAG)
        tabfaturalar.SelectedIndex = 0

        Dim i As Integer = 0
        i = TBLSTOKHARDETBAGBindingSource.Count
        TBLSTOKHARDETBAGBindingSource.MoveLast()
        TBLSTOKHARDETBAGDataGrid.Select(i - 1)
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Adds one visit record for the current customer and FisIslemNo. It saves and accepts it at
    ''' once, then calls CariRutDisiAl.
    ''' </summary>
    Private Sub ZiyaretYaz(ByVal zyAciklama As String)
        Dim row As DataRowView = _
            Ziyaret.TBLZIYARETBindingSource.AddNew()
        row("CariKodu") = txtcarikodu.Text
        row("CariAdi") = txtcariadi.Text
        row("AdresNo") = PckCariAdresNo
        row("Tarih") = DateTime.Now
        ' An empty description falls back to a default chosen by FormTuru: invoice text for
        ' "Fatura", order text otherwise.
        If zyAciklama = "" Then
            If FormTuru = "Fatura" Then
                row("Aciklama") = "Fatura İşlemi"
            Else
                row("Aciklama") = "Sipariş İşlemi"
            End If
        Else
            row("Aciklama") = zyAciklama
        End If

        ' Hour and minute are joined without padding, so 9:05 is stored as "9:5".
        row("ZiyaretSaati") = DateTime.Now.Hour & ":" & DateTime.Now.Minute
        row("PocketIslemNo") = FisIslemNo
        row.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        Ziyaret.TBLZIYARETTableAdapter.Update(Ziyaret.PocketDataSet.TBLZIYARET)
        Ziyaret.PocketDataSet.AcceptChanges()
        CariRutDisiAl()
    End Sub

    ''' <summary>
    ''' Adds 1 to KaydaUygun only when the current document has at least one line; otherwise it
    ''' warns and adds nothing.
    ''' </summary>
    Private Sub GenelKontrol()
        Dim satirsayisi As Integer
        satirsayisi = TBLSTOKHARBindingSource.Count()
        If satirsayisi < 1 Then
            MsgBox("Kayıt Edilecek Satır Bulunamadı!")
        Else
            KaydaUygun = KaydaUygun + 1
        End If
    End Sub

    ''' <summary>
    ''' Compares the projected balance with the customer's risk limit and adds 1 to KaydaUygun when
    ''' saving may continue. It reads txtrisklimiti and txtbakiye after CariBilgiGetir has run.
    ''' </summary>
    Private Sub RiskLimitiKontrol()
        Dim SiparisTutari As Double = 0
        Dim SiparisSayisi As Integer = 0
        'Önce yetki taraflarına göre devam edip etmeme kontrolü
        If cmbak.Text = "K" Then
            KaydaUygun = KaydaUygun + 1
        Else
            Dim YetkiRow As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
            CariBilgiGetir()
            Dim mevcutrisklimiti As Double = txtrisklimiti.Text
            SiparisSayisi = TBLSTOKHARDETBAGTableAdapter.SiparisSayisi(txtcarikodu.Text, txtcariadi.Text)
            If SiparisSayisi > 0 Then
                SiparisTutari = TBLSTOKHARDETBAGTableAdapter.SiparislerToplami(txtcarikodu.Text, txtcariadi.Text)
            Else
                SiparisTutari = 0
            End If


            ' Projected balance = current balance + open order total + this document. For example,
            ' 7000 + 1500 + 2000 = 10500, which exceeds a 10000 limit.
            Dim mevcutbakiye As Double = txtbakiye.Text
            mevcutbakiye += SiparisTutari

            Dim yenibakiye As Double
            If islem = "yeni" Then
                yenibakiye = mevcutbakiye + txtgeneltutar.Text


            Else
                ' When editing, the document's stored total is swapped for the new one. With the
                ' same figures plus an old total of 1200, 8500 − 1200 + 2000 = 9300 stays under
                ' 10000.
                Dim row As DataRowView = TBLSTOKHARDETBAGBindingSource.Current
                yenibakiye = mevcutbakiye - row("GenelTutar")
                yenibakiye = yenibakiye + txtgeneltutar.Text
            End If

            If yenibakiye > mevcutrisklimiti Then
                ' Users whose RiskGecebilir is "E" may confirm and continue; anyone else is
                ' stopped with no increment.
                If YetkiRow("RiskGecebilir") = "E" Then
                    Dim insecenek As MsgBoxResult = MsgBox("Risk Limiti AŞILMAKTADIR. Devam Etmek İstiyormusunuz?", MsgBoxStyle.YesNo)
                    If insecenek = Windows.Forms.DialogResult.Yes Then
                        KaydaUygun = KaydaUygun + 1
                    End If
                Else
                    MsgBox("Risk Limiti Aşılmaktadır.İşleme Devam Edilemez!")
                End If
            Else
                ' With VadeRisk on, a second test lowers the limit by txttaksittutar. In the
                ' example, 10000 − 1000 = 9000, so 9300 now triggers the overdue-amount warning.
                If YetkiRow("VadeRisk") = "E" Then
                    mevcutrisklimiti = txtrisklimiti.Text - txttaksittutar.Text
                    If yenibakiye > mevcutrisklimiti Then
                        If YetkiRow("RiskGecebilir") = "E" Then
                            Dim insecenek As MsgBoxResult = MsgBox("Günü Geçen Tutardan Dolayı Risk Limiti AŞILMAKTADIR.Devam Etmek İstiyormusunuz?", MsgBoxStyle.YesNo)
                            If insecenek = Windows.Forms.DialogResult.Yes Then
                                KaydaUygun = KaydaUygun + 1
                            End If
                        Else
                            MsgBox("Günü Geçen Tutardan Dolayı Risk Limiti AŞILMAKTADIR.İşleme Devam Edilemez!")
                        End If
                    Else
                        KaydaUygun = KaydaUygun + 1
                    End If
                Else
                    KaydaUygun = KaydaUygun + 1
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sums the current document's line amounts into the class-level totals and shows them with two
    ''' decimals. Tutar comes from the pre-discount IsksizTutar column.
    ''' </summary>
    Private Sub FaturaToplamlarHesapla()

        TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" + CStr(FisIslemNo)

        Dim SatirSayisi As Integer
        SatirSayisi = TBLSTOKHARBindingSource.Count()
        Tutar = 0
        EkIskTutar = 0
        SatirIskTutar = 0
        KdvTutar = 0
        TevkifatTutar = 0
        GenelTutar = 0


        ' The loop walks the binding source with MoveFirst and MoveNext, so it leaves the current
        ' position at the last line.
        TBLSTOKHARBindingSource.MoveFirst()
        For i = 1 To SatirSayisi
            Dim row As DataRowView = _
                TBLSTOKHARBindingSource.Current()
            Tutar += row("IsksizTutar")
            EkIskTutar += row("EkIskTutar")
            SatirIskTutar += row("SatirIskTutar")
            KdvTutar += row("KdvTutar")
            GenelTutar += row("GenelTutar")
            TBLSTOKHARBindingSource.MoveNext()
        Next

        ' Withholding is a percentage of the VAT total and is taken off the grand total. For
        ' example, VAT 180 at rate 50 gives 90, turning 1180 into 1090.
        TevkifatTutar = (KdvTutar * (txttevkifatorani.Text / 100))
        GenelTutar = GenelTutar - TevkifatTutar

        txttutar.Text = Format(Tutar, "#0.00")
        txtekisktutar.Text = Format(EkIskTutar, "#0.00")
        txtsatirisktutar.Text = Format(SatirIskTutar, "#0.00")
        txtisktutar.Text = Format(EkIskTutar + SatirIskTutar, "#0.00")
        txtkdvtutar.Text = Format(KdvTutar, "#0.00")
        txttevkifattutari.Text = Format(TevkifatTutar, "#0.00")
        txtgeneltutar.Text = Format(GenelTutar, "#0.00")

    End Sub

    ''' <summary>
    ''' Applies the three extra discount percentages to every line as a cascade, each one on what
    ''' the previous left. It rewrites each line's discount, VAT and total, then refreshes the
    ''' document totals.
    ''' </summary>
    Private Sub AltIskHesap()
        'Satırlara ek iskontoları uygular
        TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" + CStr(FisIslemNo)

        Dim SatirSayisi As Integer
        ' These locals hide the class-level totals of the same names, so the per-line values here
        ' do not touch them; FaturaToplamlarHesapla refills those at the end.
        Dim Tutar, IskTutar, EkIskTutar, KdvTutar, GenelTutar As Double
        Dim EkIsk1, EkIsk2, EkIsk3 As Double
        Dim EkIskToplam1, EkIskToplam2, EkIskToplam3 As Double
        SatirSayisi = TBLSTOKHARBindingSource.Count()
        TBLSTOKHARBindingSource.MoveFirst()
        For i = 1 To SatirSayisi
            Dim row As DataRowView = _
                TBLSTOKHARBindingSource.Current()
            EkIsk1 = EkIskDegeri(txtekisk1.Text)
            EkIsk2 = EkIskDegeri(txtekisk2.Text)
            EkIsk3 = EkIskDegeri(txtekisk3.Text)
            Tutar = row("IsksizTutar")
            IskTutar = row("SatirIskTutar")
            Dim KdvOrani As Double = row("KdvOrani")
            'Önce 1. İskontoyu Hesapla
            Dim anainsk1 As Double
            ' Worked line: 1000 with line discount 100 gives 900. Then 10% leaves 810, 5% leaves
            ' 769.5 and 0% keeps 769.5.
            anainsk1 = Tutar - IskTutar

            Dim ekisk1hes = EkIsk1 / 100 * anainsk1
            Dim anaekisk1 = anainsk1 - ekisk1hes
            ' These boxes show the document's totals, as AltIskYuzdeYaz reads them back.
            EkIskToplam1 += ekisk1hes
            txtekisktutar1.Text = EkIskToplam1

            Dim ekisk2hes = EkIsk2 / 100 * anaekisk1
            Dim anaekisk2 = anaekisk1 - ekisk2hes
            EkIskToplam2 += ekisk2hes
            txtekisktutar2.Text = EkIskToplam2

            Dim ekisk3hes = EkIsk3 / 100 * anaekisk2
            Dim anaekisk3 = anaekisk2 - ekisk3hes
            EkIskToplam3 += ekisk3hes
            txtekisktutar3.Text = EkIskToplam3

            EkIskTutar = ekisk1hes + ekisk2hes + ekisk3hes
            ' At 18% VAT, 769.5 gives a total of 908.01 and VAT of 138.51. The extra discount is
            ' 90 + 40.5 = 130.5.
            GenelTutar = ((100 + KdvOrani) / 100) * anaekisk3
            KdvTutar = GenelTutar - anaekisk3

            row("EkIsk1") = EkIsk1
            row("EkIsk2") = EkIsk2
            row("EkIsk3") = EkIsk3

            row("EkIskTutar") = EkIskTutar
            ' IskTutar stores the line discount plus all extra discounts, e.g. 100 + 130.5 =
            ' 230.5.
            row("IskTutar") = IskTutar + EkIskTutar
            row("KdvTutar") = KdvTutar
            row("GenelTutar") = GenelTutar


            TBLSTOKHARBindingSource.MoveNext()
        Next
        ' The totals are recalculated from the rewritten lines so the header matches the new line
        ' values.
        FaturaToplamlarHesapla()
    End Sub

End Class
