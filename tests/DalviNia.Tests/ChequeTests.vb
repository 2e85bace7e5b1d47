Imports DalviNia

' K1-K4: cheque and note slips (CekSenet, EvrakAktar), the portfolio with its note collections and sending a
' slip to the server.
Public Class ChequeTests
    Inherits ProgramTest
    Implements IClassFixture(Of SerialPrinter), IClassFixture(Of CentralServer)

    ''' <summary>
    ''' Serial printer fixture shared by every test of this class. Its Port goes into
    ''' TBLSABITLER.YaziciPortu, and its Text holds what was printed, so Text can carry output from
    ''' earlier tests.
    ''' </summary>
    Private ReadOnly Printer As SerialPrinter
    ''' <summary>
    ''' Central server fixture. Server.Server is the address given to the online settings;
    ''' Server.Catalog and Steps.ServerCatalog produce the catalog names used with Db.Sql.
    ''' </summary>
    Private ReadOnly Server As CentralServer

    ' The UI thread's default instances (My.Forms is one per thread).
    Private Shared ReadOnly Property Forms() As Object
        Get
            ' Typed As Object, so members such as Forms.AnaMenu and Forms.CekSenet are bound late
            ' at run time and converted to their form types where they are assigned.
            Return DalviNia.My.MyProject.Forms
        End Get
    End Property

    ' A user AHMET (password 1) and the customer C001 on the route.
    Public Sub New(ByVal printer As SerialPrinter, ByVal server As CentralServer)
        ' xUnit builds a new instance for each test, so these two rows are in place before every
        ' test body runs.
        Me.Printer = printer
        Me.Server = server
        ' Login's password "1" matches this row's Sifre.
        Db.Sql(Db.Local, "INSERT INTO TBLKULLANICILAR (KullaniciNo, KullaniciAdi, Sifre) VALUES (1, 'AHMET', '1')")
        ' C001 starts with no balance. RutIci 'E' puts it in the route list the picker opens on,
        ' and 'Açık' leaves it unlocked.
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariNo, CariKodu, CariAdi, RutIci, Kilitli) VALUES (5, 'C001', 'ALİ VELİ', 'E', 'Açık')")
    End Sub

    ' Logs in as AHMET (online to the server's catalog Ent_<firma> when firma is given) and opens
    ' "Çek-Senet" > item of AnaMenu.
    Private Function Open(ByVal item As String, Optional ByVal firma As String = Nothing) As CekSenet
        ' The online settings have to be saved before Login runs. Without firma the session stays
        ' offline on the local database only.
        If firma IsNot Nothing Then Steps.OnlineSettings(Server.Server, firma)
        Steps.Login("1")
        Dim menu As AnaMenu = Forms.AnaMenu
        ' Opens the "Çek-Senet" group and then the given item in lstBordrolar. "Bordrolar" lists
        ' slips and "Çekler-Senetler" lists portfolio notes.
        Steps.Menu("Çek-Senet", menu.lstBordrolar, item)
        Return Forms.CekSenet
    End Function

    ' "Yeni", the customer C001 picked from the customer list, and the line form opened.
    Private Function NewSlip(ByVal cek As CekSenet) As EvrakAktar
        ' The order matters: btnyeni starts an empty slip, btnara opens the customer picker, and
        ' the double click takes the picker's current row. That is the first row, C001 here, or
        ' C002 in K1 once C001 has left the route list.
        Ui.Raise(cek.btnyeni, "Click")
        Ui.Raise(cek.btnara, "Click")
        Dim kartlar As CariKartlar = Forms.CariKartlar
        Ui.Raise(kartlar.TBLCARIKARTLARDataGrid, "DoubleClick")
        ' btnsatirekle needs a customer on the slip and opens EvrakAktar for one line.
        Ui.Raise(cek.btnsatirekle, "Click")
        Return Forms.EvrakAktar
    End Function

    ' K1: a new note slip for C001 with one 150.00 note, saved.
    Private Sub EnterSlip(ByVal cek As CekSenet)
        Dim evrak As EvrakAktar = NewSlip(cek)
        ' 77 becomes the note's number, which K4 shows arriving on the server as CEKNO.
        evrak.txtevrakno.Text = "77"
        evrak.txttutar.Text = "150"
        ' btnaktar moves the line onto the slip. The type is left as btnyeni sets it, which K1
        ' shows is saved as a note (Senet Girişi, Durum SG) without bank details.
        Ui.Raise(evrak.btnaktar, "Click")
        Ui.Raise(cek.btnkaydet, "Click")
    End Sub

    ' A note of C001 from the main system in the portfolio: portfolio no 40 (or the one given), 500 (or the
    ' amount given), all of it open.
    Private Shared Sub PortfolioNote(Optional ByVal portfoyNo As Integer = 40, Optional ByVal tutar As Double = 500)
        ' @p1 is used for both Tutar and ParcaliBakiye, so the whole amount is open. The row
        ' carries IslemNo 900 and PocketIslemNo 0, whereas K4's handheld-entered rows carry
        ' IslemNo 0 and their own PocketIslemNo.
        Db.Sql(Db.Local, "INSERT INTO TBLCEKSENET (BordroNo, EvrakNo, PortfoyNo, EvrakTuru, EvrakDurum, Tarih, CariKodu, CariAdi, VadeTarihi, Tutar, Durum, Parcali, ParcaliBakiye, IslemNo, PocketIslemNo) " &
               "VALUES (3, 12, @p0, 'Senet Girişi', 'Portföyde', '2024-01-10', 'C001', 'ALİ VELİ', '2024-06-10', @p1, 'SG', 'Hayır', @p1, 900, 0)", portfoyNo, tutar)
    End Sub

    ' K3: "Tahsilat" on the portfolio's note with the amount given, in cash, "Kaydet".
    Private Function Collect(ByVal tutar As String) As CekSenet
        Dim cek As CekSenet = Open("Çekler-Senetler")
        ' Collects the current note, which is the first row (PortfoyNo 40) when nothing has been
        ' moved.
        Ui.Raise(cek.btntahsilat, "Click")
        cek.txttahsilattutar.Text = tutar
        ' Cash is booked with TahsilatTipi 'N'. K3 shows rdvisa giving 'V'.
        cek.rdnakit.Checked = True
        ' Button1 saves the collection, asks whether to print the receipt, and books the cash row.
        Ui.Raise(cek.Button1, "Click")
        Return cek
    End Function

    ' A cheque line through "Satır Ekle": the amount and the bank details.
    Private Sub AddCheque(ByVal cek As CekSenet, ByVal tutar As String)
        ' The slip must already have its customer. All four bank fields are required for a cheque
        ' line: leaving any one empty refuses the line, as the bank-details test shows.
        Ui.Raise(cek.btnsatirekle, "Click")
        Dim evrak As EvrakAktar = Forms.EvrakAktar
        evrak.txttutar.Text = tutar
        evrak.txtbanka.Text = "ZİRAAT"
        evrak.txtodemeyeri.Text = "ANKARA"
        evrak.txtsube.Text = "ULUS"
        evrak.txthesapno.Text = "12345"
        Ui.Raise(evrak.btnaktar, "Click")
    End Sub

    ' A user's first slip, a cheque slip of C001 with two cheques, then a second slip, a note of C002 (C001 has
    ' left the route's list), when the lists already hold the first slip's rows.
    <Fact>
    Public Sub K1_a_two_cheque_slip_and_a_second_slip_are_saved_with_every_line_credit_row_balance_and_visit()
        ' Second customer for the second slip, which the picker offers first once C001 has left
        ' the route list.
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariNo, CariKodu, CariAdi, RutIci, Kilitli) VALUES (6, 'C002', 'AYŞE KAYA', 'E', 'Açık')")
        Ui.Run(Sub()
                   Dim cek As CekSenet = Open("Bordrolar")
                   Ui.Raise(cek.btnyeni, "Click")
                   ' Index 0 is the cheque type, saved as EvrakTuru 'Çek Girişi' with line Durum
                   ' 'CG'.
                   cek.cmbturu.SelectedIndex = 0
                   Ui.Raise(cek.btnara, "Click")
                   Dim kartlar As CariKartlar = Forms.CariKartlar
                   Ui.Raise(kartlar.TBLCARIKARTLARDataGrid, "DoubleClick")
                   AddCheque(cek, "1250")
                   AddCheque(cek, "750.50")
                   ' The total is the sum of the lines in two decimals: 1250 + 750.50 = 2000.50.
                   Assert.Equal("2000.50", cek.lbltoplam.Text)
                   Ui.Raise(cek.btnkaydet, "Click")
                   ' Reuses the same form, so the second slip is entered while the lists already
                   ' hold the first slip's rows.
                   EnterSlip(cek)
               End Sub)
        Assert.Empty(Ui.Boxes)
        ' One TBLBORDRO row per slip. %g drops trailing zeros, so 2000.50 prints as 2000.5.
        Assert.Equal("C001 Çek Girişi 2000.5|C002 Senet Girişi 150", Db.Sql(Db.Local, "SELECT group_concat(printf('%s %s %g', CariKodu, EvrakTuru, Tutar), '|') FROM (SELECT * FROM TBLBORDRO ORDER BY CariKodu)"))
        ' Each entry holds the customer, its expected lines as "Durum Tutar" in PortfoyNo order,
        ' and the slip total.
        For Each slip As Object() In {New Object() {"C001", "CG 1250|CG 750.5", 2000.5}, New Object() {"C002", "SG 150", 150.0}}
            ' PocketIslemNo is the key that ties a slip to its lines, its credit row and its
            ' visit.
            Dim islem As Object = Db.Sql(Db.Local, "SELECT PocketIslemNo FROM TBLBORDRO WHERE CariKodu = @p0", slip(0))
            Assert.Equal(slip(1), Db.Sql(Db.Local, "SELECT group_concat(printf('%s %g', Durum, Tutar), '|') FROM (SELECT * FROM TBLCEKSENET WHERE PocketIslemNo = @p0 AND CariKodu = @p1 ORDER BY PortfoyNo)", islem, slip(0)))
            ' Exactly one credit row (BA 'A') per slip, carrying the slip total rather than one
            ' row per cheque.
            Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLCARIISLEMLER WHERE PocketIslemNo = @p0 AND CariKodu = @p1 AND BA = 'A' AND Alacak = @p2", islem, slip(0), slip(2)))
            Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLZIYARET WHERE PocketIslemNo = @p0 AND CariKodu = @p1", islem, slip(0)))
            ' Starting from no balance, a credit of 2000.5 leaves C001 at -2000.5, and a credit of
            ' 150 leaves C002 at -150.
            Assert.Equal(-CDbl(slip(2)), Db.Sql(Db.Local, "SELECT Bakiye FROM TBLCARIKARTLAR WHERE CariKodu = @p0", slip(0)))
        Next
    End Sub

    ''' <summary>
    ''' K2: the delete confirmation is the only box shown, and the delete goes ahead without an
    ''' answer being queued.
    ''' </summary>
    <Fact>
    Public Sub K2_deleting_a_slip_removes_its_rows_and_restores_the_balance()
        Ui.Run(Sub()
                   Dim cek As CekSenet = Open("Bordrolar")
                   EnterSlip(cek)
                   Ui.Raise(cek.btnsil, "Click")
               End Sub)
        Assert.Equal({"Bordroyu Silmek İstediğinize Emin Misiniz?"}, Ui.Boxes)
        For Each table As String In {"TBLBORDRO", "TBLCEKSENET", "TBLCARIISLEMLER"}
            ' The slip, its note line and its credit row all go.
            Assert.Equal(0L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM " & table))
        Next
        ' The balance returns from -150 to 0.
        Assert.Equal(0.0, Db.Sql(Db.Local, "SELECT Bakiye FROM TBLCARIKARTLAR WHERE CariKodu = 'C001'"))
    End Sub

    ' A part collection, then a second note's full collection (by card, from the context menu) when the cash
    ' list already holds the first one's row.
    <Fact>
    Public Sub K3_a_part_and_then_a_full_collection_of_portfolio_notes_book_their_cash_and_print_the_receipt()
        ' Points the receipt printer at the fixture so the printed text can be read back.
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Printer.Port)
        PortfolioNote()
        ' Second note: PortfoyNo 41, 300 open.
        PortfolioNote(41, 300)
        Ui.Run(Sub()
                   ' Part collection: 200 of note 40's 500, leaving 300.
                   Dim cek As CekSenet = Collect("200")
                   ' Find returns the index of the row with PortfoyNo 41. Making it current is
                   ' what the context menu item acts on.
                   cek.TBLCEKSENETBindingSource.Position = cek.TBLCEKSENETBindingSource.Find("PortfoyNo", 41)
                   ' No amount is typed for this collection; the assertions below show the whole
                   ' 300 booked.
                   cek.MenuItem1.PerformClick()
                   cek.rdvisa.Checked = True
                   Ui.Raise(cek.Button1, "Click")
               End Sub)
        ' One print prompt per collection, each answered without a queued answer.
        Assert.Equal({"Makbuz Yazdırılsın Mı?", "Makbuz Yazdırılsın Mı?"}, Ui.Boxes)
        Assert.Equal("40 200 N|41 300 V", Db.Sql(Db.Local, "SELECT group_concat(printf('%d %g %s', PortfoyNo, Borc, TahsilatTipi), '|') FROM (SELECT * FROM TBLKASAHAREKETLERI WHERE IslemTipi = 'Senet Tahsil' AND BA = 'B' AND CariKodu = 'C001' ORDER BY PortfoyNo)"))
        ' Both notes end with Durum 'ST', the part-collected one included: 500 - 200 = 300 and 300
        ' - 300 = 0.
        Assert.Equal("40 300|41 0", Db.Sql(Db.Local, "SELECT group_concat(printf('%d %g', PortfoyNo, ParcaliBakiye), '|') FROM (SELECT * FROM TBLCEKSENET WHERE Durum = 'ST' ORDER BY PortfoyNo)"))
        Assert.Contains("Cari Kodu  : C001", Printer.Text)
        ' On the receipt the card name ALİ VELİ is printed with ASCII letters.
        Assert.Contains("Cari Adi   : ALI VELI", Printer.Text)
        Assert.Contains("Tahsilat T.: 200", Printer.Text)
    End Sub

    <Fact>
    Public Sub K4_the_selected_slip_goes_to_the_server_with_its_notes_customer_row_and_payment_plan()
        ' The online login below reads this catalog's settings and counters.
        Dim ent As String = Server.Catalog("K4")
        ' The settings an online login reads for its user: defaults '01', switches '0', and a few values.
        Dim ayarlar As String() = {"Varsayılan Depo", "Varsayılan Satıcı Kodu", "Varsayilan Satıcı Adı", "Varsayılan Kasa Kodu", "Varsayılan Kasa Adi", "Varsayılan Visa Kasa Kodu", "Varsayılan Visa Kasa Adi",
                                   "Alış Fiyatı Görsün", "Araç Km Takibi", "CariKart Seçebilirmi", "ET Peşin İskonto", "Fiyat Değişikliği", "Günü Geçen Tutar Risk Limitinden Düşsün", "Iskonto Otomatik Uygulansın",
                                   "KDV Oran Değişikliği", "Müşteri Kartı Aktif", "Petrol Satışı Uygulansın", "Risk Limiti Uygulansın", "Risk Limiti Uygulansın Gecebilir", "Rut Dışına Çıkabilir", "Satır İskontosu Aktif",
                                   "Stok Kontrolü Yap", "Stok Seçimi Yapabilir", "Stok Uyarısı geçebilsin", "Tahsilat Silebilir", "Yeni Cari Kart Açma",
                                   "Araç Adı", "Araç Plaka", "Fatura Varsayılan Kdv", "Sipariş Varsayılan Kdv", "Min/Maks", "Petrol Yazar Kasa No", "Varsayılan Cari Fiyat Grubu", "Yazıcı Portu", "Yazıcı Portu2"}
        ' The choice is by prefix only, so value entries such as "Araç Plaka" and "Yazıcı Portu"
        ' get '0' as well.
        Steps.AddUser(ent, ayarlar.Select(Function(ayar) {ayar, If(ayar.StartsWith("Var"), "01", "0")}))
        Db.Sql(ent, "INSERT INTO KASAT (KASAKODU, KASAADI, KasaPos) VALUES ('01', 'MERKEZ', 'N')")
        ' The server numbers C002 as MUSNO 55, and the asserts expect 55 in BORDRO, ACARI and
        ' Odeme in place of a device number.
        Db.Sql(ent, "INSERT INTO AMUSTERI (MUSNO, MUSKOD, MUSADI) VALUES (55, 'C002', 'AYŞE KAYA')")
        Db.Sql(ent, "INSERT INTO Parametre (Param, Deger) VALUES ('Vardiya No', '3')")
        Db.Sql(ent, "INSERT INTO DOVIZT (DovizKodu, DovizAdi, GunFiyati, Tarih) VALUES ('USD', 'DOLAR', 30, '2024-01-01')")
        ' The asserts show these counter values on the rows written: BORDRONO 41, PORTFOYNO 300,
        ' ISLEMNO 900.
        Db.Sql(ent, "UPDATE ADIGSABITLER SET BORDRONO = 41, PORTFOYNO = 300, ISLEMNO = 900")
        ' Two slips entered on the handheld; the second (C002, PocketIslemNo 102) is the one selected.
        For Each slip As Object() In {New Object() {101, "C001", "ALİ VELİ", 80.0}, New Object() {102, "C002", "AYŞE KAYA", 150.0}}
            ' Each slip array fills @p0 to @p3, and @p0 is used both as BordroNo and as
            ' PocketIslemNo.
            Db.Sql(Db.Local, "INSERT INTO TBLBORDRO (BordroNo, Tarih, CariKodu, CariAdi, EvrakTuru, Tutar, IslemNo, PocketIslemNo) VALUES (@p0, '2024-05-02', @p1, @p2, 'Senet Girişi', @p3, 0, @p0)", slip)
            Db.Sql(Db.Local, "INSERT INTO TBLCEKSENET (BordroNo, EvrakNo, PortfoyNo, EvrakTuru, EvrakDurum, Tarih, CariKodu, CariAdi, VadeTarihi, Tutar, Durum, Parcali, ParcaliBakiye, IslemNo, PocketIslemNo) " &
                   "VALUES (@p0, 77, 5, 'Senet Girişi', 'Portföyde', '2024-05-02', @p1, @p2, '2024-08-02', @p3, 'SG', 'Hayır', @p3, 0, @p0)", slip)
            ' The doubled quote is the SQL escape for the apostrophe in the text.
            Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariNo, CariKodu, CariAdi, Tarih, IslemTipi, Aciklama, BA, Borc, Alacak, IslemNo, PocketIslemNo) " &
                   "VALUES (0, @p1, @p2, '2024-05-02', 'Senet Girişi', 'No''lu Bordro', 'A', 0, @p3, 0, @p0)", slip)
        Next
        Ui.Run(Sub()
                   Dim cek As CekSenet = Open("Bordrolar", "K4")
                   ' Position 1 is the second slip, C002 with PocketIslemNo 102.
                   cek.TBLBORDROBindingSource.Position = 1
                   ' The send button is on the third tab, so that tab is made current first.
                   cek.tabceksenet.SelectedIndex = 2
                   cek.btnsunucuyaz.PerformClick()
               End Sub)
        Assert.Empty(Ui.Boxes)
        ' Only the selected slip is sent; C001's slip writes nothing.
        Assert.Equal(1L, Db.Sql(ent, "SELECT COUNT(*) FROM BORDRO"))
        ' KULNO is 2, whereas the device user AHMET is KullaniciNo 1.
        Assert.Equal(1L, Db.Sql(ent, "SELECT COUNT(*) FROM BORDRO WHERE BORDRONO = 41 AND MUSKODU = 'C002' AND MUSNO = 55 AND TUTAR = 150 AND DURUM = 'SG' AND ISLEMNO = 900 AND KULNO = 2"))
        Assert.Equal(1L, Db.Sql(ent, "SELECT COUNT(*) FROM CEK WHERE BORDRONO = 41 AND PORTFOYNO = 300 AND CEKNO = 77 AND MUSKODU = 'C002' AND TUTAR = 150 AND ISLEMNO = 900 AND KULNO = 2"))
        Assert.Equal(1L, Db.Sql(ent, "SELECT COUNT(*) FROM ACARI WHERE MUSKOD = 'C002' AND MUSNO = 55 AND ALACAK = 150 AND BA = 'A' AND ISLEMNO = 900 AND KULNO = 2"))
        Assert.Equal(1L, Db.Sql(ent, "SELECT COUNT(*) FROM Odeme WHERE CariKodu = 'C002' AND CariNo = 55 AND Alacak = 150 AND IslemNo = 900 AND KULNO = 2"))
    End Sub

    ' A slip whose notes the server refuses writes no account row (ACARI) after them; sent again once they are
    ' taken, it writes its account row once.
    <Fact>
    Public Sub A_slip_whose_notes_the_server_refuses_writes_no_account_row()
        Dim ent As String = Steps.ServerCatalog(Server, "K5", "AMUSTERI", "ACARI", "BORDRO", "CEK", "Odeme")
        Db.Sql(ent, "INSERT INTO AMUSTERI (MUSNO, MUSKOD, MUSADI) VALUES (5, 'C001', 'ALİ VELİ')")
        ' Declared outside the lambda so the resend after it uses the same form and slip.
        Dim cek As CekSenet = Nothing
        ' CEK inserts are refused while this lambda runs. The resend below runs after it, when
        ' they are taken.
        Steps.EklemeReddedilir(ent, "CEK", Sub()
                                              cek = Open("Bordrolar", "K5")
                                              Ui.Raise(cek.btnyeni, "Click")
                                              Ui.Raise(cek.btnara, "Click")
                                              Dim kartlar As CariKartlar = Forms.CariKartlar
                                              ' After an online login the list is filled by
                                              ' btnKayitGetir, as the online customer tests also
                                              ' show.
                                              Ui.Raise(kartlar.btnKayitGetir, "Click")
                                              Ui.Raise(kartlar.TBLCARIKARTLARDataGrid, "DoubleClick")
                                              AddCheque(cek, "150")
                                              Ui.Raise(cek.btnkaydet, "Click")
                                              cek.tabceksenet.SelectedIndex = 2
                                              cek.btnsunucuyaz.PerformClick()
                                          End Sub)
        ' The refused notes stop the send before the account row.
        Assert.Equal(0L, Db.Sql(ent, "SELECT COUNT(*) FROM ACARI"))
        Ui.Run(Sub() cek.btnsunucuyaz.PerformClick())
        ' The resend writes the account row once, with the slip's 150 as ALACAK.
        Assert.Equal(1L, Db.Sql(ent, "SELECT COUNT(*) FROM ACARI WHERE MUSKOD = 'C001' AND ALACAK = 150"))
        ' One box for the refused detail and one for the slip, both from the first send only.
        Assert.Equal({"Yeni Bordro Detay Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.",
                      "Yeni Bordro Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz."}, Ui.Boxes)
    End Sub

    <Fact>
    Public Sub A_cheque_line_without_its_bank_details_is_refused()
        Ui.Run(Sub()
                   Dim cek As CekSenet = Open("Bordrolar")
                   Dim evrak As EvrakAktar = NewSlip(cek)
                   ' The type is chosen after the line form has opened, and it still governs the
                   ' check made on btnaktar.
                   cek.cmbturu.SelectedIndex = 0
                   evrak.txttutar.Text = "100"
                   Ui.Raise(evrak.btnaktar, "Click")
                   ' The refused line adds nothing to the slip.
                   Assert.Equal(0, cek.TBLCEKSENETBindingSource.Count)
                   evrak.txtbanka.Text = "ZİRAAT"
                   evrak.txtodemeyeri.Text = "ANKARA"
                   evrak.txtsube.Text = "ULUS"
                   evrak.txthesapno.Text = "12345"
                   Ui.Raise(evrak.btnaktar, "Click")
                   Assert.Equal(1, cek.TBLCEKSENETBindingSource.Count)
                   Assert.Equal("100.00", cek.lbltoplam.Text)
               End Sub)
        ' A single btnaktar with all four fields empty reports each missing field in turn.
        Assert.Equal({"Banka Bilgisini Girmeliniz", "Ödeme Yeri Bilgisini Girmeliniz", "Şube Bilgisini Girmeliniz", "Hesap No Bilgisini Girmeliniz"}, Ui.Boxes)
    End Sub

    <Fact>
    Public Sub A_collection_above_the_notes_open_balance_is_refused()
        PortfolioNote()
        ' 600 is more than note 40's open 500.
        Ui.Run(Sub() Collect("600"))
        Assert.Equal({"Tahsilat Tutarı Kalan Bakiyeden Büyük Olamaz"}, Ui.Boxes)
        ' No cash row is written and the open balance is untouched.
        Assert.Equal(0L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLKASAHAREKETLERI"))
        Assert.Equal(500.0, Db.Sql(Db.Local, "SELECT ParcaliBakiye FROM TBLCEKSENET WHERE PortfoyNo = 40"))
    End Sub

    <Fact>
    Public Sub A_receipt_with_no_printer_on_the_port_says_so_and_the_collection_stands()
        ' COM0 has no printer behind it.
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = 'COM0'")
        PortfolioNote()
        Ui.Run(Sub() Collect("500"))
        ' The missing printer is reported only after the print prompt.
        Assert.Equal({"Makbuz Yazdırılsın Mı?", "Yazıcı Bağlantısı Yok"}, Ui.Boxes)
        ' The collection is booked even though the receipt fails: 500 - 500 leaves 0 open.
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLKASAHAREKETLERI WHERE Borc = 500"))
        Assert.Equal(0.0, Db.Sql(Db.Local, "SELECT ParcaliBakiye FROM TBLCEKSENET WHERE PortfoyNo = 40"))
    End Sub

    <Fact>
    Public Sub A_due_date_before_the_server_date_goes_back_to_it_when_past_dates_are_barred()
        ' GecmisTarih 'H' bars past dates. ServerTarih is today at 09:00, which is the value a
        ' barred date is reset to.
        Db.Sql(Db.Local, "UPDATE TBLYETKILER SET GecmisTarih = 'H', ServerTarih = @p0", Date.Today.AddHours(9))
        Ui.Run(Sub()
                   Dim evrak As EvrakAktar = NewSlip(Open("Bordrolar"))
                   evrak.dtvadetarih.Value = Date.Today.AddDays(-3)
                   ' The check runs when the date picker loses focus.
                   Ui.Raise(evrak.dtvadetarih, "LostFocus")
                   ' The reset value keeps ServerTarih's time of 09:00.
                   Assert.Equal(Date.Today.AddHours(9), evrak.dtvadetarih.Value)
               End Sub)
        Assert.Equal({"Eski tarihli giriş yapamazsınız !"}, Ui.Boxes)
    End Sub

    <Fact>
    Public Sub A_note_line_with_its_amount_cleared_is_refused()
        Ui.Run(Sub()
                   Dim cek As CekSenet = Open("Bordrolar")
                   Dim evrak As EvrakAktar = NewSlip(cek)
                   ' An empty amount is refused with the same message as an amount below 0.
                   evrak.txttutar.Text = ""
                   Ui.Raise(evrak.btnaktar, "Click")
                   Assert.Equal(0, cek.TBLCEKSENETBindingSource.Count)
               End Sub)
        Assert.Equal({"Tutar 0'dan küçük olamaz"}, Ui.Boxes)
    End Sub

    ' Sil with no slip and Tahsilat with no note in the lists only say so.
    <Fact>
    Public Sub Delete_and_collection_with_no_slip_or_note_say_so()
        Ui.Run(Sub()
                   Dim cek As CekSenet = Open("Bordrolar")
                   ' With no slip the confirmation is still asked first, and only then is the
                   ' missing record reported.
                   Ui.Raise(cek.btnsil, "Click")
                   ' With no note in the list, collection gives only the main-system message.
                   Ui.Raise(cek.btntahsilat, "Click")
               End Sub)
        Assert.Equal({"Bordroyu Silmek İstediğinize Emin Misiniz?", "Silinecek Kayıt Bulunamadı", "Sadece Ana Sistemde Mevcut Olan Senetlerin Tahsilatı Yapılabilir."}, Ui.Boxes)
    End Sub

    ' A slip of C002, whose card is not on the device, is deleted with its rows.
    <Fact>
    Public Sub Deleting_a_slip_whose_customer_has_no_card_on_the_device()
        ' C002 has no card on the device, so there is no balance to restore.
        Db.Sql(Db.Local, "INSERT INTO TBLBORDRO (BordroNo, Tarih, CariKodu, CariAdi, EvrakTuru, Tutar, IslemNo, PocketIslemNo) VALUES (5, '2024-05-02', 'C002', 'AYŞE KAYA', 'Senet Girişi', 150, 0, 102)")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariNo, CariKodu, CariAdi, Tarih, IslemTipi, Aciklama, BA, Borc, Alacak, IslemNo, PocketIslemNo) VALUES (0, 'C002', 'AYŞE KAYA', '2024-05-02', 'Senet Girişi', '5 No''lu Bordro', 'A', 0, 150, 0, 102)")
        Ui.Run(Sub() Ui.Raise(Open("Bordrolar").btnsil, "Click"))
        Assert.Equal({"Bordroyu Silmek İstediğinize Emin Misiniz?"}, Ui.Boxes)
        ' The sum of the two counts is 0 only if both the slip and its credit row are deleted.
        Assert.Equal(0L, Db.Sql(Db.Local, "SELECT (SELECT COUNT(*) FROM TBLBORDRO) + (SELECT COUNT(*) FROM TBLCARIISLEMLER)"))
    End Sub

    ' The note's customer has no card on the device, so there is no balance to print.
    <Fact>
    Public Sub A_receipt_without_the_customers_card_is_not_printed_with_zero_balances()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Printer.Port)
        ' With no cards, C001's note has no card to read balances from.
        Db.Sql(Db.Local, "DELETE FROM TBLCARIKARTLAR")
        PortfolioNote()
        ' Snapshot taken because the shared fixture may already hold text from earlier tests.
        Dim basilan As String = Printer.Text
        Ui.Run(Sub() Collect("200"))
        ' Nothing new is printed.
        Assert.Equal(basilan, Printer.Text)
        Assert.DoesNotContain("Yazıcı Bağlantısı Yok", Ui.Boxes)
        ' The collection is still booked: 500 - 200 = 300 open.
        Assert.Equal(300.0, Db.Sql(Db.Local, "SELECT ParcaliBakiye FROM TBLCEKSENET WHERE PortfoyNo = 40"))
    End Sub
End Class
