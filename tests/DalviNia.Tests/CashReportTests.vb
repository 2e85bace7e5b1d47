' R1 cash registers, G1 income and expense, P1 and P2 the purchase-sales reports, from the Login screen
' through the menu as the user runs them.
Public Class CashReportTests
    Inherits ProgramTest
    Implements IClassFixture(Of SerialPrinter)
    ''' <summary>
    ''' Fixture shared by every test in the class; only the detailed report test reads its Text,
    ''' which holds what the program sent to the printer.
    ''' </summary>
    Private ReadOnly Printer As SerialPrinter

    ''' <summary>
    ''' Runs before each test. It points the settings' printer port at the fixture's port, adds user
    ''' 7 AYSE, and adds register 03 BANKA of type N. Register 03 never shows in the register list,
    ''' because that list holds only the registers the settings name.
    ''' </summary>
    Public Sub New(ByVal printer As SerialPrinter)
        Me.Printer = printer
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", printer.Port)
        Db.Sql(Db.Local, "INSERT INTO TBLKULLANICILAR (KullaniciNo, KullaniciAdi, Sifre) VALUES (@p0, @p1, @p2)", 7, "AYSE", "1")
        Db.Sql(Db.Local, "INSERT INTO TBLKASA (KasaKodu, KasaAdi, KasaTuru) VALUES ('03', 'BANKA', 'N')")
    End Sub

    Private Shared Sub KasaHareketi(ByVal kasa As String, ByVal cari As String, ByVal tipi As String, ByVal borc As Double, ByVal alacak As Double, Optional ByVal portfoyNo As Integer = 0, Optional ByVal tahsilatTipi As String = "N")
        Db.Sql(Db.Local, "INSERT INTO TBLKASAHAREKETLERI (KasaKodu, Tarih, CariKodu, CariAdi, Borc, Alacak, IslemTipi, TahsilatTipi, PortfoyNo, PocketIslemNo) VALUES (@p0, @p1, @p2, @p2, @p3, @p4, @p5, @p6, @p7, 1)",
               kasa, Date.Now, cari, borc, alacak, tipi, tahsilatTipi, portfoyNo)
    End Sub

    ' Documents of today (and one of yesterday, out of the day's range) and today's cash: the figures
    ' both reports show.
    Private Shared Sub GununIslemleri()
        ' Each array holds the document type, its GenelTutar and a day offset. The 1000 sale at
        ' offset -1 is dated yesterday, and the reports must leave it out: sales show 120.50, not
        ' 1120.50.
        For Each belge As Object() In {({"Satış", 120.5, 0}), ({"Alış", 80.0, 0}), ({"Alış İade", 30.0, 0}), ({"Satış İade", 5.25, 0}), ({"Satış", 1000.0, -1})}
            Db.Sql(Db.Local, "INSERT INTO TBLSTOKHARDETBAG (HareketTuru, CariKodu, CariAdi, IslemTarihi, IslemTipi, GenelTutar, PocketIslemNo) VALUES ('F', 'C1', 'BAKKAL', @p0, @p1, @p2, 1)",
                   Date.Now.AddDays(belge(2)), belge(0), belge(1))
        Next
        ' Cash register 01 takes 200 in and pays 250 out, so the day's cash balance is 200 - 250 =
        ' -50. Register 02's 60 is entered with collection type V, so it counts on the card side
        ' only.
        KasaHareketi("01", "BAKKAL", "Tahsilat", 200, 0)
        KasaHareketi("01", "BAKKAL", "Ödeme", 0, 250)
        KasaHareketi("02", "BAKKAL", "Tahsilat", 60, 0, 0, "V")
    End Sub

    <Fact>
    Public Sub R1_registers_with_in_out_and_balance_and_a_note_collection_deleted()
        ' For register 01, the movements here plus the note collection below give Giren 100 + 120
        ' = 220, Cikan 30 and Bakiye 190. Register 02 gets 50 in.
        KasaHareketi("01", "BAKKAL", "Tahsilat", 100, 0)
        KasaHareketi("01", "BAKKAL", "Ödeme", 0, 30)
        KasaHareketi("02", "MARKET", "Tahsilat", 50, 0)
        ' A note of 300 of which 120 was collected in cash.
        Db.Sql(Db.Local, "INSERT INTO TBLCEKSENET (PortfoyNo, EvrakTuru, CariKodu, CariAdi, Tutar, Parcali, ParcaliBakiye, Durum) VALUES (9, 'Senet', 'BAKKAL', 'BAKKAL', 300, 'Evet', 180, 'ST')")
        ' The note collection points at portfolio 9, the note whose part balance of 180 is what is
        ' left of 300 after this 120.
        KasaHareketi("01", "BAKKAL", "Senet Tahsil", 120, 0, 9)
        Ui.Run(Sub()
                   ' Opens the register screen through the main menu by its list and entry name.
                   StockTests.Ac("Kasa", Function(m) m.lstKasa, "Kasa İşlemleri")
                   Dim kasa As DalviNia.KasaIslemleri = DalviNia.My.MyProject.Forms.KasaIslemleri
                   Assert.True(kasa.Visible)
                   ' Rows come in register order. The expected list leaves out 03 BANKA from the
                   ' constructor.
                   Assert.Equal({"01 220.00 30.00 190.00", "02 50.00 0.00 50.00"},
                                kasa.TBLKASABindingSource.Cast(Of DataRowView)().Select(Function(r) String.Format("{0} {1:0.00} {2:0.00} {3:0.00}", r("KasaKodu"), r("Giren"), r("Cikan"), r("Bakiye"))))
                   ' Moving the register position filters the movements to that register: 02 has
                   ' only the MARKET row, and 01 has three.
                   kasa.TBLKASABindingSource.Position = 1
                   Assert.Equal("MARKET", kasa.TBLKASAHAREKETLERIBindingSource.Cast(Of DataRowView)().Single()("CariAdi"))
                   kasa.TBLKASABindingSource.Position = 0
                   Assert.Equal(3, kasa.TBLKASAHAREKETLERIBindingSource.Count)
                   ' Only a note collection is deleted here.
                   Ui.Raise(kasa.btnsil, "Click")
                   ' The first Sil acts at position 0, a plain collection, and is refused.
                   ' Position 2 is the third movement of 01 in insertion order, the note
                   ' collection.
                   kasa.TBLKASAHAREKETLERIBindingSource.Position = 2
                   Ui.Raise(kasa.btnsil, "Click")
                   Assert.Equal(2, kasa.TBLKASAHAREKETLERIBindingSource.Count)
               End Sub)
        ' The messages come in the order raised. The refusal comes first, then the confirmation
        ' for the note collection, which went ahead because the row is gone.
        Assert.Equal({"Seçili İşlem Buradan Silinemez!", "Senet Tahsilatı Silinecek Emin Misiniz?"}, Ui.Boxes)
        Assert.Equal(0L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLKASAHAREKETLERI WHERE IslemTipi = 'Senet Tahsil'"))
        ' Deleting the collection gives its 120 back to the note: 180 + 120 = 300.
        Assert.Equal(300.0, Db.Sql(Db.Local, "SELECT ParcaliBakiye FROM TBLCEKSENET"))
    End Sub

    ' Delete in a register without movements says the row cannot be deleted here.
    <Fact>
    Public Sub R1_delete_in_a_register_without_movements()
        ' Registers 01 and 02 exist but have no movements, so Sil has no row to act on.
        Ui.Run(Sub()
                   StockTests.Ac("Kasa", Function(m) m.lstKasa, "Kasa İşlemleri")
                   Ui.Raise(DalviNia.My.MyProject.Forms.KasaIslemleri.btnsil, "Click")
               End Sub)
        Assert.Equal({"Seçili İşlem Buradan Silinemez!"}, Ui.Boxes)
    End Sub

    ' With none of the user's registers on the device the screen opens on the movements unfiltered.
    <Fact>
    Public Sub R1_opened_with_none_of_the_users_registers()
        ' The settings now name registers 08 and 09, which don't exist. The list is empty, yet the
        ' movement in 03 is still shown, because the movements are not filtered by register.
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET VKasaKodu = '08', VVisaKodu = '09'")
        KasaHareketi("03", "BAKKAL", "Tahsilat", 100, 0)
        Ui.Run(Sub()
                   StockTests.Ac("Kasa", Function(m) m.lstKasa, "Kasa İşlemleri")
                   Dim kasa As DalviNia.KasaIslemleri = DalviNia.My.MyProject.Forms.KasaIslemleri
                   Assert.True(kasa.Visible)
                   Assert.Equal(0, kasa.TBLKASABindingSource.Count)
                   Assert.Equal(1, kasa.TBLKASAHAREKETLERIBindingSource.Count)
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    ' Gelir-Gider İşlemleri opened from AnaMenu.
    Private Shared Function GelirGiderAc() As DalviNia.GelirGider
        ' Opens the income-expense screen from the main menu and returns its form instance.
        StockTests.Ac("Gelir-Gider", Function(m) m.lstGelirGider, "Gelir-Gider İşlemleri")
        Return DalviNia.My.MyProject.Forms.GelirGider
    End Function

    ' Gelir-Gider İşlemleri, a new entry of the definition at the given row with its amount.
    Private Shared Function YeniGelirGider(ByVal tanim As Integer, ByVal tutar As String) As DalviNia.GelirGider
        ' Starts a new entry. Ara opens the definition list, the position picks the definition by
        ' row index, the double click takes it into the entry, and the amount is typed as text.
        ' Row 0 is the first definition inserted.
        Dim gg As DalviNia.GelirGider = GelirGiderAc()
        Ui.Raise(gg.btnyeni, "Click")
        Ui.Raise(gg.btnara, "Click")
        gg.TBLGELIRGIDERTANIMBindingSource.Position = tanim
        Ui.Raise(gg.TBLGELIRGIDERTANIMDataGrid, "DoubleClick")
        gg.TutarTextBox.Text = tutar
        Return gg
    End Function

    <Fact>
    Public Sub G1_an_expense_from_the_register_edited_then_deleted()
        ' The earlier rows carry PocketIslemNo 1, so the WHERE PocketIslemNo <> 1 filters below
        ' see only what the screen writes.
        Db.Sql(Db.Local, "INSERT INTO TBLGELIRGIDERTANIM (GGKodu, GGAdi, Turu) VALUES ('Y01', 'YAKIT', 'Gider')")
        ' An earlier expense of 5 from the register.
        Db.Sql(Db.Local, "INSERT INTO TBLGELIRGIDER (GGKodu, GGAdi, IslemTuru, BA, Borc, KarsiHesap, KasaKodu, PocketIslemNo) VALUES ('Y01', 'YAKIT', 'Gider', 'B', 5, 'Kasa', '01', 1)")
        KasaHareketi("01", "YAKIT", "Gider", 0, 5)
        Const Yeni As String = " FROM TBLGELIRGIDER WHERE PocketIslemNo <> 1) || '|' || (SELECT "
        Ui.Run(Sub()
                   Dim gg As DalviNia.GelirGider = YeniGelirGider(0, "75")
                   ' Picking the register as the counter account fills in register 01 as the
                   ' account code.
                   gg.rdkasa.Checked = True
                   Assert.Equal("01", gg.HesapKoduTextBox.Text)
                   Ui.Raise(gg.btnkaydet, "Click")
                   ' The expense is 75 in Borc on the income-expense side, and 75 paid out
                   ' (Alacak, BA 'A') from register 01 with type Gider.
                   Assert.Equal("Y01 75 0 Kasa 01|01 0 75 A Gider", Db.Sql(Db.Local, "SELECT (SELECT printf('%s %g %g %s %s', GGKodu, Borc, Alacak, KarsiHesap, KasaKodu)" & Yeni & "printf('%s %g %g %s %s', KasaKodu, Borc, Alacak, BA, IslemTipi) FROM TBLKASAHAREKETLERI WHERE PocketIslemNo <> 1)"))
                   ' Row 1 is the new entry, after the seeded one. Editing loads its amount back.
                   gg.TBLGELIRGIDERBindingSource.Position = 1
                   Ui.Raise(gg.btnduzelt, "Click")
                   Assert.Equal("75", gg.TutarTextBox.Text)
                   gg.TutarTextBox.Text = "80"
                   ' While editing, the tab can't be switched back to the first tab; it stays on
                   ' index 1.
                   gg.tabgelirgider.SelectedIndex = 0
                   Assert.Equal(1, gg.tabgelirgider.SelectedIndex)
                   Ui.Raise(gg.btnkaydet, "Click")
                   ' Both sides show 80, and the register side gives a single value. The edit
                   ' rewrote the existing movement and added no new one.
                   Assert.Equal("80|80", Db.Sql(Db.Local, "SELECT (SELECT printf('%g', Borc)" & Yeni & "group_concat(printf('%g', Alacak)) FROM TBLKASAHAREKETLERI WHERE PocketIslemNo <> 1)"))
                   gg.TBLGELIRGIDERBindingSource.Position = 1
                   Ui.Raise(gg.btnsil, "Click")
               End Sub)
        Assert.Equal({"Kayıt Silinecek Emin Misiniz?"}, Ui.Boxes)
        ' Deleting the new entry removes both of its rows; only the seeded 5 remains on each side.
        Assert.Equal("5|5", Db.Sql(Db.Local, "SELECT (SELECT group_concat(printf('%g', Borc)) FROM TBLGELIRGIDER) || '|' || (SELECT group_concat(printf('%g', Alacak)) FROM TBLKASAHAREKETLERI)"))
    End Sub

    ' Sil on an empty list asks nothing and deletes nothing.
    <Fact>
    Public Sub G1_delete_on_an_empty_list()
        Ui.Run(Sub()
                   ' With no entries there is no row to delete, so no question is shown.
                   Ui.Raise(GelirGiderAc().btnsil, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    <Fact>
    Public Sub G1_an_income_from_a_customer_with_the_cards_balance()
        ' Row 0 is Y01 and row 1 is K01, so YeniGelirGider(1, ...) takes the income K01.
        Db.Sql(Db.Local, "INSERT INTO TBLGELIRGIDERTANIM (GGKodu, GGAdi, Turu) VALUES ('Y01', 'YAKIT', 'Gider'), ('K01', 'KIRA', 'Gelir')")
        ' The card is inserted with no Borc or Bakiye of its own. The expected 50 is the earlier
        ' sale of 10 plus the new 40, so the card is worked out again from its movements.
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariNo, CariKodu, CariAdi, RutIci) VALUES (4, 'C1', 'BAKKAL', 'E')")
        ' A sale of 10 earlier.
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariNo, CariKodu, CariAdi, IslemTipi, BA, Borc, PocketIslemNo) VALUES (4, 'C1', 'BAKKAL', 'Satış', 'B', 10, 1)")
        Ui.Run(Sub()
                   Dim gg As DalviNia.GelirGider = YeniGelirGider(1, "40")
                   gg.IslemTuruComboBox.SelectedIndex = 0
                   ' Opens the customer cards. Geri returns the card at the current position, here
                   ' C1, into the account code.
                   Ui.Raise(gg.btncarisec, "Click")
                   Dim cari As DalviNia.CariKartlar = DalviNia.My.MyProject.Forms.CariKartlar
                   Assert.True(cari.Visible)
                   Ui.Raise(cari.btngeri, "Click")
                   Assert.Equal("C1", gg.HesapKoduTextBox.Text)
                   Ui.Raise(gg.btnkaydet, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
        Assert.Equal("K01 Gelir 40 Cari C1", Db.Sql(Db.Local, "SELECT printf('%s %s %g %s %s', GGKodu, IslemTuru, Alacak, KarsiHesap, CariKodu) FROM TBLGELIRGIDER"))
        ' The customer side is a debit of 40 of type G.Virman, and it takes CariNo 4 from the
        ' card.
        Assert.Equal("4 C1 B 40 G.Virman", Db.Sql(Db.Local, "SELECT printf('%d %s %s %g %s', CariNo, CariKodu, BA, Borc, IslemTipi) FROM TBLCARIISLEMLER WHERE PocketIslemNo <> 1"))
        Assert.Equal("50 0 50", Db.Sql(Db.Local, "SELECT printf('%g %g %g', Borc, Alacak, Bakiye) FROM TBLCARIKARTLAR"))
    End Sub

    ' Two customers, each with a sale; C1 also with a rent income of 30 saved here earlier (its card 130).
    Private Shared Sub IkiCari()
        ' C1's card of 130 is its sale of 100 plus the income of 30. The income row and its
        ' G.Virman movement share PocketIslemNo 2, which links them.
        Db.Sql(Db.Local, "INSERT INTO TBLGELIRGIDERTANIM (GGKodu, GGAdi, Turu) VALUES ('K01', 'KIRA', 'Gelir')")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariNo, CariKodu, CariAdi, RutIci, Borc, Bakiye) VALUES (4, 'C1', 'BAKKAL', 'E', 130, 130), (5, 'C2', 'MARKET', 'E', 50, 50)")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariNo, CariKodu, CariAdi, IslemTipi, BA, Borc, PocketIslemNo) VALUES (4, 'C1', 'BAKKAL', 'Satış', 'B', 100, 1), (5, 'C2', 'MARKET', 'Satış', 'B', 50, 3), (4, 'C1', 'BAKKAL', 'G.Virman', 'B', 30, 2)")
        Db.Sql(Db.Local, "INSERT INTO TBLGELIRGIDER (GGKodu, GGAdi, Tarih, IslemTuru, BA, Alacak, KarsiHesap, CariKodu, CariAdi, PocketIslemNo) VALUES ('K01', 'KIRA', @p0, 'Gelir', 'A', 30, 'Cari', 'C1', 'BAKKAL', 2)", Date.Now)
    End Sub

    ''' <summary>
    ''' Gives every card as code, Borc, Alacak and Bakiye, joined by '|'.
    ''' </summary>
    Private Const Kartlar As String = "SELECT group_concat(printf('%s %g %g %g', CariKodu, Borc, Alacak, Bakiye), '|') FROM TBLCARIKARTLAR"

    <Fact>
    Public Sub G1_a_customers_income_deleted_with_the_cards_balance()
        IkiCari()
        Ui.Run(Sub()
                   ' The one income entry is the current row, so Sil acts on it. C1 falls from 130
                   ' to 100, and C2 is unchanged.
                   Ui.Raise(GelirGiderAc().btnsil, "Click")
               End Sub)
        Assert.Equal({"Kayıt Silinecek Emin Misiniz?"}, Ui.Boxes)
        Assert.Equal("C1 100 0 100|C2 50 0 50", Db.Sql(Db.Local, Kartlar))
    End Sub

    <Fact>
    Public Sub G1_a_customers_income_edited_onto_another_customer_with_both_cards_balances()
        IkiCari()
        Ui.Run(Sub()
                   Dim gg As DalviNia.GelirGider = GelirGiderAc()
                   Ui.Raise(gg.btnduzelt, "Click")
                   Ui.Raise(gg.btncarisec, "Click")
                   Dim cari As DalviNia.CariKartlar = DalviNia.My.MyProject.Forms.CariKartlar
                   ' Position 1 is C2. The linked movement moves to C2 with CariNo 5, C1 goes back
                   ' to 100, and C2 goes from 50 to 50 + 30 = 80.
                   cari.TBLCARIKARTLARBindingSource.Position = 1
                   Ui.Raise(cari.btngeri, "Click")
                   Assert.Equal("C2", gg.HesapKoduTextBox.Text)
                   Ui.Raise(gg.btnkaydet, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
        Assert.Equal("C2 5 30", Db.Sql(Db.Local, "SELECT printf('%s %d %g', CariKodu, CariNo, Borc) FROM TBLCARIISLEMLER WHERE PocketIslemNo = 2"))
        Assert.Equal("C1 100 0 100|C2 80 0 80", Db.Sql(Db.Local, Kartlar))
    End Sub

    <Fact>
    Public Sub G1_a_customers_income_edited_onto_the_register_and_back_onto_a_customer()
        IkiCari()
        ' Counts the rows linked to the income: customer movements, then register movements, as
        ' "customer|register".
        Const Hareketler As String = "SELECT (SELECT count(*) FROM TBLCARIISLEMLER WHERE PocketIslemNo = 2) || '|' || (SELECT count(*) FROM TBLKASAHAREKETLERI WHERE PocketIslemNo = 2)"
        Ui.Run(Sub()
                   Dim gg As DalviNia.GelirGider = GelirGiderAc()
                   Ui.Raise(gg.btnduzelt, "Click")
                   ' Moving the income onto the register removes its customer movement and creates
                   ' a register movement. C1 loses its 30.
                   gg.rdkasa.Checked = True
                   Ui.Raise(gg.btnkaydet, "Click")
                   Assert.Equal("0|1", Db.Sql(Db.Local, Hareketler))
                   Assert.Equal("C1 100 0 100|C2 50 0 50", Db.Sql(Db.Local, Kartlar))
                   Ui.Raise(gg.btnduzelt, "Click")
                   ' Moving it back onto a customer reverses this: one customer movement, no
                   ' register movement, and C2 gets the 30.
                   gg.rdcari.Checked = True
                   Ui.Raise(gg.btncarisec, "Click")
                   Ui.Raise(DalviNia.My.MyProject.Forms.CariKartlar.btngeri, "Click")
                   Assert.Equal("C2", gg.HesapKoduTextBox.Text)
                   Ui.Raise(gg.btnkaydet, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
        Assert.Equal("1|0", Db.Sql(Db.Local, Hareketler))
        Assert.Equal("C1 100 0 100|C2 80 0 80", Db.Sql(Db.Local, Kartlar))
    End Sub

    ' The keypad opens at each tap on the amount box once the box was left: after one use and its
    ' Tamam (the amount takes the focus back and keeps it shut), a tap on Açıklama and one on the amount
    ' open it again (taps as the display gives them, each at its own point: two taps at one point in a
    ' short time are a double tap).
    <Fact>
    Public Sub G1_the_keypad_opens_again_on_the_amount_after_one_use()
        Ui.Run(Sub()
                   Dim gg As DalviNia.GelirGider = GelirGiderAc()
                   Dim k As DalviNia.SayisalKlavye = DalviNia.My.MyProject.Forms.SayisalKlavye
                   Ui.Raise(gg.btnyeni, "Click")
                   ' Each tap uses its own point, so that two taps are never read as a double tap.
                   Ui.Tap(gg.TutarTextBox, New Drawing.Point(5, 5))
                   Assert.True(k.Visible)
                   ' Button2 enters the digit 2. Tamam closes the keypad and leaves "2" in the
                   ' amount.
                   Ui.Tap(k.Button2, New Drawing.Point(6, 6))
                   Ui.Tap(k.btntamam, New Drawing.Point(7, 7))
                   Assert.False(k.Visible)
                   Assert.Equal("2", gg.TutarTextBox.Text)
                   ' Moving to Açıklama first makes the amount box left, so the next tap on it has
                   ' to open the keypad again.
                   Ui.Tap(gg.AciklamaTextBox, New Drawing.Point(8, 8))
                   Ui.Tap(gg.TutarTextBox, New Drawing.Point(9, 9))
                   Assert.True(k.Visible, "the keypad opens on the second use")
               End Sub)
    End Sub

    <Fact>
    Public Sub P1_the_days_purchases_sales_and_cash_on_screen()
        GununIslemleri()
        Ui.Run(Sub()
                   StockTests.Ac("Raporlar", Function(m) m.lstRapor, "Genel Alış-Satış")
                   Dim rapor As DalviNia.AlisSatisRaporu = DalviNia.My.MyProject.Forms.AlisSatisRaporu
                   Assert.True(rapor.Visible)
                   Ui.Raise(rapor.btnrapor, "Click")
                   ' Outgoing is sales plus purchase returns: 120.50 + 30 = 150.50. Incoming is
                   ' purchases plus sales returns: 80 + 5.25 = 85.25. Yesterday's 1000 sale is not
                   ' counted.
                   Assert.Equal({"120.50", "30.00", "150.50", "80.00", "5.25", "85.25"}, {rapor.lblsatistoplam.Text, rapor.lblalisiade.Text, rapor.lblcikis.Text, rapor.lblalistoplam.Text, rapor.lblsatisiade.Text, rapor.lblgiris.Text})
                   ' Cash: 200 in, 250 out, balance -50. Cards: 60 in, 0 out, balance 60.
                   Assert.Equal({"200.00", "250.00", "-50.00", "60.00", "0.00", "60.00"}, {rapor.lblntahsilat.Text, rapor.lblnodeme.Text, rapor.lblnkalan.Text, rapor.lblvtahsilat.Text, rapor.lblvodeme.Text, rapor.lblvkalan.Text})
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    <Fact>
    Public Sub P2_the_detailed_report_printed_on_the_serial_printer()
        GununIslemleri()
        ' Card balance of 420.5, which is printed at the end of the customer's line.
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariKodu, CariAdi, RutIci, Bakiye) VALUES ('C1', 'BAKKAL', 'E', 420.5)")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIISLEMLER (CariKodu, CariAdi, Tarih, IslemTipi, BA, Borc, Alacak, KasaTipi, PocketIslemNo) VALUES " &
               "('C1', 'BAKKAL', @p0, 'Satış', 'B', 120.5, 0, '', 1), ('C1', 'BAKKAL', @p0, 'Tahsilat', 'A', 0, 200, 'N', 2)", Date.Now)
        ' BAL has a load quantity but no movements.
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokKodu, StokAdi, YuklemeMiktari) VALUES ('A1', 'ARMUT', 50), ('B1', 'BAL', 10)")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (HareketTuru, StokKodu, StokAdi, Miktar, GC, GenelTutar, PocketIslemNo) VALUES ('F', 'A1', 'ARMUT', 35, 'C', 700, 1), ('F', 'A1', 'ARMUT', 10, 'G', 0, 3)")
        ' A note collection of 75 into cash register 01, with portfolio 9.
        KasaHareketi("01", "BAKKAL", "Senet Tahsil", 75, 0, 9)
        Ui.Run(Sub()
                   StockTests.Ac("Raporlar", Function(m) m.lstRapor, "Detaylı Alış-Satış")
                   Dim rapor As DalviNia.AlisSatisDetayRaporu = DalviNia.My.MyProject.Forms.AlisSatisDetayRaporu
                   Assert.True(rapor.Visible)
                   Ui.Raise(rapor.btnrapor, "Click")
               End Sub)
        ' Read after Ui.Run returns, once the report has been sent.
        Dim yazilan As String = Printer.Text
        Assert.Empty(Ui.Boxes)
        ' The program prints its figures without trailing zeros.
        Assert.Matches("BAKKAL +120.5 +200 +0 +0 420.5", yazilan)
        ' 50 is ARMUT's load quantity, 10 and 35 are its G and C quantities, and 700 is its sales
        ' amount.
        Assert.Matches("ARMUT +50 +10 +35 +25 +20 +700", yazilan)
        ' BAL has no movement, so no line for it is printed.
        Assert.DoesNotMatch("BAL +10", yazilan)
        Assert.Matches("Satislar   Toplami : +120.50", yazilan)
        ' Cash in is the collection of 200 plus the note collection of 75, which is 275. Cash out
        ' is 250, and 275 - 250 = 25. The 60 taken on register 02 is not part of cash.
        Assert.Matches("Nakit     :   275 +250 +25", yazilan)
        ' The note collection is printed with its portfolio number, 9, and its amount, 75.
        Assert.Matches("BAKKAL +9 +75", yazilan)
    End Sub

    ' R1 on a new handheld: the registers its settings name, 01 MERKEZ for cash and 02 POS for cards.
    <Fact>
    Public Sub R1_a_new_handhelds_registers()
        Ui.Run(Sub()
                   StockTests.Ac("Kasa", Function(m) m.lstKasa, "Kasa İşlemleri")
                   Dim kasa As DalviNia.KasaIslemleri = DalviNia.My.MyProject.Forms.KasaIslemleri
                   ' A new device lists only the two registers from its settings, both with a zero
                   ' balance. Register 03 from the constructor is not among them.
                   Assert.Equal({"01 MERKEZ N 0.00", "02 POS V 0.00"}, kasa.TBLKASABindingSource.Cast(Of DataRowView)().Select(Function(r) String.Format("{0} {1} {2} {3:0.00}", r("KasaKodu"), r("KasaAdi"), r("KasaTuru"), r("Bakiye"))))
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    <Fact>
    Public Sub A_note_collection_is_not_deleted_without_the_right()
        KasaHareketi("01", "BAKKAL", "Senet Tahsil", 120, 0, 9)
        ' Removing the delete right for collections makes Sil refuse the note collection. The
        ' movement stays.
        Db.Sql(Db.Local, "UPDATE TBLYETKILER SET TahsilatSil = 'H'")
        Ui.Run(Sub()
                   StockTests.Ac("Kasa", Function(m) m.lstKasa, "Kasa İşlemleri")
                   Ui.Raise(DalviNia.My.MyProject.Forms.KasaIslemleri.btnsil, "Click")
               End Sub)
        Assert.Equal({"Cari İşlem Silme Yetkiniz Bulunmamaktadır!"}, Ui.Boxes)
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLKASAHAREKETLERI"))
    End Sub

    <Fact>
    Public Sub An_entry_without_definition_amount_or_customer_is_not_saved()
        Ui.Run(Sub()
                   Dim gg As DalviNia.GelirGider = GelirGiderAc()
                   Ui.Raise(gg.btnyeni, "Click")
                   ' Saving an empty entry shows the three messages in order: definition, amount,
                   ' then customer. It stays in entry mode, with Kaydet still visible, and writes
                   ' nothing.
                   Ui.Raise(gg.btnkaydet, "Click")
                   Assert.True(gg.btnkaydet.Visible)
               End Sub)
        Assert.Equal({"Lütfen Bir Gelir-Gider Seçiniz!", "Lütfen Tutar Giriniz!", "Lütfen Karşı Hesap Carisini Seçiniz!"}, Ui.Boxes)
        Assert.Equal(0L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLGELIRGIDER"))
    End Sub
End Class
