' Handles the cash-discount field of the invoice form and sends one finished invoice or order from
' the handheld's local tables to the central SQL Server database. SunucuyaYaz drives the send: it
' opens a new connection in the shared sqlbaglanti, takes a transaction number, narrows the local
' lists to one PocketIslemNo, then calls FaturaAktar or SiparisAktar, which read the shift,
' currency rate and address before writing. The IslemNoAlindi and AktarimHatasi flags decide
' whether anything is written and whether AktarilanFaturaSil then deletes the local copy and
' rewrites the customer card balance. PesinIskontoUygula swaps the third extra discount to the
' stored cash discount when payment type K is chosen and writes the earlier value back otherwise.
Imports System.Data
Imports System.Data.SqlClient
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True while txtekisk3 holds the cash discount, so OncekiEkIsk3 is saved only on the first
    ''' switch to K and later calls don't overwrite it with the discount itself.
    ''' </summary>
    Private PesinIskontoUygulandi As Boolean
    ''' <summary>
    ''' Set by IslemNoAl only after the number was both read and advanced; SunucuyaYaz checks it
    ''' before any write.
    ''' </summary>
    Private IslemNoAlindi As Boolean
    ' Set by the Catch of each write to the server, so SunucuyaYaz keeps the document on the handheld.
    Private AktarimHatasi As Boolean

    ''' <summary>
    ''' Opens the numeric keypad on the last scanned quantity; with nothing scanned yet lblsonmiktar
    ''' is empty and the keypad isn't shown. The text is cleared before Show and set after it, and
    ''' the keypad is given the strings "Fatura" and "lblsonmiktar" before FormAyarla runs.
    ''' </summary>
    Private Sub btnsonduzelt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsonduzelt.Click

        If lblsonmiktar.Text = "" Then
            MsgBox("Lütfen Önce Barkod Okutunuz")
            Exit Sub
        End If

        SayisalKlavye.sayi.Text = ""
        SayisalKlavye.Show()
        SayisalKlavye.sayi.Text = lblsonmiktar.Text
        SayisalKlavye.GelenForm = "Fatura"
        SayisalKlavye.GelenBolum = "lblsonmiktar"
        SayisalKlavye.FormAyarla()

    End Sub


    ''' <summary>
    ''' The payment type and the customer code both re-run the discount rule, so the field follows
    ''' the current selection whichever of them changes.
    ''' </summary>
    Private Sub cmbak_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbak.SelectedIndexChanged

        PesinIskontoUygula()

    End Sub


    Private Sub txtcarikodu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcarikodu.TextChanged

        PesinIskontoUygula()

    End Sub

    ''' <summary>
    ''' Example: txtekisk3 is "2" and the constant PesinIskonto is "5". Choosing K saves "2" in
    ''' OncekiEkIsk3 and shows "5"; a later customer change with K still chosen keeps "2" saved
    ''' because the flag is set; choosing another type writes "2" back. Hesapla runs after either
    ''' branch so the totals match the field.
    ''' </summary>
    Private Sub PesinIskontoUygula()
        'Peşin tahsilat seçilmişse Peşin İskonto uygulanır

        If islem = "incele" Then 'Kayıt inceleme modunda ise kayıt düzeltilmeyeceğinden çıkılıyor.
            ' In inspect mode the record must not change, so the discount is left as stored. A
            ' cash discount put in earlier belonged to another document.
            PesinIskontoUygulandi = False
            Exit Sub
        End If

        Dim TBLSABITLERcurr As DataRowView = DirectCast(Me.TBLSABITLERBindingSource.Current, DataRowView)

        'K ödeme türü Peşin olarak tahsilatı temsil eder.
        If cmbak.Text = "K" Then
            If Not PesinIskontoUygulandi Then OncekiEkIsk3 = txtekisk3.Text
            txtekisk3.Text = TBLSABITLERcurr.Item("PesinIskonto")
            PesinIskontoUygulandi = True
        Else
            txtekisk3.Text = OncekiEkIsk3
            PesinIskontoUygulandi = False
        End If

        Hesapla()

    End Sub


    ''' <summary>
    ''' Takes the next server transaction number: the value read is used for this document and the
    ''' counter is then raised by one, so with ISLEMNO 41 on the server this document gets 41 and
    ''' the table holds 42. Runs on sqlbaglanti, which SunucuyaYaz has opened.
    ''' </summary>
    Private Sub IslemNoAl()
        ' Cleared first so a failure leaves it False even after an earlier successful call.
        IslemNoAlindi = False
        Try
            Dim sorgu As New SqlCommand("select ISLEMNO from ADIGSABITLER", sqlbaglanti)
            Dim rst As SqlDataReader = sorgu.ExecuteReader

            While rst.Read
                ISLEMNO = rst.GetValue(0)
            End While
            ' The reader is closed before the UPDATE because the connection can't run another
            ' command while a reader is open on it.
            rst.Close()

            Dim sorgu2 As New SqlCommand("UPDATE ADIGSABITLER SET ISLEMNO=ISLEMNO+1", sqlbaglanti)
            sorgu2.ExecuteNonQuery()
            IslemNoAlindi = True
        Catch ex As Exception
            ' On failure a message is shown and IslemNoAlindi stays False, so SunucuyaYaz stops
            ' before writing and the document stays on the handheld.
            MsgBox("Yeni kayıt için gerekli İşlem Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try

    End Sub

    ''' <summary>
    ''' Sends one document to the central server as CariIslemler does for its transactions: the
    ''' connection to Ent_ and the firm typed at login, a new transaction number, the lists narrowed
    ''' to the document, the invoice or order writes, then the local copy removed when none of
    ''' them failed.
    ''' </summary>
    Private Sub SunucuyaYaz(ByVal PocketIslemNo As Integer)
        ' The server comes from Login.txtsunucu and the database is "Ent_" plus the firm typed at
        ' login, so firm 001 gives Ent_001; sqlbaglanti is replaced by a new connection on each
        ' send.
        sqlbaglanti = New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)
        ' With no server the document stays on the handheld to be sent again.
        Try
            sqlbaglanti.Open()
        Catch ex As SqlException
            MsgBox("Sunucu ile bağlantı bulunamadı.Lütfen tekrar bağlantı kurarak bilgiyi sunucuya aktarınız.")
            Exit Sub
        End Try
        ' Without a new transaction number nothing is written, as without a server.
        IslemNoAl()
        ' The connection is closed before leaving, as after a normal send.
        If Not IslemNoAlindi Then sqlbaglanti.Close() : Exit Sub
        ' The writes read the seller, currency and depot from the constants, which only Yeni and
        ' Düzelt load otherwise: a document of an earlier session is sent with them too.
        TBLSABITLERTableAdapter.Fill(PocketDataSet.TBLSABITLER)
        ' The filter makes Current on the header list the row of this document, which AdresNoAl,
        ' FaturaYaz and AktarilanFaturaSil read; PocketIslemNo 7 gives "PocketIslemNo=7".
        TBLSTOKHARDETBAGBindingSource.Filter = "PocketIslemNo=" & PocketIslemNo
        TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & PocketIslemNo
        ' Reset before the writes because only Catch blocks set it; a flag left from an earlier
        ' failed send would otherwise keep this document too.
        AktarimHatasi = False
        If FormTuru = "Fatura" Then
            FaturaAktar()
        Else
            SiparisAktar()
        End If
        sqlbaglanti.Close()
        ' A write that failed (its message shown) leaves the document on the handheld, the lists
        ' as after a transfer, to be sent again.
        If AktarimHatasi Then
            ' Only the PocketIslemNo filter is undone, so the header list again shows every
            ' invoice (F) or every order (S).
            TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='" & If(FormTuru = "Fatura", "F", "S") & "'"
            TBLSTOKHARBindingSource.RemoveFilter()
            Exit Sub
        End If
        ' Runs only after all writes succeeded and the server connection is closed; the refills
        ' below make the in-memory lists match the rows the delete queries removed.
        AktarilanFaturaSil(PocketIslemNo)
        TBLSTOKHARTableAdapter.Fill(PocketDataSet.TBLSTOKHAR)
        TBLSTOKHARDETBAGTableAdapter.Fill(PocketDataSet.TBLSTOKHARDETBAG)
        CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
    End Sub

    ''' <summary>
    ''' Removes one sent document from the handheld, its stock, customer, cash and header rows, then
    ''' for invoices rewrites the customer card's debt, credit and balance from the customer
    ''' transactions left.
    ''' </summary>
    Private Sub AktarilanFaturaSil(ByVal PocketIslemNo As Integer)

        TBLSTOKHARDETBAGBindingSource.Filter = "PocketIslemNo=" & PocketIslemNo
        TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & PocketIslemNo

        ' Customer code, name and type are read from the header row before its delete query runs.
        Dim FaturaDetaycurr As DataRowView = DirectCast(Me.TBLSTOKHARDETBAGBindingSource.Current, DataRowView)

        Dim CariKodu As String = FaturaDetaycurr.Item("CariKodu")
        Dim CariAdi As String = FaturaDetaycurr.Item("CariAdi")
        Dim faturaturu As String = FaturaDetaycurr.Item("IslemTipi")

        'Stok Hareketlerini Sil
        TBLSTOKHARTableAdapter.StokHareketleriniSil(PocketIslemNo)
        'Cari Hareketleri Sil
        CariIslemler.TBLCARIISLEMLERTableAdapter.CariHareketleriniSil(PocketIslemNo)
        'Kasa Hareketlerini Sil
        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Sil(PocketIslemNo)
        'Stok Hareket Detayını Sil
        TBLSTOKHARDETBAGTableAdapter.StokHarDetBagSil(PocketIslemNo)

        ' Types other than these four leave GC as it was.
        If faturaturu = "Alış" Or faturaturu = "Satış İade" Then GC = "C"
        If faturaturu = "Satış" Or faturaturu = "Alış İade" Then GC = "G"

        If FormTuru = "Fatura" Then
            Dim HareketSayisi As Integer
            Dim SonBorc As Double
            Dim SonAlacak As Double
            Dim SonBakiye As Double
            ' With no transactions left the totals are set to zero rather than queried. Example:
            ' SonBorc 1500 and SonAlacak 400 give SonBakiye 1100, stored as "1100.00".
            HareketSayisi = CariIslemler.TBLCARIISLEMLERTableAdapter.HareketSayisiAl(CariKodu)
            If HareketSayisi > 0 Then
                SonBorc = CariIslemler.TBLCARIISLEMLERTableAdapter.SonBorcAl(CariKodu)
                SonAlacak = CariIslemler.TBLCARIISLEMLERTableAdapter.SonAlacakAl(CariKodu)
                'Toplam Borç - Toplam Alacak Bakiye değerini verir
                SonBakiye = SonBorc - SonAlacak
            Else
                SonBorc = 0
                SonAlacak = 0
                SonBakiye = 0
            End If

            ' Apostrophes are doubled so a name such as A'B still parses in the filter expression;
            ' matching both code and name picks the one card to update.
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & CariKodu.Replace("'", "''") & "' and CariAdi='" & CariAdi.Replace("'", "''") & "'"
            Dim cariKartcurr As DataRowView = DirectCast(CariKartlar.TBLCARIKARTLARBindingSource.Current, DataRowView)
            cariKartcurr.Item("Borc") = SonBorc
            cariKartcurr.Item("Alacak") = SonAlacak
            cariKartcurr.Item("Bakiye") = Format(SonBakiye, "#0.00")
            cariKartcurr.Item("RutIci") = "B"
            ' EndEdit pushes the edit into the row before Update writes the table, and
            ' AcceptChanges then marks the DataSet unchanged.
            CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
            CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
            CariKartlar.PocketDataSet.AcceptChanges()
        End If

        'Formun türüne göre STOKHARDETBAG tablosunun filtresi ayarlanıyor.
        If FormTuru = "Fatura" Then
            ' With any other FormTuru the header list keeps the PocketIslemNo filter.
            TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='F'"
        ElseIf FormTuru = "Siparis" Then
            TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='S'"
        End If
        TBLSTOKHARBindingSource.RemoveFilter()

    End Sub


    Private Sub FaturaAktar()

        'Yeni Fatura Yazma

        ' Order matters: FaturaYaz reads ISLEMNO (taken in SunucuyaYaz), VardiyaNo, DovizKuru and
        ' AdresNo, which these calls fill first.
        SabitlerAl()
        AdresNoAl()
        FaturaYaz()

    End Sub

    ''' <summary>
    ''' Same order as FaturaAktar, with the order writer at the end.
    ''' </summary>
    Private Sub SiparisAktar()

        'Yeni Sipariş Yazma
        SabitlerAl()
        AdresNoAl()
        YeniSiparisYaz()

    End Sub

    ''' <summary>
    ''' Reads the shift number from Parametre and a daily rate from DOVIZT into VardiyaNo and
    ''' DovizKuru; with several rows the last one read wins. The first reader is closed before the
    ''' command gets its second text, since the connection takes one open reader at a time.
    ''' </summary>
    Private Sub SabitlerAl()

        Try
            Dim cmd As SqlCommand = sqlbaglanti.CreateCommand
            cmd.CommandText = "select Deger from Parametre where Param='Vardiya No'"
            Dim rst1 As SqlDataReader = cmd.ExecuteReader
            While rst1.Read
                VardiyaNo = rst1.GetValue(0)
            End While
            rst1.Close()

            cmd.CommandText = "select Top(1) GunFiyati from DOVIZT"
            Dim sdr As SqlDataReader = cmd.ExecuteReader

            While sdr.Read
                DovizKuru = sdr.GetValue(0)
            End While
            sdr.Close()
        Catch ex As Exception
            MsgBox("Sabit Değerler Okunamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try

    End Sub

    ''' <summary>
    ''' Looks up AdresNo by the document's customer name through a parameter, so the name needs no
    ''' quoting; FaturaYaz uses the value for both the billing and shipping address.
    ''' </summary>
    Private Sub AdresNoAl()

        Try
            Dim FaturaDetaycurr As DataRowView = Me.TBLSTOKHARDETBAGBindingSource.Current
            Dim cmd As SqlCommand = sqlbaglanti.CreateCommand
            cmd.CommandText = "select AdresNo from Adres Where CariAdi=@CariAdi"
            cmd.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = FaturaDetaycurr.Item("CariAdi")
            Dim sdr As SqlDataReader = cmd.ExecuteReader
            While sdr.Read
                AdresNo = sdr.GetValue(0)
            End While
            sdr.Close()
        Catch ex As Exception
            MsgBox("Yeni Fatura İşlemi Adres No Alma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try

    End Sub

    ''' <summary>
    ''' Builds one STOKHARDETBAG insert from the current header row, the current constants row and
    ''' the values the earlier calls filled; several columns are fixed literals in the SQL text
    ''' rather than parameters.
    ''' </summary>
    Private Sub FaturaYaz()

        Try
            Dim GirisCikis As String
            Dim cmd2 As New SqlCommand("insert into STOKHARDETBAG (IslemNo,IslemTuru,CariNo,CariKodu,CariAdi,Tutar,SiparisTarihi,KdvTutari,FisTuru,GC,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,FaturaNo,FaturaTarihi,Satici,DovizTut,DovizCinsi,DovizKodu,DovizTutB,IrsNo,Ack1,Ack2,Ack3,KULNO,KULADI,FatSerNo,SaticiAdi,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,AK,FaturaOPlanGunu,Depo,GunAy,OpsiyonGunu,AcikKapali,FYaz,SecimEH,IslemNo3,TP,FisNo,VardiyaKodu,VardiyaDurumu,Departman,MasrafToplami,KDVHD,IslemNo4,KayitDuzeyi,YazarKasaNo,YaziciCount,IsIstasyonKodu,IsIstasyonAdi,TevkifatOrani,TevkifatTutari,VardiyaNo,OdemeBilgisi,FaturaAdresNo,SevkAdresNo)values (@IslemNo,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@Tutar,@SiparisTarihi,@KdvTutari,@FisTuru,@GC,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@FaturaNo,@FaturaTarihi,@Satici,@DovizTut,@DovizCinsi,@DovizKodu,@DovizTutB,@IrsNo,@Ack1,@Ack2,@Ack3,@KULNO,@KULADI,@FatSerNo,@SaticiAdi,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,'ATY',@FaturaOPlanGunu,@Depo,@GunAy,@OpsiyonGunu,@AcikKapali,'B','H',0,@TP,@FisNo,@VardiyaKodu,@VardiyaDurumu,'01000000',0,@KDVHD,0,0,@YazarKasaNo,0,'01','Merkez',@TevkifatOrani,@TevkifatTutari,@VardiyaNo,'',@FaturaAdresNo,@SevkAdresNo)", sqlbaglanti)

            Dim FaturaDetaycurr As DataRowView = Me.TBLSTOKHARDETBAGBindingSource.Current
            Dim TBLSABITLERcurr As DataRowView = DirectCast(Me.TBLSABITLERBindingSource.Current, DataRowView)

            cmd2.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            ' When PetrolSistemi is "E" the row is written with IslemTuru "Ver.Satış", FisTuru
            ' "V", GC "C", FaturaNo 0 and TP "VS"; otherwise with the document's own type, "F",
            ' GirisCikis, its FisNo and "TF".
            If TBLSABITLERcurr.Item("PetrolSistemi") = "E" Then
                cmd2.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = "Ver.Satış"
            Else
                cmd2.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = FaturaDetaycurr.Item("IslemTipi")
            End If
            cmd2.Parameters.Add("@CariNo", SqlDbType.Int).Value = FaturaDetaycurr.Item("CariNo")
            cmd2.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = FaturaDetaycurr.Item("CariKodu")
            cmd2.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = FaturaDetaycurr.Item("CariAdi")
            cmd2.Parameters.Add("@Tutar", SqlDbType.Float).Value = FaturaDetaycurr.Item("GenelTutar")
            cmd2.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = FaturaDetaycurr.Item("IslemTarihi")
            cmd2.Parameters.Add("@KdvTutari", SqlDbType.Float).Value = FaturaDetaycurr.Item("KdvTutar")

            ' GirisCikis is "C" for Satış and Alış İade and "G" for every other type, so an Alış
            ' gives "G".
            If (FaturaDetaycurr.Item("IslemTipi") = "Satış" Or FaturaDetaycurr.Item("IslemTipi") = "Alış İade") Then
                GirisCikis = "C"
            Else
                GirisCikis = "G"
            End If
            If TBLSABITLERcurr.Item("PetrolSistemi") = "E" Then
                cmd2.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = "V"
                cmd2.Parameters.Add("@GC", SqlDbType.NVarChar).Value = "C"
            Else
                cmd2.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = "F"
                cmd2.Parameters.Add("@GC", SqlDbType.NVarChar).Value = GirisCikis
            End If
            cmd2.Parameters.Add("@EkIskTut1", SqlDbType.Float).Value = FaturaDetaycurr.Item("EkIsk1Tutar")
            cmd2.Parameters.Add("@EkIskTut2", SqlDbType.Float).Value = FaturaDetaycurr.Item("EkIsk2Tutar")
            cmd2.Parameters.Add("@EkIskTut3", SqlDbType.Float).Value = FaturaDetaycurr.Item("EkIsk3Tutar")
            cmd2.Parameters.Add("@EkIskTutTop", SqlDbType.Float).Value = FaturaDetaycurr.Item("EkIskTutar")
            If TBLSABITLERcurr.Item("PetrolSistemi") = "E" Then
                cmd2.Parameters.Add("@FaturaNo", SqlDbType.Int).Value = 0
            Else
                cmd2.Parameters.Add("@FaturaNo", SqlDbType.Int).Value = FaturaDetaycurr.Item("FisNo")
            End If
            cmd2.Parameters.Add("@FaturaTarihi", SqlDbType.DateTime).Value = FaturaDetaycurr.Item("IslemTarihi")
            'Parametre Değerlerinden Alınacak
            cmd2.Parameters.Add("@Satici", SqlDbType.NVarChar).Value = TBLSABITLERcurr.Item("VSaticiKodu")
            ' The foreign amount is GenelTutar divided by the rate, so 1000 at 25 gives 40; a zero
            ' rate gives 0, and If evaluates only the chosen branch so no division by zero
            ' happens.
            cmd2.Parameters.Add("@DovizTut", SqlDbType.Float).Value = If(DovizKuru <> 0, FaturaDetaycurr.Item("GenelTutar") / DovizKuru, 0)
            cmd2.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
            cmd2.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = TBLSABITLERcurr.Item("VDovizKodu")
            cmd2.Parameters.Add("@DovizTutB", SqlDbType.Float).Value = If(DovizKuru <> 0, FaturaDetaycurr.Item("GenelTutar") / DovizKuru, 0)
            cmd2.Parameters.Add("@IrsNo", SqlDbType.Int).Value = FaturaDetaycurr.Item("IrsaliyeNo")
            cmd2.Parameters.Add("@Ack1", SqlDbType.NVarChar).Value = FaturaDetaycurr.Item("Aciklama1")
            cmd2.Parameters.Add("@Ack2", SqlDbType.NVarChar).Value = FaturaDetaycurr.Item("Aciklama2")
            cmd2.Parameters.Add("@Ack3", SqlDbType.NVarChar).Value = FaturaDetaycurr.Item("Aciklama3")
            ' The user number and name come from the login form's user list as it stands when the
            ' send runs.
            cmd2.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            cmd2.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
            cmd2.Parameters.Add("@FatSerNo", SqlDbType.NVarChar).Value = TBLSABITLERcurr.Item("FSeri")
            cmd2.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = TBLSABITLERcurr.Item("VSaticiAdi")
            cmd2.Parameters.Add("@AltIskYuzde1", SqlDbType.Float).Value = FaturaDetaycurr.Item("EkIsk1")
            cmd2.Parameters.Add("@AltIskYuzde2", SqlDbType.Float).Value = FaturaDetaycurr.Item("EkIsk2")
            cmd2.Parameters.Add("@AltIskYuzde3", SqlDbType.Float).Value = FaturaDetaycurr.Item("EkIsk3")
            cmd2.Parameters.Add("@FaturaOPlanGunu", SqlDbType.Int).Value = FaturaDetaycurr.Item("VadeGun")
            cmd2.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = TBLSABITLERcurr.Item("VDepoAdi")
            cmd2.Parameters.Add("@GunAy", SqlDbType.NVarChar).Value = "Gün"
            cmd2.Parameters.Add("@OpsiyonGunu", SqlDbType.Int).Value = 0
            cmd2.Parameters.Add("@AcikKapali", SqlDbType.NVarChar).Value = FaturaDetaycurr.Item("AcikKapali")
            If TBLSABITLERcurr.Item("PetrolSistemi") = "E" Then
                cmd2.Parameters.Add("@TP", SqlDbType.NVarChar).Value = "VS"
            Else
                cmd2.Parameters.Add("@TP", SqlDbType.NVarChar).Value = "TF"
            End If
            cmd2.Parameters.Add("@FisNo", SqlDbType.Int).Value = FaturaDetaycurr.Item("FisNo")
            cmd2.Parameters.Add("@VardiyaKodu", SqlDbType.NVarChar).Value = "99"
            cmd2.Parameters.Add("@VardiyaDurumu", SqlDbType.NVarChar).Value = "Beklemede"
            cmd2.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = FaturaDetaycurr.Item("KdvHD")
            cmd2.Parameters.Add("@YazarKasaNo", SqlDbType.Int).Value = FaturaDetaycurr.Item("YazarKasaNo")
            cmd2.Parameters.Add("@TevkifatOrani", SqlDbType.Float).Value = 0
            cmd2.Parameters.Add("@TevkifatTutari", SqlDbType.Float).Value = 0
            cmd2.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo

            cmd2.Parameters.Add("@FaturaAdresNo", SqlDbType.Int).Value = AdresNo
            cmd2.Parameters.Add("@SevkAdresNo", SqlDbType.Int).Value = AdresNo
            ' The header row is inserted first, then the details, the linked customer transactions
            ' and the payment plan, all on one connection with no transaction. If a later step
            ' throws, the rows already written stay on the server. Lines that failed write no
            ' account rows, which the document's next send writes.
            cmd2.ExecuteNonQuery()
            FaturaDetayYaz()
            ' A failed detail write has set AktarimHatasi, and Exit Try then skips the customer
            ' transactions and the payment plan.
            If AktarimHatasi Then Exit Try
            FaturaBagliCariHareketlerAktar()
            FaturaOdemePlaniYaz()
        Catch ex As Exception
            AktarimHatasi = True
            MsgBox("Yeni Fatura Yazma İşlemi Başarısız. Sunucu ile bağlantı bulunamadı.Lütfen tekrar bağlantı kurarak bilgiyi sunucuya aktarınız.")
        End Try

    End Sub

End Class
