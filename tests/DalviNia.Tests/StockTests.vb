' S1-S3: stock cards, their movements and the warehouse transfer, from the Login screen through the
' menu as the user runs them.
Public Class StockTests
    Inherits ProgramTest
    Implements IClassFixture(Of SerialPrinter)
    ''' <summary>
    ''' The serial-printer fixture is shared by every test of the class. Only the print test reads
    ''' what reached it, through Printer.Text once the run has ended.
    ''' </summary>
    Private ReadOnly Printer As SerialPrinter

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this local setup runs again before every test.
    ''' </summary>
    Public Sub New(ByVal printer As SerialPrinter)
        Me.Printer = printer
        ' This points the program's printer port at the fixture's port, so a print goes to the
        ' fixture. The UPDATE has no WHERE and so sets every TBLSABITLER row.
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", printer.Port)
        ' This adds user 7, AYSE, with password "1", which is the password Ac gives to
        ' Steps.Login.
        Db.Sql(Db.Local, "INSERT INTO TBLKULLANICILAR (KullaniciNo, KullaniciAdi, Sifre) VALUES (@p0, @p1, @p2)", 7, "AYSE", "1")
    End Sub

    ' The login (offline the list is AYSE alone), then a main-menu item and an item of the list it shows.
    Friend Shared Sub Ac(ByVal modul As String, ByVal liste As Func(Of DalviNia.AnaMenu, ListView), ByVal madde As String)
        ' Steps.Login picks the last user of the list. Offline that is AYSE, and "1" is her
        ' password as the constructor inserts it.
        Steps.Login("1")
        ' The selector is called only after the login has run, so it reads the AnaMenu form the
        ' login opened. Passing the list itself would read the form too early.
        Steps.Menu(modul, liste(DalviNia.My.MyProject.Forms.AnaMenu), madde)
    End Sub

    ''' <summary>
    ''' The code goes in twice, as StokKodu and as Barkodu, so scanning a code such as "A1" finds
    ''' its card. The one price goes into both F2Fiyat and F4Fiyat. Every card gets main unit ADET,
    ''' 18 as SatisKdv and 'H' as F1Kdv.
    ''' </summary>
    Private Shared Sub Kart(ByVal kod As String, ByVal adi As String, ByVal grup As String, ByVal uretici As String, ByVal fiyat As Double)
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokKodu, StokAdi, GrupAdi, UreticiFirma, Barkodu, AnaBirim, SatisKdv, F1Kdv, F2Fiyat, F4Fiyat) VALUES (@p0, @p1, @p2, @p3, @p0, 'ADET', 18, 'H', @p4, @p4)", kod, adi, grup, uretici, fiyat)
    End Sub

    <Fact>
    Public Sub S1_stock_cards_searched_by_group_maker_and_code_with_details_prices_and_description()
        ' GIDA and MEYVE are inserted with Turu 'G', and ACME and ZETA with 'U'. These rows fill
        ' the group and maker lists of the cards screen.
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('GIDA', 'G'), ('MEYVE', 'G'), ('ACME', 'U'), ('ZETA', 'U')")
        Kart("A1", "ARMUT", "MEYVE", "ZETA", 12.5)
        Kart("B1", "BAL", "GIDA", "ACME", 40)
        Kart("B2", "BADEM", "MEYVE", "ZETA", 90)
        Db.Sql(Db.Local, "INSERT INTO TBLACIKLAMA (Kodu, Aciklama) VALUES ('B2', 'KABUKLU')")
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Stok Kartları")
                   Dim stok As DalviNia.StokKartlari = DalviNia.My.MyProject.Forms.StokKartlari
                   Assert.True(stok.Visible)
                   stok.cmbstokdurum.SelectedIndex = 1
                   stok.cmburetici.SelectedIndex = 1
                   ' Of the three cards, only A1 and B2 share MEYVE as group and ZETA as maker. B1
                   ' is GIDA/ACME, which leaves two cards.
                   Assert.Equal(2, stok.TBLSTOKKARTLARIBindingSource.Count)
                   stok.txtkodbul.Text = "B"
                   ' Of A1 and B2, the code search "B" keeps B2 alone.
                   Assert.Equal(1, stok.TBLSTOKKARTLARIBindingSource.Count)
                   ' Tab 1 shows the current card, here B2, the only row left. Its name, its price
                   ' 90 and, on detail tab 3, the KABUKLU description keyed by B2 are then
                   ' checked.
                   stok.tabstokkartlari.SelectedIndex = 1
                   Assert.Equal("BADEM", stok.StokAdiTextBox.Text)
                   Assert.Equal("90", stok.F2FiyatTextBox.Text)
                   stok.tabdetaylibilgi.SelectedIndex = 3
                   Assert.Equal("KABUKLU", stok.txtstokaciklama.Text)
               End Sub)
        ' Ui.Boxes holds the texts of the message boxes shown during the run. Empty means the
        ' whole flow showed none.
        Assert.Empty(Ui.Boxes)
    End Sub

    ' S1 on a device whose TBLGRUP holds depots alone: the empty group and maker lists ask for no group.
    <Fact>
    Public Sub S1_a_code_search_with_no_stock_groups_or_makers_finds_the_cards()
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('ANA DEPO', 'D'), ('MERKEZ DEPO', 'D')")
        Kart("S1", "SU", "", "", 1)
        Kart("S2", "CAY", "", "", 2)
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Stok Kartları")
                   Dim stok As DalviNia.StokKartlari = DalviNia.My.MyProject.Forms.StokKartlari
                   stok.txtkodbul.Text = "S"
                   ' Both codes begin with "S", so both cards come back even though neither has a
                   ' group or maker.
                   Assert.Equal(2, stok.TBLSTOKKARTLARIBindingSource.Count)
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    <Fact>
    Public Sub S2_the_invoice_lines_of_a_card_under_its_movements()
        Kart("A1", "ARMUT", "", "", 12.5)
        Kart("B1", "BAL", "", "", 40)
        ' Card B1 has two movements: slip 5 (type 'F', a sale to BAKKAL) and slip 7 (type 'V', a
        ' depot transfer). Slip 6 belongs to A1.
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (FisNo, HareketTuru, CariKodu, CariAdi, IslemTipi, StokKodu, StokAdi, Miktar, GC, PocketIslemNo) VALUES " &
               "(5, 'F', 'C1', 'BAKKAL', 'Satış', 'B1', 'BAL', 3, 'C', 11), (6, 'F', 'C1', 'BAKKAL', 'Satış', 'A1', 'ARMUT', 2, 'C', 12), " &
               "(7, 'V', 'MERKEZ DEPO', 'MERKEZ DEPO', 'Depo Virman', 'B1', 'BAL', 4, 'G', 13)")
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Stok Kartları")
                   Dim stok As DalviNia.StokKartlari = DalviNia.My.MyProject.Forms.StokKartlari
                   ' The code search "B" leaves B1 alone, since A1 does not match.
                   stok.txtkodbul.Text = "B"
                   stok.tabstokkartlari.SelectedIndex = 2
                   ' Single() fails unless exactly one row is listed. Only B1's slip 5 is
                   ' expected, so neither A1's slip 6 nor B1's 'V' transfer may appear under the
                   ' movements tab.
                   Dim satir As DataRowView = stok.TBLSTOKHARBindingSource.Cast(Of DataRowView)().Single()
                   Assert.Equal("5|BAKKAL|3", satir("FisNo") & "|" & satir("CariAdi") & "|" & satir("Miktar"))
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    ' The barcode box takes a code and Enter, as the scanner types it.
    Private Shared Sub Okut(ByVal depo As DalviNia.DepoVirman, ByVal barkod As String)
        ' The scanner's input is mimicked by setting the text first and then raising Enter. The
        ' form acts on the KeyDown, not on the text change.
        depo.txtbarkodu.Text = barkod
        Ui.Raise(depo.txtbarkodu, "KeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub S3_a_transfer_by_barcode_with_a_keyed_quantity_saves_lines_slip_and_both_balances()
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('MERKEZ DEPO', 'D'), ('ARAC 1', 'D')")
        Kart("A1", "ARMUT", "", "", 10)
        Kart("B1", "BAL", "", "", 40)
        ' B1's second unit is a KOLI of 12, with its own barcode K1.
        Db.Sql(Db.Local, "UPDATE TBLSTOKKARTLARI SET IkinciBirim = 'KOLI', IkinciBirimMiktari = 12, IkinciBirimBarkodu = 'K1' WHERE StokKodu = 'B1'")
        ' Stock received earlier: 50 of each.
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (HareketTuru, StokKodu, Miktar, GC, PocketIslemNo) VALUES ('F', 'A1', 50, 'G', 1), ('F', 'B1', 50, 'G', 2)")
        ' An earlier slip in the list.
        Db.Sql(Db.Local, "INSERT INTO TBLDEPOHARDETBAG (Tarih, CikisDepo, GirisDepo, IslemTipi, FisNo, PocketIslemNo) VALUES ('2026-03-02 00:00:00', 'ARAC 1', 'MERKEZ DEPO', 'Depo Virman', 77, 5)")
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Depo Virman")
                   Dim depo As DalviNia.DepoVirman = DalviNia.My.MyProject.Forms.DepoVirman
                   ' Yeni starts a blank slip, and Barkod switches to scanning.
                   Ui.Raise(depo.btnyeni, "Click")
                   depo.cmbcikisdepo.Text = "MERKEZ DEPO"
                   depo.cmbgirisdepo.Text = "ARAC 1"
                   Ui.Raise(depo.btnbarkod, "Click")
                   ' This first scan comes before anything is typed into the multiplier.
                   Okut(depo, "A1")
                   depo.txtcarpan.Text = "2"
                   ' With the multiplier at 2, the KOLI barcode adds 2 KOLI of B1. That is 2 × 12
                   ' = 24 in the main unit.
                   Okut(depo, "K1")
                   depo.txtcarpan.Text = "1"
                   ' A1 is scanned again and adds to its existing line rather than opening a third
                   ' one. That is why the line count is 2.
                   Okut(depo, "A1")
                   Assert.Equal("2", depo.lblsatirsayisi.Text)
                   ' Once the slip has lines, the source depot can no longer be changed.
                   Assert.False(depo.cmbcikisdepo.Enabled)
                   ' The quantity of the first line through the keypad: 2 scanned, 3 keyed.
                   depo.TBLSTOKHARDataGrid.CurrentCell = New DataGridCell(0, 3)
                   ' Double-clicking the grid opens the numeric keypad for the current cell, which
                   ' is row 0, column 3.
                   Ui.Raise(depo.TBLSTOKHARDataGrid, "DoubleClick")
                   Dim klavye As DalviNia.SayisalKlavye = DalviNia.My.MyProject.Forms.SayisalKlavye
                   Assert.True(klavye.Visible)
                   Ui.Raise(klavye.Button3, "Click")
                   Ui.Raise(klavye.btntamam, "Click")
                   ' Save writes the slip header and its lines, then the card balances.
                   Ui.Raise(depo.btnkaydet, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
        ' The header of the earlier slip is excluded by its PocketIslemNo 5, so only the new
        ' slip's header is read.
        Assert.Equal("MERKEZ DEPO>ARAC 1", Db.Sql(Db.Local, "SELECT CikisDepo || '>' || GirisDepo FROM TBLDEPOHARDETBAG WHERE PocketIslemNo <> 5"))
        ' Only the 'V' rows are read, which leaves out the two received-stock rows. A1 was typed
        ' to 3, and B1 is 24 main units from 2 KOLI. Both are 'C', going out of MERKEZ DEPO.
        Assert.Equal("A1 3 3 C|B1 24 2 C", Db.Sql(Db.Local, "SELECT group_concat(printf('%s %g %g %s', StokKodu, Miktar, FaturaMiktari, GC), '|') FROM (SELECT * FROM TBLSTOKHAR WHERE HareketTuru = 'V' ORDER BY StokKodu)"))
        ' Each balance is the 50 received less what was sent: 50 − 3 = 47 and 50 − 24 = 26.
        Assert.Equal("47|26", Db.Sql(Db.Local, "SELECT group_concat(printf('%g', StokAdedi), '|') FROM (SELECT StokAdedi FROM TBLSTOKKARTLARI ORDER BY StokKodu)"))
    End Sub

    <Fact>
    Public Sub S3_three_products_read_one_after_another_each_on_its_own_line()
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('MERKEZ DEPO', 'D'), ('ANA DEPO', 'D')")
        Kart("A1", "SU", "", "", 10)
        Kart("B1", "CAY", "", "", 40)
        Kart("C1", "SEKER", "", "", 20)
        ' A1 and B1 get KOLI barcodes KA1 and KB1, each KOLI being 12. C1 keeps only its own code.
        Db.Sql(Db.Local, "UPDATE TBLSTOKKARTLARI SET IkinciBirim = 'KOLI', IkinciBirimMiktari = 12, IkinciBirimBarkodu = 'K' || StokKodu WHERE StokKodu <> 'C1'")
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Depo Virman")
                   Dim depo As DalviNia.DepoVirman = DalviNia.My.MyProject.Forms.DepoVirman
                   ' Düzelt and Sil on the empty list do nothing.
                   Ui.Raise(depo.btnduzelt, "Click")
                   ' The delete confirmation expected after the run is asked for by this Sil tap,
                   ' the only delete in the test. It leaves nothing deleted.
                   Ui.Raise(depo.btnsil, "Click")
                   Ui.Raise(depo.btnyeni, "Click")
                   depo.cmbcikisdepo.Text = "ANA DEPO"
                   depo.cmbgirisdepo.Text = "MERKEZ DEPO"
                   Ui.Raise(depo.btnbarkod, "Click")
                   depo.txtcarpan.Text = "3"
                   ' Multiplier 3 on a KOLI barcode gives 3 × 12 = 36 main units, in unit KOLI.
                   Okut(depo, "KA1")
                   depo.txtcarpan.Text = "2"
                   Okut(depo, "KB1")
                   depo.txtcarpan.Text = "10"
                   ' C1 has no second unit, so its plain code with multiplier 10 gives 10 ADET.
                   Okut(depo, "C1")
                   ' A tap on the list tab goes back to the slip with its lines.
                   depo.tabdepo.SelectedIndex = 0
                   ' Selecting the list tab (0) lands back on tab 1, the slip.
                   Assert.Equal(1, depo.tabdepo.SelectedIndex)
                   Assert.Equal("3", depo.lblsatirsayisi.Text)
                   Ui.Raise(depo.btnkaydet, "Click")
               End Sub)
        Assert.Equal({"Depo Virman İşlemi Silmek İstediğinize Emin Misiniz?"}, Ui.Boxes)
        ' No HareketTuru filter is needed, since TBLSTOKHAR held nothing before this save. The
        ' quantities are 36/3 KOLI, 24/2 KOLI and 10/10 ADET.
        Assert.Equal("A1 36 3 KOLI|B1 24 2 KOLI|C1 10 10 ADET", Db.Sql(Db.Local, "SELECT group_concat(printf('%s %g %g %s', StokKodu, Miktar, FaturaMiktari, Birim), '|') FROM (SELECT * FROM TBLSTOKHAR ORDER BY StokKodu)"))
    End Sub

    ' A saved transfer: slip 77 from ARAC 1 to the given depot with one line, 4 ARMUT (A1); BAL (B1) has a card.
    Private Shared Sub KayitliFis(ByVal girisDepo As String)
        Kart("A1", "ARMUT", "", "", 10)
        Kart("B1", "BAL", "", "", 40)
        ' The header is always from ARAC 1 and numbered 77. Its PocketIslemNo 5 ties it to the
        ' line below.
        Db.Sql(Db.Local, "INSERT INTO TBLDEPOHARDETBAG (Tarih, CikisDepo, GirisDepo, IslemTipi, FisNo, PocketIslemNo) VALUES ('2026-03-02 00:00:00', 'ARAC 1', @p0, 'Depo Virman', 77, 5)", girisDepo)
        ' The one line enters ('G') MERKEZ DEPO with 4 ADET whatever the header's destination is.
        ' ToplamOkutma records one scan. B1 gets a card only.
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (FisNo, HareketTuru, StokKodu, StokAdi, Miktar, FaturaMiktari, Birim, GC, Depo, PocketIslemNo, ToplamOkutma) VALUES (77, 'V', 'A1', 'ARMUT', 4, 4, 'ADET', 'G', 'MERKEZ DEPO', 5, 1)")
    End Sub

    <Fact>
    Public Sub S3_a_slip_printed_edited_and_deleted()
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('MERKEZ DEPO', 'D'), ('ARAC 1', 'D')")
        KayitliFis("MERKEZ DEPO")
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Depo Virman")
                   Dim depo As DalviNia.DepoVirman = DalviNia.My.MyProject.Forms.DepoVirman
                   ' Yazdır prints the listed slip to the fixture's port. What was printed is
                   ' checked after the run.
                   Ui.Raise(depo.btnyazdir, "Click")
                   ' Düzelt loads slip 77 into the form, with its number and depots.
                   Ui.Raise(depo.btnduzelt, "Click")
                   Assert.Equal("77", depo.txtfisno.Text)
                   Assert.Equal("ARAC 1", depo.cmbcikisdepo.Text)
                   Ui.Raise(depo.btnbarkod, "Click")
                   ' B1 is scanned onto the loaded slip as a new incoming line of 1.
                   Okut(depo, "B1")
                   Ui.Raise(depo.btnkaydet, "Click")
                   ' Saving an edited slip keeps its PocketIslemNo 5, so both lines are found
                   ' under it. A1 keeps 4, and B1 adds 1.
                   Assert.Equal("A1 4 G|B1 1 G", Db.Sql(Db.Local, "SELECT group_concat(printf('%s %g %s', StokKodu, Miktar, GC), '|') FROM (SELECT * FROM TBLSTOKHAR WHERE PocketIslemNo = 5 ORDER BY StokKodu)"))
                   ' The balances come from the incoming lines alone, A1 4 and B1 1, since neither
                   ' card had other movements.
                   Assert.Equal("4|1", Db.Sql(Db.Local, "SELECT group_concat(printf('%g', StokAdedi), '|') FROM (SELECT StokAdedi FROM TBLSTOKKARTLARI ORDER BY StokKodu)"))
                   ' Sil asks for confirmation and then deletes the whole slip.
                   Ui.Raise(depo.btnsil, "Click")
               End Sub)
        Assert.Equal({"Depo Virman İşlemi Silmek İstediğinize Emin Misiniz?"}, Ui.Boxes)
        ' The sum of both counts is 0 only if the header and every line are gone. It is compared
        ' as a Long because that is how the query's integer comes back.
        Assert.Equal(0L, Db.Sql(Db.Local, "SELECT (SELECT COUNT(*) FROM TBLDEPOHARDETBAG) + (SELECT COUNT(*) FROM TBLSTOKHAR)"))
        ' With the movements deleted, both balances return to 0.
        Assert.Equal("0|0", Db.Sql(Db.Local, "SELECT group_concat(printf('%g', StokAdedi), '|') FROM (SELECT StokAdedi FROM TBLSTOKKARTLARI ORDER BY StokKodu)"))
        Dim yazilan As String = Printer.Text
        Assert.Contains("DEPO VIRMAN", yazilan)
        Assert.Contains("Giris Depo: MERKEZ DEPO", yazilan)
        ' The " +" in the pattern lets the columns of the printed line be padded by any number of
        ' spaces.
        Assert.Matches("A1 +ARMUT +4 +ADET", yazilan)
    End Sub

    ' A new transfer from MERKEZ DEPO to ARAC 1 with the stock list opened from it.
    Private Shared Function VirmanListesiAc() As DalviNia.DepoVirman
        Ac("Stok", Function(m) m.lstStok, "Depo Virman")
        Dim depo As DalviNia.DepoVirman = DalviNia.My.MyProject.Forms.DepoVirman
        Ui.Raise(depo.btnyeni, "Click")
        depo.cmbcikisdepo.Text = "MERKEZ DEPO"
        depo.cmbgirisdepo.Text = "ARAC 1"
        ' This opens the ListeSatis stock list, whose chosen quantities are carried over to the
        ' slip.
        Ui.Raise(depo.btnlistesatis, "Click")
        Return depo
    End Function

    <Fact>
    Public Sub S3_a_two_line_transfer_from_the_stock_list()
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('MERKEZ DEPO', 'D'), ('ARAC 1', 'D')")
        Kart("A1", "ARMUT", "", "", 10)
        Kart("B1", "BAL", "", "", 40)
        Ui.Run(Sub()
                   Dim depo As DalviNia.DepoVirman = VirmanListesiAc()
                   Dim liste As DalviNia.ListeSatis = DalviNia.My.MyProject.Forms.ListeSatis
                   Assert.True(liste.Visible)
                   ' The list runs by name: ARMUT, BAL; 4 of ARMUT and 3 of BAL in their main unit.
                   liste.cmbsatirbirim.SelectedIndex = 0
                   ' The keypad button sets 4 as the quantity of ARMUT in its main unit, chosen
                   ' just before.
                   Ui.Raise(liste.Button4, "Click")
                   ' Position 1 is BAL, since the list runs by name.
                   liste.TBLSTOKKARTLARIBindingSource.Position = 1
                   liste.cmbsatirbirim.SelectedIndex = 0
                   Ui.Raise(liste.Button3, "Click")
                   ' Aktar carries both chosen lines onto the slip.
                   Ui.Raise(liste.btnaktar, "Click")
                   Assert.Equal("2", depo.lblsatirsayisi.Text)
                   Ui.Raise(depo.btnkaydet, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
        Assert.Equal("A1 4 4 ADET C|B1 3 3 ADET C", Db.Sql(Db.Local, "SELECT group_concat(printf('%s %g %g %s %s', StokKodu, Miktar, FaturaMiktari, Birim, GC), '|') FROM (SELECT * FROM TBLSTOKHAR ORDER BY StokKodu)"))
        ' Neither card had received stock, so sending 4 and 3 out of MERKEZ DEPO leaves −4 and −3.
        ' A balance may go below zero.
        Assert.Equal("-4|-3", Db.Sql(Db.Local, "SELECT group_concat(printf('%g', StokAdedi), '|') FROM (SELECT StokAdedi FROM TBLSTOKKARTLARI ORDER BY StokKodu)"))
    End Sub

    ' A line whose unit is never picked goes in its main unit, not in the unit of the line before.
    <Fact>
    Public Sub S3_a_list_line_with_no_unit_picked_goes_in_its_main_unit()
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('MERKEZ DEPO', 'D'), ('ARAC 1', 'D')")
        Kart("A1", "ARMUT", "", "", 10)
        Kart("B1", "BAL", "", "", 40)
        ' A1's main unit becomes KG, so a line that is wrongly left in KOLI shows up.
        Db.Sql(Db.Local, "UPDATE TBLSTOKKARTLARI SET AnaBirim = 'KG' WHERE StokKodu = 'A1'")
        Db.Sql(Db.Local, "UPDATE TBLSTOKKARTLARI SET IkinciBirim = 'KOLI', IkinciBirimMiktari = 12 WHERE StokKodu = 'B1'")
        Ui.Run(Sub()
                   Dim depo As DalviNia.DepoVirman = VirmanListesiAc()
                   Dim liste As DalviNia.ListeSatis = DalviNia.My.MyProject.Forms.ListeSatis
                   ' 2 KOLI of BAL, then 4 of ARMUT with its unit left as it is.
                   liste.TBLSTOKKARTLARIBindingSource.Position = 1
                   ' Unit index 1 is BAL's KOLI. With 2 of them the line is 2 × 12 = 24, as the
                   ' result below shows.
                   liste.cmbsatirbirim.SelectedIndex = 1
                   Ui.Raise(liste.Button2, "Click")
                   ' The unit box is left untouched after moving to ARMUT.
                   liste.TBLSTOKKARTLARIBindingSource.Position = 0
                   Ui.Raise(liste.Button4, "Click")
                   Ui.Raise(liste.btnaktar, "Click")
                   Ui.Raise(depo.btnkaydet, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
        ' ARMUT goes in as 4 KG, not KOLI, while BAL stays at 24 main units from 2 KOLI.
        Assert.Equal("A1 4 4 KG|B1 24 2 KOLI", Db.Sql(Db.Local, "SELECT group_concat(printf('%s %g %g %s', StokKodu, Miktar, FaturaMiktari, Birim), '|') FROM (SELECT * FROM TBLSTOKHAR ORDER BY StokKodu)"))
    End Sub

    <Fact>
    Public Sub A_weighed_items_barcode_gives_its_own_quantity()
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('MERKEZ DEPO', 'D'), ('ARAC 1', 'D')")
        ' The card code is the leading part of the weighed-item barcodes scanned below.
        Kart("2712345", "PEYNIR", "", "", 100)
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Depo Virman")
                   Dim depo As DalviNia.DepoVirman = DalviNia.My.MyProject.Forms.DepoVirman
                   Ui.Raise(depo.btnyeni, "Click")
                   depo.cmbcikisdepo.Text = "ARAC 1"
                   depo.cmbgirisdepo.Text = "MERKEZ DEPO"
                   Ui.Raise(depo.btnbarkod, "Click")
                   ' Code 2712345, 01 and 234: 1.234 of the main unit.
                   Okut(depo, "2712345012345")
                   ' The second label adds to the same line. The total of 1.434 means it gives
                   ' 1.434 − 1.234 = 0.200.
                   Okut(depo, "2712345002005")
                   Ui.Raise(depo.btnkaydet, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
        ' The two scans make one line with ToplamOkutma 2. It is 'G' because the goods enter
        ' MERKEZ DEPO.
        Assert.Equal("1.434 1.434 G 2", Db.Sql(Db.Local, "SELECT printf('%g %g %s %d', Miktar, FaturaMiktari, GC, ToplamOkutma) FROM TBLSTOKHAR"))
    End Sub

    <Fact>
    Public Sub A_transfer_within_one_depot_or_without_lines_is_refused()
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('MERKEZ DEPO', 'D'), ('ARAC 1', 'D')")
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Depo Virman")
                   Dim depo As DalviNia.DepoVirman = DalviNia.My.MyProject.Forms.DepoVirman
                   Ui.Raise(depo.btnyeni, "Click")
                   depo.cmbcikisdepo.Text = "ARAC 1"
                   depo.cmbgirisdepo.Text = "ARAC 1"
                   ' Saving with the same depot on both sides shows the first message and saves
                   ' nothing.
                   Ui.Raise(depo.btnkaydet, "Click")
                   depo.cmbgirisdepo.Text = "MERKEZ DEPO"
                   Ui.Raise(depo.btnbarkod, "Click")
                   ' A code that no card has shows the "not found" message and adds no line.
                   Okut(depo, "YOK")
                   ' The depots now differ, but the slip has no line, so the save is refused with
                   ' the third message.
                   Ui.Raise(depo.btnkaydet, "Click")
                   ' The save button is still showing, so the form has stayed in editing.
                   Assert.True(depo.btnkaydet.Visible)
               End Sub)
        ' The three messages are expected in the order of the three refusals.
        Assert.Equal({"Giriş ve Çıkış Deposu Aynı Olamaz!", "Aradığınız Barkodlu Ürün Bulunamadı", "Boş Fiş Kayıt Edilemez!"}, Ui.Boxes)
        Assert.Equal(0L, Db.Sql(Db.Local, "SELECT (SELECT COUNT(*) FROM TBLDEPOHARDETBAG) + (SELECT COUNT(*) FROM TBLSTOKHAR)"))
    End Sub

    ' A scan on a slip between two depots, neither of them this device's (MERKEZ DEPO), is refused as the list is.
    <Fact>
    Public Sub A_scan_on_a_slip_between_two_other_depots_is_refused()
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('ARAC 1', 'D'), ('ARAC 2', 'D')")
        ' The saved slip runs from ARAC 1 to ARAC 2, neither of them MERKEZ DEPO.
        KayitliFis("ARAC 2")
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Depo Virman")
                   Dim depo As DalviNia.DepoVirman = DalviNia.My.MyProject.Forms.DepoVirman
                   Ui.Raise(depo.btnduzelt, "Click")
                   Assert.Equal("ARAC 2", depo.cmbgirisdepo.Text)
                   Ui.Raise(depo.btnbarkod, "Click")
                   Okut(depo, "B1")
                   ' The count stays at the one saved line, so the B1 scan added nothing.
                   Assert.Equal("1", depo.lblsatirsayisi.Text)
                   Ui.Raise(depo.btnkaydet, "Click")
               End Sub)
        Assert.Equal({"Giriş ve Çıkış Deposundan en az biri sizin deponuz olmalıdır!"}, Ui.Boxes)
        ' Only the line saved beforehand is in the table, unchanged.
        Assert.Equal("A1 4 G", Db.Sql(Db.Local, "SELECT group_concat(printf('%s %g %s', StokKodu, Miktar, GC), '|') FROM TBLSTOKHAR"))
    End Sub

    ' S3: a card with no transfer price (F4Fiyat NULL) read after another product adds no line.
    <Fact>
    Public Sub S3_a_product_without_its_price_is_not_added()
        Db.Sql(Db.Local, "INSERT INTO TBLGRUP (GrupAdi, Turu) VALUES ('MERKEZ DEPO', 'D'), ('ARAC 1', 'D')")
        Kart("A1", "ARMUT", "", "", 10)
        Kart("N1", "NAR", "", "", 20)
        ' With F4Fiyat NULL, N1 has no transfer price, while A1 keeps 10.
        Db.Sql(Db.Local, "UPDATE TBLSTOKKARTLARI SET F4Fiyat = NULL WHERE StokKodu = 'N1'")
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Depo Virman")
                   Dim depo As DalviNia.DepoVirman = DalviNia.My.MyProject.Forms.DepoVirman
                   Ui.Raise(depo.btnyeni, "Click")
                   depo.cmbcikisdepo.Text = "ARAC 1"
                   depo.cmbgirisdepo.Text = "MERKEZ DEPO"
                   Ui.Raise(depo.btnbarkod, "Click")
                   Okut(depo, "A1")
                   Okut(depo, "N1")
                   ' Only A1's line is on the slip. N1's scan was turned away.
                   Assert.Equal("1", depo.lblsatirsayisi.Text)
                   Ui.Raise(depo.btnkaydet, "Click")
               End Sub)
        ' Only the first message is checked: the one N1's scan showed.
        Assert.Equal("Hesaplama Yapılamadı. Lütfen Kontrol Edininiz!", Ui.Boxes(0))
        ' The save still goes through with A1's single line, entering MERKEZ DEPO.
        Assert.Equal("A1 1 G", Db.Sql(Db.Local, "SELECT group_concat(printf('%s %g %s', StokKodu, Miktar, GC), '|') FROM TBLSTOKHAR"))
    End Sub

    ' S3: "Satır Sil" confirmed on a new slip that has no line yet.
    <Fact>
    Public Sub S3_a_line_deleted_on_an_empty_slip()
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Depo Virman")
                   Dim depo As DalviNia.DepoVirman = DalviNia.My.MyProject.Forms.DepoVirman
                   Ui.Raise(depo.btnyeni, "Click")
                   ' Satır Sil asks for confirmation even when there is no line to remove.
                   Ui.Raise(depo.btnsatirsil, "Click")
                   Assert.Equal({"Satırı Silmek İstediğinize Emin Misiniz?"}, Ui.Boxes)
                   Assert.Equal("0", depo.lblsatirsayisi.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_slip_dated_before_the_server_date_goes_back_to_it_when_past_dates_are_barred()
        ' GecmisTarih 'H' together with a server date of today at 09:00 sets the earliest date a
        ' slip may carry.
        Db.Sql(Db.Local, "UPDATE TBLYETKILER SET GecmisTarih = 'H', ServerTarih = @p0", Date.Today.AddHours(9))
        Ui.Run(Sub()
                   Ac("Stok", Function(m) m.lstStok, "Depo Virman")
                   Dim depo As DalviNia.DepoVirman = DalviNia.My.MyProject.Forms.DepoVirman
                   Ui.Raise(depo.btnyeni, "Click")
                   depo.TarihDateTime.Value = Date.Today.AddDays(-3)
                   ' The date is checked when the picker loses focus, not when its value is set.
                   Ui.Raise(depo.TarihDateTime, "LostFocus")
                   ' A date three days back is refused, and the picker is reset to exactly the
                   ' server date and time.
                   Assert.Equal(Date.Today.AddHours(9), depo.TarihDateTime.Value)
               End Sub)
        Assert.Equal({"Eski tarihli giriş yapamazsınız !"}, Ui.Boxes)
    End Sub
End Class

' S1 and S2 online: Login's "Online Bağlantı" ticked, against the central-server stand-in's catalog
' Ent_STOK.
Public Class StockOnlineTests
    Inherits ProgramTest
    Implements IClassFixture(Of CentralServer)
    Private ReadOnly Server As CentralServer

    Public Sub New(ByVal server As CentralServer)
        ' The central-server fixture and its catalog Ent_STOK are shared by the class's tests.
        Me.Server = server
        ' Since the constructor runs before each test, ServerCatalog empties STOKKARTI, STOKHAR
        ' and GRUP again each time. It also reloads its usual tables, so rows a test adds to the
        ' shared catalog do not reach the next test.
        Dim katalog As String = Steps.ServerCatalog(server, "STOK", "STOKKARTI", "STOKHAR", "GRUP")
        ' There are three cards. S21 and S22 begin with "S", and T23 begins with "T", which is
        ' what the code searches rely on.
        Db.Sql(katalog, "INSERT INTO STOKKARTI (StokNo, Kodu, StokAdi, GrupAdi, AnaBirim, F2Fiyat, StokAdedi) VALUES (21, 'S21', 'SEKER', 'GIDA', 'KG', 31.5, 140), (22, 'S22', 'SUCUK', 'GIDA', 'KG', 410, 12), (23, 'T23', 'TUZ', 'GIDA', 'KG', 9, 60)")
        ' S22 has slips 1205 and 1206, and S21 has slip 1207. Each TopTutar is Tutar plus
        ' KdvTutari, for example 800 + 80 = 880.
        Db.Sql(katalog, "INSERT INTO STOKHAR (IslemNo, IslemTuru, CariKodu, CariAdi, StokKodu, StokAdi, Miktar, FaturaMiktari, Birim, BirimFiyat, Kdv, Tutar, SatirIskTut, EkIskTutTop, KdvTutari, TopTutar, FaturaNo, Depo, KDVHD, Iskonto1, Iskonto2, Iskonto3, Iskonto4, AltIskYuzde1, AltIskYuzde2, AltIskYuzde3) VALUES " &
               "(70, 'Satış', 'M011', 'DELTA', 'S22', 'SUCUK', 2, 2, 'KG', 400, 10, 800, 0, 0, 80, 880, 1205, '01', 'H', 0, 0, 0, 0, 0, 0, 0), " &
               "(71, 'Satış', 'M012', 'EPSILON', 'S22', 'SUCUK', 1, 1, 'KG', 400, 10, 400, 0, 0, 40, 440, 1206, '01', 'H', 0, 0, 0, 0, 0, 0, 0), " &
               "(72, 'Satış', 'M012', 'EPSILON', 'S21', 'SEKER', 5, 5, 'KG', 30, 10, 150, 0, 0, 15, 165, 1207, '01', 'H', 0, 0, 0, 0, 0, 0, 0)")
    End Sub

    ' Starts the program and logs in as AHMET with "Online Bağlantı" ticked, then opens Stok Kartları.
    Private Function StokKartlari() As DalviNia.StokKartlari
        ' The settings must be stored before the login, which reads them to log in online at this
        ' server with firma STOK.
        Steps.OnlineSettings(Server.Server, "STOK")
        ' Online, the user list comes from the server: ZEHRA, then AHMET. The last one picked is
        ' AHMET, whose password is "1".
        StockTests.Ac("Stok", Function(m) m.lstStok, "Stok Kartları")
        Return DalviNia.My.MyProject.Forms.StokKartlari
    End Function

    ' Each "Bul" and each card's movements replace the rows an earlier one left in the list.
    <Fact>
    Public Sub S1_S2_Bul_brings_the_servers_cards_and_a_cards_movements()
        Ui.Run(Sub()
                   Dim stok As DalviNia.StokKartlari = StokKartlari()
                   ' Opening the screen online lists no cards until Bul is pressed.
                   Assert.Equal(0, stok.TBLSTOKKARTLARIBindingSource.Count)
                   ' The final "S" search must show S21 and S22 alone, with no leftover T23 and no
                   ' duplicate from the first "S".
                   For Each kod As String In {"S", "T", "S"}
                       stok.txtkodbul.Text = kod
                       Ui.Raise(stok.btnKayitGetir, "Click")
                   Next
                   ' The codes are sorted before comparing, so the list's own order does not
                   ' matter here.
                   Assert.Equal({"S21", "S22"}, stok.TBLSTOKKARTLARIBindingSource.Cast(Of DataRowView)().Select(Function(r) r("StokKodu").ToString()).OrderBy(Function(k) k))
                   ' The list runs by name: SEKER, SUCUK.
                   stok.TBLSTOKKARTLARIBindingSource.Position = 1
                   stok.tabstokkartlari.SelectedIndex = 1
                   Assert.Equal("SUCUK", stok.StokAdiTextBox.Text)
                   ' SUCUK's price on the server is 410.
                   Assert.Equal("410", stok.F2FiyatTextBox.Text)
                   stok.tabstokkartlari.SelectedIndex = 2
                   ' S22's two sales are shown. Each total matches the server row's TopTutar, 880
                   ' and 440.
                   Assert.Equal({"1205|DELTA|2|880", "1206|EPSILON|1|440"}, stok.TBLSTOKHARBindingSource.Cast(Of DataRowView)().Select(Function(r) r("FisNo") & "|" & r("CariAdi") & "|" & r("Miktar") & "|" & r("GenelTutar")).OrderBy(Function(t) t))
                   stok.tabstokkartlari.SelectedIndex = 0
                   ' Going back to tab 0 and choosing SEKER must replace SUCUK's movements with
                   ' SEKER's.
                   stok.TBLSTOKKARTLARIBindingSource.Position = 0
                   stok.tabstokkartlari.SelectedIndex = 2
                   ' SEKER's one sale is 5 × 30 = 150, plus 15 VAT, making 165.
                   Assert.Equal("1207|EPSILON|5|165", stok.TBLSTOKHARBindingSource.Cast(Of DataRowView)().Select(Function(r) r("FisNo") & "|" & r("CariAdi") & "|" & r("Miktar") & "|" & r("GenelTutar")).Single())
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    ' S1 online with groups on the server: the login brings them, their lists make Load bring the
    ' server's cards, and the menu empties the list for "Bul".
    <Fact>
    Public Sub S1_Stock_cards_opened_with_the_servers_groups()
        ' These rows give the server one group ('G') and one maker ('U') for the login to bring.
        Db.Sql(Server.Catalog("STOK"), "INSERT INTO GRUP (NoId, GrupAdi, Turu) VALUES (1, 'GIDA', 'G'), (2, 'ACME', 'U')")
        Ui.Run(Sub()
                   Dim stok As DalviNia.StokKartlari = StokKartlari()
                   Assert.True(stok.Visible)
                   ' Even with groups present, the opened screen lists no cards until Bul is
                   ' pressed.
                   Assert.Equal(0, stok.TBLSTOKKARTLARIBindingSource.Count)
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub
End Class
