' What the test classes do alike around their own steps: the login from the Login screen (offline, or
' online with the settings Login's "<>" panel saves), taps on AnaMenu's lists, and the central-server
' stand-in's catalog made ready for an online login.
Public NotInheritable Class Steps
    ' Starts the program, opens the user list, picks its last user, types the password and presses "Giriş".
    Public Shared Sub Login(ByVal sifre As String)
        Dim login As DalviNia.Login = Ui.StartProgram()
        Ui.Raise(login.cmbkullanici, "GotFocus")
        login.cmbkullanici.SelectedIndex = login.cmbkullanici.Items.Count - 1
        login.txtsifre.Text = sifre
        Ui.Raise(login.btngiris, "Click")
    End Sub

    ' The settings saved from Login's "<>" panel (its boxes are bound to TBLSABITLER): this server, the
    ' firma, "Online Bağlantı" ticked.
    Public Shared Sub OnlineSettings(ByVal sunucu As String, ByVal firma As String)
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET Sunucu = @p0, Firma = @p1, Online = 1", sunucu, firma)
    End Sub

    ' Activates an item of a list, as a tap on it does.
    Public Shared Sub Tap(ByVal liste As ListView, ByVal madde As String)
        liste.FocusedItem = liste.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = madde)
        Ui.Raise(liste, "ItemActivate")
    End Sub

    ' A main-menu item, then (when given) an item of the list it shows, as a tap on each.
    Public Shared Sub Menu(ByVal modul As String, Optional ByVal liste As ListView = Nothing, Optional ByVal madde As String = Nothing)
        Tap(DalviNia.My.MyProject.Forms.AnaMenu.lstAna, modul)
        If liste IsNot Nothing Then Tap(liste, madde)
    End Sub

    ' The user's settings that the online login reads: "1" allows, "0" refuses.
    Public Shared ReadOnly Settings As String()() = {({"Varsayılan Depo", "01"}), ({"Varsayılan Satıcı Kodu", "01"}), ({"Varsayilan Satıcı Adı", "SATICI"}),
                                                     ({"Varsayılan Kasa Kodu", "01"}), ({"Varsayılan Kasa Adi", "MERKEZ"}), ({"Varsayılan Visa Kasa Kodu", "02"}),
                                                     ({"Varsayılan Visa Kasa Adi", "POS"}), ({"Alış Fiyatı Görsün", "1"}), ({"Araç Adı", ""}), ({"Araç Km Takibi", "0"}),
                                                     ({"Araç Plaka", ""}), ({"CariKart Seçebilirmi", "1"}), ({"ET Peşin İskonto", "0"}), ({"Fatura Varsayılan Kdv", "H"}),
                                                     ({"Fiyat Değişikliği", "1"}), ({"Günü Geçen Tutar Risk Limitinden Düşsün", "0"}), ({"Iskonto Otomatik Uygulansın", "1"}),
                                                     ({"KDV Oran Değişikliği", "1"}), ({"Min/Maks", "0"}), ({"Müşteri Kartı Aktif", "1"}), ({"Petrol Satışı Uygulansın", "0"}),
                                                     ({"Petrol Yazar Kasa No", "1"}), ({"Risk Limiti Uygulansın", "0"}), ({"Risk Limiti Uygulansın Gecebilir", "1"}),
                                                     ({"Rut Dışına Çıkabilir", "1"}), ({"Satır İskontosu Aktif", "1"}), ({"Sipariş Varsayılan Kdv", "H"}), ({"Stok Kontrolü Yap", "0"}),
                                                     ({"Stok Seçimi Yapabilir", "1"}), ({"Stok Uyarısı geçebilsin", "1"}), ({"Tahsilat Silebilir", "1"}),
                                                     ({"Varsayılan Cari Fiyat Grubu", ""}), ({"Yazıcı Portu", "COM1"}), ({"Yazıcı Portu2", "COM2"}), ({"Yeni Cari Kart Açma", "1"})}

    ' Runs body (as Ui.Run does) while the server catalog's transaction counter cannot be advanced:
    ' an UPDATE of ADIGSABITLER aborts.
    Public Shared Sub IslemNoKilitli(ByVal catalog As String, ByVal body As Action)
        Reddedilir(catalog, "UPDATE ON ADIGSABITLER", body)
    End Sub

    ' Runs body (as Ui.Run does) while the server catalog's table takes no new row: an INSERT aborts.
    Public Shared Sub EklemeReddedilir(ByVal catalog As String, ByVal table As String, ByVal body As Action)
        Reddedilir(catalog, "INSERT ON " & table, body)
    End Sub

    ' Runs body (as Ui.Run does) while the server catalog aborts the statements olay names, e.g. "INSERT ON KASA".
    Private Shared Sub Reddedilir(ByVal catalog As String, ByVal olay As String, ByVal body As Action)
        Db.Sql(catalog, "CREATE TRIGGER Reddedilir BEFORE " & olay & " BEGIN SELECT RAISE(ABORT, 'reddedildi'); END")
        Try
            Ui.Run(body)
        Finally
            Db.Sql(catalog, "DROP TRIGGER Reddedilir")
        End Try
    End Sub

    ' A user's settings (name, value) in a server catalog's KullaniciAyarlari.
    Public Shared Sub AddSettings(ByVal catalog As String, ByVal kullaniciNo As Integer, ByVal ayarlar As IEnumerable(Of String()))
        For Each ayar As String() In ayarlar
            Db.Sql(catalog, "INSERT INTO KullaniciAyarlari (KullaniciNo, Ayar, Deger) VALUES (@p0, @p1, @p2)", kullaniciNo, ayar(0), ayar(1))
        Next
    End Sub

    ' The users ZEHRA (No 1) and AHMET (No 2, password 1, the list's second) in a server catalog, AHMET with his settings.
    Public Shared Sub AddUser(ByVal catalog As String, ByVal ayarlar As IEnumerable(Of String()))
        Db.Sql(catalog, "INSERT INTO Kullanicilar (No, GirisAdi, AdsSifre) VALUES (1, 'ZEHRA', '5'), (2, 'AHMET', '1')")
        AddSettings(catalog, 2, ayarlar)
    End Sub

    ' The server's catalog Ent_<firma> made ready for AHMET's online login (a test class keeps its
    ' catalog across its tests): the tables filled here and the tables given emptied, AHMET with Settings,
    ' the registers 01 MERKEZ (cash) and 02 POS (card), TL at 1 and shift 7.
    Public Shared Function ServerCatalog(ByVal server As CentralServer, ByVal firma As String, ByVal ParamArray tables() As String) As String
        Dim catalog As String = server.Catalog(firma)
        For Each table As String In {"Kullanicilar", "KullaniciAyarlari", "KASAT", "DOVIZT", "Parametre"}.Concat(tables)
            Db.Sql(catalog, "DELETE FROM " & table)
        Next
        AddUser(catalog, Settings)
        Db.Sql(catalog, "INSERT INTO KASAT (KASAKODU, KASAADI, KasaPos) VALUES ('01', 'MERKEZ', 'N'), ('02', 'POS', 'V')")
        Db.Sql(catalog, "INSERT INTO DOVIZT (DovizKodu, GunFiyati) VALUES ('TL', 1)")
        Db.Sql(catalog, "INSERT INTO Parametre (Param, Deger) VALUES ('Vardiya No', '7')")
        Return catalog
    End Function
End Class
