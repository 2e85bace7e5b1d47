' Runs the customer card form. It opens a blank card, checks and saves it, cancels entry, hands a
' picked card to whichever form opened this one, shows a card's movements with running balances,
' and switches the route filter on the card list. The shared field islem holds the mode: "yeni"
' while a new card is being typed and "incele" otherwise. GelenForm names the calling form, and
' the cancel button and the grid double-click read it to choose what to do. Movements come from
' the local dataset or, when Login's online check box is ticked, from a SQL Server database
' through OnlineHareketAl before the balances are worked out.
Partial Public Class CariKartlar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears every entry field, puts zeros in the numeric ones and moves to the entry tab. No data
    ''' row exists yet: btnkaydet_Click builds the row from these boxes, so btniptal_Click can drop
    ''' the entry without touching the table.
    ''' </summary>
    Private Sub btnyeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyeni.Click
        'Yeni Kayıt Açmak İçin Gerekli Ayarlar Yapılıyor
        islem = "yeni"
        DataGirisModuAc()
        CariKoduTextBox.Text = ""
        CariAdiTextBox.Text = ""
        YetkiliTextBox.Text = ""
        Adres1TextBox.Text = ""
        Adres2TextBox.Text = ""
        Tel1TextBox.Text = ""
        Tel2TextBox.Text = ""
        CepTextBox.Text = ""
        IlTextBox.Text = ""
        IlceTextBox.Text = ""
        ' Numeric fields start at 0 rather than empty. Their text is copied into the new row on
        ' save, an emptied one as 0.
        RiskLimitiTextBox.Text = "0"
        FiyatGrupComboBox.Text = ""
        CariTipiComboBox.Text = ""
        VergiDairesiTextBox.Text = ""
        VergiNoTextBox.Text = ""
        Aciklama1TextBox.Text = ""
        Aciklama2TextBox.Text = ""
        Aciklama3TextBox.Text = ""
        Iskonto1TextBox.Text = "0"
        Iskonto2TextBox.Text = "0"
        Iskonto3TextBox.Text = "0"
        VadeGunTextBox.Text = "0"
        ' Resets the day/month choice to its first entry; its Text is saved into GunAy.
        GunAyTextBox.SelectedIndex = 0
        ' The entry fields sit on the second tab. Save and cancel both return to tab 0, the list.
        tabcarikartlar.SelectedIndex = 1
        tabbilgiler.SelectedIndex = 0
        CariKoduTextBox.Focus()
        ' Enabled only while a card is being entered; save and cancel switch it off again.
        klavye.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets KaydaUygun to 0, then to 1 only when the card code box is not empty, and
    ''' btnkaydet_Click saves only on 1. The check is for an exactly empty string, so a code of only
    ''' spaces passes.
    ''' </summary>
    Private Sub KayitKontrol()
        'Cari Kaydetmek Mecburi Cari Kodunu Girilme Zorunluluğu Var Onu Kontrol Ediyor
        KaydaUygun = 0
        If CariKoduTextBox.Text = "" Then
            MessageBox.Show("Lütfen Cari Kodu Belirtiniz!")
            Exit Sub
        Else
            KaydaUygun = KaydaUygun + 1
        End If
    End Sub

    ''' <summary>
    ''' Runs the check and then builds a new row in the card table. Most values come from the entry
    ''' boxes and the rest are fixed defaults. The change is written to the database, the list is
    ''' reloaded, and the view returns to in-route cards on the list tab.
    ''' </summary>
    Private Sub btnkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkaydet.Click
        'Uygun Kayıt Varsa Cari Kartını Kaydetme İşlemleri Gerçekleşiyor
        KayitKontrol()
        If KaydaUygun = 1 Then
            'Ekran Boşaltılıyor Ve Tekrar Başlangıç Ekranına Dönülüyor
            islem = "incele"
            DataGirisModuKapat()
            ' AddNew adds the row through the binding source. Each column is then filled in place
            ' from the matching box.
            Dim NewRow As DataRowView = TBLCARIKARTLARBindingSource.AddNew()
            ' CariNo is set to 0 here. The table is refilled through TumunuGetir after the update,
            ' so the list shows what the database holds.
            NewRow.Item("CariNo") = 0
            NewRow.Item("CariKodu") = CariKoduTextBox.Text
            NewRow.Item("CariAdi") = CariAdiTextBox.Text
            NewRow.Item("Yetkili") = YetkiliTextBox.Text
            NewRow.Item("Adres1") = Adres1TextBox.Text
            NewRow.Item("Adres2") = Adres2TextBox.Text
            NewRow.Item("Tel1") = Tel1TextBox.Text
            NewRow.Item("Tel2") = Tel2TextBox.Text
            NewRow.Item("Cep") = CepTextBox.Text
            NewRow.Item("Il") = IlTextBox.Text
            NewRow.Item("Ilce") = IlceTextBox.Text
            ' IIf evaluates both branches, but only the chosen one is stored. An emptied box
            ' stores 0; any other text is stored as typed and left to the column to convert. The
            ' same rule covers the three discounts and VadeGun.
            NewRow.Item("RiskLimiti") = IIf(RiskLimitiTextBox.Text = "", 0, RiskLimitiTextBox.Text)
            NewRow.Item("FiyatGrup") = FiyatGrupComboBox.Text
            NewRow.Item("CariTipi") = CariTipiComboBox.Text
            NewRow.Item("VergiDairesi") = VergiDairesiTextBox.Text
            NewRow.Item("VergiNo") = VergiNoTextBox.Text
            NewRow.Item("Aciklama1") = Aciklama1TextBox.Text
            NewRow.Item("Aciklama2") = Aciklama2TextBox.Text
            NewRow.Item("Aciklama3") = Aciklama3TextBox.Text
            NewRow.Item("Iskonto1") = IIf(Iskonto1TextBox.Text = "", 0, Iskonto1TextBox.Text)
            NewRow.Item("Iskonto2") = IIf(Iskonto2TextBox.Text = "", 0, Iskonto2TextBox.Text)
            NewRow.Item("Iskonto3") = IIf(Iskonto3TextBox.Text = "", 0, Iskonto3TextBox.Text)
            NewRow.Item("VadeGun") = IIf(VadeGunTextBox.Text = "", 0, VadeGunTextBox.Text)
            NewRow.Item("GunAy") = GunAyTextBox.Text
            ' Columns not on the entry screen get fixed starting values: "H", "Açık", "E", zero
            ' totals, AdresNo 1 and empty special codes.
            NewRow.Item("FaturaKes") = "H"
            NewRow.Item("Kilitli") = "Açık"
            ' RutIci is "E", so the filter set at the end of this method keeps the new card
            ' visible in the list.
            NewRow.Item("RutIci") = "E"
            NewRow.Item("RutSira") = 0
            NewRow.Item("Borc") = 0
            NewRow.Item("Alacak") = 0
            NewRow.Item("Bakiye") = 0
            NewRow.Item("TaksitBakiye") = 0
            NewRow.Item("PckCari") = "E"
            NewRow.Item("AdresNo") = 1
            NewRow.Item("SektorGrubu") = ""
            NewRow.Item("OZELKOD1") = ""
            NewRow.Item("OZELKOD2") = ""
            NewRow.Item("OZELKOD3") = ""
            NewRow.Item("OZELKOD4") = ""
            NewRow.Item("DemirbasVar") = "H"
            TBLCARIKARTLARBindingSource.EndEdit()
            NewRow.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
            ' Writes the pending insert through the adapter. AcceptChanges then marks the dataset
            ' as unchanged so the same row is not sent again.
            TBLCARIKARTLARTableAdapter.Update(PocketDataSet.TBLCARIKARTLAR)
            PocketDataSet.AcceptChanges()
            ' Reloads the whole card table with the "%" argument, replacing the rows held in
            ' memory.
            TBLCARIKARTLARTableAdapter.TumunuGetir(PocketDataSet.TBLCARIKARTLAR, "%")
            ' Clears both search boxes and applies the in-route filter, as btnrutici_Click does,
            ' though the RutIci field itself is not changed here.
            txtadibul.Text = ""
            txtkodbul.Text = ""
            TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
            tabcarikartlar.SelectedIndex = 0
            klavye.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' When browsing for the invoice form, the form is only hidden, so its state stays for the next
    ''' lookup. In any other case, entry mode ends and no row is written, because rows are only
    ''' created on save.
    ''' </summary>
    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        'Eğer Fatura Ekranında Cari Arama Yapılıyorsa Direk Carikartlar Kapansın
        'Onun İçin Hide Yapıldı Close Yapılmadı
        If islem = "incele" And GelenForm = "Fatura" Then
            Me.Hide()
        Else
            islem = "incele"
            DataGirisModuKapat()
            tabcarikartlar.SelectedIndex = 0
            klavye.Enabled = False
        End If
    End Sub

    Private Sub CariTipiComboBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CariTipiComboBox.GotFocus
        'Cariyi Grup Listesi Dolduruluyor
        If CariTipiComboBox.Enabled Then
            ' Card types come from group rows with Turu 'T'. Price groups use a second binding
            ' source filtered on 'F', so the two lists do not clash.
            TBLGRUPBindingSource.Filter = "Turu='T'"
        End If
    End Sub

    Private Sub FiyatGrupComboBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles FiyatGrupComboBox.GotFocus
        'Fiyat Grup Listesi Dolduruluyor
        If FiyatGrupComboBox.Enabled Then
            TBLGRUPBindingSource1.Filter = "Turu='F'"
        End If
    End Sub

    ''' <summary>
    ''' Stops unless a card with a non-empty code is current. The selected row is then copied into
    ''' the form named by GelenForm, and this form is hidden. The checks are separate Ifs, but
    ''' GelenForm holds one value, so at most one branch runs.
    ''' </summary>
    Private Sub TBLCARIKARTLARDataGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBLCARIKARTLARDataGrid.DoubleClick
        'Carikartlar Formu Diğer Formlardan Çağrılıyorsa Direk Çift Tıklama
        'Bu Bölüm Cariyi Kartı Gönderen Forma Göre Doldurma İşlemini Yapıyor
        'Cariyi Fatura Yapacak Formdan Geliyorsa Faturayı Doldurma İşlemini Yap
        'Seçili Cari Karttan Bilgiler Alınıp İlgili Ekranlar Dolduruyor
        Dim SeciliMusteri As DataRowView = TBLCARIKARTLARBindingSource.Current
        ' OrElse stops the column read when no row is current, which would otherwise throw.
        If SeciliMusteri Is Nothing OrElse SeciliMusteri.Item("CariKodu") = "" Then
            MsgBox("Lütfen Bir Cari Kart Seçiniz!")
            Exit Sub
        End If
        If GelenForm = "CariIslemler" Then
            ' "Açık" maps to CariKilitli "H"; any other Kilitli value maps to "E". The invoice
            ' branch below uses the same rule.
            If SeciliMusteri.Item("Kilitli") = "Açık" Then
                CariIslemler.CariKilitli = "H"
            Else
                CariIslemler.CariKilitli = "E"
            End If
            CariIslemler.IslemCariNo = SeciliMusteri.Item("CariNo")
            CariIslemler.CariKoduTextBox.Text = SeciliMusteri.Item("CariKodu")
            CariIslemler.CariAdiTextBox.Text = SeciliMusteri.Item("CariAdi")
            CariIslemler.txtrisklimiti.Text = SeciliMusteri.Item("RiskLimiti")
            Me.Hide()
        End If
        If GelenForm = "GelirGider" Then
            'Gelir Gider Ekranına Hesap Kodunu Gönderiyor
            GelirGider.SeciliCariNo = SeciliMusteri.Item("CariNo")
            GelirGider.HesapKoduTextBox.Text = SeciliMusteri.Item("CariKodu")
            GelirGider.HesapAdiTextBox.Text = SeciliMusteri.Item("CariAdi")
            Me.Hide()
        End If
        If GelenForm = "Ziyaret" Then
            Ziyaret.CariKoduTextBox.Text = SeciliMusteri.Item("CariKodu")
            Ziyaret.CariAdiTextBox.Text = SeciliMusteri.Item("CariAdi")
            ' AdresNo is passed on as stored. The invoice branch instead falls back to 1 when the
            ' column is DBNull.
            Ziyaret.PckCariAdresNo = SeciliMusteri.Item("AdresNo")
            Me.Hide()
        End If
        If GelenForm = "Bordrolar" Then
            ' The "Bordrolar" caller is served by filling the CekSenet form.
            CekSenet.txtcarikodu.Text = SeciliMusteri.Item("CariKodu")
            CekSenet.txtcariadi.Text = SeciliMusteri.Item("CariAdi")
            Me.Hide()
        End If
        'Eğer Carikartlar Fatura Ekranından Geliyorsa Fatura Ekranında Cari İle İlgili Alanları Doldur
        'Cari Kartın Fiyat Grubu Boşsa Alış İçin Fiyat 1 Satış İçin Fiyat 2 Alınacak
        'Cari Kartın Fiyat Grubu Varsa Fiyat Grubunda Ne Yazıyorsa Onu Alacak
        If GelenForm = "Fatura" Then
            'Faturayı Kesecek Müşteri Belirleniyor
            If SeciliMusteri.Item("Kilitli") = "Açık" Then
                Fatura.CariKilitli = "H"
            Else
                Fatura.CariKilitli = "E"
            End If
            ' From here the card's number, code, name, address number, discounts, risk limit and
            ' due days are copied into the invoice.
            Fatura.IslemCariNo = SeciliMusteri.Item("CariNo")
            Fatura.txtcarikodu.Text = SeciliMusteri.Item("CariKodu")
            Fatura.txtcariadi.Text = SeciliMusteri.Item("CariAdi")
            If SeciliMusteri.Item("AdresNo") IsNot DBNull.Value Then
                Fatura.PckCariAdresNo = SeciliMusteri.Item("AdresNo")
            Else
                Fatura.PckCariAdresNo = 1
            End If
            Fatura.txtekisk1.Text = SeciliMusteri.Item("Iskonto1")
            Fatura.txtekisk2.Text = SeciliMusteri.Item("Iskonto2")
            Fatura.txtekisk3.Text = SeciliMusteri.Item("Iskonto3")
            Fatura.txtrisklimiti.Text = SeciliMusteri.Item("RiskLimiti")
            Fatura.txtvadegun.Text = SeciliMusteri.Item("VadeGun")
            'Eğer Carinin Fiyat Grubu Yoksa Alış İçin Fiyat1 Faturaya Aktar Satışsa Fiyat2 Aktar
            If SeciliMusteri.Item("FiyatGrup").ToString() = "" Then
                If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Alış İade" Or Fatura.cmbturu.Text = "Verilen" Then
                    CariFiyat = "F1Fiyat"
                End If
                If Fatura.cmbturu.Text = "Satış" Or Fatura.cmbturu.Text = "Satış İade" Or Fatura.cmbturu.Text = "Alınan" Then
                    CariFiyat = "F2Fiyat"
                End If
            Else
                'Eğer Fiyat Grubu Varsa Fiyat Grubu Tablosunda Aranıyor
                'Daha Sonra Belirlenen Fiyat Grubuna Göre Fiyatı Faturaya Aktar
                Sabitler.TBLFIYATGRUPBindingSource.Filter = "FiyatGrupAdi='" & SeciliMusteri.Item("FiyatGrup").ToString().Replace("'", "''") & "'"
                Dim KayitSayisi As Integer = Sabitler.TBLFIYATGRUPBindingSource.Count
                If KayitSayisi > 0 Then
                    ' After filtering, Current is the first matching price group row.
                    Dim BulunanVeri As DataRowView = Sabitler.TBLFIYATGRUPBindingSource.Current
                    If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Alış İade" Or Fatura.cmbturu.Text = "Verilen" Then
                        CariFiyat = BulunanVeri.Item("AlisFiyat")
                    End If
                    If Fatura.cmbturu.Text = "Satış" Or Fatura.cmbturu.Text = "Satış İade" Or Fatura.cmbturu.Text = "Alınan" Then
                        CariFiyat = BulunanVeri.Item("SatisFiyat")
                    End If
                Else
                    'Fiyat Grubu Bulunamazsa Alış İçin 1 Ve Satış İçin 2 Fiyatını Alacak
                    If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Alış İade" Or Fatura.cmbturu.Text = "Verilen" Then
                        CariFiyat = "F1Fiyat"
                    End If
                    If Fatura.cmbturu.Text = "Satış" Or Fatura.cmbturu.Text = "Satış İade" Or Fatura.cmbturu.Text = "Alınan" Then
                        CariFiyat = "F2Fiyat"
                    End If
                End If
            End If
            ' FiyatGrup must be set before CariKontrolu receives the selected row.
            Fatura.FiyatGrup = CariFiyat
            Fatura.CariKontrolu(SeciliMusteri)
            Me.Hide()
        End If
    End Sub

    Private Sub btnhareketler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhareketler.Click
        'Seçilen Carinin Hareketlerini Alıp Cari Hareketler Ekranında Gösteriyor
        'Eğer Online Çalışılıyorsa Carinin Online Hareketleri Sunucudan Alınacak
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim MusteriKayit As DataRowView = TBLCARIKARTLARBindingSource.Current
            ' With no card selected, MusteriKayit is Nothing and this read throws. The Catch below
            ' turns that, or any other error in this method, into the select-a-card message.
            Dim CariKodu As String = MusteriKayit.Item("CariKodu")
            'Buradaki Alan Online Mı Değil Mi Kontrolü
            If Login.chkonlineaktif.Checked Then
                OnlineHareketAl()
            Else
                'Eğer Online Çalışmıyorsa Cihazdaki Bilgiler Doldurulacak
                'Önce Kayıtları Cihaza Geri Atıyor
                CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
                CariIslemler.PocketDataSet.AcceptChanges()
                'Daha Sonra Buradan Cihaz Bilgileri Alınacak Cari Hareketler Tablosundaki Bilgiler Güncellenecek
                CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariHareketler.PocketDataSet.TBLCARIISLEMLER)
                CariHareketler.TBLCARIISLEMLERTableAdapter.CariHareketGetir(CariHareketler.PocketDataSet.TBLCARIISLEMLER, CariKodu)
            End If
            Dim Bakiye As Double = 0
            Dim KayitSayisi As Integer
            Dim IslemBakiyeToplam As Integer
            Dim IslemBakiyeElDeger As DataRowView
            ' The filtered count decides whether there is anything to show; zero leads to the
            ' no-movements message.
            CariHareketler.TBLCARIISLEMLERBindingSource.Filter = "CariKodu='" & CariKodu.Replace("'", "''") & "'"
            KayitSayisi = CariHareketler.TBLCARIISLEMLERBindingSource.Count
            If KayitSayisi > 0 Then
                Cursor.Current = Cursors.WaitCursor
                CariHareketler.TBLCARIISLEMLERBindingSource.Filter = "CariKodu='" & CariKodu.Replace("'", "''") & "'"
                CariHareketler.TBLKASAHAREKETLERIBindingSource.Filter = "CariKodu='" & CariKodu.Replace("'", "''") & "'"
                CariHareketler.TBLSTOKHARBindingSource.Filter = "CariKodu='" & CariKodu.Replace("'", "''") & "'"

                ' The account, cash and stock movements for this card are reloaded, with the
                ' filters set just above already in place.
                CariHareketler.TBLCARIISLEMLERTableAdapter.CariHareketGetir(CariHareketler.PocketDataSet.TBLCARIISLEMLER, CariKodu)
                CariHareketler.TBLKASAHAREKETLERITableAdapter.KasaHareketleriGetir(CariHareketler.PocketDataSet.TBLKASAHAREKETLERI, CariKodu)
                CariHareketler.TBLSTOKHARTableAdapter.CarininStokHarGetir(CariHareketler.PocketDataSet.TBLSTOKHAR, CariKodu)

                ' The detail view is filled from local data or online data, following the same
                ' check box used at the start.
                If Not Login.chkonlineaktif.Checked Then
                    CariHareketler.KayitDetayGetir()
                Else
                    CariHareketler.OnlineDetayGetir()
                End If


                ' Works out a running balance in the binding source's row order. Each row adds
                ' Borc minus Alacak and stores the total as "#0.00". For example, rows with Borc
                ' 100 and then Alacak 30 get 100.00 and 70.00. The total starts from 0 on every
                ' click.
                IslemBakiyeToplam = CariHareketler.TBLCARIISLEMLERBindingSource.Count
                CariHareketler.TBLCARIISLEMLERBindingSource.MoveFirst()
                For dongumiktar = 1 To IslemBakiyeToplam
                    IslemBakiyeElDeger = CariHareketler.TBLCARIISLEMLERBindingSource.Current
                    Bakiye = Bakiye + IslemBakiyeElDeger.Item("Borc") - IslemBakiyeElDeger.Item("Alacak")
                    IslemBakiyeElDeger.Item("Bakiye") = Format(Bakiye, "#0.00")
                    CariHareketler.TBLCARIISLEMLERBindingSource.EndEdit()
                    CariHareketler.TBLCARIISLEMLERBindingSource.MoveNext()
                Next
                CariHareketler.TBLCARIISLEMLERBindingSource.MoveFirst() ' back on the row whose detail shows
                CariHareketler.Show()
                Cursor.Current = Cursors.Default
            Else
                MsgBox("Seçili Cari Kart Üzerinde Hareket Bulunmamaktadır.")
            End If
            ' Puts the cursor back on the no-movements path as well.
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox("Cari Kart Seçimi Bulunamadı.Lütfen Bir Cari Seçiniz")
        End Try
    End Sub

    'Online Olduğunda Hareketleri Yakalamak İçin
    Friend Sub OnlineHareketAl()
        'Önce Cihazdaki Bilgiler Eğer Değiştirilmişse Kaydediliyor
        'Yapılanların Güncellemesi Kayıp Olmasın Diye İşlemi Aktarımdan Önce Yapıyoruz
        CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        CariIslemler.PocketDataSet.AcceptChanges()
        'Daha Sonra Cihazdaki Hareketler Yeniden Doldurulup
        'Online Bağlantı Kullanılarak Oradaki Bilgiler Alınıyor
        CariHareketler.TBLCARIISLEMLERTableAdapter.Fill(CariHareketler.PocketDataSet.TBLCARIISLEMLER)
        Dim SqlOkuyucu As SqlClient.SqlDataReader
        Dim MusBag As New SqlClient.SqlConnection
        Dim MusCom As SqlClient.SqlCommand
        Dim Kayit As DataRowView
        ' The server name comes from Login.txtsunucu, and the database name is "Ent_" followed by
        ' the company text.
        MusBag = New SqlClient.SqlConnection((New SqlClient.SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)
        'Önce Seçili Carinin Hareketlerini Çek
        Dim SeciliCari As DataRowView = TBLCARIKARTLARBindingSource.Current
        ' The query is parameterized on MUSNO, with the selected card's CariNo as an Int
        ' parameter.
        MusCom = New SqlClient.SqlCommand("select * from ACARI Where MUSNO=@MUSNO", MusBag)
        MusCom.Parameters.Add("@MUSNO", SqlDbType.Int).Value = SeciliCari.Item("CariNo")
        ' Opened before Try. When called from btnhareketler_Click, a failed open reaches that
        ' method's Catch, and no server rows are added.
        MusBag.Open()
        Try
            SqlOkuyucu = MusCom.ExecuteReader
            While SqlOkuyucu.Read
                ' Each server row becomes a new local movement. Columns the server does not supply
                ' get 0 or an empty string. Bakiye starts at 0 and is worked out again by
                ' btnhareketler_Click.
                Kayit = CariHareketler.TBLCARIISLEMLERBindingSource.AddNew
                Kayit.Item("CariNo") = SqlOkuyucu.Item("MUSNO")
                Kayit.Item("CariKodu") = SqlOkuyucu.Item("MUSKOD")
                Kayit.Item("CariAdi") = SqlOkuyucu.Item("MUSADI")
                Kayit.Item("Tarih") = SqlOkuyucu.Item("TARIH")
                Kayit.Item("IslemTipi") = SqlOkuyucu.Item("BAACIKLA")
                Kayit.Item("Aciklama") = SqlOkuyucu.Item("ACIKLAMA")
                Kayit.Item("BA") = SqlOkuyucu.Item("BA").ToString
                Kayit.Item("Borc") = SqlOkuyucu.Item("BORC")
                Kayit.Item("Alacak") = SqlOkuyucu.Item("ALACAK")
                Kayit.Item("MakbuzNo") = 0
                Kayit.Item("FaturaNo") = 0
                Kayit.Item("KasaTipi") = ""
                Kayit.Item("KasaKodu") = ""
                Kayit.Item("KasaAdi") = ""
                Kayit.Item("IslemNo") = SqlOkuyucu.Item("ISLEMNO")
                Kayit.Item("PocketIslemNo") = 0
                Kayit.Item("Bakiye") = 0
                CariHareketler.TBLCARIISLEMLERBindingSource.EndEdit()
                Kayit.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
            End While
        Finally
            ' The reader and connection are closed even when copying a row throws partway through.
            If SqlOkuyucu IsNot Nothing Then SqlOkuyucu.Close()
            MusBag.Close()
        End Try
        'İşlemi Bitirmek İçin Cihazdaki Veritabanına Yeni Eklenen Kayıtları
        'Güncellemek İçin Kayıt Et
        CariHareketler.TBLCARIISLEMLERTableAdapter.Update(CariHareketler.PocketDataSet.TBLCARIISLEMLER)
        CariHareketler.PocketDataSet.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Shows only cards whose RutIci is 'E' and records "E" in the RutIci field.
    ''' </summary>
    Private Sub btnrutici_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrutici.Click
        'Eğer Rut İçi Düğme Seçilirse Kullanıcı Sadece Rut İçi Carileri Görecek
        Cursor.Current = Cursors.WaitCursor
        tabcarikartlar.SelectedIndex = 0
        RutIci = "E"
        TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btnrutdisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrutdisi.Click
        'Eğer Rut Dışına Yetkiliyse Rut Dışı Carilere Erişim Hakkı Var
        Cursor.Current = Cursors.WaitCursor
        tabcarikartlar.SelectedIndex = 0
        ' Reads RutDisi from the current permissions row. "H" limits the list to cards with RutIci
        ' 'B'; any other value shows both 'H' and 'B'. In both cases cards marked 'E' are left
        ' out.
        Dim Yetkiler As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        If Yetkiler.Item("RutDisi") = "H" Then
            RutIci = "B"
            TBLCARIKARTLARBindingSource.RemoveFilter()
            TBLCARIKARTLARBindingSource.Filter = "RutIci='B'"
        Else
            RutIci = "%"
            TBLCARIKARTLARBindingSource.RemoveFilter()
            TBLCARIKARTLARBindingSource.Filter = "RutIci='H' or RutIci='B'"
        End If
        Cursor.Current = Cursors.Default
    End Sub

End Class
