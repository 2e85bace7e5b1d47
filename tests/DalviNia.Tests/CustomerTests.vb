Imports DalviNia.My.MyProject

' C1-C10 offline: customer cards, movements, transactions, receipts and visits, from the Login screen
' through AnaMenu's "Cari" items, with the serial printer stand-in on TBLSABITLER.YaziciPortu.
Public Class CustomerTests
    Inherits ProgramTest
    Implements IClassFixture(Of SerialPrinter)

    Private ReadOnly Printer As SerialPrinter

    Public Sub New(ByVal printer As SerialPrinter)
        Me.Printer = printer
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", printer.Port)
        Db.Sql(Db.Local, "INSERT INTO TBLKULLANICILAR (KullaniciNo, KullaniciAdi, Sifre) VALUES (1, 'AHMET', '1')")
    End Sub

    ' A card on the route (RutIci E), as the office sends them (PckCari H), with its address 1.
    Private Shared Sub Card(ByVal kod As String, ByVal adi As String, Optional ByVal rutIci As String = "E", Optional ByVal pckCari As String = "H", Optional ByVal kilitli As String = "Açık", Optional ByVal risk As Double = 0)
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariNo, CariKodu, CariAdi, RutIci, PckCari, Kilitli, RiskLimiti, AdresNo) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 1)",
               CInt(Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLCARIKARTLAR")) + 100, kod, adi, rutIci, pckCari, kilitli, risk)
    End Sub

    ' Starts the program and logs in as AHMET (offline unless the online settings are saved).
    Friend Shared Sub Giris()
        Steps.Login("1")
        Assert.True(Forms.AnaMenu.Visible)
    End Sub

    Private Shared Function Kodlar(ByVal bs As BindingSource) As String()
        Return bs.Cast(Of DataRowView)().Select(Function(r) CStr(r("CariKodu"))).ToArray()
    End Function

    ' C1: the route buttons switch between in-route and out-of-route cards; the search boxes filter by code and name.
    <Fact>
    Public Sub C1_Customer_list_by_route_code_and_name()
        Card("C001", "ALFA MARKET")
        Card("C002", "BETA BAKKAL")
        Card("C003", "GAMA GIDA", rutIci:="H")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Dim f As DalviNia.CariKartlar = Forms.CariKartlar
                   Assert.Equal({"C001", "C002"}, Kodlar(f.TBLCARIKARTLARBindingSource))
                   Ui.Raise(f.btnrutdisi, "Click")
                   Assert.Equal({"C003"}, Kodlar(f.TBLCARIKARTLARBindingSource))
                   Ui.Raise(f.btnrutici, "Click")
                   f.txtkodbul.Text = "C00"
                   f.txtadibul.Text = "BET"
                   Assert.Equal({"C002"}, Kodlar(f.TBLCARIKARTLARBindingSource))
               End Sub)
    End Sub

    ' C2: the detail tab shows the chosen card with its stored balances.
    <Fact>
    Public Sub C2_Card_detail_with_balances()
        Card("C001", "ALFA MARKET")
        Card("C002", "BETA BAKKAL")
        Db.Sql(Db.Local, "UPDATE TBLCARIKARTLAR SET Borc = 150, Alacak = 40.5, Bakiye = 109.5, Tel1 = '5551234' WHERE CariKodu = 'C002'")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Dim f As DalviNia.CariKartlar = Forms.CariKartlar
                   f.TBLCARIKARTLARBindingSource.Position = 1
                   f.tabcarikartlar.SelectedIndex = 1
                   Assert.Equal("BETA BAKKAL", f.CariAdiTextBox.Text)
                   Assert.Equal("5551234", f.Tel1TextBox.Text)
                   Assert.Equal({"150.00", "40.50", "109.50"}, {f.BorcTextBox.Text, f.AlacakTextBox.Text, f.BakiyeTextBox.Text})
               End Sub)
    End Sub

    ' C3: a new card is saved on the device (PckCari E; an emptied risk limit as 0) and, having no movements, deleted with btnsil.
    <Fact>
    Public Sub C3_Add_a_card_and_delete_it()
        Card("C001", "ALFA MARKET")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Dim f As DalviNia.CariKartlar = Forms.CariKartlar
                   Ui.Raise(f.btnyeni, "Click")
                   f.CariKoduTextBox.Text = "Y001"
                   f.CariAdiTextBox.Text = "YENİ MÜŞTERİ"
                   f.Tel1TextBox.Text = "5550000"
                   f.RiskLimitiTextBox.Text = ""
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal("YENİ MÜŞTERİ|5550000|E|E|0.0", Db.Sql(Db.Local, "SELECT CariAdi || '|' || Tel1 || '|' || PckCari || '|' || RutIci || '|' || RiskLimiti FROM TBLCARIKARTLAR WHERE CariKodu = 'Y001'"))
                   Assert.Equal({"C001", "Y001"}, Kodlar(f.TBLCARIKARTLARBindingSource))
                   Assert.True(f.btnsil.Visible)
                   f.TBLCARIKARTLARBindingSource.Position = 1
                   Ui.Raise(f.btnsil, "Click")
                   Assert.Equal("C001", Db.Sql(Db.Local, "SELECT group_concat(CariKodu) FROM TBLCARIKARTLAR"))
                   Assert.Equal({"C001"}, Kodlar(f.TBLCARIKARTLARBindingSource))
               End Sub)
    End Sub

    ' btnsil keeps a card that has movements.
    <Fact>
    Public Sub A_card_with_movements_is_not_deleted()
        Card("C001", "ALFA MARKET", pckCari:="E")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariKodu, CariAdi, IslemTipi, BA, Borc, PocketIslemNo) VALUES ('C001', 'ALFA MARKET', 'Borç', 'B', 10, 1)")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Ui.Raise(Forms.CariKartlar.btnsil, "Click")
                   Assert.Contains("Seçili Cari Kart Silinemez!", Ui.Boxes)
                   Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLCARIKARTLAR"))
               End Sub)
    End Sub

    ' C4: a card's movements with their running balance, a collection's cash row and a sale's lines as
    ' its detail, and the statement printed to the serial printer.
    <Fact>
    Public Sub C4_Movements_their_detail_and_the_printed_statement()
        Card("C001", "ÇAĞRI GIDA")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariKodu, CariAdi, Tarih, IslemTipi, BA, Borc, Alacak, PocketIslemNo) VALUES ('C001', 'ÇAĞRI GIDA', '2024-03-01', 'Satış', 'B', 100, 0, 5), ('C001', 'ÇAĞRI GIDA', '2024-03-02', 'Tahsilat', 'A', 0, 30, 6)")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (CariKodu, StokKodu, StokAdi, Miktar, PocketIslemNo) VALUES ('C001', 'S1', 'UN', 4, 5)")
        Db.Sql(Db.Local, "INSERT INTO TBLKASAHAREKETLERI (CariKodu, KasaKodu, Borc, IslemTipi, PocketIslemNo) VALUES ('C001', '01', 30, 'Tahsilat', 6)")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Ui.Raise(Forms.CariKartlar.btnhareketler, "Click")
                   Dim h As DalviNia.CariHareketler = Forms.CariHareketler
                   Assert.True(h.Visible)
                   Assert.Equal({"100.00", "70.00"}, h.TBLCARIISLEMLERBindingSource.Cast(Of DataRowView)().Select(Function(r) Format(r("Bakiye"), "#0.00")).ToArray())
                   h.TBLCARIISLEMLERBindingSource.Position = 0
                   Ui.Raise(h.TBLCARIISLEMLERDataGrid, "Click")
                   Assert.True(h.TBLSTOKHARDataGrid.Visible)
                   Assert.Equal("UN", h.TBLSTOKHARBindingSource.Cast(Of DataRowView)().Single()("StokAdi"))
                   h.TBLCARIISLEMLERBindingSource.Position = 1
                   Ui.Raise(h.TBLCARIISLEMLERDataGrid, "Click")
                   Assert.True(h.TBLKASAHAREKETLERIDataGrid.Visible)
                   Assert.Equal(30.0, h.TBLKASAHAREKETLERIBindingSource.Cast(Of DataRowView)().Single()("Borc"))
                   Ui.Raise(h.btnyazdir, "Click")
                   Assert.Empty(Ui.Boxes)
               End Sub)
        Db.WaitFor(Function() Printer.Text.Contains("SON BAKIYE"), "The statement")
        Assert.Contains("CARI ADI  : CAGRI GIDA", Printer.Text)
        Assert.Contains("Tahsilat           0.00       30.00       70.00", Printer.Text)
    End Sub

    ' C4: an office sale (PocketIslemNo 0) with two lines: its detail lists both, and the line grid
    ' moves to the second (as Down does).
    <Fact>
    Public Sub C4_Detail_of_an_office_sale_with_two_lines()
        Card("C001", "ALFA MARKET")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariKodu, CariAdi, IslemTipi, IslemNo, BA, Borc, PocketIslemNo) VALUES ('C001', 'ALFA MARKET', 'Satış', 42, 'B', 100, 0)")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (CariKodu, StokKodu, StokAdi, Miktar, IslemNo, PocketIslemNo) VALUES ('C001', 'S1', 'UN', 4, 42, 0), ('C001', 'S2', 'SU', 6, 42, 0)")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Ui.Raise(Forms.CariKartlar.btnhareketler, "Click")
                   Dim h As DalviNia.CariHareketler = Forms.CariHareketler
                   Ui.Raise(h.TBLCARIISLEMLERDataGrid, "Click")
                   h.TBLSTOKHARDataGrid.CurrentRowIndex = 1
                   Assert.Equal("SU", CType(h.TBLSTOKHARBindingSource.Current, DataRowView)("StokAdi"))
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    ' Two cards, each with a sale (its line S1 or S2) and then a collection (its cash row on register 01).
    Private Shared Sub SatisVeTahsilat()
        Card("C001", "ALFA MARKET")
        Card("C002", "BETA BAKKAL")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariKodu, CariAdi, IslemTipi, BA, Borc, Alacak, PocketIslemNo) VALUES ('C001', 'ALFA MARKET', 'Satış', 'B', 100, 0, 5), ('C001', 'ALFA MARKET', 'Tahsilat', 'A', 0, 30, 6), ('C002', 'BETA BAKKAL', 'Satış', 'B', 200, 0, 7), ('C002', 'BETA BAKKAL', 'Tahsilat', 'A', 0, 45, 8)")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (CariKodu, StokKodu, StokAdi, Miktar, PocketIslemNo) VALUES ('C001', 'S1', 'UN', 4, 5), ('C002', 'S2', 'SU', 6, 7)")
        Db.Sql(Db.Local, "INSERT INTO TBLKASAHAREKETLERI (CariKodu, KasaKodu, Borc, IslemTipi, PocketIslemNo) VALUES ('C001', '01', 30, 'Tahsilat', 6), ('C002', '01', 45, 'Tahsilat', 8)")
    End Sub

    ' What CariHareketler shows: the type of the movement marked in its grid and the first row of the detail below it.
    Private Shared Function Isaretli(ByVal h As DalviNia.CariHareketler) As String
        Dim g As DataGrid = h.TBLCARIISLEMLERDataGrid
        Return g(g.CurrentRowIndex, 1) & " " & If(h.TBLSTOKHARDataGrid.Visible, h.TBLSTOKHARDataGrid(0, 0), If(h.TBLKASAHAREKETLERIDataGrid.Visible, h.TBLKASAHAREKETLERIDataGrid(0, 0), ""))
    End Function

    ' C4: the movements opened from Cari Kartlar, then (another card) from Cari İşlemler's "Cari Hareketler" and
    ' from an invoice's: each shows its card's movements, the first marked, with that sale's line below it.
    <Fact>
    Public Sub C4_Movements_from_each_screen_mark_the_row_whose_detail_shows()
        SatisVeTahsilat()
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Ui.Raise(Forms.CariKartlar.btnhareketler, "Click")
                   Dim h As DalviNia.CariHareketler = Forms.CariHareketler
                   Assert.Equal("Satış S1", Isaretli(h))
                   Ui.Raise(h.btngeri, "Click")
                   Ui.Raise(Forms.CariKartlar.btngeri, "Click")
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari İşlemler")
                   Dim f As DalviNia.CariIslemler = Forms.CariIslemler
                   Ui.Raise(f.btnyeni, "Click")
                   f.CariKoduTextBox.Text = "C002"
                   Ui.Raise(f.CariKoduTextBox, "LostFocus")
                   Ui.Raise(f.LinkHareketler, "Click")
                   Assert.Empty(Ui.Boxes)
                   Assert.Equal({"C002", "C002"}, Kodlar(h.TBLCARIISLEMLERBindingSource))
                   Assert.Equal("Satış S2", Isaretli(h))
                   Ui.Raise(h.btngeri, "Click")
                   Dim fatura As DalviNia.Fatura = InvoiceTests.Menu("Fatura", "Fatura İşlemleri")
                   Ui.Raise(fatura.btnyeni, "Click")
                   fatura.txtcarikodu.Text = "C001"
                   Ui.Raise(fatura.txtcarikodu, "LostFocus")
                   Ui.Raise(fatura.LinkHareketler, "Click")
                   Assert.Equal("Satış S1", Isaretli(h))
               End Sub)
    End Sub

    ' The movements of Cari Kartlar's first card, opened as a user does (the list on screen first).
    Private Shared Function HareketlerAc() As DalviNia.CariHareketler
        Giris()
        Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
        Application.DoEvents()
        Ui.Raise(Forms.CariKartlar.btnhareketler, "Click")
        Ui.Bekle()
        Return Forms.CariHareketler
    End Function

    ' A tap on the movements' second row.
    Private Shared Sub IkinciyeDokun(ByVal h As DalviNia.CariHareketler)
        Dim ikinci As Drawing.Rectangle = h.TBLCARIISLEMLERDataGrid.GetCellBounds(1, 1)
        Ui.Tap(h.TBLCARIISLEMLERDataGrid, New Drawing.Point(ikinci.X + 5, ikinci.Y + 5))
    End Sub

    ' C4: a collection tapped in the movements shows its cash row in the grid below it.
    <Fact>
    Public Sub C4_A_collection_tapped_shows_its_cash_row()
        SatisVeTahsilat()
        Ui.Run(Sub()
                   Dim h As DalviNia.CariHareketler = HareketlerAc()
                   IkinciyeDokun(h)
                   Assert.Equal("Tahsilat 01", Isaretli(h))
                   Dim k As DataGrid = h.TBLKASAHAREKETLERIDataGrid ' its rows end where its horizontal scroll bar begins
                   Dim alt As Integer = k.Controls.OfType(Of HScrollBar)().Where(Function(s) s.Visible).Select(Function(s) s.Top).DefaultIfEmpty(k.ClientSize.Height).Min()
                   Assert.True(k.GetCellBounds(0, 0).Bottom <= alt, "the cash row is under the grid's scroll bar")
               End Sub)
    End Sub

    ' C4: a second sale tapped after the first redraws the lines below with its own.
    <Fact>
    Public Sub C4_A_second_sale_tapped_shows_its_lines()
        Card("C001", "ALFA MARKET")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariKodu, CariAdi, IslemTipi, BA, Borc, Alacak, PocketIslemNo) VALUES ('C001', 'ALFA MARKET', 'Satış', 'B', 100, 0, 5), ('C001', 'ALFA MARKET', 'Satış', 'B', 200, 0, 9)")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (CariKodu, StokKodu, StokAdi, Miktar, PocketIslemNo) VALUES ('C001', 'S1', 'UN', 4, 5), ('C001', 'S2', 'SU', 6, 9)")
        Ui.Run(Sub()
                   Dim h As DalviNia.CariHareketler = HareketlerAc()
                   Dim ilk As Byte() = Ekrandaki(h.TBLSTOKHARDataGrid)
                   IkinciyeDokun(h)
                   Assert.Equal("Satış S2", Isaretli(h))
                   Assert.NotEqual(ilk, Ekrandaki(h.TBLSTOKHARDataGrid)) ' the first line's cell drawn again, with S2
               End Sub)
    End Sub

    ' The pixels the screen shows in a list's first cell.
    Private Shared Function Ekrandaki(ByVal g As DataGrid) As Byte()
        Dim r As Drawing.Rectangle = g.RectangleToScreen(g.GetCellBounds(0, 0))
        Using b As New Drawing.Bitmap(r.Width, r.Height), c As Drawing.Graphics = Drawing.Graphics.FromImage(b), m As New IO.MemoryStream()
            c.CopyFromScreen(r.Location, Drawing.Point.Empty, r.Size)
            b.Save(m, Drawing.Imaging.ImageFormat.Bmp)
            Return m.ToArray()
        End Using
    End Function

    ' C5: "GPS Koordinat Al" in the list's context menu stores the receiver's position on the card's club card.
    <Fact>
    Public Sub C5_GPS_coordinates_for_a_card()
        Card("C001", "ALFA MARKET")
        Db.Sql(Db.Local, "INSERT INTO TBLCARICLUBKART (CariKodu, CariKartNo, AdresNo) VALUES ('C001', 'K1', 1)")
        Environment.SetEnvironmentVariable("DALVINIA_GPS", "41.01,28.97")
        Try
            Ui.Run(Sub()
                       Giris()
                       Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                       Forms.CariKartlar.TBLCARIKARTLARDataGrid.ContextMenu.MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text = "GPS Koordinat Al").PerformClick()
                   End Sub)
        Finally
            Environment.SetEnvironmentVariable("DALVINIA_GPS", Nothing)
        End Try
        Assert.Equal("41d 0 36|28d 58 12", Db.Sql(Db.Local, "SELECT Enlem || '|' || Boylam FROM TBLCARICLUBKART"))
    End Sub

    ' A club card that has its coordinates keeps them: only Admin may take them again.
    <Fact>
    Public Sub GPS_coordinates_are_taken_once()
        Card("C001", "ALFA MARKET")
        Db.Sql(Db.Local, "INSERT INTO TBLCARICLUBKART (CariKodu, Enlem, Boylam, AdresNo) VALUES ('C001', '40d 1 2', '29d 3 4', 1)")
        Environment.SetEnvironmentVariable("DALVINIA_GPS", "41.01,28.97")
        Try
            Ui.Run(Sub()
                       Giris()
                       Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                       Forms.CariKartlar.GpsKoordinatAl.PerformClick()
                       Assert.Contains("Belirtilen cariye koordinat ataması daha önce yapılmış tekrar yapamazsınız !", Ui.Boxes)
                   End Sub)
        Finally
            Environment.SetEnvironmentVariable("DALVINIA_GPS", Nothing)
        End Try
        Assert.Equal("40d 1 2|29d 3 4", Db.Sql(Db.Local, "SELECT Enlem || '|' || Boylam FROM TBLCARICLUBKART"))
    End Sub

    ' A new transaction on CariIslemler for the card picked from the list (btnara), not yet saved.
    Private Shared Function YeniIslem(ByVal position As Integer, ByVal tur As String, ByVal tutar As String) As DalviNia.CariIslemler
        Steps.Tap(Forms.AnaMenu.lstCari, "Cari İşlemler")
        Dim f As DalviNia.CariIslemler = Forms.CariIslemler
        Ui.Raise(f.btnyeni, "Click")
        Ui.Raise(f.btnara, "Click")
        Forms.CariKartlar.TBLCARIKARTLARBindingSource.Position = position
        Ui.Raise(Forms.CariKartlar.btngeri, "Click")
        f.IslemTuruComboBox.Text = tur
        f.TutarTextBox.Text = tutar
        Return f
    End Function

    ' C6: a collection and then a payment, in cash: each gives its customer row, cash row and visit row, and
    ' the card's new balance.
    <Fact>
    Public Sub C6_Record_a_collection_and_a_payment()
        Card("C001", "ALFA MARKET")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariKodu, CariAdi, IslemTipi, BA, Borc, PocketIslemNo) VALUES ('C001', 'ALFA MARKET', 'Borç', 'B', 400, 1)")
        Ui.Run(Sub()
                   Giris()
                   Dim f As DalviNia.CariIslemler = YeniIslem(0, "Tahsilat", "250")
                   f.AciklamaTextBox.Text = "NAKİT"
                   Ui.Answers.Enqueue(DialogResult.No)
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal({"Makbuz Yazdırılsın Mı?"}, Ui.Boxes)
                   ' The visited card has left the route (RutIci B): this time it is typed by its code.
                   Ui.Raise(f.btnyeni, "Click")
                   f.CariKoduTextBox.Text = "C001"
                   Ui.Raise(f.CariKoduTextBox, "LostFocus")
                   f.IslemTuruComboBox.Text = "Ödeme"
                   f.TutarTextBox.Text = "40"
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal({"Makbuz Yazdırılsın Mı?"}, Ui.Boxes)
               End Sub)
        Assert.Equal("100|A|250.0|N|01|NAKİT", Db.Sql(Db.Local, "SELECT CariNo || '|' || BA || '|' || Alacak || '|' || KasaTipi || '|' || KasaKodu || '|' || Aciklama FROM TBLCARIISLEMLER WHERE PocketIslemNo = 100 AND IslemTipi = 'Tahsilat'"))
        Assert.Equal("100|B|40.0|N|01", Db.Sql(Db.Local, "SELECT CariNo || '|' || BA || '|' || Borc || '|' || KasaTipi || '|' || KasaKodu FROM TBLCARIISLEMLER WHERE PocketIslemNo = 101 AND IslemTipi = 'Ödeme'"))
        Assert.Equal("250.0|B|N,40.0|A|N", Db.Sql(Db.Local, "SELECT group_concat((Borc + Alacak) || '|' || BA || '|' || TahsilatTipi) FROM (SELECT * FROM TBLKASAHAREKETLERI WHERE CariKodu = 'C001' ORDER BY PocketIslemNo)"))
        Assert.Equal("100,101", Db.Sql(Db.Local, "SELECT group_concat(PocketIslemNo) FROM (SELECT PocketIslemNo FROM TBLZIYARET WHERE Aciklama = 'Cari İşlem Girişi' ORDER BY PocketIslemNo)"))
        Assert.Equal("440.0|250.0|190.0", Db.Sql(Db.Local, "SELECT Borc || '|' || Alacak || '|' || Bakiye FROM TBLCARIKARTLAR"))
    End Sub

    ' Each saved transaction takes its card out of the picker's route list. K400's row is tapped (twice, on
    ' its name) and taken with the back arrow for a credit; then K100, now in the first row, tapped and
    ' taken as well, gets its credit with its own name.
    <Fact>
    Public Sub A_card_tapped_in_the_picker_after_a_saved_transaction()
        Card("K100", "KARTAL MARKET")
        Card("K400", "KIRMIZI KILITLI", kilitli:="Kilitli")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari İşlemler")
                   Dim f As DalviNia.CariIslemler = Forms.CariIslemler
                   Dim liste As DataGrid = Forms.CariKartlar.TBLCARIKARTLARDataGrid
                   For Each islem As Integer() In {({1, 2, 50}), ({0, 1, 150})} ' row, taps on its name, amount
                       Ui.Raise(f.btnyeni, "Click")
                       Ui.Raise(f.btnara, "Click")
                       Dim ad As Drawing.Rectangle = liste.GetCellBounds(islem(0), 1)
                       For i As Integer = 1 To islem(1)
                           Ui.Tap(liste, ad.Location + New Drawing.Size(10 * i, ad.Height \ 2))
                       Next
                       Ui.Raise(Forms.CariKartlar.btngeri, "Click")
                       f.IslemTuruComboBox.Text = "Alacak"
                       f.TutarTextBox.Text = islem(2)
                       Ui.Raise(f.btnkaydet, "Click")
                   Next
               End Sub)
        Assert.Equal("K400|KIRMIZI KILITLI|50.0,K100|KARTAL MARKET|150.0", Db.Sql(Db.Local, "SELECT group_concat(CariKodu || '|' || CariAdi || '|' || Alacak) FROM (SELECT * FROM TBLCARIISLEMLER ORDER BY PocketIslemNo)"))
        Assert.Equal("KARTAL MARKET|150.0", Db.Sql(Db.Local, "SELECT CariAdi || '|' || Alacak FROM TBLCARIKARTLAR WHERE CariKodu = 'K100'"))
    End Sub

    ' In the card list the keys move as the handheld's do: Down to the next card, and no further than the
    ' last (where Down, Enter and Page Down made a new, empty card).
    <Fact>
    Public Sub Keys_move_in_the_card_list_and_add_no_card()
        Card("C001", "ALFA MARKET")
        Card("C002", "BETA BAKKAL")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Dim f As DalviNia.CariKartlar = Forms.CariKartlar
                   Dim ad As Drawing.Rectangle = f.TBLCARIKARTLARDataGrid.GetCellBounds(0, 1)
                   Ui.Tap(f.TBLCARIKARTLARDataGrid, ad.Location + New Drawing.Size(10, ad.Height \ 2))
                   For Each tus As Integer In {&HFF54, &HFF54, &HFF0D, &HFF56} ' Down, Down, Enter, Page Down
                       Ui.Key(f.TBLCARIKARTLARDataGrid, tus)
                   Next
                   Assert.Equal(1, f.TBLCARIKARTLARBindingSource.Position)
                   Assert.Equal(2, f.TBLCARIKARTLARBindingSource.Count)
               End Sub)
    End Sub

    ' With RiskKontrol E a debit that takes the balance past the card's risk limit is refused.
    <Fact>
    Public Sub A_debit_past_the_risk_limit_is_refused()
        Card("C001", "ALFA MARKET", risk:=100)
        Db.Sql(Db.Local, "UPDATE TBLYETKILER SET RiskKontrol = 'E'")
        Ui.Run(Sub()
                   Giris()
                   Dim f As DalviNia.CariIslemler = YeniIslem(0, "Borç", "150")
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal({"Risk Limiti Aşılmaktadır.İşleme Devam Edilemez!"}, Ui.Boxes)
               End Sub)
        Assert.Equal(0L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLCARIISLEMLER"))
    End Sub

    ' A locked card typed by its code takes no debit.
    <Fact>
    Public Sub A_locked_card_found_by_code_takes_no_debit()
        Card("C001", "ALFA MARKET", kilitli:="Kilitli")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari İşlemler")
                   Dim f As DalviNia.CariIslemler = Forms.CariIslemler
                   Ui.Raise(f.btnyeni, "Click")
                   f.CariKoduTextBox.Text = "C001"
                   Ui.Raise(f.CariKoduTextBox, "LostFocus")
                   Assert.Equal("ALFA MARKET", f.CariAdiTextBox.Text)
                   f.IslemTuruComboBox.Text = "Borç"
                   f.TutarTextBox.Text = "50"
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal({"Bu Cari Kart Kilitlidir.Sadece Tahsilat veya Alacak Hareketi Girebilirsiniz"}, Ui.Boxes)
               End Sub)
        Assert.Equal(0L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLCARIISLEMLER"))
    End Sub

    ' C7: a debit edited to a new amount, copied to a new transaction of the same customer, and the copy deleted;
    ' the card's balance follows each step.
    <Fact>
    Public Sub C7_Edit_copy_and_delete_a_transaction()
        Card("C001", "ALFA MARKET")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariNo, CariKodu, CariAdi, Tarih, IslemTipi, BA, Borc, MakbuzNo, PocketIslemNo) VALUES (100, 'C001', 'ALFA MARKET', '2024-03-01', 'Borç', 'B', 100, 5, 1)")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari İşlemler")
                   Dim f As DalviNia.CariIslemler = Forms.CariIslemler
                   Ui.Raise(f.btnduzelt, "Click")
                   Assert.Equal("100", f.TutarTextBox.Text)
                   f.TutarTextBox.Text = "80"
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal("80.0|80.0", Db.Sql(Db.Local, "SELECT (SELECT Borc FROM TBLCARIISLEMLER) || '|' || (SELECT Bakiye FROM TBLCARIKARTLAR)"))
                   Ui.Raise(f.btncogalt, "Click")
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal("100|C001|80.0|1|160.0", Db.Sql(Db.Local, "SELECT CariNo || '|' || CariKodu || '|' || Borc || '|' || MakbuzNo || '|' || (SELECT Bakiye FROM TBLCARIKARTLAR) FROM TBLCARIISLEMLER WHERE PocketIslemNo = 100"))
                   f.TBLCARIISLEMLERBindingSource.Position = f.TBLCARIISLEMLERBindingSource.Find("PocketIslemNo", 100)
                   Ui.Raise(f.btnsil, "Click")
                   Assert.Empty(Ui.Boxes.Except({"Kayıt Silinecek Emin Misiniz?"}))
               End Sub)
        Assert.Equal("1|80.0", Db.Sql(Db.Local, "SELECT group_concat(PocketIslemNo) || '|' || (SELECT Bakiye FROM TBLCARIKARTLAR) FROM TBLCARIISLEMLER"))
    End Sub

    ' C7: a collection takes its amount off the card's instalment balance; edited, it takes the new amount
    ' in place of the old; deleted, it gives its amount back.
    <Fact>
    Public Sub C7_A_collection_edited_and_deleted_keeps_the_instalment_balance()
        Card("C001", "ALFA MARKET")
        Db.Sql(Db.Local, "UPDATE TBLCARIKARTLAR SET TaksitBakiye = 300")
        Ui.Run(Sub()
                   Giris()
                   Dim f As DalviNia.CariIslemler = YeniIslem(0, "Tahsilat", "250")
                   Ui.Answers.Enqueue(DialogResult.No)
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal(50.0, Db.Sql(Db.Local, "SELECT TaksitBakiye FROM TBLCARIKARTLAR"))
                   Ui.Raise(f.btnduzelt, "Click")
                   f.TutarTextBox.Text = "200"
                   Ui.Answers.Enqueue(DialogResult.No)
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal(100.0, Db.Sql(Db.Local, "SELECT TaksitBakiye FROM TBLCARIKARTLAR"))
                   Ui.Raise(f.btnsil, "Click")
                   Assert.Equal({"Makbuz Yazdırılsın Mı?", "Makbuz Yazdırılsın Mı?", "Kayıt Silinecek Emin Misiniz?"}, Ui.Boxes)
               End Sub)
        Assert.Equal("0|300.0", Db.Sql(Db.Local, "SELECT (SELECT COUNT(*) FROM TBLCARIISLEMLER) || '|' || TaksitBakiye FROM TBLCARIKARTLAR"))
    End Sub

    ' With no transaction of the device's in the list, edit and delete say so.
    <Fact>
    Public Sub Edit_and_delete_on_an_empty_transaction_list()
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari İşlemler")
                   Dim f As DalviNia.CariIslemler = Forms.CariIslemler
                   Ui.Raise(f.btnduzelt, "Click")
                   Ui.Raise(f.btnsil, "Click")
               End Sub)
        Assert.Equal({"Seçili İşlem Buradan Düzeltilemez!", "Seçili İşlem Buradan Silinemez!"}, Ui.Boxes)
    End Sub

    ' A transaction whose customer has no card on the device (an online login empties the cards), looked at
    ' in its detail tab: its name box opens no balance panel.
    <Fact>
    Public Sub A_transaction_without_its_card_looked_at()
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariKodu, CariAdi, Tarih, IslemTipi, BA, Borc, Aciklama, MakbuzNo, PocketIslemNo) VALUES ('C9', 'YOK', '2024-03-01', 'Borç', 'B', 10, '', 0, 1)")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari İşlemler")
                   Dim f As DalviNia.CariIslemler = Forms.CariIslemler
                   f.tabcariislemler.SelectedIndex = 1
                   Assert.Equal("C9", f.CariKoduTextBox.Text)
                   Ui.Raise(f.CariAdiTextBox, "GotFocus")
                   Assert.False(f.pnlbilgi.Visible)
               End Sub)
    End Sub

    ' With RiskKontrol E a debit edited down is checked on the balance without its old amount: 190 - 150 + 100
    ' is 140, under the limit of 200, and is saved.
    <Fact>
    Public Sub A_debit_edited_down_under_the_risk_limit_is_saved()
        Card("K500", "ALFA MARKET", risk:=200)
        Db.Sql(Db.Local, "UPDATE TBLCARIKARTLAR SET Borc = 190, Alacak = 0, Bakiye = 190")
        Db.Sql(Db.Local, "UPDATE TBLYETKILER SET RiskKontrol = 'E'")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariNo, CariKodu, CariAdi, Tarih, IslemTipi, BA, Borc, MakbuzNo, PocketIslemNo) VALUES (100, 'K500', 'ALFA MARKET', '2024-03-01', 'Borç', 'B', 40, 4, 1), (100, 'K500', 'ALFA MARKET', '2024-03-02', 'Borç', 'B', 150, 5, 2)")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari İşlemler")
                   Dim f As DalviNia.CariIslemler = Forms.CariIslemler
                   f.TBLCARIISLEMLERBindingSource.Position = f.TBLCARIISLEMLERBindingSource.Find("PocketIslemNo", 2)
                   Ui.Raise(f.btnduzelt, "Click")
                   Assert.Equal("150", f.TutarTextBox.Text)
                   f.TutarTextBox.Text = "100"
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Empty(Ui.Boxes)
               End Sub)
        Assert.Equal("40.0,100.0|140.0", Db.Sql(Db.Local, "SELECT group_concat(Borc) || '|' || (SELECT Bakiye FROM TBLCARIKARTLAR) FROM (SELECT Borc FROM TBLCARIISLEMLER ORDER BY PocketIslemNo)"))
    End Sub

    ' C8: a collection's receipt, on the serial printer (btnyaz1) and on the built-in printer (Dahili Yazıcı).
    <Fact>
    Public Sub C8_Collection_receipt_on_both_printers()
        Card("C001", "ÖZ GIDA")
        Db.Sql(Db.Local, "UPDATE TBLCARIKARTLAR SET Borc = 200, Alacak = 50, Bakiye = 150")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariNo, CariKodu, CariAdi, Tarih, IslemTipi, Aciklama, BA, Alacak, KasaTipi, PocketIslemNo) VALUES (100, 'C001', 'ÖZ GIDA', '2024-03-05', 'Tahsilat', 'NAKIT', 'A', 50, 'N', 1)")
        Dim dahili As String = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("DALVINIA_M3POS_FILE", dahili)
        Try
            Ui.Run(Sub()
                       Giris()
                       Steps.Tap(Forms.AnaMenu.lstCari, "Cari İşlemler")
                       Dim f As DalviNia.CariIslemler = Forms.CariIslemler
                       Ui.Raise(f.btnyazdir, "Click")
                       Assert.True(f.pnlyaz.Visible)
                       Ui.Raise(f.btnyaz1, "Click")
                       Ui.Raise(f.btnyazdir, "Click")
                       f.chkdahiliyazici.Checked = True
                       Ui.Raise(f.btnyaz1, "Click")
                       Assert.Equal({"Seçili İşlem Yazdırılsın Mı?", "Seçili İşlem Yazdırılsın Mı?"}, Ui.Boxes)
                   End Sub)
            For Each printed As String In {Printer.Text, IO.File.ReadAllText(dahili)}
                For Each satir As String In {"Cari Adi   : OZ GIDA", "Eski Bakiye: 200", "Tahsilat T.: 50", "Son Bakiye : 150"}
                    Assert.Contains(satir, printed)
                Next
            Next
        Finally
            Environment.SetEnvironmentVariable("DALVINIA_M3POS_FILE", Nothing)
            IO.File.Delete(dahili)
        End Try
    End Sub

    ' A collection from a card whose name has an apostrophe is saved with the card's balance and its receipt printed.
    <Fact>
    Public Sub A_collection_and_receipt_for_a_name_with_an_apostrophe()
        Card("C001", "ALİ'NİN BAKKALI")
        Ui.Run(Sub()
                   Giris()
                   Dim f As DalviNia.CariIslemler = YeniIslem(0, "Tahsilat", "50")
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal({"Makbuz Yazdırılsın Mı?"}, Ui.Boxes)
               End Sub)
        Assert.Equal("-50", Db.Sql(Db.Local, "SELECT printf('%g', Bakiye) FROM TBLCARIKARTLAR"))
        For Each satir As String In {"Cari Adi   : ALI'NIN BAKKALI", "Eski Bakiye: 0", "Son Bakiye : -50"}
            Assert.Contains(satir, Printer.Text)
        Next
    End Sub

    ' A new visit on Ziyaret for the card picked from the list (btnara) with a reason from the list, saved.
    Private Shared Sub ZiyaretKaydet(ByVal position As Integer, ByVal neden As String)
        Dim z As DalviNia.Ziyaret = Forms.Ziyaret
        Ui.Raise(z.btnyeni, "Click")
        Ui.Raise(z.btnara, "Click")
        Forms.CariKartlar.TBLCARIKARTLARBindingSource.Position = position
        Ui.Raise(Forms.CariKartlar.btngeri, "Click")
        z.ComboBox1.Text = neden
        Ui.Raise(z.btnekle, "Click")
        Ui.Raise(z.btnkaydet, "Click")
    End Sub

    ' C10: the visits are listed and searched; a visit is recorded with its reason and takes the card off the route.
    <Fact>
    Public Sub C10_Browse_and_record_visits()
        Card("C001", "ALFA MARKET")
        Card("C002", "BETA BAKKAL")
        Db.Sql(Db.Local, "INSERT INTO TBLZIYARET (CariKodu, CariAdi, Tarih, Aciklama, ZiyaretSaati, AdresNo) VALUES ('C009', 'ZETA', '2024-03-01 09:30:00', 'Diğer', '09:30', 1)")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Ziyaret İşlemleri")
                   Dim z As DalviNia.Ziyaret = Forms.Ziyaret
                   Assert.True(z.Visible)
                   z.tabziyaretler.SelectedIndex = 1
                   Assert.Equal("ZETA|Diğer|09:30", z.CariAdiTextBox.Text & "|" & z.AciklamaTextBox.Text & "|" & z.SaatiTextBox.Text)
                   z.tabziyaretler.SelectedIndex = 0
                   ZiyaretKaydet(1, "İşyeri Kapalı")
                   Assert.Equal(2, z.TBLZIYARETBindingSource.Count)
                   z.txtadibul.Text = "BET"
                   Assert.Equal("İşyeri Kapalı", z.TBLZIYARETBindingSource.Cast(Of DataRowView)().Single()("Aciklama"))
                   Assert.Empty(Ui.Boxes)
               End Sub)
        Assert.Equal("C002|İşyeri Kapalı|1|100", Db.Sql(Db.Local, "SELECT CariKodu || '|' || Aciklama || '|' || AdresNo || '|' || PocketIslemNo FROM TBLZIYARET WHERE CariKodu <> 'C009'"))
        Assert.Equal("E|B", Db.Sql(Db.Local, "SELECT group_concat(RutIci, '|') FROM (SELECT RutIci FROM TBLCARIKARTLAR ORDER BY CariKodu)"))
    End Sub

    ' A code typed key by key into Ziyaret's search box keeps every key and filters the list; the detail
    ' tab opens on a search that matches no visit.
    <Fact>
    Public Sub C10_A_code_typed_into_the_visit_search_box()
        Db.Sql(Db.Local, "INSERT INTO TBLZIYARET (CariKodu, CariAdi, Tarih, Aciklama, AdresNo) VALUES ('C001', 'ALFA MARKET', '2024-03-01', 'Diğer', 1), ('C002', 'BETA BAKKAL', '2024-03-01', 'Diğer', 1)")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Ziyaret İşlemleri")
                   Dim z As DalviNia.Ziyaret = Forms.Ziyaret
                   Ui.Tap(z.txtkodbul, New Drawing.Point(5, 5))
                   For Each tus As Char In "c002"
                       Ui.Key(z.txtkodbul, AscW(tus))
                   Next
                   Assert.Equal("c002", z.txtkodbul.Text)
                   Assert.Equal("BETA BAKKAL", z.TBLZIYARETBindingSource.Cast(Of DataRowView)().Single()("CariAdi"))
                   Ui.Key(z.txtkodbul, AscW("9"c))
                   z.tabziyaretler.SelectedIndex = 1
               End Sub)
    End Sub

    ' A customer with a visit gets no second one, whatever the search box holds; another customer does.
    <Fact>
    Public Sub A_second_visit_of_a_customer_is_refused()
        Card("C001", "ALFA MARKET")
        Card("C002", "BETA BAKKAL")
        Db.Sql(Db.Local, "INSERT INTO TBLZIYARET (CariKodu, CariAdi, Tarih, Aciklama, AdresNo) VALUES ('C001', 'ALFA MARKET', '2024-03-01', 'Diğer', 1)")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Ziyaret İşlemleri")
                   Forms.Ziyaret.txtkodbul.Text = "C001"
                   ZiyaretKaydet(1, "Diğer")
                   Assert.Empty(Ui.Boxes)
                   ZiyaretKaydet(0, "Diğer")
                   Assert.Equal({"Bu cari kart için daha önce ziyaret notur girilmiştir. Tekrar Girilemez."}, Ui.Boxes)
               End Sub)
        Assert.Equal("C001,C002", Db.Sql(Db.Local, "SELECT group_concat(CariKodu) FROM (SELECT CariKodu FROM TBLZIYARET ORDER BY CariKodu)"))
    End Sub

    ' A visit for a code and name typed by hand that no card has is saved.
    <Fact>
    Public Sub A_visit_typed_by_hand_for_no_card_is_saved()
        Card("C001", "ALFA MARKET")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Ziyaret İşlemleri")
                   Dim z As DalviNia.Ziyaret = Forms.Ziyaret
                   Ui.Raise(z.btnyeni, "Click")
                   z.CariKoduTextBox.Text = "C009"
                   z.CariAdiTextBox.Text = "ZETA"
                   Ui.Raise(z.btnkaydet, "Click")
               End Sub)
        Assert.Equal("C009 ZETA|E", Db.Sql(Db.Local, "SELECT (SELECT CariKodu || ' ' || CariAdi FROM TBLZIYARET) || '|' || (SELECT RutIci FROM TBLCARIKARTLAR)"))
    End Sub
End Class


' C1, C2, C4 and C9 online: Login's "Online Bağlantı" ticked, against the central-server stand-in's
' catalog Ent_TEST.
Public Class CustomerOnlineTests
    Inherits ProgramTest
    Implements IClassFixture(Of CentralServer)

    Private ReadOnly Server As CentralServer
    Private ReadOnly Catalog As String

    Public Sub New(ByVal server As CentralServer)
        Me.Server = server
        Catalog = Steps.ServerCatalog(server, "TEST", "AMUSTERI", "ACARI", "KASA", "Odeme", "STOKHAR")
        Db.Sql(Catalog, "UPDATE ADIGSABITLER SET ISLEMNO = 500")
        Db.Sql(Catalog, "INSERT INTO AMUSTERI (MUSNO, MUSKOD, MUSADI, MUSTEL) VALUES (11, 'M011', 'DELTA TİCARET', '2120000'), (12, 'M012', 'EPSİLON AŞ', '')")
        Db.Sql(Catalog, "INSERT INTO ACARI (MUSNO, MUSKOD, MUSADI, TARIH, BA, BAACIKLA, BORC, ALACAK, ISLEMNO) VALUES (11, 'M011', 'DELTA TİCARET', '2024-02-01', 'B', 'Satış', 300, 0, 40)")
    End Sub

    ' Starts the program and logs in as AHMET with "Online Bağlantı" ticked.
    Private Sub Giris()
        Steps.OnlineSettings(Server.Server, "TEST")
        CustomerTests.Giris()
    End Sub

    ' A new transaction of M011, picked from the card list, of this type and amount, saved.
    Private Sub M011Kaydet(ByVal tipi As String, ByVal tutar As String)
        Giris()
        Steps.Tap(Forms.AnaMenu.lstCari, "Cari İşlemler")
        Dim f As DalviNia.CariIslemler = Forms.CariIslemler
        Ui.Raise(f.btnyeni, "Click")
        Ui.Raise(f.btnara, "Click")
        Forms.CariKartlar.txtkodbul.Text = "M011"
        Ui.Raise(Forms.CariKartlar.btnKayitGetir, "Click")
        Ui.Raise(Forms.CariKartlar.btngeri, "Click")
        f.IslemTuruComboBox.Text = tipi
        f.TutarTextBox.Text = tutar
        Ui.Raise(f.btnkaydet, "Click")
    End Sub

    ' C1 and C2 online: "Bul" brings the server's cards by code and name; the detail shows the server's balances.
    <Fact>
    Public Sub C1_C2_Cards_from_the_server_with_their_balances()
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Dim f As DalviNia.CariKartlar = Forms.CariKartlar
                   f.txtadibul.Text = "DEL"
                   Ui.Raise(f.btnKayitGetir, "Click")
                   Dim row As DataRowView = f.TBLCARIKARTLARBindingSource.Cast(Of DataRowView)().Single()
                   Assert.Equal("M011|1", row("CariKodu") & "|" & row("AdresNo"))
                   f.tabcarikartlar.SelectedIndex = 1
                   Assert.Equal("2120000", f.Tel1TextBox.Text)
                   Assert.Equal({"300", "0", "300"}, {f.BorcTextBox.Text, f.AlacakTextBox.Text, f.BakiyeTextBox.Text})
                   Assert.Empty(Ui.Boxes)
               End Sub)
    End Sub

    ' C2 online: when the server cannot give a card's balance (its AMUSTERI gone), the detail still shows that card's own
    ' fields, no balance of the card seen before, and the cursor back to normal.
    <Fact>
    Public Sub C2_A_card_whose_balance_cannot_be_read()
        Db.Sql(Catalog, "UPDATE AMUSTERI SET RISK = 750, Iskonto1 = 5, FaturaOPlanGunu = 30 WHERE MUSKOD = 'M012'")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Dim f As DalviNia.CariKartlar = Forms.CariKartlar
                   Ui.Raise(f.btnKayitGetir, "Click")
                   f.tabcarikartlar.SelectedIndex = 1
                   Assert.Equal("M011|300", f.CariKoduTextBox.Text & "|" & f.BakiyeTextBox.Text)
                   f.tabcarikartlar.SelectedIndex = 0
                   f.TBLCARIKARTLARBindingSource.Position = 1
                   Db.Sql(Catalog, "ALTER TABLE AMUSTERI RENAME TO AMUSTERI_")
                   Try
                       f.tabcarikartlar.SelectedIndex = 1
                   Finally
                       Db.Sql(Catalog, "ALTER TABLE AMUSTERI_ RENAME TO AMUSTERI")
                   End Try
                   Assert.Equal("M012|750|5|30", f.CariKoduTextBox.Text & "|" & f.RiskLimitiTextBox.Text & "|" & f.Iskonto1TextBox.Text & "|" & f.VadeGunTextBox.Text)
                   Assert.Equal({"", "", ""}, {f.BorcTextBox.Text, f.AlacakTextBox.Text, f.BakiyeTextBox.Text})
                   Assert.Same(Cursors.Default, Cursor.Current)
                   Assert.Equal({"Bakiye Okunamadı. Sunucuyla Bağlantıyı Kontrol Ediniz"}, Ui.Boxes)
               End Sub)
    End Sub

    ' C4 online: the card's movements come from the server's ACARI, a sale's lines from its STOKHAR.
    <Fact>
    Public Sub C4_Movements_and_invoice_lines_from_the_server()
        Db.Sql(Catalog, "INSERT INTO STOKHAR (IslemNo, IslemTuru, CariKodu, CariAdi, StokKodu, StokAdi, Miktar, FaturaMiktari, Birim, BirimFiyat, Iskonto1, Iskonto2, Iskonto3, Iskonto4, AltIskYuzde1, AltIskYuzde2, AltIskYuzde3, Kdv, Tutar, SatirIskTut, EkIskTutTop, KdvTutari, TopTutar, Depo, KDVHD, FaturaNo) " &
               "VALUES (40, 'Satış', 'M011', 'DELTA TİCARET', 'S9', 'ŞEKER', 3, 3, 'KG', 100, 0, 0, 0, 0, 0, 0, 0, 0, 300, 0, 0, 0, 300, '01', 'H', 7)")
        Ui.Run(Sub()
                   Giris()
                   Steps.Tap(Forms.AnaMenu.lstCari, "Cari Kartlar")
                   Dim f As DalviNia.CariKartlar = Forms.CariKartlar
                   Ui.Raise(f.btnKayitGetir, "Click")
                   Ui.Raise(f.btnhareketler, "Click")
                   Dim h As DalviNia.CariHareketler = Forms.CariHareketler
                   Assert.True(h.Visible)
                   Dim row As DataRowView = h.TBLCARIISLEMLERBindingSource.Cast(Of DataRowView)().Single()
                   Assert.Equal("Satış|300|40", row("IslemTipi") & "|" & row("Borc") & "|" & row("IslemNo"))
                   Assert.True(h.TBLSTOKHARDataGrid.Visible)
                   Assert.Equal("ŞEKER", h.TBLSTOKHARBindingSource.Cast(Of DataRowView)().Single()("StokAdi"))
                   Ui.Raise(h.TBLCARIISLEMLERDataGrid, "Click")
                   Assert.Equal("ŞEKER", h.TBLSTOKHARBindingSource.Cast(Of DataRowView)().Single()("StokAdi"))
                   Assert.Empty(Ui.Boxes)
                   Ui.Raise(h.btngeri, "Click")
               End Sub)
        Assert.Equal(0L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLCARIISLEMLER"))
    End Sub

    ' C9: a collection saved online is sent to the server (ACARI, KASA, Odeme, with the user's number) and leaves the device.
    <Fact>
    Public Sub C9_Transactions_sent_to_the_server()
        Ui.Run(Sub()
                   Ui.Answers.Enqueue(DialogResult.No)
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   M011Kaydet("Tahsilat", "120")
                   Assert.Equal({"Makbuz Yazdırılsın Mı?", "Sunucuya Kayıtlar Aktarılsın Mı?"}, Ui.Boxes)
               End Sub)
        Assert.Equal("11|M011|120.0|A|Tahsilat|500|7|2", Db.Sql(Catalog, "SELECT MUSNO || '|' || MUSKOD || '|' || ALACAK || '|' || BA || '|' || BAACIKLA || '|' || ISLEMNO || '|' || VardiyaNo || '|' || KULNO FROM ACARI WHERE ISLEMNO = 500"))
        Assert.Equal("11|120.0|01|N|500|2", Db.Sql(Catalog, "SELECT MUSNO || '|' || BORC || '|' || KASAKODU || '|' || NakitVisa || '|' || ISLEMNO || '|' || KULNO FROM KASA"))
        Assert.Equal("11|120.0|T|500|2", Db.Sql(Catalog, "SELECT CariNo || '|' || Tutar || '|' || Durum || '|' || IslemNo || '|' || KULNO FROM Odeme"))
        Assert.Equal(501L, Db.Sql(Catalog, "SELECT ISLEMNO FROM ADIGSABITLER"))
        Assert.Equal(0L, Db.Sql(Db.Local, "SELECT (SELECT COUNT(*) FROM TBLCARIISLEMLER) + (SELECT COUNT(*) FROM TBLKASAHAREKETLERI)"))
    End Sub

    ' With no currency rate on the server a debit is sent all the same, its foreign amount 0.
    <Fact>
    Public Sub A_debit_sent_with_no_currency_rate()
        Db.Sql(Catalog, "DELETE FROM DOVIZT")
        Ui.Run(Sub()
                   M011Kaydet("Borç", "70")
                   Assert.Equal({"Sunucuya Kayıtlar Aktarılsın Mı?"}, Ui.Boxes)
               End Sub)
        Assert.Equal("70.0|0.0", Db.Sql(Catalog, "SELECT BORC || '|' || DOVIZTUT FROM ACARI WHERE ISLEMNO = 500"))
    End Sub

    ' When the server gives no transaction number (its counter cannot be advanced), nothing is written
    ' and the debit stays on the device to be sent again.
    <Fact>
    Public Sub A_debit_kept_when_the_server_gives_no_transaction_number()
        Steps.IslemNoKilitli(Catalog, Sub()
                                          M011Kaydet("Borç", "70")
                                          Assert.Equal({"Sunucuya Kayıtlar Aktarılsın Mı?", "Yeni kayıt için gerekli İşlem Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz."}, Ui.Boxes)
                                      End Sub)
        Assert.Equal("1 500", Convert.ToString(Db.Sql(Catalog, "SELECT (SELECT count(*) FROM ACARI) || ' ' || ISLEMNO FROM ADIGSABITLER")))
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLCARIISLEMLER"))
    End Sub
End Class
