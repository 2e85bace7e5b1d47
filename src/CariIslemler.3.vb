' Records, edits, copies and deletes manual customer-account transactions (Borç, Alacak, Tahsilat,
' Ödeme) on a two-tab form, and keeps the customer card totals and cash movements in step with
' them. Tab 0 browses TBLCARIISLEMLER and tab 1 shows one transaction. The form-level islem string
' ("incele", "yeni", "duzelt") decides whether the tab handler loads the current row into the
' controls and whether tab 0 can be reached. KasaHareketiYaz writes a cash movement linked to the
' transaction through PocketIslemNo, and SonBakiyeYaz re-sums the customer's rows onto its card;
' deletion undoes both through the same link. Permission rows in Sabitler gate editing, deleting
' and customer picking, and other forms are driven directly through their binding sources and
' GelenForm fields.
Partial Public Class CariIslemler
    Inherits System.Windows.Forms.Form

#Region "Degiskenler"


#End Region

#Region "Fonksiyon"

    ''' <summary>
    ''' Recomputes the customer's debit and credit totals from the shared transaction binding source
    ''' and writes them, with the balance, onto the matching card, which is then saved to the
    ''' database.
    ''' </summary>
    Private Sub SonBakiyeYaz()
        Dim Borculari As Double = 0.0
        Dim Alacaklari As Double = 0.0
        'Daha sonra Seçili Cariye ait tüm kayıtları tur
        TBLCARIISLEMLERBindingSource.Filter = "CariKodu='" & CariKoduTextBox.Text.Replace("'", "''") & "'"
        ' The loop reads Current rather than the loop variable, so the position must start at the
        ' first filtered row.
        TBLCARIISLEMLERBindingSource.MoveFirst()
        ' For Each only sets the iteration count, which equals the number of filtered rows; each
        ' pass reads the current row and then advances.
        For Each Kayit In TBLCARIISLEMLERBindingSource
            Dim HarSatir As DataRowView = TBLCARIISLEMLERBindingSource.Current
            ' Expects Borc and Alacak to be non-null, because CDbl of DBNull throws.
            Borculari = Borculari + CDbl(HarSatir.Item("Borc"))
            Alacaklari = Alacaklari + CDbl(HarSatir.Item("Alacak"))
            TBLCARIISLEMLERBindingSource.MoveNext()
        Next

        ' Summing must finish while the customer filter is active; afterwards the shared source
        ' goes back to showing only rows with a positive PocketIslemNo.
        TBLCARIISLEMLERBindingSource.RemoveFilter()
        TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
        ' Example: Borc rows 100 and 50 and Alacak row 40 give 150 − 40 = 110.
        Dim Bakiye As Double = Borculari - Alacaklari

        'Sonra cari kart dosyasını oku ve yeni bakiyeleri göster.
        'Filitre verdiğimiz CariKodu kayıtlarını getir.
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & CariKoduTextBox.Text.Replace("'", "''") & "' and CariAdi='" & CariAdiTextBox.Text.Replace("'", "''") & "'"
        ' Takes the first card matching both code and name; if no card matches, Current is Nothing
        ' and the next assignment throws.
        Dim CariSatir As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
        CariSatir.Item("Borc") = Borculari
        CariSatir.Item("Alacak") = Alacaklari
        ' Bakiye is stored as text using the current culture's decimal separator, e.g. 110 becomes
        ' "110.00" or "110,00".
        CariSatir.Item("Bakiye") = Format(Bakiye, "#0.00")
        ' Example: TaksitBakiye 500 with a typed Tahsilat of 120 becomes 380; btnsil_Click adds
        ' the amount back when such a row is deleted.
        If IslemTuruComboBox.Text = "Tahsilat" Then
            'Tahsilat yaptıysak Bakiyeden düş.
            CariSatir.Item("TaksitBakiye") = CDbl(CariSatir.Item("TaksitBakiye")) - CDbl(TutarTextBox.Text)
        End If
        ' Once RutIci is "B", the card no longer passes the RutIci='E' filter that btnara_Click
        ' applies to the pick list.
        CariSatir.Item("RutIci") = "B"


        ' EndEdit pushes the edit into the DataTable before Update sends it to the database.
        CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
        CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
        ' AcceptChanges acts on the whole dataset, so pending changes in its other tables are also
        ' marked unchanged.
        CariKartlar.PocketDataSet.AcceptChanges()
    End Sub



#End Region

#Region "Kasa Hareketine Kaydet"
    ''' <summary>
    ''' Builds one cash movement from the form controls and saves it, tagged with AktifIslemNo so it
    ''' can later be found and removed together with its transaction.
    ''' </summary>
    Private Sub KasaHareketiYaz()
        'İşlem düzelt ise Önce Yazılmış Olan Kayıt Silsin. Sonra En Al taraftan gelen ile iletsin.
        If islem = "duzelt" Then
            ' When editing, the existing movement is deleted through the adapter's Sil query by
            ' AktifIslemNo, and the table is refilled so the old row is gone from memory before
            ' the replacement is added.
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Sil(AktifIslemNo)
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
        End If

        Dim yenikayit As DataRowView = KasaIslemleri.TBLKASAHAREKETLERIBindingSource.AddNew()
        ' The constants row supplies the default cash box used for Nakit entries.
        Dim AsilSatir As DataRowView = Sabitler.TBLSABITLERBindingSource.Current

        yenikayit.Item("KasaKodu") = KasaKoduComboBox.Text
        yenikayit.Item("KasaAdi") = KasaAdiComboBox.Text
        yenikayit.Item("Tarih") = TarihDateTimePicker.Text
        yenikayit.Item("CariKodu") = CariKoduTextBox.Text
        yenikayit.Item("CariAdi") = CariAdiTextBox.Text
        ' Only Ödeme and Tahsilat set Borc, Alacak and BA; for Borç or Alacak these columns stay
        ' unset on the new row.
        If IslemTuruComboBox.Text = "Ödeme" Then
            yenikayit.Item("Borc") = 0
            yenikayit.Item("Alacak") = TutarTextBox.Text
            yenikayit.Item("BA") = "A"
        End If
        If IslemTuruComboBox.Text = "Tahsilat" Then
            yenikayit.Item("Borc") = TutarTextBox.Text
            yenikayit.Item("Alacak") = 0
            yenikayit.Item("BA") = "B"
        End If
        yenikayit.Item("IslemTipi") = IslemTuruComboBox.Text
        yenikayit.Item("Aciklama") = AciklamaTextBox.Text
        ' Nakit overrides the box code and name set above with VKasaKodu and VKasaAdi; Visa keeps
        ' the combobox values; any other text leaves TahsilatTipi unset.
        If KasaTipiCombobox.Text = "Nakit" Then
            yenikayit.Item("TahsilatTipi") = "N"
            yenikayit.Item("KasaKodu") = AsilSatir.Item("VKasaKodu")
            yenikayit.Item("KasaAdi") = AsilSatir.Item("VKasaAdi")
        End If
        If KasaTipiCombobox.Text = "Visa" Then
            yenikayit.Item("TahsilatTipi") = "V"
            yenikayit.Item("KasaKodu") = KasaKoduComboBox.Text
            yenikayit.Item("KasaAdi") = KasaAdiComboBox.Text
        End If
        yenikayit.Item("PortfoyNo") = 0
        yenikayit.Item("FaturaNo") = 0
        yenikayit.Item("IslemNo") = 0
        ' This link is what btnsil_Click and the edit path use to find the movement again.
        yenikayit.Item("PocketIslemNo") = AktifIslemNo
        KasaIslemleri.TBLKASAHAREKETLERIBindingSource.EndEdit()
        yenikayit.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
        KasaIslemleri.PocketDataSet.AcceptChanges()
    End Sub
#End Region

#Region "Islem Sec ve GoBack"

    ''' <summary>
    ''' After confirmation, leaves entry mode, returns to the browse tab and, if the form was opened
    ''' from an invoice, hands control back to Fatura.
    ''' </summary>
    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        'Tabı Birinci Tab'a Doker.
        Dim Sonuc As MsgBoxResult = MsgBox("İşlem İptal Edilecek. Emin Misiniz?", MsgBoxStyle.YesNo)
        If Sonuc = MsgBoxResult.Yes Then
            'Veri Giriş Modunu Kapat
            DataGirisModuKapat()
            cmbtipibul.Focus()
            ' islem must be "incele" before the tab change, or the tab handler would push the
            ' selection back to tab 1.
            islem = "incele"
            tabcariislemler.SelectedIndex = 0

            'Eğer Cari işlemlere Faturadan geldiysek kod bura-
            ' ya geldiğimizde biten faturaya devam etsin.
            If GelenForm = "Fatura" Then
                Me.Hide()
                Fatura.Show()
                ' Resetting GelenForm keeps a later cancel from reopening Fatura.
                GelenForm = "CariIslemler"
            End If
        End If
    End Sub
#End Region

#Region "Sekme Kontrolcusu"
    ''' <summary>
    ''' Outside view mode, tab 0 is locked, and whenever tab 1 is shown outside "yeni" mode the
    ''' current transaction is loaded into the controls.
    ''' </summary>
    Private Sub tabcariislemler_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabcariislemler.SelectedIndexChanged
        Try
            If islem <> "incele" And tabcariislemler.SelectedIndex = 0 Then
                ' Setting the index raises this event again; that second pass does the loading.
                tabcariislemler.SelectedIndex = 1
            End If
            If tabcariislemler.SelectedIndex > 0 And islem <> "yeni" Then
                Dim Satir As DataRowView = TBLCARIISLEMLERBindingSource.Current
                CariKoduTextBox.Text = Satir.Item("CariKodu")
                CariAdiTextBox.Text = Satir.Item("CariAdi")
                TarihDateTimePicker.Value = Satir.Item("Tarih")
                IslemTuruComboBox.Text = Satir.Item("IslemTipi")
                AciklamaTextBox.Text = Satir.Item("Aciklama")
                ' The amount comes from Borc for Borç and Ödeme and from Alacak for Alacak and
                ' Tahsilat.
                If IslemTuruComboBox.Text = "Borç" Or IslemTuruComboBox.Text = "Ödeme" Then
                    TutarTextBox.Text = Satir.Item("Borc")
                End If
                If IslemTuruComboBox.Text = "Alacak" Or IslemTuruComboBox.Text = "Tahsilat" Then
                    TutarTextBox.Text = Satir.Item("Alacak")
                End If
                BelgeNoTextBox.Text = Satir.Item("MakbuzNo")

                If IslemTuruComboBox.Text = "Tahsilat" Or IslemTuruComboBox.Text = "Ödeme" Then
                    pnlkasa.Visible = True
                    ' KasaTipi "N" maps to Nakit and "V" to Visa; any other value leaves the
                    ' combobox unchanged.
                    If Satir.Item("KasaTipi") = "N" Then
                        KasaTipiCombobox.Text = "Nakit"
                    End If
                    If Satir.Item("KasaTipi") = "V" Then
                        KasaTipiCombobox.Text = "Visa"
                    End If

                    KasaKoduComboBox.Text = Satir.Item("KasaKodu")
                    KasaAdiComboBox.Text = Satir.Item("KasaAdi")
                Else
                    pnlkasa.Visible = False
                End If
            End If
        Catch ex As Exception
            ' Any failure, such as an empty list leaving Current as Nothing or a null column, ends
            ' up in this message.
            MsgBox("İncelenecek Kayıt Bulunamadı")
        End Try
    End Sub
#End Region

#Region "Düzelt"
    ''' <summary>
    ''' Opens the selected transaction for editing, after the same permission and type checks that
    ''' deletion uses.
    ''' </summary>
    Private Sub btnduzelt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnduzelt.Click
        Dim YetkiSatir As DataRowView = Sabitler.TBLYETKILERBindingSource.Current

        ' Edit permission is read from the TahsilatSil column; "H" denies it.
        If YetkiSatir.Item("TahsilatSil") = "H" Then
            MsgBox("Cari İşlem Düzeltme Yetkiniz Bulunmamaktadır!")
            Exit Sub
        End If

        Dim HareketSatir As DataRowView = TBLCARIISLEMLERBindingSource.Current
        If HareketSatir Is Nothing Then
            MsgBox("Seçili İşlem Buradan Düzeltilemez!")
            Exit Sub
        End If
        ' Only the four manual types can be edited, and only when FaturaNo is 0, which excludes
        ' invoice-generated rows.
        If (HareketSatir.Item("IslemTipi") = "Borç" Or HareketSatir.Item("IslemTipi") = "Alacak" Or HareketSatir.Item("IslemTipi") = "Tahsilat" Or HareketSatir.Item("IslemTipi") = "Ödeme") And HareketSatir.Item("FaturaNo") = 0 Then
            ' The tab switch happens while islem still holds its previous value, so the handler
            ' loads the row into the controls.
            tabcariislemler.SelectedIndex = 1
            'Sabit İşlem Yapılan Cariyi Sakla.
            DataGirisModuAc()
            islem = "duzelt"
            Dim CariHarSatır As DataRowView = TBLCARIISLEMLERBindingSource.Current
            ' Keeps the row's original customer number, code and name in form-level fields.
            IslemCariNo = CariHarSatır.Item("CariNo")
            EskiCariKodu = CariHarSatır.Item("CariKodu")
            EskiCariAdi = CariHarSatır.Item("CariAdi")
        Else
            MsgBox("Seçili İşlem Buradan Düzeltilemez!")
        End If

    End Sub
#End Region

#Region "Sil"
    ''' <summary>
    ''' Deletes a manual transaction together with its cash movement, then rebuilds the customer
    ''' card totals from what remains.
    ''' </summary>
    Private Sub btnsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsil.Click

        Dim YetkiSatir As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        If YetkiSatir.Item("TahsilatSil") = "H" Then
            MsgBox("Cari İşlem Silme Yetkiniz Bulunmamaktadır!")
            Exit Sub
        End If


        Dim HareketSatir As DataRowView = TBLCARIISLEMLERBindingSource.Current
        If HareketSatir Is Nothing Then
            MsgBox("Seçili İşlem Buradan Silinemez!")
            Exit Sub
        End If
        If (HareketSatir.Item("IslemTipi") = "Borç" Or HareketSatir.Item("IslemTipi") = "Alacak" Or HareketSatir.Item("IslemTipi") = "Tahsilat" Or HareketSatir.Item("IslemTipi") = "Ödeme") And HareketSatir.Item("FaturaNo") = 0 Then
            Dim Sonuc As MsgBoxResult = MsgBox("Kayıt Silinecek Emin Misiniz?", MsgBoxStyle.YesNo)
            If Sonuc = MsgBoxResult.Yes Then
                'Secili kaydın Cari Kodunu oku
                Dim CariTmp As String = HareketSatir.Item("CariKodu")
                ' Code, name and amount are copied out first, because the refills below replace
                ' the rows that HareketSatir points to.
                Dim CariAdiTmp As String = HareketSatir.Item("CariAdi")
                ' A collection's amount, which SonBakiyeYaz took off TaksitBakiye, goes back to it.
                Dim TahsilatTmp As Double = 0.0
                If HareketSatir.Item("IslemTipi") = "Tahsilat" Then TahsilatTmp = CDbl(HareketSatir.Item("Alacak"))

                'Secili kaydın işlem Noid sini oku. Yani aktifislemno.
                AktifIslemNo = HareketSatir.Item("PocketIslemNo")
                ' The cash movement goes first, found through the PocketIslemNo link that
                ' KasaHareketiYaz wrote.
                KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Sil(AktifIslemNo)
                KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)

                'Sonra da Cari Hareket Satırını Sil
                Dim kayitkod As Integer = HareketSatir.Item("Noid")
                TBLCARIISLEMLERTableAdapter.Sil(kayitkod)
                TBLCARIISLEMLERTableAdapter.Fill(Me.PocketDataSet.TBLCARIISLEMLER)

                'Daha Önce Bakiyeyi Oluştur.
                'Silmeden önce bakiyeyi bir tutuyordum.
                'Nedeni Eğer Hareket Kalmamış İse Bakiye 0 Olacaktı.
                Dim HareketSayisi As Integer = TBLCARIISLEMLERTableAdapter.HareketSayisiAl(CariTmp)
                Dim Bakiye As Double
                Dim Borculari As Double
                Dim Alacakları As Double

                ' With no rows left, the totals are set to zero instead of being queried.
                If HareketSayisi > 0 Then
                    ' Totals come from adapter queries against the database rather than from a
                    ' loop like the one in SonBakiyeYaz.
                    Borculari = TBLCARIISLEMLERTableAdapter.SonBorcAl(CariTmp)
                    Alacakları = TBLCARIISLEMLERTableAdapter.SonAlacakAl(CariTmp)
                    Bakiye = Borculari - Alacakları
                Else
                    Borculari = 0.0
                    Alacakları = 0.0
                    Bakiye = 0.0
                End If
                'Sonra cari kart dosyasını oku ve yeni bakiyeleri göster.
                'Filitre verdiğimiz CariKodu kayıtlarını getir.
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & CariTmp.Replace("'", "''") & "'and CariAdi='" & CariAdiTmp.Replace("'", "''") & "'"
                Dim CariSatir As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
                CariSatir.Item("Borc") = Borculari
                CariSatir.Item("Alacak") = Alacakları
                ' Unlike SonBakiyeYaz, deleting leaves RutIci unchanged.
                CariSatir.Item("Bakiye") = Format(Bakiye, "#0.00")
                ' Example: TaksitBakiye 380 plus a deleted Tahsilat of 120 gives 500; other types
                ' add 0.
                CariSatir.Item("TaksitBakiye") = CDbl(CariSatir.Item("TaksitBakiye")) + TahsilatTmp

                CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
                CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
                CariKartlar.PocketDataSet.AcceptChanges()


            End If
        Else
            MsgBox("Seçili İşlem Buradan Silinemez!")
        End If
    End Sub

#End Region

#Region "Ciari Bilgi Getir"

    ''' <summary>
    ''' Shows the totals and risk limit of the first card whose code matches, and keeps its AdresNo;
    ''' callers must make sure such a card exists.
    ''' </summary>
    Private Sub CariBilgiGetir()
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu ='" & CariKoduTextBox.Text.Replace("'", "''") & "'"
        Dim Satir As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
        txtborc.Text = Format(Satir.Item("Borc"), "#0.00")
        txtalacak.Text = Format(Satir.Item("Alacak"), "#0.00")
        txtbakiye.Text = Format(Satir.Item("Bakiye"), "#0.00")
        txtrisklimiti.Text = Format(Satir.Item("RiskLimiti"), "#0.00")
        'Pocket te Kalması için. Bu nedenle Yap EKleyeceğiz.
        PckCariAdresNo = Satir.Item("AdresNo")
    End Sub
#End Region

#Region "Cari Hareketler"
    ''' <summary>
    ''' Opens CariHareketler loaded with this customer's account, cash and stock movements, then
    ''' writes a running balance onto each account row.
    ''' </summary>
    Private Sub LinkHareketler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkHareketler.Click
        Try
            Dim Bakiye As Double = 0.0
            Dim HareketSayisi As Integer = CariHareketler.TBLCARIISLEMLERTableAdapter.HareketSayisiAl(CariKoduTextBox.Text)
            If HareketSayisi > 0 Then
                ' The filter is set before the refill; the DataView applies it to the reloaded
                ' rows as well.
                CariHareketler.TBLCARIISLEMLERBindingSource.Filter = "CariKodu='" & CariKoduTextBox.Text.Replace("'", "''") & "'"
                CariHareketler.TBLCARIISLEMLERTableAdapter.CariHareketGetir(CariHareketler.PocketDataSet.TBLCARIISLEMLER, CariKoduTextBox.Text)
                CariHareketler.TBLKASAHAREKETLERITableAdapter.KasaHareketleriGetir(CariHareketler.PocketDataSet.TBLKASAHAREKETLERI, CariKoduTextBox.Text)
                CariHareketler.TBLSTOKHARTableAdapter.CarininStokHarGetir(CariHareketler.PocketDataSet.TBLSTOKHAR, CariKoduTextBox.Text)
                CariHareketler.Show()
                CariHareketler.KayitDetayGetir()
                ' The count is taken from the filtered view, so the loop visits exactly those
                ' rows.
                Dim SatirSayisi As Integer = CariHareketler.TBLCARIISLEMLERBindingSource.Count
                CariHareketler.TBLCARIISLEMLERBindingSource.MoveFirst()
                For i As Integer = 1 To SatirSayisi
                    Dim tmp As DataRowView = CariHareketler.TBLCARIISLEMLERBindingSource.Current
                    ' Running balance example: rows (Borc 100, Alacak 0) and (Borc 0, Alacak 30)
                    ' get Bakiye "100.00" and then "70.00".
                    Bakiye += tmp.Item("Borc")
                    Bakiye -= tmp.Item("Alacak")
                    tmp.Item("Bakiye") = Format(Bakiye, "#0.00")
                    ' EndEdit commits only to the in-memory table; this handler never calls
                    ' Update, so the running balances are not saved.
                    CariHareketler.TBLCARIISLEMLERBindingSource.EndEdit()
                    CariHareketler.TBLCARIISLEMLERBindingSource.MoveNext()
                Next
                CariHareketler.TBLCARIISLEMLERBindingSource.MoveFirst() ' back on the row whose detail shows
            Else
                MsgBox("Seçili Cari Kart Üzerinde Hareket Bulunmamaktadır.")
            End If
        Catch ex As Exception
            ' Any exception, from the queries or the balance loop, ends up in this single message.
            MsgBox("Hata Oluştu : Cari İşlemler Cari Hareketler Tuşu")
        End Try
    End Sub
#End Region

#Region "Cariadi GotFocuss LostFocus"
    Private Sub CariAdiTextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CariAdiTextBox.GotFocus
        ' The info panel appears only when both code and name are filled and the code has a card
        ' on the device (a transaction's customer may have none).
        If CariKoduTextBox.Text <> "" And CariAdiTextBox.Text <> "" Then
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu ='" & CariKoduTextBox.Text.Replace("'", "''") & "'"
            ' The count check keeps CariBilgiGetir from reading a Nothing Current; CariBilgiGetir
            ' sets the same code filter again.
            If CariKartlar.TBLCARIKARTLARBindingSource.Count = 0 Then Exit Sub
            Call CariBilgiGetir()
            pnlbilgi.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the info panel whenever the name box loses focus.
    ''' </summary>
    Private Sub CariAdiTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CariAdiTextBox.LostFocus
        pnlbilgi.Visible = False
    End Sub
#End Region

#Region "Aynı İşlem Yap"
    ''' <summary>
    ''' Copies the selected transaction into a new entry: every field is reused except the document
    ''' number, which is taken fresh.
    ''' </summary>
    Private Sub btncogalt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncogalt.Click
        If TBLCARIISLEMLERBindingSource.Current Is Nothing Then Exit Sub
        DataGirisModuAc()
        Dim Satir As DataRowView = TBLCARIISLEMLERBindingSource.Current
        IslemCariNo = Satir.Item("CariNo")
        CariKoduTextBox.Text = Satir.Item("CariKodu")
        CariAdiTextBox.Text = Satir.Item("CariAdi")
        TarihDateTimePicker.Value = Satir.Item("Tarih")
        IslemTuruComboBox.Text = Satir.Item("IslemTipi")
        AciklamaTextBox.Text = Satir.Item("Aciklama")
        If IslemTuruComboBox.Text = "Borç" Or IslemTuruComboBox.Text = "Ödeme" Then
            TutarTextBox.Text = Satir.Item("Borc")
        End If
        If IslemTuruComboBox.Text = "Alacak" Or IslemTuruComboBox.Text = "Tahsilat" Then
            TutarTextBox.Text = Satir.Item("Alacak")
        End If
        BelgeNoTextBox.Text = Satir.Item("MakbuzNo")

        If IslemTuruComboBox.Text = "Tahsilat" Or IslemTuruComboBox.Text = "Ödeme" Then
            pnlkasa.Visible = True
            If Satir.Item("KasaTipi") = "N" Then
                KasaTipiCombobox.Text = "Nakit"
            End If
            If Satir.Item("KasaTipi") = "V" Then
                KasaTipiCombobox.Text = "Visa"
            End If

            KasaKoduComboBox.Text = Satir.Item("KasaKodu")
            KasaAdiComboBox.Text = Satir.Item("KasaAdi")
        Else
            pnlkasa.Visible = False
        End If
        ' Replaces the number copied from MakbuzNo above.
        BelgeNoTextBox.Text = Sabitler.BelgeNoAl()
        ' islem is set to "yeni" before the tab change, so the tab handler does not overwrite the
        ' copied fields with the current row.
        islem = "yeni"
        tabcariislemler.SelectedIndex = 1
    End Sub
#End Region

#Region "Cari Sec"
    ''' <summary>
    ''' Opens the customer picker, limited to cards with RutIci 'E', provided the CariSec permission
    ''' is not "H".
    ''' </summary>
    Private Sub btnara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnara.Click
        Dim YetkiSatir As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        'Neden CariSec = h kontrol edilir.
        If YetkiSatir.Item("CariSec") = "H" Then
            MsgBox("Cari Seçme Yetkiniz Bulunmamaktadır!Müşteri Kartını Okutunuz")
            Exit Sub
        End If

        ' Clears the picker's search boxes so that earlier searches do not narrow the new list.
        CariKartlar.txtadibul.Text = ""
        CariKartlar.txtkodbul.Text = ""
        'Cari Kartdaki Tabloyu İlk Gelen e Göre Filitrele.

        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
        CariKartlar.Show()
        ' Records this form as the caller so that CariKartlar can find it through GelenForm.
        CariKartlar.GelenForm = "CariIslemler"
    End Sub

#End Region

#Region "Açıklama Textbox"
    ''' <summary>
    ''' Enables the klavye control and, outside view mode, opens HarfKlavye with the current text
    ''' and the names of the form and box it should write back to.
    ''' </summary>
    Private Sub AciklamaTextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AciklamaTextBox.GotFocus
        klavye.Enabled = True
        ' The keyboard opens only while KlavyeAcilacakMi is "Evet".
        If KlavyeAcilacakMi = "Evet" And islem <> "incele" Then
            HarfKlavye.lblyazi.Text = AciklamaTextBox.Text
            HarfKlavye.GelenForm = "CariIslemler"
            HarfKlavye.GelenTextBox = "AciklamaTextBox"
            HarfKlavye.Show()
        End If
    End Sub

    Private Sub AciklamaTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AciklamaTextBox.LostFocus
        ' Leaving the description box turns klavye off and resets the flag, so the next focus can
        ' open the keyboard again.
        klavye.Enabled = False
        KlavyeAcilacakMi = "Evet"
    End Sub

    ''' <summary>
    ''' Leaving the amount box also resets the flag to "Evet".
    ''' </summary>
    Private Sub TutarTextBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TutarTextBox.LostFocus
        KlavyeAcilacakMi = "Evet"
    End Sub
#End Region

#Region "CariKodu Textbox"
    Private Sub CariKoduTextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CariKoduTextBox.GotFocus


    End Sub
#End Region

End Class
