Imports System.IO

' L2-L11 offline: server settings, login, odometer, quit, module menu, backup, load-list print and
' the two keypads, from the Login screen as the user runs them.
Public Class LoginTests
    Inherits ProgramTest
    Implements IClassFixture(Of SerialPrinter)
    ''' <summary>
    ''' This is the class fixture, shared by every test here. Its Port goes into
    ''' TBLSABITLER.YaziciPortu, and its Text collects everything printed so far. Tests that want
    ''' only their own output take Text.Length first and read from there.
    ''' </summary>
    Private ReadOnly Printer As SerialPrinter

    Public Sub New(ByVal printer As SerialPrinter)
        Me.Printer = printer
        ' The xUnit runner constructs this class again for each test, so this local user row is
        ' back before every test. The offline tests sign in with the password "1" it holds; the
        ' refused-login test gives "2".
        Db.Sql(Db.Local, "INSERT INTO TBLKULLANICILAR (KullaniciNo, KullaniciAdi, Sifre) VALUES (@p0, @p1, @p2)", 7, "AYSE", "1")
    End Sub

    ' Typing into a box and pressing a button as the user does: each takes the focus first, so a
    ' bound box hands its text to its row when the button is pressed.
    Friend Shared Sub Yaz(ByVal kutu As Control, ByVal metin As String)
        kutu.Focus()
        kutu.Text = metin
    End Sub

    Friend Shared Sub Bas(ByVal dugme As Control)
        dugme.Focus()
        ' Ui.Raise fires the named event directly, so the Focus call just before it is what moves
        ' the focus off the last edited box.
        Ui.Raise(dugme, "Click")
    End Sub

    <Fact>
    Public Sub L2_server_settings_are_saved()
        Ui.Run(Sub()
                   Dim login As DalviNia.Login = Ui.StartProgram()
                   ' Raising Click on the "<>" button opens the server panel, as the next
                   ' assertion checks.
                   Ui.Raise(login.btnonline, "Click")
                   Assert.True(login.pnlonline.Visible)
                   Yaz(login.txtsunucu, "127.0.0.1,1433")
                   Yaz(login.txtfirma, "ACME")
                   ' A check box gets the same focus-then-change treatment as Yaz gives a text
                   ' box.
                   login.chkonlineaktif.Focus()
                   login.chkonlineaktif.Checked = True
                   Bas(login.btnkaydet)
                   ' The panel closes only when the save is accepted; the refused case leaves it
                   ' open.
                   Assert.False(login.pnlonline.Visible)
               End Sub)
        ' This reads after Ui.Run returns, so it sees what the program stored. In SQLite, (Online
        ' = 1) gives 1 when the flag is set, so the three parts must all have been saved together.
        Assert.Equal("127.0.0.1,1433|ACME|1", Db.Sql(Db.Local, "SELECT Sunucu || '|' || Firma || '|' || (Online = 1) FROM TBLSABITLER"))
    End Sub

    <Fact>
    Public Sub L2_online_without_firma_is_refused()
        Ui.Run(Sub()
                   Dim login As DalviNia.Login = Ui.StartProgram()
                   Ui.Raise(login.btnonline, "Click")
                   Yaz(login.txtsunucu, "127.0.0.1")
                   login.chkonlineaktif.Focus()
                   login.chkonlineaktif.Checked = True
                   Bas(login.btnkaydet)
                   ' With a server but no company, the save is refused and the panel stays open.
                   Assert.True(login.pnlonline.Visible)
               End Sub)
        Assert.Equal({"Online Bağlanı Aktif Olması İçin Sunucu ve Firma Girmelisiniz"}, Ui.Boxes)
        ' The online flag was never written as set.
        Assert.Equal(False, Db.Sql(Db.Local, "SELECT Online FROM TBLSABITLER"))
    End Sub

    <Fact>
    Public Sub L3_offline_login_opens_the_menu_with_the_customers_loaded()
        ' The customer is inserted before the program starts, so the login loads it.
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariKodu, CariAdi, RutIci) VALUES ('C1', 'BAKKAL', 'E')")
        Ui.Run(Sub()
                   Steps.Login("1")
                   Assert.True(DalviNia.My.MyProject.Forms.AnaMenu.Visible)
                   Assert.False(DalviNia.My.MyProject.Forms.Login.Visible)
                   ' Customer lookups elsewhere (CariIslemler, EvrakAktar) read CariKartlar's table.
                   Assert.Equal("BAKKAL", DalviNia.My.MyProject.Forms.CariKartlar.TBLCARIKARTLARBindingSource(0)("CariAdi"))
                   ' The shipped rights open the line discounts.
                   Assert.False(DalviNia.My.MyProject.Forms.SatirAktar.txtsatirisk1.ReadOnly)
               End Sub)
        ' No message box at all means the offline login went through without a warning.
        Assert.Empty(Ui.Boxes)
    End Sub

    <Fact>
    Public Sub L3_a_wrong_password_is_refused()
        Ui.Run(Sub()
                   Steps.Login("2")
                   Assert.True(DalviNia.My.MyProject.Forms.Login.Visible)
               End Sub)
        ' Exactly one message box is shown, and the Login screen stays in front.
        Assert.Equal({"Girmiş Olduğunuz Şifre Hatalı!"}, Ui.Boxes)
    End Sub

    <Fact>
    Public Sub L5_start_km_after_login_and_end_km_on_exit()
        ' KmTakibi = 'E' turns on the odometer step that follows the login.
        Db.Sql(Db.Local, "UPDATE TBLYETKILER SET KmTakibi = 'E'")
        Ui.Run(Sub()
                   Steps.Login("1")
                   Dim sabitler As DalviNia.Sabitler = DalviNia.My.MyProject.Forms.Sabitler
                   Assert.True(sabitler.Visible)
                   Assert.Equal("Rut Başlangıç Km Giriniz", sabitler.Label1.Text)
                   sabitler.txtkm.Text = "12500"
                   Ui.Raise(sabitler.Button1, "Click")
                   Assert.True(DalviNia.My.MyProject.Forms.AnaMenu.Visible)
                   ' No answer is queued here, so the quit confirmation lets the exit go on to the
                   ' end-km prompt.
                   Steps.Menu("Çıkış")
                   Assert.Equal("Rut Bitiş Km Giriniz", sabitler.Label1.Text)
                   ' 12400 is below the starting 12500, so it is refused with the second message,
                   ' and the form stays open.
                   sabitler.txtkm.Text = "12400"
                   Ui.Raise(sabitler.Button1, "Click")
                   ' 12620 is at least 12500, so it is accepted and the form is disposed.
                   sabitler.txtkm.Text = "12620"
                   Ui.Raise(sabitler.Button1, "Click")
                   Assert.True(sabitler.IsDisposed)
               End Sub)
        Assert.Equal({"Çıkmak İstediğinize Emin Misiniz?", "Bitiş Km'si Başlangıç Km'sinden Küçük Olamaz!"}, Ui.Boxes)
        ' The SQLite comparison gives the integer 1 only when both kms are stored. The refused
        ' 12400 never reached the table.
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT RutBaslangicKm = 12500 AND RutBitisKm = 12620 FROM TBLSABITLER"))
    End Sub

    <Fact>
    Public Sub L6_quit_saves_the_local_tables_first()
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariKodu, CariAdi, RutIci) VALUES ('C1', 'BAKKAL', 'E')")
        Ui.Run(Sub()
                   Steps.Login("1")
                   Dim menu As DalviNia.AnaMenu = DalviNia.My.MyProject.Forms.AnaMenu
                   ' A customer card changed on the device and not yet written.
                   Dim kart As BindingSource = DalviNia.My.MyProject.Forms.CariKartlar.TBLCARIKARTLARBindingSource
                   ' EndEdit commits the change to the bound row only. The database still holds
                   ' the old name until the quit writes the tables.
                   kart(0)("CariAdi") = "MARKET"
                   kart.EndEdit()
                   Steps.Menu("Çıkış")
                   Assert.True(menu.IsDisposed)
               End Sub)
        Assert.Equal({"Çıkmak İstediğinize Emin Misiniz?"}, Ui.Boxes)
        ' "MARKET" in the file proves the quit saved the pending row before the menu was disposed.
        Assert.Equal("MARKET", Db.Sql(Db.Local, "SELECT CariAdi FROM TBLCARIKARTLAR"))
    End Sub

    <Fact>
    Public Sub L6_the_logo_double_click_asks_and_No_stays()
        ' The queued No is the answer the confirmation box receives.
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Run(Sub()
                   Steps.Login("1")
                   Ui.Raise(DalviNia.My.MyProject.Forms.AnaMenu.PictureBox1, "DoubleClick")
                   ' Answering No keeps the menu open.
                   Assert.True(DalviNia.My.MyProject.Forms.AnaMenu.Visible)
               End Sub)
        Assert.Equal({"Çıkmak İstediğinize Emin Misiniz?"}, Ui.Boxes)
    End Sub

    <Fact>
    Public Sub L7_each_menu_item_opens_its_screen()
        ' Kasa İşlemleri opens on the first register (the online login brings them).
        Db.Sql(Db.Local, "INSERT INTO TBLKASA (KasaKodu, KasaAdi, KasaTuru) VALUES ('01', 'MERKEZ', 'K')")
        Ui.Run(Sub()
                   Steps.Login("1")
                   Dim m As DalviNia.AnaMenu = DalviNia.My.MyProject.Forms.AnaMenu
                   ' Each tuple holds the menu group, its list, the item and the name of the form
                   ' expected to open. Both the order and the invoice items open Fatura, and both
                   ' cheque items open CekSenet.
                   For Each madde In {("Cari", m.lstCari, "Cari Kartlar", "CariKartlar"), ("Cari", m.lstCari, "Cari İşlemler", "CariIslemler"),
                                      ("Cari", m.lstCari, "Ziyaret İşlemleri", "Ziyaret"), ("Stok", m.lstStok, "Stok Kartları", "StokKartlari"),
                                      ("Stok", m.lstStok, "Depo Virman", "DepoVirman"), ("Sipariş", m.lstSiparis, "Sipariş İşlemleri", "Fatura"),
                                      ("Fatura", m.lstFatura, "Fatura İşlemleri", "Fatura"), ("Kasa", m.lstKasa, "Kasa İşlemleri", "KasaIslemleri"),
                                      ("Çek-Senet", m.lstBordrolar, "Bordrolar", "CekSenet"), ("Çek-Senet", m.lstBordrolar, "Çekler-Senetler", "CekSenet"),
                                      ("Gelir-Gider", m.lstGelirGider, "Gelir-Gider İşlemleri", "GelirGider"),
                                      ("Raporlar", m.lstRapor, "Genel Alış-Satış", "AlisSatisRaporu"), ("Raporlar", m.lstRapor, "Detaylı Alış-Satış", "AlisSatisDetayRaporu")}
                       Steps.Menu(madde.Item1, madde.Item2, madde.Item3)
                       ' OpenForms looks the form up by name and gives Nothing when that form is
                       ' not open.
                       Dim ekran As Form = Application.OpenForms(madde.Item4)
                       Assert.True(ekran IsNot Nothing AndAlso ekran.Visible, madde.Item3 & " opens " & madde.Item4)
                       ' The screen is hidden and the menu shown again, so the next item starts
                       ' from the menu as the user would.
                       ekran.Hide()
                       m.Show()
                   Next
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    <Fact>
    Public Sub L7_Depo_Virman_needs_the_right()
        ' With VirmanYapabilir = 'H', the Depo Virman item is refused and the menu stays in front.
        Db.Sql(Db.Local, "UPDATE TBLYETKILER SET VirmanYapabilir = 'H'")
        Ui.Run(Sub()
                   Steps.Login("1")
                   Steps.Menu("Stok", DalviNia.My.MyProject.Forms.AnaMenu.lstStok, "Depo Virman")
                   Assert.True(DalviNia.My.MyProject.Forms.AnaMenu.Visible)
               End Sub)
        Assert.Equal({"Bu kısmı kullanmaya yetkiniz yok !"}, Ui.Boxes)
    End Sub

    <Fact>
    Public Sub L8_backup_copies_the_database_to_the_storage_card()
        ' The program's folder on the handheld; a database deployed there by ./start is left as it is.
        Dim veri As String = "/FlashDisk/Entegre/PocketData.sdf"
        ' kopya is True only when this test puts the database in place itself, so the Finally
        ' block deletes only a copy it made.
        Dim kopya As Boolean = Not File.Exists(veri)
        If kopya Then File.Copy(Db.Local, veri)
        ' Ent_<day><month>_<hour><minute>.sdf, each two digits, for the minute the backup is taken in.
        Dim ad As Func(Of Date, String) = Function(t) "/Storage Card/Entegre/Ent_" & t.ToString("ddMM_HHmm") & ".sdf"
        ' The time is taken before the run. If the minute turns while the program works, the
        ' backup carries the later minute, so the check looks at both names.
        Dim once As Date = Now
        ' A file left by an earlier run in the same minute would make the existence check pass
        ' wrongly, so it is removed first.
        File.Delete(ad(once))
        Try
            Ui.Run(Sub()
                       Steps.Login("1")
                       Steps.Menu("Genel", DalviNia.My.MyProject.Forms.AnaMenu.lstSistem, "Yedek Al")
                   End Sub)
            Assert.Equal({"Yedek Oluşturuldu"}, Ui.Boxes)
            ' The name from before the run is used when it exists; otherwise the name for the
            ' current minute.
            Dim yedek As String = If(File.Exists(ad(once)), ad(once), ad(Now))
            ' The backup must be a byte-for-byte copy of the program's database.
            Assert.Equal(File.ReadAllBytes(veri), File.ReadAllBytes(yedek))
        Finally
            ' Both possible names are removed, whichever one the backup took.
            File.Delete(ad(once))
            File.Delete(ad(Now))
            If kopya Then File.Delete(veri)
        End Try
    End Sub

    <Fact>
    Public Sub L9_the_load_list_prints_the_stock_with_quantity()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Printer.Port)
        ' S2 has no stock, so the load list must leave it out, as the last text assertions check.
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokKodu, StokAdi, StokAdedi, AnaBirim) VALUES ('S1', 'ÇAY', 12, 'KG'), ('S2', 'ŞEKER', 0, 'KG')")
        ' A footer with its second group, whose last line ends in blocks 23 and 24.
        Db.Sql(Db.Local, "UPDATE TBLYAZICIALTTASARIM SET AltBlokSayisi = 6, A23Veri = 'BLOK23', A23VeriUzunluk = 6, A24Veri = 'BLOK24', A24VeriUzunluk = 6 WHERE TasarimNo = 3")
        Ui.Run(Sub()
                   Steps.Login("1")
                   Steps.Menu("Genel", DalviNia.My.MyProject.Forms.AnaMenu.lstSistem, "İrsaliye Yazdır")
               End Sub)
        ' The print arrives in the fixture's file only after the program has sent it, so this
        ' waits for the last footer block before reading.
        Db.WaitFor(Function() Printer.Text.Contains("BLOK23"), "The load list's footer")
        Assert.Contains("YUKLEME LISTESI", Printer.Text)
        Assert.Contains("TESLIM ALAN", Printer.Text)
        Assert.Contains("BLOK23BLOK24", Printer.Text)
        ' The pattern needs code, name, quantity and unit in order, separated by one or more
        ' spaces, with Ç printed as C.
        Assert.Matches("S1 +CAY +12 KG", Printer.Text)
        Assert.DoesNotContain("SEKER", Printer.Text)
        Assert.Empty(Ui.Boxes)
    End Sub

    ' L9 after a stock search that found one card: every card with stock is still printed.
    <Fact>
    Public Sub L9_the_load_list_after_a_stock_search()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Printer.Port)
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokKodu, StokAdi, StokAdedi, AnaBirim) VALUES ('K1', 'KAHVE', 3, 'KG'), ('K2', 'PIRINC', 45.75, 'KG')")
        ' The printer fixture is shared by the whole class, so only the text after this length
        ' belongs to this test.
        Dim once As Integer = Printer.Text.Length
        Ui.Run(Sub()
                   Steps.Login("1")
                   Steps.Menu("Stok", DalviNia.My.MyProject.Forms.AnaMenu.lstStok, "Stok Kartları")
                   ' The search box narrows the stock screen to K1; the load list must still print
                   ' K2.
                   DalviNia.My.MyProject.Forms.StokKartlari.txtkodbul.Text = "K1"
                   Steps.Menu("Genel", DalviNia.My.MyProject.Forms.AnaMenu.lstSistem, "İrsaliye Yazdır")
               End Sub)
        Db.WaitFor(Function() Printer.Text.Substring(once).Contains("TESLIM ALAN"), "The load list's footer")
        Assert.Matches("K1 +KAHVE +3 KG", Printer.Text.Substring(once))
        ' 45.75 is printed with a dot and its two decimals.
        Assert.Matches("K2 +PIRINC +45.75 KG", Printer.Text.Substring(once))
    End Sub

    ' L9 on a page of two items: two cards print on one page, its header once, with İ as I.
    <Fact>
    Public Sub L9_a_load_list_that_fills_its_page()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Printer.Port)
        ' KalemSayisi = 2 makes a page hold two items. Two cards with stock therefore fit on a
        ' single page.
        Db.Sql(Db.Local, "UPDATE TBLYAZICIDETAYTASARIM SET KalemSayisi = 2 WHERE TasarimNo = 3")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokKodu, StokAdi, StokAdedi, AnaBirim) VALUES ('S1', 'İNCİR', 4, 'KG'), ('S2', 'ÇAY', 12, 'KG')")
        Dim once As Integer = Printer.Text.Length
        Ui.Run(Sub()
                   Steps.Login("1")
                   Steps.Menu("Genel", DalviNia.My.MyProject.Forms.AnaMenu.lstSistem, "İrsaliye Yazdır")
               End Sub)
        Db.WaitFor(Function() Printer.Text.Substring(once).Contains("TESLIM ALAN"), "The load list's footer")
        Dim metin As String = Printer.Text.Substring(once)
        Assert.Matches("S1 +INCIR +4 KG", metin)
        ' The first and last positions of the header match only when it is printed once, meaning
        ' no second page was started.
        Assert.Equal(metin.IndexOf("YUKLEME LISTESI"), metin.LastIndexOf("YUKLEME LISTESI"))
    End Sub

    <Fact>
    Public Sub L9_no_printer_on_the_port_is_told()
        ' The printer fixture picks names from COM10 to COM99, so COM00 never matches a port with
        ' a device behind it.
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = 'COM00'")
        Ui.Run(Sub()
                   Steps.Login("1")
                   Steps.Menu("Genel", DalviNia.My.MyProject.Forms.AnaMenu.lstSistem, "İrsaliye Yazdır")
               End Sub)
        Assert.Equal({"Yazıcı Bağlantısı Yok"}, Ui.Boxes)
    End Sub

    <Fact>
    Public Sub L10_the_number_keypad_writes_back_to_each_box_that_opens_it()
        Ui.Run(Sub()
                   Steps.Login("1")
                   Dim f = DalviNia.My.MyProject.Forms
                   Dim m As DalviNia.AnaMenu = f.AnaMenu
                   ' The keypad is a single form shared by every box that opens it, so each box
                   ' must get its own digits back.
                   Dim sayisal As DalviNia.SayisalKlavye = f.SayisalKlavye
                   ' The entry screens take numbers once "Yeni" is pressed; the others at once.
                   For Each kutu In {("Gelir-Gider", m.lstGelirGider, "Gelir-Gider İşlemleri", f.GelirGider.btnyeni, {f.GelirGider.TutarTextBox}),
                                     ("Stok", m.lstStok, "Depo Virman", f.DepoVirman.btnyeni, {f.DepoVirman.txtfisno}),
                                     ("Fatura", m.lstFatura, "Fatura İşlemleri", f.Fatura.btnyeni, {f.Fatura.txtfisno, f.Fatura.txtekisk1, f.Fatura.txtekisk2, f.Fatura.txtekisk3, f.Fatura.txtekisktutar1, f.Fatura.txtekisktutar2, f.Fatura.txtekisktutar3}),
                                     ("Çek-Senet", m.lstBordrolar, "Çekler-Senetler", Nothing, {f.CekSenet.txttahsilattutar}),
                                     ("Fatura", m.lstFatura, "Fatura İşlemleri", Nothing, {f.EvrakAktar.txttutar, f.PetrolSatis.lblmiktar, f.SatirAktar.txtsatirfaturamiktari}),
                                     ("Cari", m.lstCari, "Cari İşlemler", f.CariIslemler.btnyeni, {f.CariIslemler.TutarTextBox, f.CariIslemler.BelgeNoTextBox})}
                       ' The menu is shown again before each entry, since the previous screen may
                       ' have covered it.
                       m.Show()
                       Steps.Menu(kutu.Item1, kutu.Item2, kutu.Item3)
                       ' Nothing in the fourth item means the boxes take numbers without pressing
                       ' Yeni first.
                       If kutu.Item4 IsNot Nothing Then Ui.Raise(kutu.Item4, "Click")
                       ' The fifth tuple goes through the invoice screen, but its boxes belong to
                       ' the forms it opens. Their GotFocus is raised directly.
                       For Each sayi As TextBox In kutu.Item5
                           Ui.Raise(sayi, "GotFocus")
                           Assert.True(sayisal.Visible, sayi.Name & " opens the keypad")
                           ' Pressing Button4 then Button2, then confirming with btntamam, puts
                           ' "42" in the box, per the assertion below.
                           Ui.Raise(sayisal.Button4, "Click")
                           Ui.Raise(sayisal.Button2, "Click")
                           Ui.Raise(sayisal.btntamam, "Click")
                           Assert.False(sayisal.Visible)
                           ' The box name is prefixed to both sides so a failure shows which box
                           ' got the wrong value.
                           Assert.Equal(sayi.Name & " 42", sayi.Name & " " & sayi.Text)
                           ' LostFocus releases the keypad, so the next box opens it for itself.
                           Ui.Raise(sayi, "LostFocus")
                       Next
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub L11_the_letter_keyboard_types_into_the_box_it_was_opened_for()
        ' Two customers with different codes let the code-search case below show a filter that
        ' keeps one card.
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariKodu, CariAdi, RutIci) VALUES ('C1', 'BAKKAL', 'E'), ('D2', 'MARKET', 'E')")
        Ui.Run(Sub()
                   Steps.Login("1")
                   Dim f = DalviNia.My.MyProject.Forms
                   Dim m As DalviNia.AnaMenu = f.AnaMenu
                   Dim harf As DalviNia.HarfKlavye = f.HarfKlavye
                   For Each kutu In {("Cari", m.lstCari, "Cari Kartlar", f.CariKartlar.txtkodbul), ("Cari", m.lstCari, "Cari Kartlar", f.CariKartlar.txtadibul),
                                     ("Stok", m.lstStok, "Stok Kartları", f.StokKartlari.txtkodbul), ("Stok", m.lstStok, "Stok Kartları", f.StokKartlari.txtadibul),
                                     ("Cari", m.lstCari, "Cari İşlemler", f.CariIslemler.txtkodbul), ("Cari", m.lstCari, "Cari İşlemler", f.CariIslemler.txtadibul),
                                     ("Cari", m.lstCari, "Cari İşlemler", f.CariIslemler.AciklamaTextBox),
                                     ("Fatura", m.lstFatura, "Fatura İşlemleri", f.Fatura.txtkodbul), ("Fatura", m.lstFatura, "Fatura İşlemleri", f.Fatura.txtadibul)}
                       m.Show()
                       Steps.Menu(kutu.Item1, kutu.Item2, kutu.Item3)
                       ' The description box takes text only after Yeni, so that one case presses
                       ' it first.
                       If kutu.Item4 Is f.CariIslemler.AciklamaTextBox Then Ui.Raise(f.CariIslemler.btnyeni, "Click")
                       Ui.Raise(kutu.Item4, "GotFocus")
                       Assert.True(harf.Visible, kutu.Item4.Name & " opens the keyboard")
                       ' These three key images type "C1" into the box, as asserted below, and
                       ' PictureBox39 closes the keyboard.
                       For Each tus As PictureBox In {harf.PictureBox41, harf.PictureBox35, harf.PictureBox2}
                           Ui.Raise(tus, "Click")
                       Next
                       Ui.Raise(harf.PictureBox39, "Click")
                       Assert.False(harf.Visible)
                       Assert.Equal("C1", kutu.Item4.Text)
                       ' The box taking the focus back does not open the keyboard again; leaving it lets the
                       ' next box open it.
                       Ui.Raise(kutu.Item4, "GotFocus")
                       Assert.False(harf.Visible)
                       Ui.Raise(kutu.Item4, "LostFocus")
                       ' Leaving the customer code search with "C1" filters the list to one card,
                       ' leaving D2 out.
                       If kutu.Item4 Is f.CariKartlar.txtkodbul Then Assert.Equal(1, f.CariKartlar.TBLCARIKARTLARBindingSource.Count)
                       ' The screen is hidden so the next entry starts from the menu.
                       kutu.Item4.FindForm().Hide()
                   Next
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub
End Class

' L4 online: the login against the central-server stand-in.
Public Class OnlineLoginTests
    Inherits ProgramTest
    Implements IClassFixture(Of CentralServer)
    ''' <summary>
    ''' This is the class fixture: one server process and data folder shared by the tests here.
    ''' </summary>
    Private ReadOnly Server As CentralServer

    Public Sub New(ByVal server As CentralServer)
        Me.Server = server
    End Sub

    <Fact>
    Public Sub L4_online_login_brings_the_users_settings_groups_and_registers_from_the_server()
        ' Catalog makes the company's database file from the schema the first time it is asked
        ' for, then gives its path.
        Dim ent As String = Server.Catalog("L4")
        ' The server users are numbered 2 and 3. The login below picks the second, number 3, whose
        ' password is "9".
        Db.Sql(ent, "INSERT INTO Kullanicilar (No, GirisAdi, AdsSifre) VALUES (2, 'ALI', '5'), (3, 'MEHMET', '9')")
        ' The user's settings: defaults, switches and values as the server holds them.
        Steps.AddSettings(ent, 3, {({"Varsayılan Depo", "D2"}), ({"Varsayılan Satıcı Kodu", "S7"}), ({"Varsayilan Satıcı Adı", "SATICI 7"}), ({"Varsayılan Kasa Kodu", "K1"}),
                                  ({"Varsayılan Kasa Adi", "KASA 1"}), ({"Varsayılan Visa Kasa Kodu", "V1"}), ({"Varsayılan Visa Kasa Adi", "POS 1"}),
                                  ({"Alış Fiyatı Görsün", "1"}), ({"Araç Km Takibi", "0"}), ({"CariKart Seçebilirmi", "1"}), ({"ET Peşin İskonto", "2"}), ({"Fiyat Değişikliği", "1"}),
                                  ({"Günü Geçen Tutar Risk Limitinden Düşsün", "0"}), ({"Iskonto Otomatik Uygulansın", "0"}), ({"KDV Oran Değişikliği", "0"}), ({"Müşteri Kartı Aktif", "0"}),
                                  ({"Petrol Satışı Uygulansın", "0"}), ({"Risk Limiti Uygulansın", "0"}), ({"Risk Limiti Uygulansın Gecebilir", "0"}), ({"Rut Dışına Çıkabilir", "1"}),
                                  ({"Satır İskontosu Aktif", "0"}), ({"Stok Kontrolü Yap", "0"}), ({"Stok Seçimi Yapabilir", "1"}), ({"Stok Uyarısı geçebilsin", "0"}),
                                  ({"Tahsilat Silebilir", "0"}), ({"Yeni Cari Kart Açma", "1"}), ({"Araç Adı", "KAMYONET"}), ({"Araç Plaka", "06 AB 123"}),
                                  ({"Fatura Varsayılan Kdv", "E"}), ({"Sipariş Varsayılan Kdv", "H"}), ({"Min/Maks", "0"}), ({"Petrol Yazar Kasa No", ""}),
                                  ({"Varsayılan Cari Fiyat Grubu", "TOPTAN"}), ({"Yazıcı Portu", "COM5:"}), ({"Yazıcı Portu2", "COM6:"})})
        Db.Sql(ent, "UPDATE ADIGSABITLER SET FatSerNo = 'F', FATURANO = 120")
        Db.Sql(ent, "INSERT INTO Parametre (Param, Deger) VALUES ('Tevkifat Oranı', '5'), ('Fatura Satır Sayısı', '30')")
        Db.Sql(ent, "INSERT INTO CariFiyatlari (FiyatGrupAdi, AlisFiyati, SatisFiyati) VALUES ('TOPTAN', 'F1Fiyat', 'F3Fiyat')")
        Db.Sql(ent, "INSERT INTO GRUP (NoId, GrupAdi, Turu) VALUES (4, 'İÇECEK', 'G')")
        Db.Sql(ent, "INSERT INTO KASAT (KASAKODU, KASAADI, KasaPos) VALUES ('K1', 'KASA 1', 'N'), ('V1', 'POS 1', 'V')")
        ' This points the local settings at this server and the "L4" company before the program
        ' starts.
        Steps.OnlineSettings(Server.Server, "L4")
        Ui.Run(Sub()
                   Dim login As DalviNia.Login = Ui.StartProgram()
                   ' Focusing the user list is what fills it from the server, in the order of the
                   ' assertion.
                   Ui.Raise(login.cmbkullanici, "GotFocus")
                   Assert.Equal({"ALI", "MEHMET"}, login.cmbkullanici.Items.Cast(Of Object)().Select(AddressOf login.cmbkullanici.GetItemText))
                   login.cmbkullanici.SelectedIndex = 1
                   ' Online ticked and saved again from the "<>" panel, then Giriş.
                   Ui.Raise(login.btnonline, "Click")
                   ' The box is already ticked because the online settings were stored before the
                   ' start.
                   Assert.True(login.chkonlineaktif.Checked)
                   LoginTests.Bas(login.btnkaydet)
                   login.txtsifre.Text = "9"
                   Ui.Raise(login.btngiris, "Click")
                   Assert.True(DalviNia.My.MyProject.Forms.AnaMenu.Visible)
               End Sub)
        Assert.Empty(Ui.Boxes)
        ' Each part maps one server value to its local column: default warehouse, seller,
        ' register, card register, the invoice series and number, withholding rate and line count
        ' from the parameters, the first printer port and the vehicle name. The rate is cast to an
        ' integer so 5 compares as "5".
        Assert.Equal("D2|S7|K1|V1|F|120|5|30|COM5:|KAMYONET", Db.Sql(Db.Local, "SELECT VDepoKodu || '|' || VSaticiKodu || '|' || VKasaKodu || '|' || VVisaKodu || '|' || FSeri || '|' || FNo || '|' || CAST(TevkifatOrani AS INT) || '|' || FaturaKalemSayisi || '|' || YaziciPortu || '|' || AracAdi FROM TBLSABITLER"))
        ' Switches sent as "1" by the server are stored as 'E' here.
        Assert.Equal("E|P|E", Db.Sql(Db.Local, "SELECT FiyatDegistir || '|' || Iskontolar || '|' || RutDisi FROM TBLYETKILER"))
        ' Only the date part is compared, since the stored server time carries the clock too.
        Assert.Equal(Today, CDate(Db.Sql(Db.Local, "SELECT ServerTarih FROM TBLYETKILER")).Date)
        Assert.Equal("TOPTAN F1Fiyat F3Fiyat", Db.Sql(Db.Local, "SELECT FiyatGrupAdi || ' ' || AlisFiyat || ' ' || SatisFiyat FROM TBLFIYATGRUP"))
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLGRUP WHERE GrupAdi = 'İÇECEK' AND Turu = 'G'"))
        ' The inner query orders the registers by code, so the joined text has a fixed order.
        Assert.Equal("K1 KASA 1 N, V1 POS 1 V", Db.Sql(Db.Local, "SELECT group_concat(KasaKodu || ' ' || KasaAdi || ' ' || KasaTuru, ', ') FROM (SELECT * FROM TBLKASA ORDER BY KasaKodu)"))
    End Sub

    ' L4 for a user whose settings lack one of the listed keys and the default warehouse: the login goes
    ' through, each missing value stored empty.
    <Fact>
    Public Sub L4_online_login_of_a_user_without_a_setting_or_a_default_warehouse()
        Dim ent As String = Steps.ServerCatalog(Server, "L4EKSIK")
        ' Both keys are deleted from the company's settings, so the server sends neither value.
        Db.Sql(ent, "DELETE FROM KullaniciAyarlari WHERE Ayar IN ('Araç Plaka', 'Varsayılan Depo')")
        Steps.OnlineSettings(Server.Server, "L4EKSIK")
        Ui.Run(Sub()
                   Steps.Login("1")
                   Assert.True(DalviNia.My.MyProject.Forms.AnaMenu.Visible)
               End Sub)
        Assert.Empty(Ui.Boxes)
        ' A single "|" means both columns were stored as empty text.
        Assert.Equal("|", Db.Sql(Db.Local, "SELECT VDepoKodu || '|' || AracPlaka FROM TBLSABITLER"))
    End Sub

    <Fact>
    Public Sub L4_no_server_is_told_when_the_user_list_is_opened()
        ' Port 1 on the loopback address is expected to have no server listening, so the user-list
        ' query fails.
        Steps.OnlineSettings("127.0.0.1,1", "L4")
        Ui.Run(Sub()
                   Dim login As DalviNia.Login = Ui.StartProgram()
                   Ui.Raise(login.cmbkullanici, "GotFocus")
                   ' A failed connection leaves the user list empty.
                   Assert.Equal(0, login.cmbkullanici.Items.Count)
               End Sub)
        Assert.NotEmpty(Ui.Boxes)
        ' More than one message box may come up, and each must carry the no-server text.
        Assert.All(Ui.Boxes, Sub(b) Assert.StartsWith("Server Yok veya Erişim Engellendi!", b))
    End Sub
End Class
