' Works on the invoice form: it builds the footer summary strings, opens the stock list for sales,
' shows or hides payment-date controls, and turns barcode scans into invoice lines. State is
' shared through form fields rather than parameters. AltBilgiAl fills the A*Veri strings and the
' Kdv*Matrah/Kdv*Tutar pairs. turkcesuzgeci rewrites sozcuk in place. The scan path runs
' txtbarkodu_KeyDown, then UrunAktar, then SatirDuzelt. UrunAktar resets ListedeVarmi to "H"
' before calling UrunBul. It then chooses between adding a new line and merging into the existing
' row at sonuc by what ListedeVarmi and sonuc hold after that call.
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Reads the current invoice line's customer and works out footer balances. It filters the
    ''' CariKartlar and CariIslemler binding sources and walks them, then formats every result with
    ''' two decimals.
    ''' </summary>
    Private Sub AltBilgiAl()

        Dim IlkBakiye As Double
        Dim BorcBakiye As Double
        Dim AlacakBakiye As Double
        Dim SonBakiye As Double
        Try
            Dim BulunanKayit As DataRowView

            BulunanKayit = TBLSTOKHARDETBAGBindingSource.Current

            ' Single quotes are doubled so that a code or name containing an apostrophe stays a
            ' valid filter literal. The balance is then read from whichever card row becomes
            ' Current under this filter.
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & BulunanKayit.Item("CariKodu").ToString().Replace("'", "''") & "' and CariAdi='" & BulunanKayit.Item("CariAdi").ToString().Replace("'", "''") & "'"

            Dim Bulunan As DataRowView

            Bulunan = CariKartlar.TBLCARIKARTLARBindingSource.Current

            IlkBakiye = Bulunan.Item("Borc")
            BorcBakiye = Bulunan.Item("Alacak")
            ' Formatting to "#0.00" and assigning back rounds the balance to two decimals through
            ' a string. For example, 12.3456 becomes "12.35" and then 12.35.
            SonBakiye = Bulunan.Item("Bakiye")
            SonBakiye = Format(SonBakiye, "#0.00")

            Dim tarihsorgu As String
            Dim RevizeBorc As Double


            ' Only transactions dated on the same day as the line are matched. The first 10
            ' characters of IslemTarihi are used as a LIKE prefix against Tarih converted to text,
            ' so both must render dates in the same text format.
            tarihsorgu = " and CONVERT(Tarih, 'System.String') like '" & Microsoft.VisualBasic.Left(BulunanKayit.Item("IslemTarihi"), 10) & "%'"

            RevizeBorc = 0
            ' Sums the Borc of this customer's sales on that day into RevizeBorc.
            CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "CariKodu='" & BulunanKayit.Item("CariKodu").ToString().Replace("'", "''") & "' and IslemTipi='Satış' " & tarihsorgu
            CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
            ' The loop variable is ignored. Each pass reads Current and then calls MoveNext, so
            ' the MoveFirst call above is what makes every filtered row be read once, starting
            ' from the first.
            For Each d In CariIslemler.TBLCARIISLEMLERBindingSource
                Bulunan = CariIslemler.TBLCARIISLEMLERBindingSource.Current
                RevizeBorc = RevizeBorc + Bulunan.Item("Borc")
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
            Next

            Dim RevizeAlacak As Double
            RevizeAlacak = 0


            ' Same pattern for collections on that day, summing Alacak into RevizeAlacak.
            CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "CariKodu='" & BulunanKayit.Item("CariKodu").ToString().Replace("'", "''") & "' and IslemTipi='Tahsilat' " & tarihsorgu
            CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
            For Each d In CariIslemler.TBLCARIISLEMLERBindingSource
                Bulunan = CariIslemler.TBLCARIISLEMLERBindingSource.Current
                RevizeAlacak = RevizeAlacak + Bulunan.Item("Alacak")
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
            Next

            Dim RevizeBakiye As Double

            Dim ToplamBorc As Double
            Dim ToplamAlacak As Double
            RevizeBakiye = 0
            ToplamBorc = 0
            ToplamAlacak = 0

            ' No date condition here. Every transaction of the customer with PocketIslemNo=0
            ' counts toward the running balance.
            CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "CariKodu='" & BulunanKayit.Item("CariKodu").ToString().Replace("'", "''") & "' and PocketIslemNo=0"
            CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
            Dim kayitsayisi As Integer = 0
            kayitsayisi = CariIslemler.TBLCARIISLEMLERBindingSource.Count
            ' Iterates exactly Count times from the first row. For example, rows with Borc 500 and
            ' 0 and Alacak 0 and 200 give ToplamBorc 500 and ToplamAlacak 200, so RevizeBakiye is
            ' 300.
            For i As Integer = 1 To kayitsayisi
                Bulunan = CariIslemler.TBLCARIISLEMLERBindingSource.Current
                ToplamBorc = ToplamBorc + Bulunan.Item("Borc")
                ToplamAlacak = ToplamAlacak + Bulunan.Item("Alacak")
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
            Next
            RevizeBakiye = ToplamBorc - ToplamAlacak

            A1Veri = Format(RevizeBakiye, "#0.00")
            A3Veri = Format(RevizeBorc, "#0.00")

            ' Sale-like types add the day's sales to the balance, and purchase-like types subtract
            ' them. With RevizeBakiye 300 and RevizeBorc 120, A5Veri is 420 or 180. For any other
            ' IslemTipi, A5Veri keeps its previous value.
            If BulunanKayit.Item("IslemTipi") = "Alış İade" Or BulunanKayit.Item("IslemTipi") = "Satış" Then
                A5Veri = Format(RevizeBakiye + RevizeBorc, "#0.00")
            End If
            If BulunanKayit.Item("IslemTipi") = "Alış" Or BulunanKayit.Item("IslemTipi") = "Satış İade" Then
                A5Veri = Format(RevizeBakiye - RevizeBorc, "#0.00")
            End If


            A7Veri = Format(RevizeAlacak, "#0.00")
            A9Veri = Format(SonBakiye, "#0.00")

            ' Each VAT-rate field shows base and tax as "base / tax", for example "100.00 /
            ' 18.00".
            A11Veri = Format(Kdv0Matrah, "#0.00") & " / " & Format(Kdv0Tutar, "#0.00")
            A14Veri = Format(Kdv1Matrah, "#0.00") & " / " & Format(Kdv1Tutar, "#0.00")
            A17Veri = Format(Kdv8Matrah, "#0.00") & " / " & Format(Kdv8Tutar, "#0.00")
            A20Veri = Format(Kdv18Matrah, "#0.00") & " / " & Format(Kdv18Tutar, "#0.00")
            CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
        Catch ex As Exception
            MessageBox.Show("AltBilgiAl : " & ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Replaces each Turkish-specific letter in the shared field sozcuk with its plain Latin
    ''' counterpart, in both cases. For example, "Şişe" becomes "Sise". Callers must set sozcuk
    ''' before the call and read it afterwards.
    ''' </summary>
    Private Sub turkcesuzgeci()
        sozcuk = sozcuk.Replace("ı", "i")
        sozcuk = sozcuk.Replace("ğ", "g")
        sozcuk = sozcuk.Replace("ü", "u")
        sozcuk = sozcuk.Replace("ş", "s")
        sozcuk = sozcuk.Replace("ö", "o")
        sozcuk = sozcuk.Replace("ç", "c")
        sozcuk = sozcuk.Replace("İ", "I")
        sozcuk = sozcuk.Replace("Ğ", "G")
        sozcuk = sozcuk.Replace("Ü", "U")
        sozcuk = sozcuk.Replace("Ş", "S")
        sozcuk = sozcuk.Replace("Ö", "O")
        sozcuk = sozcuk.Replace("Ç", "C")
    End Sub
    ''' <summary>
    ''' Prepares and shows ListeSatis for picking products for this customer. It chooses the price
    ''' column, the stock filter and the starting total shown there.
    ''' </summary>
    Private Sub btnlistesatis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlistesatis.Click
        If txtcarikodu.Text = "" Then
            MsgBox("Lütfen Cari Kart Seçiniz!")
            Exit Sub
        End If
        If CariKilitli = "E" Then
            MsgBox("Cari Kart Kilitlidir.İşleme Devam Edilemez")
            Exit Sub
        End If
        ' When the line count shown equals maxsatirsayisi, the user may save and start a new
        ' invoice. The customer code, name and due days are held in locals across the save and new
        ' calls and written back, so the next invoice keeps the same customer. The list is not
        ' opened in either answer.
        If lblsatirsayisi.Text = maxsatirsayisi Then
            Dim yazdir As MsgBoxResult
            yazdir = MsgBox("Satır Sayısı Limiti Dolmuştur.Kayıt Ederek Yeni Fişe Geçmek İstermisiniz?", MsgBoxStyle.YesNo)
            If yazdir = MsgBoxResult.Yes Then
                Dim cari_kodu As String
                Dim cari_adi As String
                Dim vade_gun As String
                cari_kodu = txtcarikodu.Text
                cari_adi = txtcariadi.Text
                vade_gun = txtvadegun.Text
                Call btnkaydet_Click(Me, New System.EventArgs)
                Call btnyeni_Click(Me, New System.EventArgs)
                txtcarikodu.Text = cari_kodu
                txtcariadi.Text = cari_adi
                txtvadegun.Text = vade_gun
            End If
            Exit Sub
        End If
        Dim fiyatlarim As Double


        Cursor.Current = Cursors.WaitCursor

        Dim kontrol2 As Integer = 0
        ' A positive count from KampanyaVarmi marks the customer as having an agreement, which
        ' switches pricing below.
        kontrol2 = ListeSatis.TBLSTOKKARTLARITableAdapter.KampanyaVarmi(txtcarikodu.Text)
        If kontrol2 > 0 Then
            ListeSatis.chkanlasma.Checked = True
        Else
            ListeSatis.chkanlasma.Checked = False
        End If
        ' Only invoices with the FaturaMevcutStok option list items with stock. The 0.00001
        ' threshold skips zero and near-zero stock. The "And" variant is the same condition, ready
        ' to be appended to another filter.
        If FormTuru = "Fatura" And Login.FaturaMevcutStok = True Then
            ListeSatis.MevcutOlanlar = " (StokAdedi > 0.00001)"
            ListeSatis.MevcutOlanlarAndli = " And " & ListeSatis.MevcutOlanlar
        Else
            ListeSatis.MevcutOlanlar = ""
            ListeSatis.MevcutOlanlarAndli = ""
        End If


        ' Without an agreement, the column named by FiyatGrup is used. With one, F3Fiyat is used
        ' for VAT-excluded invoices and F4Fiyat otherwise.
        If ListeSatis.chkanlasma.Checked = False Then
            ListeSatis.TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(2).MappingName = FiyatGrup

        Else
            ListeSatis.KampanyaCariKodu = txtcarikodu.Text


            If cmbkdv.Text = "Kdv Hariç" Then
                ListeSatis.TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(2).MappingName = "F3Fiyat"

            Else
                ListeSatis.TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(2).MappingName = "F4Fiyat"
            End If

        End If

        ListeSatis.ListeFiyatAdi = ListeSatis.TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(2).MappingName
        ' The FnKdv column that says whether that FnFiyat price includes VAT, as in BarkodHesapla.
        ListeSatis.fiyatkdvgrup = Replace(ListeSatis.ListeFiyatAdi, "Fiyat", "Kdv")

        ListeSatis.TBLSTOKKARTLARIBindingSource.Filter = ListeSatis.MevcutOlanlar
        klavye.Enabled = False
        ListeSatis.Show()
        ListeSatis.GonderimSifrla()
        ListeSatis.GelenForm = "Satis"
        ' Only the first non-empty search box is cleared. StokListele is called directly only when
        ' all three boxes are already empty.
        If ListeSatis.txtadibul.Text <> "" Then
            ListeSatis.txtadibul.Text = ""
        ElseIf ListeSatis.txtkodbul.Text <> "" Then
            ListeSatis.txtkodbul.Text = ""
        ElseIf ListeSatis.cmbstokdurum.Text <> "" Then
            ListeSatis.cmbstokdurum.Text = ""
        Else
            ListeSatis.StokListele()
        End If


        ' Totals are recalculated first so the list opens showing the invoice's current total. An
        ' empty or "0" total is shown as "0.00", and eskitoplam and yenitoplam both start from
        ' that same value.
        FaturaToplamlarHesapla()
        ListeSatis.lbltoplam.Text = txtgeneltutar.Text
        If txtgeneltutar.Text = "" Or txtgeneltutar.Text = "0" Then ListeSatis.lbltoplam.Text = "0.00"
        ListeSatis.eskitoplam = ListeSatis.lbltoplam.Text
        ListeSatis.yenitoplam = ListeSatis.lbltoplam.Text
        Cursor.Current = Cursors.Default
        ' Stores the customer code in ListeSatis.FiyatUygulandi.
        ListeSatis.FiyatUygulandi = txtcarikodu.Text

    End Sub

    ''' <summary>
    ''' klavye is enabled only while one of the three description boxes has focus. The GotFocus and
    ''' LostFocus pairs below switch it on and off.
    ''' </summary>
    Private Sub txtaciklama1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaciklama1.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub txtaciklama1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaciklama1.LostFocus
        klavye.Enabled = False
    End Sub
    Private Sub txtaciklama2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaciklama2.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub txtaciklama2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaciklama2.LostFocus
        klavye.Enabled = False
    End Sub
    Private Sub txtaciklama3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaciklama3.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub txtaciklama3_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaciklama3.LostFocus
        klavye.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens CariIslemler in data-entry mode, pre-filled as a new entry for this customer, with a
    ''' BelgeNoAl document number, item 2 of the operation type and a zero amount. Customer lock
    ''' state is passed along.
    ''' </summary>
    Private Sub LinkTahsilat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkTahsilat.Click
        Dim Sabitbul As DataRowView
        Sabitbul = Sabitler.TBLSABITLERBindingSource.Current

        CariIslemler.GelenForm = "Fatura"
        CariIslemler.Show()
        CariIslemler.DataGirisModuAc()
        CariIslemler.CariKoduTextBox.Focus()
        CariIslemler.CariKoduTextBox.Text = txtcarikodu.Text
        CariIslemler.CariAdiTextBox.Text = txtcariadi.Text
        CariIslemler.BelgeNoTextBox.Text = Sabitler.BelgeNoAl()
        CariIslemler.IslemTuruComboBox.SelectedIndex = 2
        CariIslemler.AciklamaTextBox.Text = ""
        CariIslemler.TutarTextBox.Text = "0"

        ' The cash combos are enabled only long enough to set their text from the current Sabitler
        ' row, then disabled so that the values stay fixed.
        CariIslemler.KasaKoduComboBox.Enabled = True
        CariIslemler.KasaAdiComboBox.Enabled = True
        CariIslemler.KasaKoduComboBox.Text = Sabitbul.Item("VKasaKodu")
        CariIslemler.KasaAdiComboBox.Text = Sabitbul.Item("VKasaAdi")
        CariIslemler.KasaKoduComboBox.Enabled = False
        CariIslemler.KasaAdiComboBox.Enabled = False
        CariIslemler.KasaTipiCombobox.SelectedIndex = 0
        CariIslemler.islem = "yeni"
        ' The date is set twice, first to today's date text and then to the current date and time
        ' through Value.
        CariIslemler.TarihDateTimePicker.Text = Date.Today
        CariIslemler.TarihDateTimePicker.Value = Date.Now
        CariIslemler.tabcariislemler.SelectedIndex = 1
        CariIslemler.CariKilitli = CariKilitli
    End Sub

    Private Sub btnyazdiriptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyazdiriptal.Click
        pnlyazdir.Visible = False
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a button is unchecked, so each handler acts only when its own
    ''' button becomes checked. rdnakit and rdvisa hide the due-date controls, and rdcek and rdsenet
    ''' show them.
    ''' </summary>
    Private Sub rdnakit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdnakit.CheckedChanged
        If rdnakit.Checked = True Then
            dtvade.Visible = False
            lblvade.Visible = False
        End If
    End Sub

    Private Sub rdvisa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdvisa.CheckedChanged
        If rdvisa.Checked = True Then
            dtvade.Visible = False
            lblvade.Visible = False
        End If
    End Sub

    Private Sub rdcek_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdcek.CheckedChanged
        If rdcek.Checked = True Then
            dtvade.Visible = True
            lblvade.Visible = True
        End If
    End Sub

    Private Sub rdsenet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdsenet.CheckedChanged
        If rdsenet.Checked = True Then
            dtvade.Visible = True
            lblvade.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Any key pressed while no customer is chosen enables tmrklavye. Enter does nothing in
    ''' "incele" mode. Otherwise, an empty barcode warns. With no customer, the scan loads a
    ''' customer and writes a visit record. With a customer, it adds the product.
    ''' </summary>
    Private Sub txtbarkodu_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarkodu.KeyDown
        If txtcarikodu.Text = "" Then
            tmrklavye.Enabled = True
        End If

        If e.KeyCode = Keys.Enter Then

            If islem = "incele" Then

            Else
                If txtbarkodu.Text = "" Then
                    MsgBox("Lütfen Barkod Giriniz!")
                    Exit Sub
                End If

                If txtcarikodu.Text = "" Then
                    MusteriGetir()
                    ZiyaretYaz("Otomatik Ziyaret Kaydı (Barkod okutuldu)")
                Else
                    UrunAktar()
                    StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
                End If
            End If
        End If

        If e.KeyCode = Keys.Left Then
            txtcarpan.Focus()
        End If


    End Sub

    ''' <summary>
    ''' The multiplier is cleared on focus and reset to "1" on leaving if it is empty or "0". In
    ''' normal use, this keeps SatirDuzelt's fallback quantity at 1 or more.
    ''' </summary>
    Private Sub txtcarpan_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcarpan.GotFocus
        txtcarpan.Text = ""
    End Sub
    Private Sub txtcarpan_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcarpan.KeyDown
        If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Enter Then
            txtbarkodu.Focus()
        End If
    End Sub

    Private Sub txtcarpan_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcarpan.LostFocus
        If txtcarpan.Text = "" Or txtcarpan.Text = "0" Then txtcarpan.Text = "1"
    End Sub

    ''' <summary>
    ''' Adds the scanned product as a new line, or adds its quantity to an existing line. The found
    ''' or not-found result is taken from the StokKartlari row count after UrunBul.
    ''' </summary>
    Public Sub UrunAktar()
        Try
            Cursor.Current = Cursors.WaitCursor

            Dim sayi As Integer = 0
            ListedeVarmi = "H"
            Call UrunBul()

            sayi = StokKartlari.TBLSTOKKARTLARIBindingSource.Count

            If sayi > 0 Then


                ' "H" means no existing line holds this product, so a new row is computed and
                ' written. The row count label and selection then move to the last row.
                If ListedeVarmi = "H" Then
                    BarkodHesapla()
                    SatirYaz()
                    Dim sayi2 As Integer = 0
                    sayi2 = TBLSTOKHARBindingSource.Count
                    lblsatirsayisi.Text = sayi2.ToString
                    TBLSTOKHARBindingSource.MoveLast()

                    ' Errors from unselecting or selecting grid rows are swallowed, so the line is
                    ' kept even if highlighting fails.
                    Try

                        TBLSTOKHARDataGrid.UnSelect(Sonsecilen)

                        TBLSTOKHARDataGrid.Select(sayi2 - 1)
                        Sonsecilen = sayi2 - 1

                    Catch ex As Exception

                    End Try
                Else

                    ' sonuc is the index of the matching existing row. The grid and binding source
                    ' are both moved there so SatirDuzelt edits that row.
                    TBLSTOKHARDataGrid.CurrentRowIndex = sonuc

                    SatirDuzelt()
                    TBLSTOKHARBindingSource.Position = sonuc
                    Try
                        TBLSTOKHARDataGrid.UnSelect(Sonsecilen)
                        TBLSTOKHARDataGrid.Select(sonuc)
                        Sonsecilen = sonuc
                    Catch ex As Exception

                    End Try

                End If

                ' Shows the last barcode quantity as whole and fractional parts joined with a dot.
                ' For example, "1" and "250" give "1.250".
                lblsonmiktar.Text = UrunBarkodMiktariANA & "." & UrunBarkodMiktariKUSURAT
                lblsonbarkod.Text = txtbarkodu.Text
                txtbarkodu.Text = ""
            Else
                MsgBox("Aradığınız Barkodlu Ürün Bulunamadı", MsgBoxStyle.Exclamation)
                txtcarpan.Text = "1"
                txtbarkodu.Text = ""
                txtbarkodu.Focus()
            End If


            ' Runs in both the found and not-found paths so the stock cards are unfiltered again.
            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()

            Cursor.Current = Cursors.Default

        Catch ex As Exception

            Cursor.Current = Cursors.Default
            MsgBox("Ürün Aktarılamadı.Kontrol Ediniz")
            txtcarpan.Text = "1"
            txtbarkodu.Text = ""
            txtbarkodu.Focus()


        End Try
    End Sub
    ''' <summary>
    ''' Adds this scan's quantity to the current invoice line and counts the scan. The line must
    ''' already be Current in TBLSTOKHARBindingSource.
    ''' </summary>
    Private Sub SatirDuzelt()
        Dim yapilacak As Double
        Dim basarim As Double
        Dim BasariMiktarTotal As Double
        Dim Bulunanfth3 As DataRowView
        Bulunanfth3 = TBLSTOKHARBindingSource.Current
        BasariMiktarTotal = Bulunanfth3.Item("FaturaMiktari")
        UrunTipi = Microsoft.VisualBasic.Left(UrunBarkodu, 2)
        ' Barcodes starting with 24, 27, 28 or 29 carry their own quantity in the barcode parts.
        ' Other products use the multiplier. For example, FaturaMiktari 2 with a barcode quantity
        ' text that reads as 1.25 gives 3.25.
        If UrunTipi = "24" Or UrunTipi = "27" Or UrunTipi = "28" Or UrunTipi = "29" Then
            basarim = UrunBarkodMiktariANA & "." & UrunBarkodMiktariKUSURAT
        Else
            basarim = txtcarpan.Text
        End If
        yapilacak = BasariMiktarTotal + basarim
        Dim toplamokutma As Integer = Bulunanfth3.Item("ToplamOkutma")
        toplamokutma = toplamokutma + 1
        ' Miktar and FaturaMiktari are kept equal, and ToplamOkutma goes up by one per scan.
        Bulunanfth3.Item("Miktar") = yapilacak
        Bulunanfth3.Item("FaturaMiktari") = yapilacak
        Bulunanfth3.Item("ToplamOkutma") = toplamokutma
        ' The edit is committed before Hesapla runs.
        TBLSTOKHARBindingSource.EndEdit()
        Call Hesapla()

    End Sub
End Class
