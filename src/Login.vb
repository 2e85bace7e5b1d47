Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Public Class Login
    ''' <summary>
    ''' Defaults for the signed-in user, read from the server's per-user settings table by
    ''' DepoGetir, SaticiGetir, KasaGetir, PosKoduGetir and PosAdiGetir. KullaniciVarsayilanAl then
    ''' copies them into the local settings row.
    ''' </summary>
    Private VDepoKodu As String
    Private VDepoAdi As String
    Private VSaticiKodu As String
    Private VSaticiAdi As String
    Private VPosKodu As String
    Private VPosAdi As String
    Private VKasaKodu As String
    Private VKasaAdi As String
    ''' <summary>
    ''' Document series and counters filled by TopluSeriGetir and copied by KullaniciVarsayilanAl
    ''' into the SSeri/SNo, ISeri/INo and FSeri/FNo columns and related columns. Numeric server
    ''' values arrive here as strings, so 1 becomes "1".
    ''' </summary>
    Private SiparisSeri As String
    Private SiparisNo As String
    Private BelgeNo As String
    Private FaturaSeri As String
    Private FaturaNo As String
    Private IrsaliyeSeri As String
    Private IrsaliyeNo As String
    Private BordroNo As String
    Private PortfoyNo As String
    ''' <summary>
    ''' Starts at 10 and is replaced in AcilisBaslat by the FaturaTimeOut permission, so other code
    ''' sees the default only before login finishes.
    ''' </summary>
    Public FaturaTimeOut As Integer = 10
    ''' <summary>
    ''' Set by AcilisBaslat only when the permission reads "E" or "H". Any other value leaves it at
    ''' its current value.
    ''' </summary>
    Public FaturaMevcutStok As Boolean = False
    Public dllPrinter As M3PosDllNet.M3PosPrinterNet
    Public Enlem As String
    Public Boylam As String
    Public Sunucu As String
    Public Firma As String
    ''' <summary>
    ''' Shared server connection. AcilisBaslat opens it in online mode before calling the Online*
    ''' readers, TevkifatOraniOku, FaturaKalemSayisiOku and KullaniciVarsayilanAl, and each of them
    ''' expects it open. AcilisBaslat closes it at the end.
    ''' </summary>
    Public sunucubaglantisi As SqlConnection
    ''' <summary>
    ''' Copied from the settings row during startup. ToString turns a database null into an empty
    ''' string.
    ''' </summary>
    Public TicaretSicilNo As String

    ''' <summary>
    ''' Runs after a correct password. It loads every working form, refreshes local tables from the
    ''' server when online mode is checked, applies the user's permissions to the line-entry form
    ''' and then opens the main menu or the km prompt. The progress bar steps from 1 to 9, with a
    ''' label naming each stage.
    ''' </summary>
    Private Sub AcilisBaslat()
        '###########################################################################################################
        'Ana Sayfa Çağırlıyor
        '###########################################################################################################
        lbladim.Text = "Anamenü Oluşturuluyor..."
        bardurum.Value = 1
        lbladim.Text = "Batarya Durumu Alınıyor..."
        bardurum.Value = 2

        '#########################################################################################################
        lbladim.Text = "Sabit Değerler Okunuyor..."
        bardurum.Value = 3
        ' Showing and then hiding a form raises its Load event once, so its adapters and binding
        ' sources are set up before their Current rows are read below. The same pattern repeats
        ' for each form that follows.
        Sabitler.Show()
        Sabitler.Hide()
        If chkonlineaktif.Checked Then
            ' Catalog name is "Ent_" followed by the company box, so company "01" targets catalog
            ' "Ent_01" on the server typed in txtsunucu.
            Dim baglantistr As String = (New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = txtsunucu.Text, .InitialCatalog = "Ent_" + txtfirma.Text}).ConnectionString
            sunucubaglantisi = New SqlConnection(baglantistr)
            ' An open failure propagates out of this method, because nothing in AcilisBaslat
            ' catches it.
            sunucubaglantisi.Open()
            'FiyatGrupları Getir
            OnlineFiyatGrupOku()
            'Gruplar Getişr
            OnlineGrupOku()
            ' After the groups: saving their last number refills TBLSABITLER, which drops unsaved defaults.
            KullaniciVarsayilanAl()
            'Sabitden Olması Gerekenler
            OnlineSabitlerOku()
            'Tevkifat Oranını Okuyor
            TevkifatOraniOku()
            'Fatura Kalem Sayısını Belirler
            FaturaKalemSayisiOku()

            ' Nothing earlier in the online branch writes the settings and permission rows back to
            ' the local store. These Update calls persist them, and the Fill calls after them
            ' reload the stored values into Current.
            Sabitler.TBLSABITLERTableAdapter.Update(Sabitler.PocketDataSet.TBLSABITLER)
            PocketDataSet.AcceptChanges()
            cmbkullanici.SelectedIndex = cmbkullanici.Items.IndexOf(TBLKULLANICILARBindingSource.Current) ' Mono's list drops its pick at AcceptChanges
            Sabitler.TBLYETKILERTableAdapter.Update(Sabitler.PocketDataSet.TBLYETKILER)
            Sabitler.PocketDataSet.AcceptChanges()
            ' Reloading makes the Current rows read later in this method reflect what was just
            ' saved.
            Sabitler.TBLSABITLERTableAdapter.Fill(Sabitler.PocketDataSet.TBLSABITLER)
            Sabitler.TBLYETKILERTableAdapter.Fill(Sabitler.PocketDataSet.TBLYETKILER)
        End If
        lbladim.Text = "Sanal Klavye Oluşturuluyor..."
        bardurum.Value = 4
        SayisalKlavye.Show()
        SayisalKlavye.Hide()
        lbladim.Text = "Cari Kartlar..."
        bardurum.Value = 5

        ' Online mode deletes the local account cards before refilling from the local table.
        ' Offline mode hides the fetch button, loads all cards with "%" as the pattern and shows
        ' only rows whose RutIci is 'E'.
        If chkonlineaktif.Checked Then
            CariKartlar.TBLCARIKARTLARTableAdapter.CarileriSil()
            CariKartlar.TBLCARIKARTLARTableAdapter.Fill(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
        Else
            CariKartlar.btnKayitGetir.Visible = False
            CariKartlar.TBLCARIKARTLARTableAdapter.TumunuGetir(CariKartlar.PocketDataSet.TBLCARIKARTLAR, "%")
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
        End If
        CariKartlar.TBLCARICLUBKARTTableAdapter.Fill(CariKartlar.PocketDataSet.TBLCARICLUBKART)
        '##########################################################################################################
        lbladim.Text = "Cari İşlemler..."
        CariIslemler.Show()
        ' Local account transactions are cleared only in online mode. Offline, the ones already
        ' stored are kept.
        If chkonlineaktif.Checked Then
            CariIslemler.TBLCARIISLEMLERTableAdapter.CariislemleriSil()
        End If
        CariIslemler.Hide()

        CariHareketler.Show()
        CariHareketler.Hide()

        lbladim.Text = "Stok Kartları..."
        bardurum.Value = 6

        ' Offline mode loads stock with "%" in every one of the five pattern arguments and hides
        ' the fetch button, mirroring the account-card branch above.
        If chkonlineaktif.Checked Then
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokKartlariSil()
            StokKartlari.TBLSTOKKARTLARITableAdapter.Fill(StokKartlari.PocketDataSet.TBLSTOKKARTLARI)
        Else
            StokKartlari.btnKayitGetir.Visible = False
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetir15Adet(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, "%", "%", "%", "%", "%")
        End If

        lbladim.Text = "Kasalar..."
        bardurum.Value = 7
        KasaIslemleri.Show()
        KasaIslemleri.Hide()

        ' Runs after KasaIslemleri has been shown and hidden, so its table adapter and binding
        ' source exist when OnlineKasaOku uses them.
        If chkonlineaktif.Checked Then
            OnlineKasaOku()
        End If

        lbladim.Text = "Satır Detay Oluşturuluyor..."
        bardurum.Value = 8
        SatirAktar.Show()
        SatirAktar.Hide()
        ' Read after the online refresh, so in online mode these rows hold the values just taken
        ' from the server. In offline mode they hold whatever was stored last.
        Dim YetkiAyarlari As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        Dim KontAyarlari As DataRowView = Sabitler.TBLSABITLERBindingSource.Current

        ' "E" makes the unit price editable and attaches the price menu to its label. Any other
        ' value locks the field, and the menu is not attached.
        If YetkiAyarlari("FiyatDegistir") = "E" Then
            SatirAktar.txtsatirbirimfiyati.ReadOnly = False
            SatirAktar.Label5.ContextMenu = SatirAktar.FiyatMenu
        Else
            SatirAktar.txtsatirbirimfiyati.ReadOnly = True
        End If

        If YetkiAyarlari("KdvDegistir") = "E" Then
            SatirAktar.txtsatirkdvorani.ReadOnly = False
        Else
            SatirAktar.txtsatirkdvorani.ReadOnly = True
        End If
        ' The online import writes "A" or "P" into Iskontolar from the row-discount setting. For
        ' example, a Deger of "0" becomes "P", and all four discount boxes become read-only.
        If YetkiAyarlari("Iskontolar") = "A" Then
            SatirAktar.txtsatirisk1.ReadOnly = False
            SatirAktar.txtsatirisk2.ReadOnly = False
            SatirAktar.txtsatirisk3.ReadOnly = False
            SatirAktar.txtsatirisk4.ReadOnly = False
        Else
            SatirAktar.txtsatirisk1.ReadOnly = True
            SatirAktar.txtsatirisk2.ReadOnly = True
            SatirAktar.txtsatirisk3.ReadOnly = True
            SatirAktar.txtsatirisk4.ReadOnly = True
        End If


        '#########################################################################################################
        lbladim.Text = "Anamenü Açılıyor..."
        bardurum.Value = 9
        AnaMenu.Show()
        AnaMenu.Hide()

        TicaretSicilNo = KontAyarlari("TicaretSicilNo").ToString

        ' With km tracking on, a zero start km opens Sabitler with its km entry controls instead
        ' of the main menu. The online import always stores RutBaslangicKm as 0, so an online
        ' login with km tracking on always lands on this prompt.
        If YetkiAyarlari("KmTakibi") = "E" Then
            If KontAyarlari("RutBaslangicKm") = 0 Then
                Sabitler.Label1.Text = "Rut Başlangıç Km Giriniz"
                Sabitler.Label1.Visible = True
                Sabitler.txtkm.Visible = True
                Sabitler.Button1.Visible = True
                Sabitler.Button2.Visible = True
                Sabitler.Show()
                Me.Hide()
            Else
                AnaMenu.Show()
                Me.Hide()
            End If
        Else
            AnaMenu.Show()
            Me.Hide()
        End If
        ' These run after the next form is shown. Show does not block, so the login form still
        ' finishes setting them.
        Me.FaturaTimeOut = YetkiAyarlari("FaturaTimeOut")
        ' Only "E" and "H" change the flag. Any other stored value leaves the current setting.
        If "E" = YetkiAyarlari("FaturaMevcutStok").ToString Then
            Me.FaturaMevcutStok = True
        End If
        If "H" = YetkiAyarlari("FaturaMevcutStok").ToString Then
            Me.FaturaMevcutStok = False
        End If

        ' The connection is opened only in the online branch, so it is closed only under the same
        ' check.
        If chkonlineaktif.Checked = True Then
            sunucubaglantisi.Close()
        End If
    End Sub

    ''' <summary>
    ''' Loads the local user list and settings row, so the user combo and the online settings panel
    ''' have data before any server contact.
    ''' </summary>
    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TBLKULLANICILARTableAdapter.Fill(Me.PocketDataSet.TBLKULLANICILAR)
        Me.TBLSABITLERTableAdapter.Fill(Me.PocketDataSet.TBLSABITLER)
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
        End Try

    End Sub

    Private Sub BataryaDurumu()

    End Sub

    ''' <summary>
    ''' Toggles the panel that holds the online checkbox, server and company fields.
    ''' </summary>
    Private Sub btnonline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnonline.Click
        If pnlonline.Visible = False Then
            pnlonline.Visible = True
        Else
            pnlonline.Visible = False
        End If
    End Sub

    Private Sub btnkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkapat.Click
        Try
            Dim cikwin As MsgBoxResult
            ' Asks for confirmation. Only a Yes answer removes the file from the working directory
            ' and ends the application. File.Delete raises no error when the file is absent.
            cikwin = MsgBox("Çıkmak İstediğinize Emin Misiniz?", MsgBoxStyle.YesNo, "Dikkat")
            If cikwin = MsgBoxResult.Yes Then
                File.Delete("DalviNia.txt")
                Application.Exit()
            End If
        Catch ex As Exception
            MessageBox.Show("btncikis : " + ex.ToString)
        End Try
    End Sub

    Private Sub btnkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkaydet.Click
        ' Online mode needs both a server and a company. Without them nothing is saved and the
        ' panel stays open.
        If chkonlineaktif.Checked = True And (txtsunucu.Text = "" Or txtfirma.Text = "") Then
            MsgBox("Online Bağlanı Aktif Olması İçin Sunucu ve Firma Girmelisiniz")
            Exit Sub
        End If
        inputPanel1.Enabled = False
        ' EndEdit commits pending edits on the bound settings row before Update writes it to the
        ' local store.
        Me.TBLSABITLERBindingSource.EndEdit()
        Me.TBLSABITLERTableAdapter.Update(Me.PocketDataSet.TBLSABITLER)
        PocketDataSet.AcceptChanges()
        cmbkullanici.SelectedIndex = cmbkullanici.Items.IndexOf(TBLKULLANICILARBindingSource.Current) ' Mono's list drops its pick at AcceptChanges
        pnlonline.Visible = False
    End Sub

    ''' <summary>
    ''' In online mode, each time the combo gets focus the in-memory user list is replaced with the
    ''' server's users. Offline, the combo is only bound to the stored list.
    ''' </summary>
    Private Sub cmbkullanici_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbkullanici.GotFocus
        If chkonlineaktif.Checked = True Then
            Try
                Dim i As Integer = 0
                Dim RecCount As Integer
                RecCount = TBLKULLANICILARBindingSource.Count
                ' Each RemoveCurrent makes the next row current, so starting at the first row and
                ' removing the original count empties the list. For example, three rows need three
                ' removals.
                TBLKULLANICILARBindingSource.MoveFirst()
                For i = 1 To RecCount
                    TBLKULLANICILARBindingSource.RemoveCurrent()
                Next
                Dim baglantistr As String = (New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = txtsunucu.Text, .InitialCatalog = "Ent_" + txtfirma.Text}).ConnectionString
                ' A separate local connection that shadows the shared field, so this refresh works
                ' before AcilisBaslat has opened the shared one.
                Dim sunucubaglantisi As New SqlConnection(baglantistr)
                sunucubaglantisi.Open()
                Dim sunucukomut As SqlCommand = sunucubaglantisi.CreateCommand
                ' ISNULL turns a missing password into an empty string, so the later comparison in
                ' btngiris_Click never meets a database null.
                sunucukomut.CommandText = "SELECT No,GirisAdi,ISNULL(AdsSifre,'') as AdsSifre FROM Kullanicilar"
                Dim kullanicioku As SqlDataReader = sunucukomut.ExecuteReader
                While kullanicioku.Read()
                    Dim aktarkullanici As DataRowView = TBLKULLANICILARBindingSource.AddNew
                    aktarkullanici("KullaniciNo") = kullanicioku("No")
                    aktarkullanici("KullaniciAdi") = kullanicioku("GirisAdi")
                    aktarkullanici("Sifre") = kullanicioku("AdsSifre")
                    aktarkullanici.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
                End While
                kullanicioku.Close()
                sunucubaglantisi.Close()
                ' Rows are added only to the in-memory table. No Update for users is called
                ' anywhere in this class.
                KullaniciListele()
            Catch ex As SqlException
                txtsunucu.Focus()
                MsgBox("Server Yok veya Erişim Engellendi!" & ex.ToString)
            End Try
        Else
            KullaniciListele()
        End If
    End Sub

    Private Sub KullaniciListele()
        cmbkullanici.DataSource = TBLKULLANICILARBindingSource
        cmbkullanici.DisplayMember = "KullaniciAdi"
        cmbkullanici.ValueMember = "KullaniciNo"
    End Sub

    Private Sub btngiris_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngiris.Click
        ' The combo is bound to this same binding source, so Current is the user selected in the
        ' combo.
        Dim kullanicikontrol As DataRowView = TBLKULLANICILARBindingSource.Current
        If txtsifre.Text = kullanicikontrol("Sifre") Then
            AcilisBaslat()
        Else
            MsgBox("Girmiş Olduğunuz Şifre Hatalı!")
        End If
    End Sub

    Private Sub CariSonTarihGuncelle()
        Sabitler.TBLSABITLERTableAdapter.CariSonGuncelle(DateTime.Now)
        Sabitler.TBLSABITLERTableAdapter.Fill(Sabitler.PocketDataSet.TBLSABITLER)
    End Sub

    Private Sub StokSonTarihGuncelle()
        Sabitler.TBLSABITLERTableAdapter.StokSonGuncelle(DateTime.Now)
        Sabitler.TBLSABITLERTableAdapter.Fill(Sabitler.PocketDataSet.TBLSABITLER)
    End Sub

    ''' <summary>
    ''' Stores the given id through the adapter, then reloads the settings table so Current shows
    ''' the stored value.
    ''' </summary>
    Private Sub GrupSonNoIdGuncelle(ByVal SonNo As Integer)
        Sabitler.TBLSABITLERTableAdapter.GrupSonNoGuncelle(SonNo)
        Sabitler.TBLSABITLERTableAdapter.Fill(Sabitler.PocketDataSet.TBLSABITLER)
    End Sub

    ''' <summary>
    ''' Empties the local price-group table, inserts one row per server price group, then refills
    ''' the dataset so it matches the table.
    ''' </summary>
    Private Sub OnlineFiyatGrupOku()
        Sabitler.TBLFIYATGRUPTableAdapter.TabloBosalt()
        Dim sunucukomut1 As New SqlCommand("select FiyatGrupAdi,AlisFiyati,SatisFiyati from CariFiyatlari", sunucubaglantisi)
        Dim okuyucu As SqlDataReader = sunucukomut1.ExecuteReader

        While okuyucu.Read
            Sabitler.TBLFIYATGRUPTableAdapter.YeniFiyatGrup(okuyucu("FiyatGrupAdi"), okuyucu("AlisFiyati"), okuyucu("SatisFiyati"))
        End While
        okuyucu.Close()
        Sabitler.TBLFIYATGRUPTableAdapter.Fill(Sabitler.PocketDataSet.TBLFIYATGRUP)
    End Sub

    ''' <summary>
    ''' Imports only groups whose NoId is above the stored GrupSonNoid. When any arrive, it also
    ''' adds one blank group for each of the five types. It then stores the NoId of the last row
    ''' read, in server return order, since the query has no ORDER BY.
    ''' </summary>
    Private Sub OnlineGrupOku()
        Dim stokgruoncekisonnoid As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        Dim ilksayi As Boolean = False
        Dim yenisonnoid As Integer = 0
        Dim gruoku As New SqlCommand("select NoId,GrupAdi,Turu from GRUP where Turu in ('G','O','F','U','T') and NoId>@GrupSonNoid", sunucubaglantisi)
        ' The last id comes from the Current settings row as it stood before this import.
        gruoku.Parameters.Add(New SqlParameter("@GrupSonNoid", stokgruoncekisonnoid("GrupSonNoid")))
        Dim okuyucu As SqlDataReader = gruoku.ExecuteReader
        While okuyucu.Read
            ilksayi = True
            ' The group name is cut to 15 and 30 characters for the two name columns. Left returns
            ' the whole name when it is shorter.
            StokKartlari.TBLGRUPTableAdapter.YeniGrup(Strings.Left(okuyucu("GrupAdi"), 15), Strings.Left(okuyucu("GrupAdi"), 30), okuyucu("Turu"))
            yenisonnoid = okuyucu("NoId")
        End While
        okuyucu.Close()
        If ilksayi = True Then
            StokKartlari.TBLGRUPTableAdapter.YeniGrup("", "", "T")
            StokKartlari.TBLGRUPTableAdapter.YeniGrup("", "", "F")
            StokKartlari.TBLGRUPTableAdapter.YeniGrup("", "", "G")
            StokKartlari.TBLGRUPTableAdapter.YeniGrup("", "", "O")
            StokKartlari.TBLGRUPTableAdapter.YeniGrup("", "", "U")
        End If
        ' With no new rows, yenisonnoid is still 0, so 0 is stored. For example, stored 40 and
        ' server rows 41 and 42 add two groups plus five blanks and store 42.
        GrupSonNoIdGuncelle(yenisonnoid)
    End Sub

    ''' <summary>
    ''' Reads the user's setting rows, keyed by the Ayar text, into locals and writes them into the
    ''' Current settings and permission rows. Most switches map Deger "0" to "H" and any other value
    ''' to "E". Names that match no branch are ignored. The rows are edited only, and AcilisBaslat
    ''' saves them.
    ''' </summary>
    Private Sub OnlineSabitlerOku()
        lbladim.Text = "Sabit Bilgiler Aktarılıyor..."
        Dim YaziciPortu As String
        Dim YaziciPortu2 As String
        Dim FaturaKdv As String
        ' These locals start as empty strings, so a setting missing on the server is written as
        ' "". The locals declared without a value are written as Nothing instead.
        Dim AlisFiyatiGorsun As String = ""
        Dim KmTakibi As String = ""
        Dim AracPlaka As String = ""
        Dim AracAdi As String = ""
        Dim CariSec As String = ""
        Dim MinMaks As String
        Dim KdvDegistir As String = ""
        Dim FiyatDegistir As String = ""
        ' Stays 0 when the peşin discount setting is absent.
        Dim PesinIskonto As Double = 0
        Dim MusteriKartiAktif As String = ""
        Dim PetrolSistemi As String
        Dim RiskKontrol As String = ""
        Dim RiskGecebilir As String = ""
        Dim RutDisi As String = ""
        Dim Iskontolar As String
        Dim SatirIskonto As String = ""
        Dim SiparisKdv As String
        Dim StokKontrol As String = ""
        Dim StokKontrolGec As String = ""
        Dim TahsilatSil As String = ""
        Dim VadeRisk As String = ""
        Dim FiyatGrup As String = ""
        Dim YeniCariKart As String = ""
        Dim StokSecimiYapabilir As String = ""
        Dim PetrolYazarKasaNo As String = ""

        Dim yoladigi As New SqlCommand("select * from dbo.Vuser_KullaniciAyarlariElTerm where KullaniciNo=@KullaniciNo order by Ayar", sunucubaglantisi)
        yoladigi.Parameters.Add(New SqlParameter("@KullaniciNo", cmbkullanici.SelectedValue))
        Dim yokuyucu As SqlDataReader = yoladigi.ExecuteReader
        While yokuyucu.Read
            If yokuyucu("Ayar") = "Alış Fiyatı Görsün" Then
                AlisFiyatiGorsun = yokuyucu("Deger").ToString
                If AlisFiyatiGorsun = "0" Then
                    AlisFiyatiGorsun = "H"
                Else
                    AlisFiyatiGorsun = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Araç Adı" Then
                AracAdi = yokuyucu("Deger").ToString
            ElseIf yokuyucu("Ayar") = "Araç Km Takibi" Then
                KmTakibi = yokuyucu("Deger").ToString
                If KmTakibi = "0" Then
                    KmTakibi = "H"
                Else
                    KmTakibi = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Araç Plaka" Then
                AracPlaka = yokuyucu("Deger").ToString
            ElseIf yokuyucu("Ayar") = "CariKart Seçebilirmi" Then
                CariSec = yokuyucu("Deger")
                If CariSec = "0" Then
                    CariSec = "H"
                Else
                    CariSec = "E"
                End If
            ElseIf yokuyucu("Ayar") = "ET Peşin İskonto" Then
                ' Deger is converted to Double by late binding, so a non-numeric value raises a
                ' conversion error here.
                PesinIskonto = yokuyucu("Deger")
            ElseIf yokuyucu("Ayar") = "Fatura Varsayılan Kdv" Then
                FaturaKdv = yokuyucu("Deger").ToString
            ElseIf yokuyucu("Ayar") = "Fiyat Değişikliği" Then
                FiyatDegistir = yokuyucu("Deger").ToString
                If FiyatDegistir = "0" Then
                    FiyatDegistir = "H"
                Else
                    FiyatDegistir = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Günü Geçen Tutar Risk Limitinden Düşsün" Then
                VadeRisk = yokuyucu("Deger").ToString
                If VadeRisk = "0" Then
                    VadeRisk = "H"
                Else
                    VadeRisk = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Iskonto Otomatik Uygulansın" Then
                Iskontolar = yokuyucu("Deger").ToString
                If Iskontolar = "0" Then
                    Iskontolar = "H"
                Else
                    Iskontolar = "E"
                End If
            ElseIf yokuyucu("Ayar") = "KDV Oran Değişikliği" Then
                KdvDegistir = yokuyucu("Deger")
                If KdvDegistir = "0" Then
                    KdvDegistir = "H"
                Else
                    KdvDegistir = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Min/Maks" Then
                MinMaks = yokuyucu("Deger").ToString
            ElseIf yokuyucu("Ayar") = "Müşteri Kartı Aktif" Then
                MusteriKartiAktif = yokuyucu("Deger").ToString
                If MusteriKartiAktif = "0" Then
                    MusteriKartiAktif = "H"
                Else
                    MusteriKartiAktif = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Petrol Satışı Uygulansın" Then
                PetrolSistemi = yokuyucu("Deger").ToString
                If PetrolSistemi = "0" Then
                    PetrolSistemi = "H"
                Else
                    PetrolSistemi = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Petrol Yazar Kasa No" Then
                PetrolYazarKasaNo = yokuyucu("Deger").ToString
                ' A blank till number defaults to "1".
                If PetrolYazarKasaNo = "" Then
                    PetrolYazarKasaNo = "1"
                End If
            ElseIf yokuyucu("Ayar") = "Risk Limiti Uygulansın" Then
                RiskKontrol = yokuyucu("Deger").ToString
                If RiskKontrol = "0" Then
                    RiskKontrol = "H"
                Else
                    RiskKontrol = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Risk Limiti Uygulansın Gecebilir" Then
                RiskGecebilir = yokuyucu("Deger").ToString
                If RiskGecebilir = "0" Then
                    RiskGecebilir = "H"
                Else
                    RiskGecebilir = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Rut Dışına Çıkabilir" Then
                RutDisi = yokuyucu("Deger").ToString
                If RutDisi = "0" Then
                    RutDisi = "H"
                Else
                    RutDisi = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Satır İskontosu Aktif" Then
                SatirIskonto = yokuyucu("Deger").ToString
                If SatirIskonto = "0" Then
                    SatirIskonto = "P"
                Else
                    SatirIskonto = "A"
                End If
            ElseIf yokuyucu("Ayar") = "Sipariş Varsayılan Kdv" Then
                SiparisKdv = yokuyucu("Deger").ToString
            ElseIf yokuyucu("Ayar") = "Stok Kontrolü Yap" Then
                StokKontrol = yokuyucu("Deger").ToString
                If StokKontrol = "0" Then
                    StokKontrol = "H"
                Else
                    StokKontrol = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Stok Seçimi Yapabilir" Then
                StokSecimiYapabilir = yokuyucu("Deger").ToString
                If StokSecimiYapabilir = "0" Then
                    StokSecimiYapabilir = "H"
                Else
                    StokSecimiYapabilir = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Stok Uyarısı geçebilsin" Then
                StokKontrolGec = yokuyucu("Deger").ToString
                If StokKontrolGec = "0" Then
                    StokKontrolGec = "H"
                Else
                    StokKontrolGec = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Tahsilat Silebilir" Then
                TahsilatSil = yokuyucu("Deger").ToString
                If TahsilatSil = "0" Then
                    TahsilatSil = "H"
                Else
                    TahsilatSil = "E"
                End If
            ElseIf yokuyucu("Ayar") = "Varsayılan Cari Fiyat Grubu" Then
                FiyatGrup = yokuyucu("Deger").ToString
            ElseIf yokuyucu("Ayar") = "Yazıcı Portu" Then
                YaziciPortu = yokuyucu("Deger").ToString
            ElseIf yokuyucu("Ayar") = "Yazıcı Portu2" Then
                YaziciPortu2 = yokuyucu("Deger").ToString
            ElseIf yokuyucu("Ayar") = "Yeni Cari Kart Açma" Then
                YeniCariKart = yokuyucu("Deger").ToString
                If YeniCariKart = "0" Then
                    YeniCariKart = "H"
                Else
                    YeniCariKart = "E"
                End If
            End If
        End While
        yokuyucu.Close()
        Dim SabitlerYeri As DataRowView
        ' These writes go to the row that KullaniciVarsayilanAl, TevkifatOraniOku and
        ' FaturaKalemSayisiOku also edit, and EndEdit after them commits the edit.
        SabitlerYeri = Sabitler.TBLSABITLERBindingSource.Current
        SabitlerYeri("YaziciPortu") = YaziciPortu
        SabitlerYeri("YaziciPortu2") = YaziciPortu2
        SabitlerYeri("FaturaKdv") = FaturaKdv
        SabitlerYeri("SiparisKdv") = SiparisKdv
        SabitlerYeri("PetrolSistemi") = PetrolSistemi
        SabitlerYeri("AdminSifre") = "123456"
        ' Each import resets the route fields, the km readings and the pocket transaction counter
        ' to fixed starting values.
        SabitlerYeri("PocketIslemNo") = 100
        SabitlerYeri("RutKodu") = ""
        SabitlerYeri("RutAdi") = ""
        SabitlerYeri("RutBaslangicKm") = 0
        SabitlerYeri("RutBitisKm") = 0
        SabitlerYeri("AracAdi") = AracAdi.ToString
        SabitlerYeri("AracPlaka") = AracPlaka.ToString
        SabitlerYeri("PesinIskonto") = PesinIskonto
        ' The checkbox's CheckState is stored, so checked is stored as 1.
        SabitlerYeri("Online") = chkonlineaktif.CheckState
        SabitlerYeri("Sunucu") = txtsunucu.Text
        SabitlerYeri("Firma") = txtfirma.Text
        ' Both update stamps take the device clock at import time.
        SabitlerYeri("CariSonUpdate") = DateTime.Now
        SabitlerYeri("StokSonUpdate") = DateTime.Now
        ' Overrides the id OnlineGrupOku just stored, so the saved row holds 0, and the next
        ' online import again reads groups with NoId above 0.
        SabitlerYeri("GrupSonNoid") = "0"
        SabitlerYeri("DepartmanKodu") = "01"
        SabitlerYeri("DepartmanAdi") = "ŞİRKET"
        SabitlerYeri("DepartmanDuzeyi") = "01000000"
        Sabitler.TBLSABITLERBindingSource.EndEdit()
        Dim YetkiYeri As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        YetkiYeri("YeniCariKart") = YeniCariKart.ToString
        YetkiYeri("FiyatDegistir") = FiyatDegistir.ToString
        YetkiYeri("Iskontolar") = SatirIskonto.ToString
        YetkiYeri("RutDisi") = RutDisi.ToString
        YetkiYeri("RiskKontrol") = RiskKontrol.ToString
        YetkiYeri("RiskGecebilir") = RiskGecebilir.ToString
        YetkiYeri("FiyatGrup") = FiyatGrup.ToString
        YetkiYeri("YazarKasaNo") = PetrolYazarKasaNo.ToString
        YetkiYeri("StokKontrol") = StokKontrol.ToString
        YetkiYeri("StokKontrolGec") = StokKontrolGec.ToString
        YetkiYeri("KmTakibi") = KmTakibi.ToString
        YetkiYeri("CariSec") = CariSec.ToString
        YetkiYeri("KdvDegistir") = KdvDegistir.ToString
        YetkiYeri("TahsilatSil") = TahsilatSil.ToString
        YetkiYeri("VadeRisk") = VadeRisk.ToString
        YetkiYeri("AlisFiyatiGorsun") = AlisFiyatiGorsun.ToString
        YetkiYeri("MusteriKartiAktif") = MusteriKartiAktif.ToString
        YetkiYeri("StokSecimiYapabilir") = StokSecimiYapabilir.ToString
        ' The server's own clock, read with GETDATE over the shared connection, not the device
        ' time.
        YetkiYeri("ServerTarih") = New SqlCommand("SELECT GETDATE()", sunucubaglantisi).ExecuteScalar()
        Sabitler.TBLYETKILERBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Copies the withholding rate parameter into the settings row. With several matching rows the
    ''' last one read wins, and with none the stored rate is left as it was.
    ''' </summary>
    Private Sub TevkifatOraniOku()
        Dim SabitlerYeri As DataRowView
        Dim sunucukomut As New SqlCommand("SELECT * FROM Parametre where Param='Tevkifat Oranı'", sunucubaglantisi)
        Dim okuyucu As SqlDataReader = sunucukomut.ExecuteReader
        While okuyucu.Read
            SabitlerYeri = Sabitler.TBLSABITLERBindingSource.Current
            SabitlerYeri("TevkifatOrani") = okuyucu("Deger")
            Sabitler.TBLSABITLERBindingSource.EndEdit()
        End While
        okuyucu.Close()
    End Sub

    ''' <summary>
    ''' Same pattern as TevkifatOraniOku, for the invoice line-count parameter.
    ''' </summary>
    Private Sub FaturaKalemSayisiOku()
        Dim SabitlerYeri As DataRowView
        Dim sunucukomut As New SqlCommand("SELECT * FROM Parametre where Param='Fatura Satır Sayısı'", sunucubaglantisi)
        Dim okuyucu As SqlDataReader = sunucukomut.ExecuteReader
        While okuyucu.Read
            SabitlerYeri = Sabitler.TBLSABITLERBindingSource.Current
            SabitlerYeri("FaturaKalemSayisi") = okuyucu("Deger")
            Sabitler.TBLSABITLERBindingSource.EndEdit()
        End While
        okuyucu.Close()
    End Sub

    ''' <summary>
    ''' Empties the local till table, then refills the dataset so it holds no stale rows. It then
    ''' adds every server till with zero totals, writes them with Update, accepts the changes and
    ''' reloads.
    ''' </summary>
    Private Sub OnlineKasaOku()
        KasaIslemleri.TBLKASATableAdapter.TabloBosalt()
        KasaIslemleri.TBLKASATableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASA)

        Dim kasaoku As New SqlCommand("select * from KASAT", sunucubaglantisi)
        Dim okuyucu As SqlDataReader = kasaoku.ExecuteReader
        While okuyucu.Read
            Dim EklemeYeri As DataRowView = KasaIslemleri.TBLKASABindingSource.AddNew

            EklemeYeri("KasaKodu") = okuyucu("KASAKODU")
            EklemeYeri("KasaAdi") = okuyucu("KASAADI")
            ' The server's KasaPos column becomes the local till type.
            EklemeYeri("KasaTuru") = okuyucu("KasaPos")
            EklemeYeri("Giren") = 0
            EklemeYeri("Cikan") = 0
            EklemeYeri("Bakiye") = 0

            EklemeYeri.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        End While
        okuyucu.Close()
        ' Update inserts the rows added above. AcceptChanges then marks them unchanged, so a later
        ' Update does not insert them again.
        KasaIslemleri.TBLKASATableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASA)
        KasaIslemleri.PocketDataSet.AcceptChanges()
        KasaIslemleri.TBLKASATableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASA)
    End Sub

    ''' <summary>
    ''' Fetches the user's defaults and document counters into the fields first, then copies them
    ''' into the Current settings row. The copy sits inside a loop over all tills, so the same
    ''' values are written once per till, and nothing is written when the till table is empty.
    ''' </summary>
    Private Sub KullaniciVarsayilanAl()
        DepoGetir()
        SaticiGetir()
        KasaGetir()
        PosKoduGetir()
        PosAdiGetir()
        TopluSeriGetir()
        Dim SabitlerYeri As DataRowView
        Dim sunucukomut As New SqlCommand("select * from KASAT", sunucubaglantisi)
        Dim okuyucu As SqlDataReader = sunucukomut.ExecuteReader
        While okuyucu.Read
            SabitlerYeri = Sabitler.TBLSABITLERBindingSource.Current
            SabitlerYeri("VDepoKodu") = VDepoKodu
            SabitlerYeri("VDepoAdi") = VDepoAdi
            SabitlerYeri("VSaticiKodu") = VSaticiKodu
            SabitlerYeri("VSaticiAdi") = VSaticiAdi
            ' Currency code and name are fixed values, not read from the server.
            SabitlerYeri("VDovizKodu") = "$"
            SabitlerYeri("VDovizAdi") = "USD"
            SabitlerYeri("VKasaKodu") = VKasaKodu
            SabitlerYeri("VKasaAdi") = VKasaAdi
            SabitlerYeri("VVisaKodu") = VPosKodu
            SabitlerYeri("VVisaAdi") = VPosAdi
            SabitlerYeri("SSeri") = SiparisSeri
            SabitlerYeri("SNo") = SiparisNo
            SabitlerYeri("ISeri") = IrsaliyeSeri
            SabitlerYeri("INo") = IrsaliyeNo
            SabitlerYeri("FSeri") = FaturaSeri
            SabitlerYeri("FNo") = FaturaNo
            SabitlerYeri("BordroNo") = BordroNo
            SabitlerYeri("PortfoyNo") = PortfoyNo
            SabitlerYeri("BelgeNo") = BelgeNo
            Sabitler.TBLSABITLERBindingSource.EndEdit()
        End While
        okuyucu.Close()
    End Sub

    ''' <summary>
    ''' Resets both fields to "", so a user without a default store gets empty values. When present,
    ''' the first row's Deger fills both the code and the name.
    ''' </summary>
    Public Sub DepoGetir()
        Dim kullanicikodu As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Depo' and KullaniciNo=@KullaniciNo"
        Dim rowDepo As DataRow
        Dim dtDepo As New DataTable
        Dim adapterDepo As New SqlDataAdapter(kullanicikodu, sunucubaglantisi)
        adapterDepo.SelectCommand.Parameters.Add(New SqlParameter("@KullaniciNo", cmbkullanici.SelectedValue))
        Dim setDepo As New DataSet
        adapterDepo.Fill(setDepo, "KullaniciAyarlari")
        Dim srcDepo As New BindingSource(setDepo, "KullaniciAyarlari")
        dtDepo = setDepo.Tables("KullaniciAyarlari")
        VDepoKodu = ""
        VDepoAdi = ""
        If dtDepo.Rows.Count = 0 Then Exit Sub
        rowDepo = dtDepo.Rows(0)
        VDepoKodu = rowDepo("Deger").ToString
        VDepoAdi = rowDepo("Deger").ToString
    End Sub

    ''' <summary>
    ''' Runs the code lookup and then the name lookup, and each one resets its field before
    ''' querying.
    ''' </summary>
    Public Sub SaticiGetir()
        SaticiKoduGetir()
        SaticiAdiGetir()
    End Sub

    ''' <summary>
    ''' Same lookup pattern as DepoGetir, keyed on the seller-code setting. Only the first matching
    ''' row is used.
    ''' </summary>
    Private Sub SaticiKoduGetir()
        Dim kullanicikodu As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Satıcı Kodu' and KullaniciNo=@KullaniciNo"
        Dim rowSaticiKodu As DataRow
        Dim dtSaticiKodu As New DataTable
        Dim adapterSaticiKodu As New SqlDataAdapter(kullanicikodu, sunucubaglantisi)
        adapterSaticiKodu.SelectCommand.Parameters.Add(New SqlParameter("@KullaniciNo", cmbkullanici.SelectedValue))
        Dim setSaticiKodu As New DataSet
        adapterSaticiKodu.Fill(setSaticiKodu, "KullaniciAyarlari")
        Dim srcSaticiKodu As New BindingSource(setSaticiKodu, "KullaniciAyarlari")
        dtSaticiKodu = setSaticiKodu.Tables("KullaniciAyarlari")
        VSaticiKodu = ""
        If dtSaticiKodu.Rows.Count = 0 Then Exit Sub
        rowSaticiKodu = dtSaticiKodu.Rows(0)
        VSaticiKodu = rowSaticiKodu("Deger").ToString
    End Sub

    Private Sub SaticiAdiGetir()
        Dim kullanicikodu As String = "select * from KullaniciAyarlari Where Ayar='Varsayilan Satıcı Adı' and KullaniciNo=@KullaniciNo"
        Dim rowSaticiAdi As DataRow
        Dim dtSaticiAdi As New DataTable
        Dim adapterSaticiAdi As New SqlDataAdapter(kullanicikodu, sunucubaglantisi)
        adapterSaticiAdi.SelectCommand.Parameters.Add(New SqlParameter("@KullaniciNo", cmbkullanici.SelectedValue))
        Dim setSaticiAdi As New DataSet
        adapterSaticiAdi.Fill(setSaticiAdi, "KullaniciAyarlari")
        Dim srcSaticiAdi As New BindingSource(setSaticiAdi, "KullaniciAyarlari")
        dtSaticiAdi = setSaticiAdi.Tables("KullaniciAyarlari")
        VSaticiAdi = ""
        If dtSaticiAdi.Rows.Count = 0 Then Exit Sub
        rowSaticiAdi = dtSaticiAdi.Rows(0)
        VSaticiAdi = rowSaticiAdi("Deger").ToString
    End Sub

    ''' <summary>
    ''' Runs the till code lookup and then the till name lookup.
    ''' </summary>
    Public Sub KasaGetir()
        KasaKoduGetir()
        KasaAdiGetir()
    End Sub

    ''' <summary>
    ''' First matching row only. With no row the code stays "".
    ''' </summary>
    Private Sub KasaKoduGetir()
        Dim kullanicikodu As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Kasa Kodu' and KullaniciNo=@KullaniciNo"
        Dim rowKasaKodu As DataRow
        Dim dtKasaKodu As New DataTable
        Dim adapterKasaKodu As New SqlDataAdapter(kullanicikodu, sunucubaglantisi)
        adapterKasaKodu.SelectCommand.Parameters.Add(New SqlParameter("@KullaniciNo", cmbkullanici.SelectedValue))
        Dim setKasaKodu As New DataSet
        adapterKasaKodu.Fill(setKasaKodu, "KullaniciAyarlari")
        Dim srcKasaKodu As New BindingSource(setKasaKodu, "KullaniciAyarlari")
        dtKasaKodu = setKasaKodu.Tables("KullaniciAyarlari")
        VKasaKodu = ""
        If dtKasaKodu.Rows.Count = 0 Then Exit Sub
        rowKasaKodu = dtKasaKodu.Rows(0)
        VKasaKodu = rowKasaKodu("Deger").ToString
    End Sub

    Private Sub KasaAdiGetir()
        Dim kullanicikodu As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Kasa Adi' and KullaniciNo=@KullaniciNo"
        Dim rowKasaAdi As DataRow
        Dim dtKasaAdi As New DataTable
        Dim adapterKasaAdi As New SqlDataAdapter(kullanicikodu, sunucubaglantisi)
        adapterKasaAdi.SelectCommand.Parameters.Add(New SqlParameter("@KullaniciNo", cmbkullanici.SelectedValue))
        Dim setKasaAdi As New DataSet
        adapterKasaAdi.Fill(setKasaAdi, "KullaniciAyarlari")
        Dim srcKasaAdi As New BindingSource(setKasaAdi, "KullaniciAyarlari")
        dtKasaAdi = setKasaAdi.Tables("KullaniciAyarlari")
        VKasaAdi = ""
        If dtKasaAdi.Rows.Count = 0 Then Exit Sub
        rowKasaAdi = dtKasaAdi.Rows(0)
        VKasaAdi = rowKasaAdi("Deger").ToString
    End Sub

    ''' <summary>
    ''' Reads the card-payment till code for the selected user, or "" when none is set.
    ''' </summary>
    Public Sub PosKoduGetir()
        Dim kullanicikodu As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Visa Kasa Kodu' and KullaniciNo=@KullaniciNo"
        Dim rowPosKodu As DataRow
        Dim dtPosKodu As New DataTable
        Dim adapterPosKodu As New SqlDataAdapter(kullanicikodu, sunucubaglantisi)
        adapterPosKodu.SelectCommand.Parameters.Add(New SqlParameter("@KullaniciNo", cmbkullanici.SelectedValue))
        Dim setPosKodu As New DataSet
        adapterPosKodu.Fill(setPosKodu, "KullaniciAyarlari")
        Dim srcPosKodu As New BindingSource(setPosKodu, "KullaniciAyarlari")
        dtPosKodu = setPosKodu.Tables("KullaniciAyarlari")
        VPosKodu = ""
        If dtPosKodu.Rows.Count = 0 Then Exit Sub
        rowPosKodu = dtPosKodu.Rows(0)
        VPosKodu = rowPosKodu("Deger").ToString
    End Sub

    ''' <summary>
    ''' Reads the card-payment till name for the selected user, or "" when none is set.
    ''' </summary>
    Public Sub PosAdiGetir()
        Dim kullanicikodu As String = "select * from KullaniciAyarlari Where Ayar='Varsayılan Visa Kasa Adi' and KullaniciNo=@KullaniciNo"
        Dim rowPosAdi As DataRow
        Dim dtPosAdi As New DataTable
        Dim adapterPosAdi As New SqlDataAdapter(kullanicikodu, sunucubaglantisi)
        adapterPosAdi.SelectCommand.Parameters.Add(New SqlParameter("@KullaniciNo", cmbkullanici.SelectedValue))
        Dim setPosAdi As New DataSet
        adapterPosAdi.Fill(setPosAdi, "KullaniciAyarlari")
        Dim srcPosAdi As New BindingSource(setPosAdi, "KullaniciAyarlari")
        dtPosAdi = setPosAdi.Tables("KullaniciAyarlari")
        VPosAdi = ""
        If dtPosAdi.Rows.Count = 0 Then Exit Sub
        rowPosAdi = dtPosAdi.Rows(0)
        VPosAdi = rowPosAdi("Deger").ToString
    End Sub

    ''' <summary>
    ''' ISNULL defaults series to 'A' and numbers to 1. The order series is taken from the invoice
    ''' series column, and BelgeNo is always "1". Each row read overwrites the fields, so the last
    ''' row wins, and with no rows the fields keep their earlier values.
    ''' </summary>
    Public Sub TopluSeriGetir()
        Dim okuyucu As SqlDataReader
        Dim toplusayi As New SqlCommand("SELECT ISNULL(FatSerNo,'A') as FatSerNo,ISNULL(SiparisNumarasi,1) as SiparisNumarasi,ISNULL(FATURANO,1) as FATURANO,ISNULL(IrsSerNo,'A') as IrsSerNo,ISNULL(IrsaliyeNo,1) as IrsaliyeNo,ISNULL(BORDRONO,1) as BORDRONO,ISNULL(PORTFOYNO,1) as PORTFOYNO FROM ADIGSABITLER", sunucubaglantisi)
        okuyucu = toplusayi.ExecuteReader
        Do While okuyucu.Read
            SiparisSeri = okuyucu("FatSerNo")
            SiparisNo = okuyucu("SiparisNumarasi")
            BelgeNo = "1"
            FaturaSeri = okuyucu("FatSerNo")
            FaturaNo = okuyucu("FATURANO")
            IrsaliyeSeri = okuyucu("IrsSerNo")
            IrsaliyeNo = okuyucu("IrsaliyeNo")
            BordroNo = okuyucu("BORDRONO")
            PortfoyNo = okuyucu("PORTFOYNO")
        Loop
        okuyucu.Close()
    End Sub

    ''' <summary>
    ''' Enables the on-screen input panel while the server or password box has focus. It is disabled
    ''' again when the password box loses focus or settings are saved.
    ''' </summary>
    Private Sub txtsunucu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsunucu.GotFocus
        inputPanel1.Enabled = True
    End Sub

    Private Sub txtsifre_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsifre.GotFocus
        inputPanel1.Enabled = True
    End Sub

    Private Sub txtsifre_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsifre.LostFocus
        inputPanel1.Enabled = False
    End Sub
End Class
