' Saves and cancels an invoice or dispatch document on this form. Saving writes the header row to
' TBLSTOKHARDETBAG, stamps each line item with its in/out direction, and posts a customer-account
' movement carrying the grand total on the debit or credit side. When offline, it also recomputes
' the customer's balance and each item's stock quantity in the local cards. Tables owned by other
' forms (CariIslemler, CariKartlar, StokKartlari, Sabitler) are changed through their binding
' sources, and the routines leave a fixed filter on them afterwards. The field islem ("yeni",
' "düzelt", "incele") decides whether a row is added or the current one is overwritten.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports M3PosDllNet

Partial Public Class Fatura
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes the account movement for this document: "düzelt" overwrites the row whose
    ''' PocketIslemNo equals FisIslemNo, so such a row must already exist, while "yeni" adds a row
    ''' and may also close the invoice with a payment.
    ''' </summary>
    Private Sub CariIslemYaz()
        If islem = "düzelt" Then
            CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo=" & FisIslemNo
            Dim dr As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.Current
            dr("CariNo") = IslemCariNo
            dr("CariKodu") = txtcarikodu.Text
            dr("CariAdi") = txtcariadi.Text
            dr("Tarih") = TarihDateTime.Text
            dr("IslemTipi") = cmbturu.Text
            dr("Aciklama") = txtfisno.Text & " No.lu Fatura"
            ' Satış and Alış İade put the whole GenelTutar on the debit side, e.g. a Satış of 150
            ' gives BA "B", Borc 150, Alacak 0; any other type leaves BA, Borc and Alacak unset by
            ' these two blocks.
            If cmbturu.Text = "Satış" Or cmbturu.Text = "Alış İade" Then
                dr("BA") = "B"
                dr("Borc") = GenelTutar
                dr("Alacak") = 0
            End If
            If cmbturu.Text = "Alış" Or cmbturu.Text = "Satış İade" Then
                dr("BA") = "A"
                dr("Borc") = 0
                dr("Alacak") = GenelTutar
            End If
            dr("MakbuzNo") = 0
            dr("FaturaNo") = txtfisno.Text
            dr("KasaTipi") = ""
            dr("KasaKodu") = ""
            dr("KasaAdi") = ""
            dr("IslemNo") = 0
            dr("PocketIslemNo") = FisIslemNo
            CariIslemler.TBLCARIISLEMLERBindingSource.EndEdit()
        ElseIf islem = "yeni" Then
            Dim drw As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.AddNew
            drw("CariNo") = IslemCariNo
            drw("CariKodu") = txtcarikodu.Text
            drw("CariAdi") = txtcariadi.Text
            drw("Tarih") = TarihDateTime.Text
            drw("IslemTipi") = cmbturu.Text
            drw("Aciklama") = txtfisno.Text & " No.lu Fatura"
            If cmbturu.Text = "Satış" Or cmbturu.Text = "Alış İade" Then
                drw("BA") = "B"
                drw("Borc") = GenelTutar
                drw("Alacak") = 0
            End If
            If cmbturu.Text = "Alış" Or cmbturu.Text = "Satış İade" Then
                drw("BA") = "A"
                drw("Borc") = 0
                drw("Alacak") = GenelTutar
            End If
            drw("MakbuzNo") = 0
            drw("FaturaNo") = txtfisno.Text
            drw("KasaTipi") = ""
            drw("KasaKodu") = ""
            drw("KasaAdi") = ""
            drw("IslemNo") = 0
            drw("PocketIslemNo") = FisIslemNo
            drw.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
            ' Closing is only triggered for a new document; each payment radio button that is
            ' checked runs its own closing routine.
            If FaturaKapatilacak = "E" Then
                If rdnakit.Checked = True Then
                    FaturaNakitKapat()
                End If
                If rdvisa.Checked = True Then
                    FaturaVisaKapat()
                End If
                If rdcek.Checked = True Then
                    FaturaCekKapat()
                End If
                If rdsenet.Checked = True Then
                    FaturaSenetKapat()
                End If
            End If
        End If
        ' The view is returned to device-created rows only; Update then writes the added or
        ' changed rows, and Fill reloads the table so the binding source sees the stored values.
        CariIslemler.TBLCARIISLEMLERBindingSource.RemoveFilter()
        CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
        CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
    End Sub

    ''' <summary>
    ''' Offline only: rebuilds the customer card's totals from every account movement with the same
    ''' CariKodu; online the card is not touched.
    ''' </summary>
    Private Sub CariSonBakiyeYaz()

        If Login.chkonlineaktif.Checked = False Then

            Dim Borc As Double = 0
            Dim Alacak As Double = 0
            Dim SBakiye As Double
            CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "CariKodu='" & txtcarikodu.Text.Replace("'", "''") & "'"
            CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
            ' For Each only counts the rows; the row actually read is Current, advanced by
            ' MoveNext, so both must stay in step.
            For Each mysatir In CariIslemler.TBLCARIISLEMLERBindingSource
                Dim drw As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.Current
                Borc = Borc + drw("Borc")
                Alacak = Alacak + drw("Alacak")
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
            Next
            CariIslemler.TBLCARIISLEMLERBindingSource.RemoveFilter()
            CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"

            ' Example: movements with Borc 200 and 0 and Alacak 0 and 50 give Borc 200, Alacak 50
            ' and Bakiye "150.00", stored as text formatted to two decimals.
            SBakiye = Borc - Alacak
            ' The card is located by both code and name. With none matching, no card is updated.
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & txtcarikodu.Text.Replace("'", "''") & "' and CariAdi='" & txtcariadi.Text.Replace("'", "''") & "'"
            Dim dr As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
            If dr IsNot Nothing Then
                dr("Borc") = Borc
                dr("Alacak") = Alacak
                dr("Bakiye") = Format(SBakiye, "#0.00")
            End If
            CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
            CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
            CariKartlar.PocketDataSet.AcceptChanges()

        End If
    End Sub
    ''' <summary>
    ''' Offline only: takes the customer's card at this address off the route by changing RutIci
    ''' from "E" to "B"; when the card is already off the route, the filter matches nothing and
    ''' nothing is saved.
    ''' </summary>
    Private Sub CariRutDisiAl()
        If Login.chkonlineaktif.Checked = False Then

            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & txtcarikodu.Text.Replace("'", "''") & "' and CariAdi='" & txtcariadi.Text.Replace("'", "''") & "' and AdresNo=" & PckCariAdresNo & " And RutIci='E'"
            Dim dr As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
            If CariKartlar.TBLCARIKARTLARBindingSource.Count > 0 Then
                dr("RutIci") = "B"
                CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
                CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
                CariKartlar.PocketDataSet.AcceptChanges()
            End If
            ' Afterwards only in-route cards stay visible, matching the view the customer picker
            ' uses offline.
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"

        End If
    End Sub
    Private Sub StokSonBakiyeYaz()
        ' Online the local stock cards are emptied at login and the server keeps the stock, as
        ' CariSonBakiyeYaz leaves the card's balance to it.
        If Login.chkonlineaktif.Checked = True Then Exit Sub
        Dim Adet As Double
        Dim Giren As Double
        Dim Cikan As Double
        Dim StokKodu As String
        ' The loop runs over whatever rows the line-item binding source currently shows, counted
        ' once before it starts.
        Dim satirsayi As Integer = 0
        satirsayi = TBLSTOKHARBindingSource.Count
        TBLSTOKHARBindingSource.MoveFirst()
        For i = 1 To satirsayi
            Dim drw As DataRowView = TBLSTOKHARBindingSource.Current
            StokKodu = drw("StokKodu")
            ' When editing, the quantity is rebuilt from the stored in and out totals for the
            ' code. For a new document, the current card quantity is moved by this line's Miktar
            ' instead.
            If islem = "düzelt" Then
                Giren = TBLSTOKHARTableAdapter.GirenToplamAl(StokKodu)
                Cikan = TBLSTOKHARTableAdapter.CikanToplamAl(StokKodu)
                Adet = Giren - Cikan


                ' StokGetir loads the card for StokKodu into the stock table, and Current is taken
                ' as that card.
                StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetir(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, StokKodu)
                Dim dr As DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                dr("StokAdedi") = Adet
                StokKartlari.TBLSTOKKARTLARIBindingSource.EndEdit()

            Else
                StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetir(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, StokKodu)
                Dim dr As DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                Adet = dr("StokAdedi")
                ' Example: StokAdedi 10 with Miktar 3 gives 13 for GC "G" and 7 for GC "C"; any
                ' other GC value leaves 10.
                If GC = "G" Then
                    Adet = Adet + drw("Miktar")
                End If
                If GC = "C" Then
                    Adet = Adet - drw("Miktar")
                End If
                dr("StokAdedi") = Adet
                StokKartlari.TBLSTOKKARTLARIBindingSource.EndEdit()
            End If
            ' Each card is saved before StokGetir refills the table for the next line.
            StokKartlari.TBLSTOKKARTLARITableAdapter.Update(StokKartlari.PocketDataSet.TBLSTOKKARTLARI)
            TBLSTOKHARBindingSource.MoveNext()
        Next


        ' The stock form's search boxes and filter are cleared so it shows all loaded cards when
        ' next opened.
        StokKartlari.txtadibul.Text = ""
        StokKartlari.txtkodbul.Text = ""
        StokKartlari.PocketDataSet.AcceptChanges()

        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
    End Sub
    ''' <summary>
    ''' Stamps direction and transaction type on every line of the document, then saves the lines
    ''' and reloads them.
    ''' </summary>
    Private Sub StokHareketleriniYaz()
        Dim GC As String = ""

        Dim satirsayi As Integer = 0
        satirsayi = TBLSTOKHARBindingSource.Count
        TBLSTOKHARBindingSource.MoveFirst()
        For i = 1 To satirsayi
            Dim drw As DataRowView = TBLSTOKHARBindingSource.Current
            ' Alış and Satış İade bring stock in (G); Satış and Alış İade take it out (C). The
            ' type is the same for all lines, so every row gets the same value, or "" when the
            ' type matches neither pair.
            If cmbturu.Text = "Alış" Or cmbturu.Text = "Satış İade" Then
                GC = "G"
            End If

            If cmbturu.Text = "Satış" Or cmbturu.Text = "Alış İade" Then
                GC = "C"
            End If
            drw("GC") = GC
            drw("IslemTipi") = cmbturu.Text
            TBLSTOKHARBindingSource.EndEdit()
            TBLSTOKHARBindingSource.MoveNext()
        Next

        TBLSTOKHARBindingSource.EndEdit()
        ' After Update and AcceptChanges, Fill reloads every document's lines, so the filter is
        ' needed to narrow the view back to this document.
        TBLSTOKHARTableAdapter.Update(PocketDataSet.TBLSTOKHAR)
        PocketDataSet.AcceptChanges()
        TBLSTOKHARTableAdapter.Fill(PocketDataSet.TBLSTOKHAR)
        TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & FisIslemNo
    End Sub
    ''' <summary>
    ''' Writes the document header: "yeni" adds a row, anything else overwrites the current header
    ''' row with the same field values.
    ''' </summary>
    Private Sub FaturaKaydet()
        Dim Harturu As String
        ' HareketTuru is "F" for the invoice form and "S" otherwise; the same letter chooses the
        ' filter applied at the end.
        If FormTuru = "Fatura" Then
            Harturu = "F"
        Else
            Harturu = "S"
        End If


        If islem = "yeni" Then
            Dim ayarlar As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
            Dim yetkiler As DataRowView = Sabitler.TBLYETKILERBindingSource.Current


            Dim drw As DataRowView = TBLSTOKHARDETBAGBindingSource.AddNew
            drw("FisNo") = txtfisno.Text
            drw("HareketTuru") = Harturu
            drw("CariNo") = IslemCariNo
            drw("CariKodu") = txtcarikodu.Text
            drw("CariAdi") = txtcariadi.Text
            ' The time part is the first five characters of the time of day, e.g. 14:05:33.1
            ' becomes "14:05", appended to the picker's date text.
            drw("IslemTarihi") = TarihDateTime.Text & " " & Strings.Left(Date.Now.TimeOfDay.ToString, 5)
            drw("IslemTipi") = cmbturu.Text
            ' The first VAT option stores "H"; any other selection stores "D".
            If cmbkdv.SelectedIndex = 0 Then
                drw("KdvHD") = "H"
            Else
                drw("KdvHD") = "D"
            End If
            drw("AcikKapali") = cmbak.Text
            drw("VadeGun") = txtvadegun.Text
            drw("IrsaliyeNo") = txtirsaliyeno.Text
            ' Value, as the picker sits on the Ek Bilgi tab and has no text until that tab is shown.
            drw("IrsaliyeTarihi") = dtirsaliyetarihi.Value.Date
            drw("Aciklama1") = txtaciklama1.Text
            drw("Aciklama2") = txtaciklama2.Text
            drw("Aciklama3") = txtaciklama3.Text
            drw("Yazdir") = "H"
            ' The cash-register number is taken from the user's permissions only when
            ' PetrolSistemi is not "H"; otherwise 0 is stored.
            If ayarlar("PetrolSistemi") = "H" Then
                drw("YazarKasaNo") = 0
            Else
                drw("YazarKasaNo") = yetkiler("YazarKasaNo")
            End If
            drw("EkIsk1") = EkIskDegeri(txtekisk1.Text)
            drw("EkIsk2") = EkIskDegeri(txtekisk2.Text)
            drw("EkIsk3") = EkIskDegeri(txtekisk3.Text)
            drw("EkIsk1Tutar") = EkIsk1Tutar
            drw("EkIsk2Tutar") = EkIsk2Tutar
            drw("EkIsk3Tutar") = EkIsk3Tutar
            drw("Tutar") = Tutar
            drw("EkIskTutar") = EkIskTutar
            drw("SatirIskTutar") = SatirIskTutar
            ' IskliTutar subtracts only the line discounts, e.g. Tutar 100 with SatirIskTutar 8
            ' gives 92; the extra discounts go in EkIskTutar.
            drw("IskliTutar") = Tutar - SatirIskTutar
            drw("KdvTutar") = KdvTutar
            drw("GenelTutar") = GenelTutar
            drw("IslemNo") = 0
            drw("PocketIslemNo") = FisIslemNo
            drw("Tevkifat") = txttevkifatorani.Text
            drw("TevkifatTutar") = txttevkifattutari.Text
            drw("AdresNo") = PckCariAdresNo
            drw.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        Else
            Dim ayarlar As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
            Dim yetkiler As DataRowView = Sabitler.TBLYETKILERBindingSource.Current

            ' Relies on Current still being the header selected when btnduzelt started the edit.
            Dim drw As DataRowView = TBLSTOKHARDETBAGBindingSource.Current
            drw("FisNo") = txtfisno.Text
            drw("HareketTuru") = Harturu
            drw("CariNo") = IslemCariNo
            drw("CariKodu") = txtcarikodu.Text
            drw("CariAdi") = txtcariadi.Text
            drw("IslemTarihi") = TarihDateTime.Text & " " & Strings.Left(Date.Now.TimeOfDay.ToString, 5)
            drw("IslemTipi") = cmbturu.Text
            If cmbkdv.SelectedIndex = 0 Then
                drw("KdvHD") = "H"
            Else
                drw("KdvHD") = "D"
            End If
            drw("AcikKapali") = cmbak.Text
            drw("VadeGun") = txtvadegun.Text
            drw("IrsaliyeNo") = txtirsaliyeno.Text
            drw("IrsaliyeTarihi") = dtirsaliyetarihi.Value.Date
            drw("Aciklama1") = txtaciklama1.Text
            drw("Aciklama2") = txtaciklama2.Text
            drw("Aciklama3") = txtaciklama3.Text
            drw("Yazdir") = "H"
            If ayarlar("PetrolSistemi") = "H" Then
                drw("YazarKasaNo") = 0
            Else
                drw("YazarKasaNo") = yetkiler("YazarKasaNo")
            End If
            drw("EkIsk1") = EkIskDegeri(txtekisk1.Text)
            drw("EkIsk2") = EkIskDegeri(txtekisk2.Text)
            drw("EkIsk3") = EkIskDegeri(txtekisk3.Text)
            drw("EkIsk1Tutar") = EkIsk1Tutar
            drw("EkIsk2Tutar") = EkIsk2Tutar
            drw("EkIsk3Tutar") = EkIsk3Tutar
            drw("Tutar") = Tutar
            drw("EkIskTutar") = EkIskTutar
            drw("SatirIskTutar") = SatirIskTutar
            drw("IskliTutar") = Tutar - SatirIskTutar
            drw("KdvTutar") = KdvTutar
            drw("GenelTutar") = GenelTutar
            drw("IslemNo") = 0
            drw("PocketIslemNo") = FisIslemNo
            drw("Tevkifat") = txttevkifatorani.Text
            drw("TevkifatTutar") = txttevkifattutari.Text
            drw("AdresNo") = PckCariAdresNo

        End If
        ' Commits the pending edit of the overwritten row in the edit branch before the adapter
        ' saves.
        TBLSTOKHARDETBAGBindingSource.EndEdit()

        TBLSTOKHARDETBAGTableAdapter.Update(PocketDataSet.TBLSTOKHARDETBAG)
        PocketDataSet.AcceptChanges()

        ' Both branches refill the list with this form's documents only.
        If FormTuru = "Fatura" Then
            TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='F'"
        Else
            TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='S'"
        End If
    End Sub
    ''' <summary>
    ''' Cancels only after the user answers Yes.
    ''' </summary>
    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        Dim iptaldurum As MsgBoxResult = MsgBox("İşlem İptal Edilecek. Emin Misiniz?", MsgBoxStyle.YesNo)
        If iptaldurum = MsgBoxResult.Yes Then
            IslemiIptalEt()
        End If
    End Sub
    Private Sub IslemiIptalEt()
        txttutar.Focus()
        ' Leaves data-entry mode before the changes are discarded.
        DataGirisModuKapat()
        ' RejectChanges discards every unsaved change in the dataset, including line items; every
        ' document's lines are loaded again, as Yeni and Düzelt loaded this document's alone.
        PocketDataSet.RejectChanges()
        TBLSTOKHARTableAdapter.Fill(PocketDataSet.TBLSTOKHAR)
        ' The form returns to view mode on the list tab.
        islem = "incele"
        tabfaturalar.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Opens the customer picker, but only for users with CariSec permission and only while the
    ''' document has no line items, so lines never end up under a different customer.
    ''' </summary>
    Private Sub btnara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnara.Click
        Dim yetki As DataRowView = Sabitler.TBLYETKILERBindingSource.Current

        If yetki("CariSec") = "H" Then
            MsgBox("Cari Seçme Yetkiniz Bulunmamaktadır!Müşteri Kartını Okutunuz")
            Exit Sub
        End If

        Dim kalemsayi As Integer = 0
        kalemsayi = TBLSTOKHARBindingSource.Count

        If kalemsayi = 0 Then

            Cursor.Current = Cursors.WaitCursor
            If Login.chkonlineaktif.Checked = True Then
                CariKartlar.btnrutdisi.Visible = False
                CariKartlar.btnrutici.Visible = False
                CariKartlar.RutIci = "%"
                CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
                CariKartlar.TBLCARIKARTLARBindingSource.MoveFirst()
                ' The count is read once; each RemoveCurrent moves the next card into Current, so
                ' all cards loaded locally are removed from the list.
                For i = 1 To CariKartlar.TBLCARIKARTLARBindingSource.Count
                    CariKartlar.TBLCARIKARTLARBindingSource.RemoveCurrent()
                Next

            Else
                ' Offline the picker shows in-route customers only.
                CariKartlar.RutIci = "E"
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
            End If

            CariKartlar.txtadibul.Text = ""
            CariKartlar.txtkodbul.Text = ""
            CariKartlar.tabcarikartlar.SelectedIndex = 0
            CariKartlar.Show()
            ' The calling form and view mode are set after Show, on the form instance already
            ' displayed.
            CariKartlar.GelenForm = "Fatura"
            CariKartlar.islem = "incele"
            CariKartlar.btniptal.Visible = True
            Cursor.Current = Cursors.Default
        Else
            MsgBox("Fatura Kalemleri Mevcuttur.Cari Değiştirme Yapılamaz!")
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Starts editing the selected document unless its AcikKapali is "K"; settings are reloaded
    ''' first so later code reads current values.
    ''' </summary>
    Private Sub btnduzelt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnduzelt.Click
        TBLSABITLERTableAdapter.Fill(PocketDataSet.TBLSABITLER)
        Dim drw As DataRowView = TBLSTOKHARDETBAGBindingSource.Current
        If drw("AcikKapali") = "K" Then
            MsgBox("Fatura Kapatılmıştır.Düzeltme İşlemi Yapılamaz!")
            Exit Sub
        Else
            islem = "düzelt"

            Dim dr As DataRowView = TBLSTOKHARDETBAGBindingSource.Current
            ' The document and customer numbers are kept in fields that the save routines use.
            ' Only this document's lines are loaded by PocketIslemNo.
            FisIslemNo = dr("PocketIslemNo")
            IslemCariNo = dr("CariNo")
            TBLSTOKHARTableAdapter.GetPocketIslemNo(PocketDataSet.TBLSTOKHAR, FisIslemNo)
            DataGirisModuAc()
            btnyukari.Visible = True
            btnasagi.Visible = False
            tabfaturalar.SelectedIndex = 1
            CariFiyatGrupAl()
            ' Keeps the third extra discount as it stood before editing.
            OncekiEkIsk3 = txtekisk3.Text
        End If
    End Sub

    ''' <summary>
    ''' Turns on the klavye control and, when the keyboard flag is "Evet", opens the letter keyboard
    ''' with the current text, recording "Fatura" and "txtkodbul" as its caller.
    ''' </summary>
    Private Sub txtkodbul_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkodbul.GotFocus
        klavye.Enabled = True
        If KlavyeAcilacakMi = "Evet" Then
            HarfKlavye.lblyazi.Text = txtkodbul.Text
            HarfKlavye.GelenForm = "Fatura"
            HarfKlavye.GelenTextBox = "txtkodbul"
            HarfKlavye.Show()
        End If
    End Sub


    ''' <summary>
    ''' When the field is left outside view mode, the keyboard flag is set back to "Evet" and the
    ''' bottom discounts are recalculated from the new value.
    ''' </summary>
    Private Sub txtekisk1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisk1.LostFocus
        If islem <> "incele" Then
            KlavyeAcilacakMi = "Evet"
            AltIskHesap()
        End If
    End Sub
    ''' <summary>
    ''' The numeric keyboard is cleared before Show and then given the field's value. Its caller is
    ''' recorded before FormAyarla runs last.
    ''' </summary>
    Private Sub txtekisk2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtekisk2.GotFocus
        If KlavyeAcilacakMi = "Evet" And islem <> "incele" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = txtekisk2.Text
            SayisalKlavye.GelenForm = "Fatura"
            SayisalKlavye.GelenBolum = "txtekisk2"
            SayisalKlavye.FormAyarla()
        End If
    End Sub

    ''' <summary>
    ''' Same as txtekisk1: re-arms the keyboard flag and recalculates the discounts when not in view
    ''' mode.
    ''' </summary>
    Private Sub txtekisk2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisk2.LostFocus
        If islem <> "incele" Then
            KlavyeAcilacakMi = "Evet"
            AltIskHesap()
        End If

    End Sub
End Class
