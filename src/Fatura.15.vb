' Turns a scanned barcode into a priced line on the Fatura form. btnbarkod_Click opens the scan
' panel and may load a customer's campaign products. UrunBul calls StokKoduAl to find the stock
' code and unit, checks whether that code and unit are already among the lines, and sets the unit
' multiplier. BarkodHesapla prices the card with discounts and VAT, and SatirYaz writes the result
' as a new TBLSTOKHAR row. Data passes through form fields and the Current row of StokKartlari's
' binding source rather than parameters, so these steps depend on running in that order for the
' same scan.
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.GC
Imports System.Data.Common
Imports System.Media.SoundPlayer
Imports System.Drawing.Drawing2D

Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resolves the text in txtbarkodu into the unit fields used for pricing. StokKoduAl first
    ''' finds the stock code and its unit, then the existing lines are searched for the same code
    ''' and unit, and finally anabirimmiktar, barkodbirimi and birimadi are taken from the stock
    ''' card that ends up current in StokKartlari.
    ''' </summary>
    Private Sub UrunBul()

        Dim BarkoduLength As Integer = 0
        Dim sonuc1 As Integer = -1 'Listede Filter Yapılan Veri Index No 
        UrunBarkodu = txtbarkodu.Text
        'Urun Barkodu En Son 13 Hane Olmalı
        UrunTipi = Microsoft.VisualBasic.Left(UrunBarkodu, 2)
        ' Barcodes starting with 24, 27, 28 or 29 take the weighed path: the first 7 characters
        ' are the product code and the quantity is read from the digits that follow, always in the
        ' main unit.
        If UrunTipi = "24" Or UrunTipi = "27" Or UrunTipi = "28" Or UrunTipi = "29" Then
            ' Left returns the whole string when it is shorter than 13, so a short scan gives
            ' shorter code and quantity pieces rather than an error.
            UrunBarkodu = Microsoft.VisualBasic.Left(txtbarkodu.Text, 13)
            UrunKodu = Microsoft.VisualBasic.Left(UrunBarkodu, 7)
            StokKoduAl(UrunKodu)
            UrunBarkodMiktariANA = Microsoft.VisualBasic.Right(UrunBarkodu, 6)
            UrunBarkodMiktariKUSURAT = Microsoft.VisualBasic.Right(UrunBarkodu, 4)

            ' For 2712345012507, Right 6 gives 012507, whose first 2 characters are 01, and Right
            ' 4 gives 2507, whose first 3 are 250, so the quantity later joined as 01.250 is 1.25.
            UrunBarkodMiktariANA = Microsoft.VisualBasic.Left(UrunBarkodMiktariANA, 2)
            UrunBarkodMiktariKUSURAT = Microsoft.VisualBasic.Left(UrunBarkodMiktariKUSURAT, 3)
            ' sonuc ends above -1 only when a line with this stock code exists and its Birim
            ' equals the unit StokKoduAl found; a line with the same code but a different unit
            ' counts as not listed.
            If TBLSTOKHARBindingSource.Count > 0 Then
                sonuc1 = TBLSTOKHARBindingSource.Find("StokKodu", StokKodu)
                If sonuc1 > -1 Then TBLSTOKHARBindingSource.Position = sonuc1 ' the unit checked below is the found line's
                ' When Find fails the position is not moved, so Current may be an unrelated line;
                ' sonuc1 is still -1 then, so the result is -1 whatever that line's unit is.
                Dim drv As DataRowView = TBLSTOKHARBindingSource.Current
                If drv.Item("Birim") = BulunanBirimAdi Then
                    sonuc = sonuc1
                Else
                    sonuc = -1
                End If
            Else
                sonuc = -1
            End If
            If sonuc > -1 Then
                ListedeVarmi = "E"
            Else
                ListedeVarmi = "H"
                ' Reloads the local stock card table with the 7-character code so that Current
                ' below is this product's card.
                StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod1(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, UrunKodu)
            End If
            ' In the E case the card read here is whatever StokKoduAl's last lookup left in the
            ' table.
            Dim Liste As DataRowView
            Liste = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
            ' Weighed quantities are in the main unit, so the multiplier to main units is 1.
            anabirimmiktar = 1
            barkodbirimi = "AnaBirim"
            birimadi = Liste.Item("AnaBirim")
        Else
            ' Non-weighed barcodes are looked up whole, so a match in any of the four barcode
            ' columns can decide the unit.
            StokKoduAl(txtbarkodu.Text)
            If TBLSTOKHARBindingSource.Count > 0 Then
                sonuc1 = TBLSTOKHARBindingSource.Find("StokKodu", StokKodu)
                If sonuc1 > -1 Then TBLSTOKHARBindingSource.Position = sonuc1 ' the unit checked below is the found line's
                Dim drv As DataRowView = TBLSTOKHARBindingSource.Current
                If drv.Item("Birim") = BulunanBirimAdi Then
                    sonuc = sonuc1
                Else
                    sonuc = -1
                End If
            Else
                sonuc = -1
            End If
            ' When the line is already listed nothing else is set here, so anabirimmiktar,
            ' barkodbirimi and birimadi keep the values they had before this call.
            If sonuc > -1 Then
                ListedeVarmi = "E"
            Else
                ' The four lookups below run in order and each runs only while the previous one
                ' found nothing (sonuc still 0), so the first barcode column that matches decides
                ' the unit.
                sonuc = 0
                'Ana Birim Barkod Kontrol
                If sonuc = 0 Then
                    StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod1(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, txtbarkodu.Text)
                    sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                    If sonuc > 0 Then
                        Dim Liste As DataRowView
                        Liste = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                        anabirimmiktar = 1
                        barkodbirimi = "AnaBirim"
                        birimadi = Liste.Item("AnaBirim")
                    End If
                End If

                'Ikinci Birim Barkod Kontrol
                If sonuc = 0 Then
                    StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod2(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, txtbarkodu.Text)
                    sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                    If sonuc > 0 Then
                        Dim Liste As DataRowView
                        Liste = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                        ' anabirimmiktar is how many main units one second unit holds, e.g. 12 for
                        ' a box of 12; BarkodHesapla multiplies both the card price and the
                        ' entered quantity by it.
                        anabirimmiktar = Liste.Item("IkinciBirimMiktari")
                        barkodbirimi = "IkinciBirim"
                        birimadi = Liste.Item("IkinciBirim")
                    End If
                End If

                'UcUncu Birim Barkod Kontrol
                If sonuc = 0 Then
                    StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod3(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, txtbarkodu.Text)
                    sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                    If sonuc > 0 Then
                        Dim Liste As DataRowView
                        Liste = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                        anabirimmiktar = Liste.Item("UcuncuBirimMiktari")
                        barkodbirimi = "UcuncuBirim"
                        birimadi = Liste.Item("UcuncuBirim")
                    End If
                End If

                'Dorduncu Birim Barkod Kontrol
                If sonuc = 0 Then
                    StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod4(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, txtbarkodu.Text)
                    sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                    If sonuc > 0 Then
                        Dim Liste As DataRowView
                        Liste = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                        anabirimmiktar = Liste.Item("DorduncuBirimMiktari")
                        barkodbirimi = "DorduncuBirim"
                        birimadi = Liste.Item("DorduncuBirim")
                    End If
                End If

            End If
        End If


    End Sub
    ''' <summary>
    ''' Finds the stock code behind a barcode or product code by querying the four barcode columns
    ''' in turn; the first hit sets StokKodu and BulunanBirimAdi to the card's code and the unit
    ''' tied to that column. The shared field sonuc holds the row count of the last query, and the
    ''' matched card stays as the binding source's Current for UrunBul.
    ''' </summary>
    Private Sub StokKoduAl(ByVal UrunKodu As String)

        sonuc = 0
        ' Clears any filter so that Count below reflects only the rows the adapter query loads.
        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        ' Online the card is brought from the server into the local table first.
        If Login.chkonlineaktif.Checked = True Then OnlineStokGetir(UrunKodu)
        StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod1(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, UrunKodu)
        sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
        If sonuc > 0 Then
            Dim Liste As DataRowView
            Liste = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
            StokKodu = Liste.Item("StokKodu").ToString
            BulunanBirimAdi = Liste.Item("AnaBirim").ToString
        End If

        'Ikinci Birim Barkod Kontrol
        If sonuc = 0 Then
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod2(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, UrunKodu)
            sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
            If sonuc > 0 Then
                Dim Liste As DataRowView
                Liste = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                StokKodu = Liste.Item("StokKodu").ToString
                BulunanBirimAdi = Liste.Item("IkinciBirim").ToString
            End If
        End If

        'UcUncu Birim Barkod Kontrol
        If sonuc = 0 Then
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod3(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, UrunKodu)
            sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
            If sonuc > 0 Then
                Dim Liste As DataRowView
                Liste = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                StokKodu = Liste.Item("StokKodu").ToString
                BulunanBirimAdi = Liste.Item("UcuncuBirim").ToString
            End If
        End If

        'Dorduncu Birim Barkod Kontrol
        If sonuc = 0 Then
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod4(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, UrunKodu)
            sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
            If sonuc > 0 Then
                Dim Liste As DataRowView
                Liste = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                StokKodu = Liste.Item("StokKodu").ToString
                BulunanBirimAdi = Liste.Item("DorduncuBirim").ToString
            End If
        End If
        ' If no column matched, the input itself becomes the stock code, and BulunanBirimAdi keeps
        ' the value from the previous lookup.
        If sonuc = 0 Then
            StokKodu = UrunKodu
        End If

    End Sub
    ''' <summary>
    ''' Appends one line to TBLSTOKHAR from the fields BarkodHesapla last computed and from the card
    ''' currently selected in StokKartlari, so it must run after BarkodHesapla for the same scan.
    ''' </summary>
    Private Sub SatirYaz()
        Dim Donusum As String
        Dim HareketTuru As String
        Dim YazilacakData As DataRowView
        Dim StokKart As DataRowView
        Dim Sabit As DataRowView

        ' HareketTuru is F for these four types and S for all others. GC is G for Alış and Satış
        ' İade, C for Satış and Alış İade, and B for Alınan or Verilen; any other type leaves
        ' Donusum unassigned.
        If cmbturu.Text = "Alış" Or cmbturu.Text = "Satış" Or cmbturu.Text = "Alış İade" Or cmbturu.Text = "Satış İade" Then
            HareketTuru = "F"
            If cmbturu.Text = "Alış" Or cmbturu.Text = "Satış İade" Then
                Donusum = "G"
            End If
            If cmbturu.Text = "Satış" Or cmbturu.Text = "Alış İade" Then
                Donusum = "C"
            End If

        Else
            If cmbturu.Text = "Alınan" Or cmbturu.Text = "Verilen" Then
                Donusum = "B"
            End If
            HareketTuru = "S"
        End If
        ' KdvHD is H when the form is in VAT-excluded mode and D otherwise.
        Dim KdvTuru As String
        If cmbkdv.Text = "Kdv Hariç" Then
            KdvTuru = "H"
        Else
            KdvTuru = "D"
        End If
        ' StokKodu and StokAdi are copied from this Current row, so it must still be the card
        ' UrunBul selected.
        StokKart = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
        Sabit = Sabitler.TBLSABITLERBindingSource.Current
        ' AddNew creates the row in the binding source; the assignments below fill it before it is
        ' committed.
        YazilacakData = TBLSTOKHARBindingSource.AddNew




        YazilacakData("FisNo") = txtfisno.Text
        YazilacakData("HareketTuru") = HareketTuru
        YazilacakData("CariNo") = IslemCariNo
        YazilacakData("CariKodu") = txtcarikodu.Text
        YazilacakData("CariAdi") = txtcariadi.Text
        YazilacakData("IslemTipi") = cmbturu.Text
        YazilacakData("StokNo") = 0
        YazilacakData("StokKodu") = StokKart.Item("StokKodu").ToString
        YazilacakData("StokAdi") = StokKart.Item("StokAdi").ToString
        If UrunTipi = "24" Or UrunTipi = "27" Or UrunTipi = "28" Or UrunTipi = "29" Then
            ' Weighed items take their quantity from the barcode digits. For all other items the
            ' quantity comes from txtcarpan, and Miktar is that quantity in main units (miktari
            ' from BarkodHesapla), so a second-unit barcode moves the right stock.
            YazilacakData("Miktar") = UrunBarkodMiktariANA & "." & UrunBarkodMiktariKUSURAT
            YazilacakData("FaturaMiktari") = UrunBarkodMiktariANA & "." & UrunBarkodMiktariKUSURAT
        Else
            ' For a box of 12 priced 2 per main unit with txtcarpan 3, Miktar is 36 while
            ' FaturaMiktari is 3.
            YazilacakData("Miktar") = miktari
            YazilacakData("FaturaMiktari") = txtcarpan.Text
        End If
        YazilacakData("Birim") = birimadi
        YazilacakData("KdvsizBirimFiyat") = kdvsizbirimfiyat
        YazilacakData("KdvliBirimFiyat") = kdvlibirimfiyat
        YazilacakData("Isk1") = isk1
        YazilacakData("Isk2") = isk2
        YazilacakData("Isk3") = isk3
        YazilacakData("Isk4") = isk4
        YazilacakData("EkIsk1") = ekisk1
        YazilacakData("EkIsk2") = ekisk2
        YazilacakData("EkIsk3") = ekisk3
        YazilacakData("KdvOrani") = kdvorani
        YazilacakData("IsksizTutar") = isksiztutar
        YazilacakData("SatirIskTutar") = satirisktutari
        ' Excludes VAT, because isksiztutar is built from kdvsizbirimfiyat.
        YazilacakData("IskliTutar") = isksiztutar - satirisktutari
        ' Dividing by Miktar gives a price per main unit: in the box example with no discounts, 72
        ' / 36 = 2.
        YazilacakData("IskliFiyat") = (isksiztutar - satirisktutari) / YazilacakData("Miktar")
        YazilacakData("EkIskTutar") = ekisktutari

        ' IskTutar is the sum of the line discounts and the extra discounts.
        YazilacakData("IskTutar") = satirisktutari + ekisktutari
        YazilacakData("KdvTutar") = stkdvtutar
        YazilacakData("GenelTutar") = stgeneltutar
        ' The warehouse comes from the current row of Sabitler's settings table.
        YazilacakData("Depo") = Sabit.Item("VDepoAdi")
        YazilacakData("GC") = Donusum
        YazilacakData("KdvHD") = KdvTuru
        YazilacakData("IslemNo") = 0
        ' FisIslemNo links the line to the current slip, while IslemNo stays 0 here.
        YazilacakData("PocketIslemNo") = FisIslemNo
        YazilacakData("ToplamOkutma") = 1
        YazilacakData("StokAgirlik") = 1
        YazilacakData("Tevkifat") = 0
        YazilacakData("TevkifatTutar") = 0
        YazilacakData("IstasyonKodu") = ""
        YazilacakData("Tarih") = TarihDateTime.Text
        YazilacakData("Barkod") = ""

        YazilacakData.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        ' Committing through the binding source makes the line part of the list that the next
        ' UrunBul search looks in.
        TBLSTOKHARBindingSource.EndEdit()

    End Sub
    ''' <summary>
    ''' Opens the barcode panel. Showing and then hiding StokKartlari raises its Load the first
    ''' time, so its adapters and binding sources are ready before the queries below.
    ''' </summary>
    Private Sub btnbarkod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbarkod.Click
        Cursor.Current = Cursors.WaitCursor
        StokKartlari.Show()
        StokKartlari.Hide()
        If txtcarikodu.Text <> "" Then
            Dim KampanyaVar As Integer = 0
            ' For a customer with campaign records, the stock card table is loaded with that
            ' customer's campaign products and the price column becomes F3Fiyat or F4Fiyat by VAT
            ' mode; otherwise FiyatGrup keeps its current value.
            KampanyaVar = StokKartlari.TBLSTOKKARTLARITableAdapter.KampanyaVarmi(txtcarikodu.Text)
            If KampanyaVar > 0 Then
                StokKartlari.TBLSTOKKARTLARITableAdapter.KampanyaliUrunlerGetir(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, txtcarikodu.Text)
                If cmbkdv.Text = "Kdv Hariç" Then
                    FiyatGrup = "F3Fiyat"
                Else
                    FiyatGrup = "F4Fiyat"
                End If

            End If
        End If

        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        pnlbarkod.Visible = True
        txtbarkodu.Focus()
        btnyukari.Visible = False
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hides the barcode panel and shows btnyukari again, undoing what btnbarkod_Click hid.
    ''' </summary>
    Private Sub btnbarkodkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbarkodkapat.Click
        pnlbarkod.Visible = False
        btnyukari.Visible = True
    End Sub

    ''' <summary>
    ''' Prices the current stock card for the scan. It picks the VAT flag column that matches
    ''' FiyatGrup and derives VAT-excluded and VAT-included prices for the scanned unit. A campaign
    ''' record may then replace those prices and the discounts. Four cascading line discounts, three
    ''' cascading extra discounts and VAT follow, and the results stay in form fields for SatirYaz.
    ''' </summary>
    Public Sub BarkodHesapla()
        Try
            ' This local sonuc hides the form field, so the campaign count here does not change
            ' the value UrunBul and StokKoduAl share.
            Dim sonuc As Integer


            Dim StokKart As DataRowView
            StokKart = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
            ' Each FnFiyat maps to its FnKdv flag column; a FiyatGrup outside F1Fiyat to F20Fiyat
            ' leaves fiyatkdvgrup at its previous value.
            If FiyatGrup = "F1Fiyat" Then
                fiyatkdvgrup = "F1Kdv"
            End If
            If FiyatGrup = "F2Fiyat" Then
                fiyatkdvgrup = "F2Kdv"
            End If
            If FiyatGrup = "F3Fiyat" Then
                fiyatkdvgrup = "F3Kdv"
            End If
            If FiyatGrup = "F4Fiyat" Then
                fiyatkdvgrup = "F4Kdv"
            End If
            If FiyatGrup = "F5Fiyat" Then
                fiyatkdvgrup = "F5Kdv"
            End If
            If FiyatGrup = "F6Fiyat" Then
                fiyatkdvgrup = "F6Kdv"
            End If
            If FiyatGrup = "F7Fiyat" Then
                fiyatkdvgrup = "F7Kdv"
            End If
            If FiyatGrup = "F8Fiyat" Then
                fiyatkdvgrup = "F8Kdv"
            End If
            If FiyatGrup = "F9Fiyat" Then
                fiyatkdvgrup = "F9Kdv"
            End If
            If FiyatGrup = "F10Fiyat" Then
                fiyatkdvgrup = "F10Kdv"
            End If
            If FiyatGrup = "F11Fiyat" Then
                fiyatkdvgrup = "F11Kdv"
            End If
            If FiyatGrup = "F12Fiyat" Then
                fiyatkdvgrup = "F12Kdv"
            End If
            If FiyatGrup = "F13Fiyat" Then
                fiyatkdvgrup = "F13Kdv"
            End If
            If FiyatGrup = "F14Fiyat" Then
                fiyatkdvgrup = "F14Kdv"
            End If
            If FiyatGrup = "F15Fiyat" Then
                fiyatkdvgrup = "F15Kdv"
            End If
            If FiyatGrup = "F16Fiyat" Then
                fiyatkdvgrup = "F16Kdv"
            End If
            If FiyatGrup = "F17Fiyat" Then
                fiyatkdvgrup = "F17Kdv"
            End If
            If FiyatGrup = "F18Fiyat" Then
                fiyatkdvgrup = "F18Kdv"
            End If
            If FiyatGrup = "F19Fiyat" Then
                fiyatkdvgrup = "F19Kdv"
            End If
            If FiyatGrup = "F20Fiyat" Then
                fiyatkdvgrup = "F20Kdv"
            End If


            ' Alış, Verilen and Alış İade use the purchase VAT rate and discounts; every other
            ' type uses the sales ones.
            If cmbturu.Text = "Alış" Or cmbturu.Text = "Verilen" Or cmbturu.Text = "Alış İade" Then
                kdvorani = StokKart.Item("AlisKdv")
            Else
                kdvorani = StokKart.Item("SatisKdv")
            End If
            ' Flag H means the card price excludes VAT; otherwise VAT is backed out of it, e.g.
            ' 118 at 18 percent gives 118 / 118 * 100 = 100. Both branches scale the price by
            ' anabirimmiktar to price the scanned unit.
            If StokKart.Item(fiyatkdvgrup) = "H" Then
                birimfiyat = StokKart.Item(FiyatGrup) * anabirimmiktar
                kdvsizbirimfiyat = birimfiyat
                kdvlibirimfiyat = birimfiyat * (1 + (kdvorani / 100))
            Else
                kdvsi = 100 + kdvorani
                birimfiyat = StokKart.Item(FiyatGrup) * anabirimmiktar
                kdvsizbirimfiyat = (birimfiyat / kdvsi) * 100
                kdvlibirimfiyat = birimfiyat
            End If

            If cmbturu.Text = "Alış" Or cmbturu.Text = "Verilen" Or cmbturu.Text = "Alış İade" Then
                isk1 = StokKart.Item("AlisIndirim1")
                isk2 = StokKart.Item("AlisIndirim2")
                isk3 = StokKart.Item("AlisIndirim3")
                isk4 = StokKart.Item("AlisIndirim4")
            Else

                isk1 = StokKart.Item("SatisIndirim1")
                isk2 = StokKart.Item("SatisIndirim2")
                isk3 = StokKart.Item("SatisIndirim3")
                isk4 = StokKart.Item("SatisIndirim4")
            End If
            ' Quotes in the customer and stock codes are doubled so the filter expression stays
            ' valid.
            StokKartlari.TBLKAMPANYABindingSource.Filter = "CariKodu='" & Replace(txtcarikodu.Text, "'", "''") & "' And StokKodu='" & Replace(StokKart.Item("StokKodu").ToString, "'", "''") & "'"
            sonuc = 0
            sonuc = StokKartlari.TBLKAMPANYABindingSource.Count
            If sonuc > 0 Then
                'Kampanya Kaydı Bulunmuşsa
                Dim KampanyaDrv As DataRowView
                KampanyaDrv = StokKartlari.TBLKAMPANYABindingSource.Current
                ' Campaign prices replace the computed ones as stored, without being multiplied by
                ' anabirimmiktar.
                kdvsizbirimfiyat = KampanyaDrv.Item("KdvHaricFiyat")
                kdvlibirimfiyat = KampanyaDrv.Item("KdvDahilFiyat")
                isk1 = KampanyaDrv.Item("Iskonto1")
                isk2 = KampanyaDrv.Item("Iskonto2")
                isk3 = KampanyaDrv.Item("Iskonto3")
                isk4 = KampanyaDrv.Item("Iskonto4")
                If cmbkdv.Text = "Kdv Hariç" Then
                    birimfiyat = kdvsizbirimfiyat
                Else
                    birimfiyat = kdvlibirimfiyat
                End If

            End If

            ' carpan turns the entered quantity into main units for miktari.
            carpan = anabirimmiktar

            If UrunTipi = "24" Or UrunTipi = "27" Or UrunTipi = "28" Or UrunTipi = "29" Then
                faturamiktari = UrunBarkodMiktariANA & "." & UrunBarkodMiktariKUSURAT
                miktari = faturamiktari * carpan
            Else
                faturamiktari = txtcarpan.Text
                miktari = faturamiktari * carpan
            End If

            'Faturadaki Fiyat
            isksiztutar = kdvsizbirimfiyat * faturamiktari
            'Satır İskonto Tutarları
            isk1t = (isk1 / 100) * isksiztutar
            ' Each discount applies to what the previous one left: on 100 with isk1 10 and isk2 5,
            ' isk1t is 10 and isk2t is 5 percent of 90, which is 4.5, so satirisktutari is 14.5,
            ' not 15.
            isk1litutar = isksiztutar - isk1t
            isk2t = (isk2 / 100) * isk1litutar
            isk2litutar = isk1litutar - isk2t
            isk3t = (isk3 / 100) * isk2litutar
            isk3lututar = isk2litutar - isk3t
            isk4t = (isk4 / 100) * isk3lututar
            isk4lututar = isk3lututar - isk4t

            satirisktutari = isk1t + isk2t + isk3t + isk4t

            'EkIsk. İşlemleri 
            ekisk1 = EkIskDegeri(txtekisk1.Text)
            ekisk2 = EkIskDegeri(txtekisk2.Text)
            ekisk3 = EkIskDegeri(txtekisk3.Text)
            ' Extra discounts start from the amount left after the four line discounts and cascade
            ' the same way.
            hesaplanacaktutar = isksiztutar - satirisktutari
            ' An empty extra discount box counts as 0; a non-numeric one fails conversion and goes
            ' to the catch below.
            ekisk1t = (ekisk1 / 100) * hesaplanacaktutar
            ekisk1litutar = hesaplanacaktutar - ekisk1t
            ekisk2t = (ekisk2 / 100) * ekisk1litutar
            ekisk2litutar = ekisk1litutar - ekisk2t
            ekisk3t = (ekisk3 / 100) * ekisk2litutar
            ekisk3lututar = ekisk2litutar - ekisk3t

            ekisktutari = ekisk1t + ekisk2t + ekisk3t

            ' VAT is added to the amount left after all discounts: 85.5 at 18 percent gives a
            ' total of 100.89 and a VAT amount of 15.39.
            stgeneltutar = (100 + kdvorani) / 100 * ekisk3lututar
            stkdvtutar = stgeneltutar - ekisk3lututar

        Catch ex As Exception
            ' Any failure shows this message, then goes on to UrunAktar's catch, which ends the scan
            ' so that no line is written from the fields left by the previous scan.
            MsgBox("Hesaplama Yapılamadı. Lütfen Kontrol Edininiz!")
            Throw
        End Try

    End Sub

End Class
