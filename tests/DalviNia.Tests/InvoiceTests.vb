Imports DalviNia

' F1-F7 and F10: invoices and orders (Fatura and its line forms) offline, on the local database.
Public Class InvoiceTests
    Inherits ProgramTest
    Implements IClassFixture(Of SerialPrinter)

    Private ReadOnly Yazici As SerialPrinter

    Public Sub New(ByVal yazici As SerialPrinter)
        Me.Yazici = yazici
        ' User AHMET (password 1); customer C1 on the route; stock S1 (barcode 111, price group F2
        ' 18.00 with VAT at 18%, second unit KOLI of 12 with barcode 222) and the weighed S2 (code
        ' barcode 2712345, F2 100.00 without VAT at 8%).
        Db.Sql(Db.Local, "INSERT INTO TBLKULLANICILAR (KullaniciNo, KullaniciAdi, Sifre) VALUES (1, 'AHMET', '1')")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariNo, CariKodu, CariAdi, RutIci, AdresNo, Kilitli, FiyatGrup, VadeGun, DemirbasVar) VALUES (7, 'C1', 'ALI VELI', 'E', 1, 'Açık', '', 30, 'H')")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi, Barkodu, AnaBirim, IkinciBirim, IkinciBirimMiktari, IkinciBirimBarkodu, F2Fiyat, F2Kdv, SatisKdv, AlisKdv, StokAdedi) VALUES (1, 'S1', 'SU', '111', 'ADET', 'KOLI', 12, '222', 18, 'D', 18, 18, 100)")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi, Barkodu, AnaBirim, F2Fiyat, F2Kdv, SatisKdv, AlisKdv, StokAdedi) VALUES (2, 'S2', 'PEYNIR', '2712345', 'KG', 100, 'H', 8, 8, 50)")
    End Sub

    Private Shared ReadOnly Property Forms() As Object
        Get
            Return DalviNia.My.MyProject.Forms
        End Get
    End Property

    ' Logs in as AHMET (offline unless the online settings are saved) and opens a main-menu module and its item (e.g. "Fatura", "Fatura İşlemleri").
    Friend Shared Function Ac(ByVal modul As String, ByVal islem As String) As Fatura
        Steps.Login("1")
        Return Menu(modul, islem)
    End Function

    Friend Shared Function Menu(ByVal modul As String, ByVal islem As String) As Fatura
        Dim m As AnaMenu = Forms.AnaMenu
        Steps.Menu(modul, If(modul = "Fatura", m.lstFatura, m.lstSiparis), islem)
        Return Forms.Fatura
    End Function

    ' Keys a number into the open numeric keypad and confirms it.
    Friend Shared Sub Tus(ByVal sayi As String)
        Dim k As SayisalKlavye = Forms.SayisalKlavye
        For Each c As Char In sayi
            Ui.Raise(If(c = "."c, k.btnnokta, k.Controls.Find("Button" & c, True)(0)), "Click")
        Next
        Ui.Raise(k.btntamam, "Click")
    End Sub

    ' "Yeni", the customer by its code, then the barcode panel.
    Friend Shared Sub Yeni(ByVal f As Fatura, ByVal cari As String)
        Ui.Raise(f.btnyeni, "Click")
        f.txtcarikodu.Text = cari
        Ui.Raise(f.txtcarikodu, "LostFocus")
        Ui.Raise(f.btnbarkod, "Click")
    End Sub

    ' A barcode read with the multiplier typed before it.
    Friend Shared Sub Okut(ByVal f As Fatura, ByVal carpan As String, ByVal barkod As String)
        f.txtcarpan.Text = carpan
        f.txtbarkodu.Text = barkod
        Ui.Raise(f.txtbarkodu, "KeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    Private Shared Function Deger(ByVal sql As String) As String
        Return Convert.ToString(Db.Sql(Db.Local, sql), Globalization.CultureInfo.InvariantCulture)
    End Function

    ' F1: the invoice list with its code and type searches and a document's view; the order list apart.
    <Fact>
    Public Sub F1_Invoices_and_orders_browsed_and_searched()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHARDETBAG (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTarihi, IslemTipi, KdvHD, AcikKapali, IrsaliyeTarihi, GenelTutar, PocketIslemNo, AdresNo) VALUES " &
               "(11, 'F', 7, 'C1', 'ALI VELI', '2026-01-05 10:00:00', 'Satış', 'H', 'A', '2026-01-05', 118, 50, 1), (12, 'F', 8, 'C2', 'AYSE', '2026-01-06 10:00:00', 'Alış', 'H', 'A', '2026-01-06', 59, 51, 1), " &
               "(3, 'S', 7, 'C1', 'ALI VELI', '2026-01-07 10:00:00', 'Alınan', 'H', 'A', '2026-01-07', 10, 52, 1)")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (FisNo, HareketTuru, CariKodu, IslemTipi, StokKodu, StokAdi, Miktar, FaturaMiktari, GenelTutar, PocketIslemNo) VALUES (12, 'F', 'C2', 'Alış', 'S1', 'SU', 5, 5, 59, 51)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Assert.Equal(2, f.TBLSTOKHARDETBAGBindingSource.Count)
                   f.txtkodbul.Text = "C2"
                   Assert.Equal("12", CType(f.TBLSTOKHARDETBAGBindingSource.Cast(Of DataRowView)().Single(), DataRowView)("FisNo").ToString)
                   f.cmbtipibul.SelectedIndex = 2
                   Assert.Equal("11", CType(f.TBLSTOKHARDETBAGBindingSource.Cast(Of DataRowView)().Single(), DataRowView)("FisNo").ToString)
                   f.cmbtipibul.SelectedIndex = 0
                   f.TBLSTOKHARDETBAGBindingSource.Position = f.TBLSTOKHARDETBAGBindingSource.Find("FisNo", 12)
                   f.tabfaturalar.SelectedIndex = 1
                   Assert.Equal({"12", "C2", "Alış", "1"}, {f.txtfisno.Text, f.txtcarikodu.Text, f.cmbturu.Text, f.lblsatirsayisi.Text})
                   Ui.Raise(f.txtcariadi, "GotFocus")
                   Assert.False(f.pnlbilgi.Visible)
                   f.tabfaturalar.SelectedIndex = 0
                   Ui.Raise(f.btngeri, "Click")
                   Menu("Sipariş", "Sipariş İşlemleri")
                   Assert.Equal("3", CType(f.TBLSTOKHARDETBAGBindingSource.Cast(Of DataRowView)().Single(), DataRowView)("FisNo").ToString)
                   Assert.Empty(Ui.Boxes)
               End Sub)
    End Sub

    ' F2: a sale by the customer's code, a second-unit barcode with a multiplier and a weighed barcode;
    ' the lines, header, customer movement, card and stock balances and the visit are saved.
    <Fact>
    Public Sub F2_Sale_by_code_and_barcodes_saved_with_its_balances()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Assert.Equal("ALI VELI", f.txtcariadi.Text)
                   Okut(f, "2", "222")
                   Okut(f, "1", "2712345012503")
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Empty(Ui.Boxes)
               End Sub)
        ' Two boxes of 12 move 24 pieces of S1 (432.00 with VAT); 1.250 kg of S2 is 135.00.
        Assert.Equal("S1 24.0 2.0 KOLI 432.0;S2 1.25 1.25 KG 135.0", Deger("SELECT group_concat(StokKodu || ' ' || Miktar || ' ' || FaturaMiktari || ' ' || Birim || ' ' || round(GenelTutar, 2), ';') FROM TBLSTOKHAR"))
        Assert.Equal("F Satış 567.0", Deger("SELECT HareketTuru || ' ' || IslemTipi || ' ' || round(GenelTutar, 2) FROM TBLSTOKHARDETBAG"))
        Assert.Equal("B 567.0", Deger("SELECT BA || ' ' || round(Borc, 2) FROM TBLCARIISLEMLER"))
        Assert.Equal("567", Deger("SELECT Bakiye FROM TBLCARIKARTLAR"))
        Assert.Equal("S1 76.0;S2 48.75", Deger("SELECT group_concat(StokKodu || ' ' || StokAdedi, ';') FROM TBLSTOKKARTLARI"))
        Assert.Equal("Fatura İşlemi", Deger("SELECT Aciklama FROM TBLZIYARET"))
    End Sub

    ' F2, a line from the stock list (SatirAktar): 3 of S1 at 18.00 with VAT is 54.00, and the
    ' invoice's total includes it.
    <Fact>
    Public Sub F2_Line_from_the_stock_list()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Ui.Raise(f.btnsatirekle, "Click")
                   Dim s As StokKartlari = Forms.StokKartlari
                   s.TBLSTOKKARTLARIBindingSource.Position = s.TBLSTOKKARTLARIBindingSource.Find("StokKodu", "S1")
                   Ui.Raise(s.TBLSTOKKARTLARIDataGrid, "DoubleClick")
                   Dim a As SatirAktar = Forms.SatirAktar
                   Ui.Raise(a.txtsatirfaturamiktari, "GotFocus")
                   Tus("3")
                   Ui.Raise(a.txtsatirfaturamiktari, "LostFocus")
                   Ui.Raise(a.btnaktar, "Click")
                   Assert.Equal("1", f.lblsatirsayisi.Text)
                   f.tabfaturalar.SelectedIndex = 2
                   Assert.Equal("54.00", f.txtgeneltutar.Text)
                   Assert.Empty(Ui.Boxes)
               End Sub)
    End Sub

    ' F2, a repeat read goes onto its product's line past the first: tea (S3) picked from the stock
    ' list (searched by its code) then read by barcode, and a weighed S2 read twice (1.250 and 0.500 kg).
    <Fact>
    Public Sub F2_Repeat_reads_onto_the_line_of_a_list_or_barcode_line()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi, Barkodu, AnaBirim, F2Fiyat, F2Kdv, SatisKdv, AlisKdv, StokAdedi) VALUES (3, 'S3', 'CAY', '333', 'ADET', 10, 'D', 18, 18, 100)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Okut(f, "1", "111")
                   Ui.Raise(f.btnsatirekle, "Click")
                   Dim s As StokKartlari = Forms.StokKartlari
                   s.txtkodbul.Text = "S3"
                   Ui.Raise(s.TBLSTOKKARTLARIDataGrid, "DoubleClick")
                   Dim a As SatirAktar = Forms.SatirAktar
                   Ui.Raise(a.txtsatirfaturamiktari, "GotFocus")
                   Tus("2")
                   Ui.Raise(a.txtsatirfaturamiktari, "LostFocus")
                   Ui.Raise(a.btnaktar, "Click")
                   Okut(f, "1", "333")
                   Okut(f, "1", "2712345012503")
                   Okut(f, "1", "2712345005002")
                   Assert.Equal("3", f.lblsatirsayisi.Text)
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Empty(Ui.Boxes)
               End Sub)
        Assert.Equal("S1 1.0;S3 3.0;S2 1.75", Deger("SELECT group_concat(StokKodu || ' ' || Miktar, ';') FROM TBLSTOKHAR"))
    End Sub

    ' F2, list sale (ListeSatis): two boxes picked in the list's second unit are priced once for the
    ' unit (216.00 a box with VAT) and move 24 pieces.
    ' F2, a read in the main unit after the same product's box and another product's piece: its own line.
    <Fact>
    Public Sub F2_A_piece_read_after_its_box_and_another_piece_is_not_added_to_the_box()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi, Barkodu, AnaBirim, F2Fiyat, F2Kdv, SatisKdv, AlisKdv, StokAdedi) VALUES (3, 'S3', 'CAY', '333', 'ADET', 10, 'D', 18, 18, 100)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Okut(f, "1", "222")
                   Okut(f, "1", "333")
                   Okut(f, "1", "111")
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Empty(Ui.Boxes)
               End Sub)
        Assert.Equal("S1 1.0 KOLI;S3 1.0 ADET;S1 1.0 ADET", Deger("SELECT group_concat(StokKodu || ' ' || FaturaMiktari || ' ' || Birim, ';') FROM TBLSTOKHAR"))
    End Sub

    ' F2, a read of a product with no price in the customer's group (F2Fiyat NULL) after S1's line: the
    ' line cannot be worked out, so the read is refused and no line is written (not one at S1's price).
    <Fact>
    Public Sub F2_A_product_without_its_price_is_not_added()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi, Barkodu, AnaBirim, F2Fiyat, F2Kdv, SatisKdv, AlisKdv, StokAdedi) VALUES (3, 'S3', 'CAY', '333', 'ADET', NULL, 'D', 18, 18, 100)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Okut(f, "1", "111")
                   Okut(f, "1", "333")
                   Assert.Equal({"Hesaplama Yapılamadı. Lütfen Kontrol Edininiz!", "Ürün Aktarılamadı.Kontrol Ediniz"}, Ui.Boxes)
                   Assert.Equal(1, f.TBLSTOKHARBindingSource.Count)
                   Ui.Raise(f.btnkaydet, "Click")
               End Sub)
        Assert.Equal("S1 18.0", Deger("SELECT group_concat(StokKodu || ' ' || round(KdvliBirimFiyat, 2), ';') FROM TBLSTOKHAR"))
    End Sub

    <Fact>
    Public Sub F2_List_sale_in_a_second_unit()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Ui.Raise(f.btnlistesatis, "Click")
                   Dim l As ListeSatis = Forms.ListeSatis
                   l.TBLSTOKKARTLARIBindingSource.Position = l.TBLSTOKKARTLARIBindingSource.Find("StokKodu", "S1")
                   l.cmbsatirbirim.SelectedIndex = 1
                   Ui.Raise(l.Button2, "Click")
                   Assert.Equal("432.00", l.lbltoplam.Text)
                   Ui.Raise(l.btnaktar, "Click")
                   Ui.Raise(f.btnkaydet, "Click")
               End Sub)
        Assert.Equal("7 24.0 2.0 KOLI 216.0 432.0", Deger("SELECT CariNo || ' ' || Miktar || ' ' || FaturaMiktari || ' ' || Birim || ' ' || round(KdvliBirimFiyat, 2) || ' ' || round(GenelTutar, 2) FROM TBLSTOKHAR"))
    End Sub

    ' F2, fuel sale (PetrolSatis): three lines from the stock list, each one's litres keyed on the keypad
    ' opened by a tap on Verilen Litre (taps as the display gives them), go to their lines; the keypad
    ' stays shut until the tap.
    <Fact>
    Public Sub F2_Fuel_lines_each_keyed_on_the_keypad()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET PetrolSistemi = 'E'")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Dim s As StokKartlari = Forms.StokKartlari
                   Dim p As PetrolSatis = Forms.PetrolSatis
                   Dim k As SayisalKlavye = Forms.SayisalKlavye
                   For litre As Integer = 2 To 4
                       Ui.Raise(f.btnsatirekle, "Click")
                       s.TBLSTOKKARTLARIBindingSource.Position = s.TBLSTOKKARTLARIBindingSource.Find("StokKodu", "S1")
                       Ui.Raise(s.TBLSTOKKARTLARIDataGrid, "DoubleClick")
                       Ui.Bekle()
                       Assert.False(k.Visible, "the keypad is shut before the tap on line " & litre)
                       Ui.Tap(p.lblmiktar, New Drawing.Point(litre, 5))
                       Assert.True(k.Visible, "the keypad opens on line " & litre)
                       Ui.Tap(k.Controls.Find("Button" & litre, True)(0), New Drawing.Point(6, 6))
                       Ui.Tap(k.btntamam, New Drawing.Point(7, 7))
                       Ui.Tap(p.btnaktar, New Drawing.Point(8, 8))
                   Next
                   Ui.Raise(f.btnkaydet, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
        Assert.Equal("S1 2.0;S1 3.0;S1 4.0", Deger("SELECT group_concat(StokKodu || ' ' || FaturaMiktari, ';') FROM TBLSTOKHAR"))
    End Sub

    ' F2, fuel sold by its amount (PetrolSatis): 194.40 keyed into Tutar for S2 (100.00 a litre without
    ' VAT at 8%) on an invoice with a 10% extra discount is 2 litres, and the line keeps that discount.
    <Fact>
    Public Sub F2_Fuel_line_keyed_by_its_amount()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET PetrolSistemi = 'E'")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Ui.Raise(f.txtekisk1, "GotFocus")
                   Tus("10")
                   Ui.Raise(f.txtekisk1, "LostFocus")
                   Ui.Raise(f.btnsatirekle, "Click")
                   Dim s As StokKartlari = Forms.StokKartlari
                   s.TBLSTOKKARTLARIBindingSource.Position = s.TBLSTOKKARTLARIBindingSource.Find("StokKodu", "S2")
                   Ui.Raise(s.TBLSTOKKARTLARIDataGrid, "DoubleClick")
                   Dim p As PetrolSatis = Forms.PetrolSatis
                   Ui.Raise(p.lbltutar, "GotFocus")
                   Tus("194.4")
                   Ui.Raise(p.lbltutar, "LostFocus")
                   Ui.Raise(p.btnaktar, "Click")
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Empty(Ui.Boxes)
               End Sub)
        Assert.Equal("2.0 194.4 10.0 20.0", Deger("SELECT FaturaMiktari || ' ' || round(GenelTutar, 2) || ' ' || EkIsk1 || ' ' || round(EkIskTutar, 2) FROM TBLSTOKHAR"))
    End Sub

    ' F2: the customer's code typed into its box (tapped), then a line from the stock list (Satır Ekle and
    ' the line form's Aktar tapped): no message that the customer cannot be changed.
    <Fact>
    Public Sub F2_A_list_line_after_the_typed_customer_gives_no_message()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Dim s As StokKartlari = Forms.StokKartlari
                   Dim a As SatirAktar = Forms.SatirAktar
                   Ui.Raise(f.btnyeni, "Click")
                   Ui.Tap(f.txtcarikodu, New Drawing.Point(5, 5))
                   f.txtcarikodu.Text = "C1"
                   Ui.Tap(f.btnsatirekle, New Drawing.Point(6, 6))
                   s.TBLSTOKKARTLARIBindingSource.Position = s.TBLSTOKKARTLARIBindingSource.Find("StokKodu", "S1")
                   Ui.Raise(s.TBLSTOKKARTLARIDataGrid, "DoubleClick")
                   Ui.Bekle()
                   Ui.Tap(a.btnaktar, New Drawing.Point(7, 7))
                   Assert.Equal({"ALI VELI", "1"}, {f.txtcariadi.Text, f.lblsatirsayisi.Text})
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    ' F2, extra discount typed as an amount: 20.00 off 2 kg at 100.00 is 10% (AltIskYuzdeYaz), taken from
    ' the line before its 8% VAT.
    <Fact>
    Public Sub F2_Extra_discount_typed_as_an_amount()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Okut(f, "1", "2712345020003")
                   f.tabfaturalar.SelectedIndex = 2
                   Ui.Raise(f.txtekisktutar1, "GotFocus")
                   Tus("20")
                   Ui.Raise(f.txtekisktutar1, "LostFocus")
                   Assert.Equal({"10", "20"}, {f.txtekisk1.Text, f.txtekisktutar1.Text})
                   Assert.Equal("194.40", f.txtgeneltutar.Text)
               End Sub)
    End Sub

    ' F2, an extra discount box emptied (no discount) and left, then the line's quantity edited and the
    ' sale saved: the line is worked out without it and the header has no extra discount.
    <Fact>
    Public Sub F2_Extra_discount_box_emptied()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Okut(f, "1", "111")
                   f.txtekisk1.Text = ""
                   Ui.Raise(f.txtekisk1, "LostFocus")
                   f.TBLSTOKHARDataGrid.CurrentCell = New DataGridCell(0, 2)
                   Ui.Raise(f.TBLSTOKHARDataGrid, "DoubleClick")
                   Tus("3")
                   Assert.Equal(54.0, Math.Round(CType(f.TBLSTOKHARBindingSource.Current, DataRowView)("GenelTutar"), 2))
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Empty(Ui.Boxes)
               End Sub)
        Assert.Equal("0.0 54.0", Deger("SELECT EkIsk1 || ' ' || round(GenelTutar, 2) FROM TBLSTOKHARDETBAG"))
    End Sub

    ' F4: "Satır Sil" confirmed on a new slip that has no line yet.
    <Fact>
    Public Sub F4_Line_deleted_on_an_empty_slip()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Ui.Raise(f.btnsatirsil, "Click")
                   Assert.Equal({"Satırı Silmek İstediğinize Emin Misiniz?"}, Ui.Boxes)
                   Assert.Equal("0", f.lblsatirsayisi.Text)
               End Sub)
    End Sub

    ' F3: one sale saved and settled in cash, one saved with a cheque, and an open one closed by card.
    <Fact>
    Public Sub F3_Settled_in_cash_by_cheque_and_closed_by_card()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   For Each odeme As RadioButton In {f.rdnakit, f.rdcek}
                       Yeni(f, "C1")
                       Okut(f, "5", "111")
                       f.cmbak.SelectedIndex = 1
                       Ui.Raise(f.btnkaydet, "Click")
                       Assert.True(f.pnlfaturakapat.Visible)
                       odeme.Checked = True
                       Ui.Raise(f.btnfatkapattamam, "Click")
                   Next
                   Yeni(f, "C1")
                   Okut(f, "2", "111")
                   Ui.Raise(f.btnkaydet, "Click")
                   f.MenuItem3.PerformClick()
                   Assert.Equal({"Fatura Kapatılacaktır. Emin Misiniz?"}, Ui.Boxes)
               End Sub)
        Assert.Equal("1 K;2 K;3 K", Deger("SELECT group_concat(FisNo || ' ' || AcikKapali, ';') FROM TBLSTOKHARDETBAG"))
        Assert.Equal("1 Tahsilat N 90.0;0 Çek Girişi  90.0;3 Tahsilat V 36.0", Deger("SELECT group_concat(FaturaNo || ' ' || IslemTipi || ' ' || KasaTipi || ' ' || Alacak, ';') FROM TBLCARIISLEMLER WHERE BA = 'A'"))
        Assert.Equal("01 N 90.0;02 V 36.0", Deger("SELECT group_concat(KasaKodu || ' ' || TahsilatTipi || ' ' || Borc, ';') FROM TBLKASAHAREKETLERI"))
        Assert.Equal("Çek Girişi 90.0 Portföyde", Deger("SELECT EvrakTuru || ' ' || Tutar || ' ' || EvrakDurum FROM TBLCEKSENET"))
        Assert.Equal("0", Deger("SELECT Bakiye FROM TBLCARIKARTLAR"))
    End Sub

    ' F3: a sale for a customer whose name has an apostrophe saved and settled in cash; the card's balance
    ' and its visit mark are written.
    <Fact>
    Public Sub F3_Sale_for_a_name_with_an_apostrophe_settled_in_cash()
        Db.Sql(Db.Local, "UPDATE TBLCARIKARTLAR SET CariAdi = 'ALİ''NİN YERİ'")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Okut(f, "5", "111")
                   f.cmbak.SelectedIndex = 1
                   Ui.Raise(f.btnkaydet, "Click")
                   f.rdnakit.Checked = True
                   Ui.Raise(f.btnfatkapattamam, "Click")
                   Assert.Empty(Ui.Boxes)
               End Sub)
        Assert.Equal("1 K", Deger("SELECT FisNo || ' ' || AcikKapali FROM TBLSTOKHARDETBAG"))
        Assert.Equal("0.0 B", Deger("SELECT Bakiye || ' ' || RutIci FROM TBLCARIKARTLAR"))
    End Sub

    ' F3: an open invoice chosen in the list right after the start and closed in cash from the menu.
    <Fact>
    Public Sub F3_Invoice_from_the_list_closed_in_cash()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHARDETBAG (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTarihi, IslemTipi, KdvHD, AcikKapali, GenelTutar, PocketIslemNo, AdresNo) VALUES (11, 'F', 7, 'C1', 'ALI VELI', '2026-01-05 10:00:00', 'Satış', 'H', 'A', 118, 50, 1)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   f.MenuItem2.PerformClick()
                   Assert.Equal({"Fatura Kapatılacaktır. Emin Misiniz?"}, Ui.Boxes)
               End Sub)
        Assert.Equal("K -118.0", Deger("SELECT (SELECT AcikKapali FROM TBLSTOKHARDETBAG) || ' ' || Bakiye FROM TBLCARIKARTLAR"))
    End Sub

    ' F3/C6: the toolbar's collection button on the chosen invoice opens a collection from its customer
    ' into the cash register, dated today, and it is saved.
    <Fact>
    Public Sub F3_Collection_from_the_chosen_invoices_customer()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHARDETBAG (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTarihi, IslemTipi, KdvHD, AcikKapali, GenelTutar, PocketIslemNo, AdresNo) VALUES (11, 'F', 7, 'C1', 'ALI VELI', '2026-01-05 10:00:00', 'Satış', 'H', 'A', 118, 50, 1)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Ui.Raise(f.btntahsilat, "Click")
                   Dim c As CariIslemler = Forms.CariIslemler
                   Assert.Equal({"ALI VELI", "Tahsilat", "01"}, {c.CariAdiTextBox.Text, c.IslemTuruComboBox.Text, c.KasaKoduComboBox.Text})
                   Assert.Equal(Date.Today, c.TarihDateTimePicker.Value.Date)
                   c.TutarTextBox.Text = "118"
                   Ui.Answers.Enqueue(DialogResult.No)
                   Ui.Raise(c.btnkaydet, "Click")
               End Sub)
        Assert.Equal({"Makbuz Yazdırılsın Mı?"}, Ui.Boxes)
        Assert.Equal("C1 Tahsilat 118.0 01", Deger("SELECT CariKodu || ' ' || IslemTipi || ' ' || Alacak || ' ' || KasaKodu FROM TBLCARIISLEMLER"))
    End Sub

    ' F4: an invoice's line quantity edited through the keypad, a new one cancelled, another deleted;
    ' the stock is what the van was loaded with less what stays sold.
    <Fact>
    Public Sub F4_Edited_cancelled_and_deleted()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (HareketTuru, IslemTipi, StokKodu, StokAdi, Miktar, FaturaMiktari, GC, PocketIslemNo) VALUES ('V', 'Depo Virman', 'S1', 'SU', 100, 100, 'G', 1)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   For Each adet As String In {"5", "2"}
                       Yeni(f, "C1")
                       Okut(f, adet, "111")
                       Ui.Raise(f.btnkaydet, "Click")
                   Next
                   f.TBLSTOKHARDETBAGBindingSource.Position = f.TBLSTOKHARDETBAGBindingSource.Find("FisNo", 1)
                   Ui.Raise(f.btnduzelt, "Click")
                   f.TBLSTOKHARDataGrid.CurrentCell = New DataGridCell(0, 2)
                   Ui.Raise(f.TBLSTOKHARDataGrid, "DoubleClick")
                   Tus("3")
                   Ui.Raise(f.btnkaydet, "Click")
                   Yeni(f, "C1")
                   Okut(f, "7", "111")
                   Ui.Raise(f.btniptal, "Click")
                   f.TBLSTOKHARDETBAGBindingSource.Position = f.TBLSTOKHARDETBAGBindingSource.Find("FisNo", 2)
                   Ui.Raise(f.btnsil, "Click")
                   Assert.Equal({"İşlem İptal Edilecek. Emin Misiniz?", "Faturayı Silmek İstediğinize Emin Misiniz?"}, Ui.Boxes)
               End Sub)
        Assert.Equal("1 54.0", Deger("SELECT group_concat(FisNo || ' ' || round(GenelTutar, 2), ';') FROM TBLSTOKHARDETBAG"))
        Assert.Equal("3.0 54.0", Deger("SELECT group_concat(Miktar || ' ' || round(GenelTutar, 2), ';') FROM TBLSTOKHAR WHERE HareketTuru = 'F'"))
        Assert.Equal("54.0", Deger("SELECT group_concat(Borc, ';') FROM TBLCARIISLEMLER"))
        Assert.Equal("54.0 97.0", Deger("SELECT (SELECT CAST(Bakiye AS REAL) FROM TBLCARIKARTLAR) || ' ' || StokAdedi FROM TBLSTOKKARTLARI WHERE StokKodu = 'S1'"))
    End Sub

    ' F4 after a restart (every form made anew): "Düzelt" on a saved invoice of two lines before Bilgi
    ' was ever shown, a line's quantity edited through the keypad and saved.
    <Fact>
    Public Sub F4_Edited_first_after_the_start()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Okut(f, "5", "111")
                   Okut(f, "1", "2712345012503")
                   Ui.Raise(f.btnkaydet, "Click")
               End Sub)
        Ui.Run(AddressOf Ui.Reset)
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Ui.Raise(f.btnduzelt, "Click")
                   f.TBLSTOKHARDataGrid.CurrentCell = New DataGridCell(0, 2)
                   Ui.Raise(f.TBLSTOKHARDataGrid, "DoubleClick")
                   Tus("3")
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Empty(Ui.Boxes)
               End Sub)
        ' 3 of S1 at 18.00 with VAT is 54.00, the 1.250 kg of S2 stays at 135.00.
        Assert.Equal("S1 3.0 54.0,S2 1.25 135.0;1 189.0;189.0", Deger("SELECT (SELECT group_concat(StokKodu || ' ' || Miktar || ' ' || round(GenelTutar, 2)) FROM TBLSTOKHAR) || ';' || (SELECT FisNo || ' ' || round(GenelTutar, 2) FROM TBLSTOKHARDETBAG) || ';' || (SELECT group_concat(Borc) FROM TBLCARIISLEMLER)"))
    End Sub

    ' F5: an order (Alınan) takes the order number and moves neither the customer nor the stock.
    <Fact>
    Public Sub F5_Order_saved()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Sipariş", "Sipariş İşlemleri")
                   Yeni(f, "C1")
                   Assert.Equal("Alınan", f.cmbturu.Text)
                   Okut(f, "4", "111")
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Equal(1, f.TBLSTOKHARDETBAGBindingSource.Count)
               End Sub)
        Assert.Equal("1 S Alınan 72.0", Deger("SELECT FisNo || ' ' || HareketTuru || ' ' || IslemTipi || ' ' || round(GenelTutar, 2) FROM TBLSTOKHARDETBAG"))
        Assert.Equal("2 0 100.0 Sipariş İşlemi", Deger("SELECT SNo || ' ' || (SELECT count(*) FROM TBLCARIISLEMLER) || ' ' || (SELECT StokAdedi FROM TBLSTOKKARTLARI WHERE StokKodu = 'S1') || ' ' || (SELECT Aciklama FROM TBLZIYARET) FROM TBLSABITLER"))
    End Sub

    ' F5 then P2: a saved order's lines, which move no stock, leave the detailed report whole, with
    ' every stock card under "Tüm Stok Kartları" (the order's 72.00 not in its card's amount, which
    ' is that of its outgoing invoice lines).
    <Fact>
    Public Sub F5_An_order_saved_then_the_detailed_report_printed()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Yazici.Port)
        Dim once As Integer = Yazici.Text.Length
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Sipariş", "Sipariş İşlemleri")
                   Yeni(f, "C1")
                   Okut(f, "4", "111")
                   Ui.Raise(f.btnkaydet, "Click")
                   Steps.Menu("Raporlar", DalviNia.My.MyProject.Forms.AnaMenu.lstRapor, "Detaylı Alış-Satış")
                   DalviNia.My.MyProject.Forms.AlisSatisDetayRaporu.rdtum.Checked = True
                   Ui.Raise(DalviNia.My.MyProject.Forms.AlisSatisDetayRaporu.btnrapor, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
        Db.WaitFor(Function() Yazici.Text.Substring(once).Contains("Satislar   Toplami"), "The report's totals")
        Assert.Matches("SU +0 +0 +0 +0 +0 +0", Yazici.Text.Substring(once))
        Assert.Matches("PEYNIR +0 +0 +0 +0 +0 +0", Yazici.Text.Substring(once))
    End Sub

    ' F5 then P2 after a purchase of 10 and a sale of 4: the card's average price and amount are those
    ' of the sale, and its name's İ prints as I.
    <Fact>
    Public Sub F5_A_product_bought_and_sold_then_the_detailed_report_printed()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Yazici.Port)
        Db.Sql(Db.Local, "UPDATE TBLSTOKKARTLARI SET StokAdi = 'SİMİT', F1Fiyat = 10, F1Kdv = 'D' WHERE StokKodu = 'S1'")
        Dim once As Integer = Yazici.Text.Length
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Ui.Raise(f.btnyeni, "Click")
                   f.cmbturu.SelectedIndex = 0
                   f.txtcarikodu.Text = "C1"
                   Ui.Raise(f.txtcarikodu, "LostFocus")
                   Ui.Raise(f.btnbarkod, "Click")
                   Okut(f, "10", "111")
                   Ui.Raise(f.btnkaydet, "Click")
                   Yeni(f, "C1")
                   Okut(f, "4", "111")
                   Ui.Raise(f.btnkaydet, "Click")
                   Steps.Menu("Raporlar", DalviNia.My.MyProject.Forms.AnaMenu.lstRapor, "Detaylı Alış-Satış")
                   DalviNia.My.MyProject.Forms.AlisSatisDetayRaporu.rdtum.Checked = True
                   Ui.Raise(DalviNia.My.MyProject.Forms.AlisSatisDetayRaporu.btnrapor, "Click")
               End Sub)
        Assert.Empty(Ui.Boxes)
        Db.WaitFor(Function() Yazici.Text.Substring(once).Contains("Satislar   Toplami"), "The report's totals")
        Assert.Matches("SIMIT +0 +10 +4 +6 +18 +72", Yazici.Text.Substring(once))
    End Sub

    ' F6: a customer with fixtures gets their barcode check, and one in a campaign its campaign list,
    ' from which a line is taken with its quantity before the list lets go.
    <Fact>
    Public Sub F6_Fixtures_check_and_campaign_items()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET KampanyaStkGoster = 1, KampanyaCariAlani = 'OZELKOD1'")
        Db.Sql(Db.Local, "UPDATE TBLCARIKARTLAR SET OZELKOD1 = 'K1', DemirbasVar = 'E'")
        Db.Sql(Db.Local, "INSERT INTO TBLKAMPANYALISTOK (KampanyaKodu, StokKodu, StokAdi, CariAlanDegeri) VALUES ('KMP', 'S1', 'SU', 'K1')")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Dim demirbas As CariBarkodlari = Forms.CariBarkodlari
                   Dim kampanya As KampanyaliStokListesi = Forms.KampanyaliStokListesi
                   Assert.True(demirbas.Visible And kampanya.Visible)
                   demirbas.txtbarkodu.Text = "DB01"
                   demirbas.AciklamaTextBox.Text = "Dolap"
                   Ui.Raise(demirbas.btnkaydet, "Click")
                   Ui.Raise(kampanya.btnsatirekle, "Click")
                   Tus("4")
                   Ui.Raise(kampanya.btngeri, "Click")
                   Assert.False(kampanya.Visible)
                   Assert.Equal(4.0, CDbl(CType(f.TBLSTOKHARBindingSource.Current, DataRowView)("FaturaMiktari")))
                   Assert.Equal({"Kayıt İşlemi Tamamlandı."}, Ui.Boxes)
               End Sub)
        Assert.Equal("C1 DB01 Dolap 1", Deger("SELECT CariKodu || ' ' || Barkodu || ' ' || Aciklama || ' ' || AdresNo FROM TBLCARIBARKODLARI"))
    End Sub

    ' F7: an invoice of 20,000.00 printed to the built-in printer with design 1 and to the serial printer
    ' with design 2, the amount in words included.
    <Fact>
    Public Sub F7_Printed_on_both_printers()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKKARTLARI (StokNo, StokKodu, StokAdi, Barkodu, AnaBirim, F2Fiyat, F2Kdv, SatisKdv, StokAdedi) VALUES (3, 'S3', 'TV', '333', 'ADET', 20000, 'D', 18, 5)")
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Yazici.Port)
        Dim dahili As String = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("DALVINIA_M3POS_FILE", dahili)
        Try
            Ui.Run(Sub()
                       Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                       Yeni(f, "C1")
                       Okut(f, "1", "333")
                       Ui.Raise(f.btnkaydet, "Click")
                       Ui.Raise(f.btnyazdir, "Click")
                       f.chkdahiliyazici.Checked = True
                       f.rdfatura.Checked = True
                       Ui.Raise(f.btnyaz1, "Click")
                       Ui.Raise(f.btnyazdir, "Click")
                       f.chkdahiliyazici.Checked = False
                       f.rdsiparis.Checked = True
                       Ui.Raise(f.btnyaz1, "Click")
                       Assert.Empty(Ui.Boxes)
                   End Sub)
            For Each metin As String In {IO.File.ReadAllText(dahili), Yazici.Text}
                Assert.Contains("Sayin ALI VELI", metin)
                Assert.Matches("S3 +TV +1 ADET +18 +16949\.15 +20000\.00", metin)
                Assert.Contains("YALNIZYirmiBinTL", metin)
            Next
        Finally
            Environment.SetEnvironmentVariable("DALVINIA_M3POS_FILE", Nothing)
            IO.File.Delete(dahili)
        End Try
    End Sub

    ' F7 after İptal: a new invoice cancelled, the saved one still shows its line on Bilgi and prints it.
    <Fact>
    Public Sub F7_Lines_printed_after_a_new_invoice_is_cancelled()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Yazici.Port)
        Dim once As Integer = Yazici.Text.Length
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Okut(f, "2", "111")
                   Ui.Raise(f.btnkaydet, "Click")
                   Yeni(f, "C1")
                   Ui.Raise(f.btniptal, "Click")
                   f.tabfaturalar.SelectedIndex = 1
                   Assert.Equal("1", f.lblsatirsayisi.Text)
                   f.tabfaturalar.SelectedIndex = 0
                   Ui.Raise(f.btnyazdir, "Click")
                   f.rdsiparis.Checked = True
                   Ui.Raise(f.btnyaz1, "Click")
                   Assert.Equal({"İşlem İptal Edilecek. Emin Misiniz?"}, Ui.Boxes)
               End Sub)
        Assert.Matches("S1 +SU +2 ADET +18 +15\.25 +36\.00", Yazici.Text.Substring(once))
    End Sub

    ' F7 in a second unit: one KOLI of 12 prints as 1 KOLI (its FaturaMiktari), not 12 KOLI.
    <Fact>
    Public Sub F7_A_line_in_a_second_unit_printed_in_that_unit()
        Assert.Matches("S1 +SU +1 KOLI +18 +183\.05 +216\.00", SatisYazdir("222"))
    End Sub

    ' A sale to C1 of one line read by its barcode, saved and printed with the invoice design on the
    ' serial printer: what the printer got.
    Private Function SatisYazdir(ByVal barkod As String) As String
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Yazici.Port)
        Dim once As Integer = Yazici.Text.Length
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Yeni(f, "C1")
                   Okut(f, "1", barkod)
                   Ui.Raise(f.btnkaydet, "Click")
                   Ui.Raise(f.btnyazdir, "Click")
                   f.rdfatura.Checked = True
                   Ui.Raise(f.btnyaz1, "Click")
                   Assert.Empty(Ui.Boxes)
               End Sub)
        Return Yazici.Text.Substring(once)
    End Function

    ' F7 on a page of one line: a one-line invoice prints on one page, its header once, with the
    ' customer's İ as I, and the serial printer prints its due date as the built-in one does.
    <Fact>
    Public Sub F7_An_invoice_that_fills_its_page_printed_on_the_serial_printer()
        Db.Sql(Db.Local, "UPDATE TBLCARIKARTLAR SET CariAdi = 'ALİ VELİ'")
        Db.Sql(Db.Local, "UPDATE TBLYAZICIDETAYTASARIM SET KalemSayisi = 1 WHERE TasarimNo = 1")
        Dim metin As String = SatisYazdir("111")
        Assert.Contains("Bu faturanin odeme vadesi ", metin)
        Assert.Contains("Sayin ALI VELI", metin)
        Assert.Equal(metin.IndexOf("Sayin "), metin.LastIndexOf("Sayin "))
    End Sub

    ' F7 after a printed invoice: one of the list whose customer has no card on the handheld stops at its
    ' header and does not go out under the header of the invoice printed before it.
    <Fact>
    Public Sub F7_An_invoice_without_its_customer_card_not_printed_under_another_header()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHARDETBAG (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTarihi, IslemTipi, KdvHD, AcikKapali, IrsaliyeTarihi, GenelTutar, PocketIslemNo, AdresNo) VALUES (12, 'F', 8, 'C2', 'AYSE', '2026-01-06 10:00:00', 'Satış', 'H', 'A', '2026-01-06', 59, 51, 1)")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (FisNo, HareketTuru, CariKodu, IslemTipi, StokKodu, StokAdi, Miktar, FaturaMiktari, GenelTutar, PocketIslemNo) VALUES (12, 'F', 'C2', 'Satış', 'S1', 'SU', 5, 5, 59, 51)")
        SatisYazdir("111")
        Dim once As Integer = Yazici.Text.Length
        Ui.Run(Sub()
                   Dim f As Fatura = Forms.Fatura
                   f.TBLSTOKHARDETBAGBindingSource.Position = f.TBLSTOKHARDETBAGBindingSource.Find("PocketIslemNo", 51)
                   Ui.Raise(f.btnyazdir, "Click")
                   f.rdfatura.Checked = True
                   Ui.Raise(f.btnyaz1, "Click")
                   Assert.Equal("Tasarim Dosyası Üst Sablonu Bulunamadı", Ui.Boxes(0))
               End Sub)
        Assert.DoesNotContain("Sayin", Yazici.Text.Substring(once))
    End Sub

    ' F3/F7: with no invoice in the list, the collection button only asks for one and print does nothing.
    <Fact>
    Public Sub Collection_and_print_with_no_invoice_in_the_list()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Ui.Raise(f.btntahsilat, "Click")
                   Assert.False(Forms.CariIslemler.Visible)
                   Ui.Raise(f.btnyazdir, "Click")
                   Assert.False(f.pnlyazdir.Visible)
                   Assert.Equal({"Fatura Bağlı Tahsilat İçin Bir Fatura Seçmelisiniz"}, Ui.Boxes)
               End Sub)
    End Sub

    ' "Server Aktarma(Online)" with no server reachable keeps the invoice on the handheld.
    <Fact>
    Public Sub Sending_without_a_server_keeps_the_invoice()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Dim login As Login = Forms.Login
                   login.txtsunucu.Text = "127.0.0.1,1"
                   login.txtfirma.Text = "TEST"
                   Yeni(f, "C1")
                   Okut(f, "1", "111")
                   Ui.Raise(f.btnkaydet, "Click")
                   f.MenuItem4.PerformClick()
                   Assert.Equal({"Sunucu ile bağlantı bulunamadı.Lütfen tekrar bağlantı kurarak bilgiyi sunucuya aktarınız."}, Ui.Boxes)
                   Assert.Equal(1, f.TBLSTOKHARDETBAGBindingSource.Count)
               End Sub)
        Assert.Equal("1 1", Deger("SELECT count(*) || ' ' || (SELECT count(*) FROM TBLCARIISLEMLER) FROM TBLSTOKHAR"))
    End Sub

    ' F10: the GPS position from the invoice list's menu and again from the order list's.
    <Fact>
    Public Sub F10_GPS_position_from_the_invoice_and_order_menus()
        Environment.SetEnvironmentVariable("DALVINIA_GPS", "41.0082,28.9784")
        Try
            Ui.Run(Sub()
                       Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                       f.MenuItem5.PerformClick()
                       Ui.Raise(f.btngeri, "Click")
                       Menu("Sipariş", "Sipariş İşlemleri").MenuItem6.PerformClick()
                       Assert.Equal({"GPS Pozisyon Alındı. Enlem : 41d 0 29 / Boylam : 28d 58 42", "Bu Konum Bilgisi Daha Önce Alınmıştır",
                                     "GPS Pozisyon Alındı. Enlem : 41d 0 29 / Boylam : 28d 58 42"}, Ui.Boxes)
                   End Sub)
        Finally
            Environment.SetEnvironmentVariable("DALVINIA_GPS", Nothing)
        End Try
    End Sub
End Class

' F8 and F9 online: Login's "Online Bağlantı" ticked, against the central-server stand-in's catalog Ent_TEST.
Public Class InvoiceOnlineTests
    Inherits ProgramTest
    Implements IClassFixture(Of CentralServer)

    Private ReadOnly Server As CentralServer
    Private ReadOnly Catalog As String

    Public Sub New(ByVal server As CentralServer)
        Me.Server = server
        Catalog = Steps.ServerCatalog(server, "TEST", "CariFiyatlari", "AMUSTERI", "STOKKARTI", "STOKHARDETBAG", "STOKHAR", "ACARI", "KASA", "Odeme", "SIPARISHARDETBAG", "SIPARISHAR")
        Db.Sql(Catalog, "UPDATE ADIGSABITLER SET ISLEMNO = 500")
        ' Customer M011 in price group BAYI (sales at F5); stock K5: barcode 555, second unit KOLI of 10
        ' with barcode 5550, F1 8.00, F2 10.00 and F5 12.00 without VAT at 8%.
        Db.Sql(Catalog, "INSERT INTO CariFiyatlari (FiyatGrupAdi, AlisFiyati, SatisFiyati) VALUES ('BAYI', 'F1Fiyat', 'F5Fiyat')")
        Db.Sql(Catalog, "INSERT INTO AMUSTERI (MUSNO, MUSKOD, MUSADI) VALUES (11, 'M011', 'DELTA'), (12, 'M012', 'EPSILON')")
        Db.Sql(Catalog, "UPDATE AMUSTERI SET FiyatGrupAdi = 'BAYI' WHERE MUSKOD = 'M012'")
        Db.Sql(Catalog, "INSERT INTO STOKKARTI (StokNo, Kodu, StokAdi, Barkodu, AnaBirim, IkinciBirim, IkinciBirimMiktari, IkinciBirimBarkodu, F1Fiyat, F2Fiyat, F5Fiyat, AlisKdv, SatisKdv, StokAdedi) VALUES (5, 'K5', 'CAY', '555', 'ADET', 'KOLI', 10, '5550', 8, 10, 12, 8, 8, 40)")
    End Sub

    ' Starts the program, logs in as AHMET with "Online Bağlantı" ticked and opens the module's item.
    Private Function Ac(ByVal modul As String, ByVal islem As String) As Fatura
        Steps.OnlineSettings(Server.Server, "TEST")
        Return InvoiceTests.Ac(modul, islem)
    End Function

    Private Function Sunucu(ByVal sql As String) As String
        Return Convert.ToString(Db.Sql(Catalog, sql), Globalization.CultureInfo.InvariantCulture)
    End Function

    ' F8: a sale settled in cash and an order, each sent with "Server Aktarma(Online)" from its list's
    ' menu, land in the server's tables with the user's number and leave the handheld.
    <Fact>
    Public Sub F8_Invoice_and_order_sent_to_the_server()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   InvoiceTests.Yeni(f, "M011")
                   InvoiceTests.Okut(f, "2", "555")
                   f.cmbak.SelectedIndex = 1
                   Ui.Raise(f.btnkaydet, "Click")
                   Ui.Raise(f.btnfatkapattamam, "Click")
                   f.MenuItem4.PerformClick()
                   Assert.Equal(0, f.TBLSTOKHARDETBAGBindingSource.Count)
                   Ui.Raise(f.btngeri, "Click")
                   InvoiceTests.Menu("Sipariş", "Sipariş İşlemleri")
                   InvoiceTests.Yeni(f, "M011")
                   InvoiceTests.Okut(f, "4", "555")
                   Ui.Raise(f.btnkaydet, "Click")
                   Assert.Contains(f.MenuItem8, f.TBLSTOKHARDETBAGDataGrid.ContextMenu.MenuItems.Cast(Of MenuItem)())
                   f.MenuItem8.PerformClick()
                   Assert.Equal(0, f.TBLSTOKHARDETBAGBindingSource.Count)
                   Assert.Empty(Ui.Boxes)
               End Sub)
        Assert.Equal("500 Satış M011 21.6 F C 1 2", Sunucu("SELECT IslemNo || ' ' || IslemTuru || ' ' || CariKodu || ' ' || Tutar || ' ' || FisTuru || ' ' || GC || ' ' || FaturaNo || ' ' || KULNO FROM STOKHARDETBAG"))
        Assert.Equal("500 K5 2.0 21.6 7 2", Sunucu("SELECT IslemNo || ' ' || StokKodu || ' ' || Miktar || ' ' || TopTutar || ' ' || VardiyaNo || ' ' || KULNO FROM STOKHAR"))
        Assert.Equal("Satış B 21.6 2;Tahsilat A 21.6 2", Sunucu("SELECT group_concat(BAACIKLA || ' ' || BA || ' ' || (BORC + ALACAK) || ' ' || KULNO, ';') FROM ACARI WHERE ISLEMNO = 500"))
        Assert.Equal("01 N 21.6 2", Sunucu("SELECT KASAKODU || ' ' || NakitVisa || ' ' || BORC || ' ' || KULNO FROM KASA"))
        Assert.Equal("T 21.6 2;B 21.6 2", Sunucu("SELECT group_concat(Durum || ' ' || Tutar || ' ' || KULNO, ';') FROM Odeme"))
        Assert.Equal("501 Alınan 43.2 A 2;K5 4 2", Sunucu("SELECT IslemNo || ' ' || IslemTuru || ' ' || Tutar || ' ' || FisTuru || ' ' || KULNO || ';' || (SELECT StokKodu || ' ' || Miktar || ' ' || KULNO FROM SIPARISHAR) FROM SIPARISHARDETBAG"))
    End Sub

    ' F9: the customer by its code, the stock by its second unit's barcode and the price of the
    ' customer's group (F5) come from the server while the document is written.
    <Fact>
    Public Sub F9_Customer_stock_and_price_from_the_server()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   InvoiceTests.Yeni(f, "M012")
                   Assert.Equal("EPSILON", f.txtcariadi.Text)
                   InvoiceTests.Okut(f, "1", "5550")
                   Dim satir As DataRowView = f.TBLSTOKHARBindingSource.Current
                   Assert.Equal("K5 10 1 KOLI 120 129.6", String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1} {2} {3} {4} {5:0.##}", satir("StokKodu"), satir("Miktar"), satir("FaturaMiktari"), satir("Birim"), satir("KdvsizBirimFiyat"), satir("GenelTutar")))
                   Assert.Empty(Ui.Boxes)
               End Sub)
    End Sub

    ' The movements of the invoice's customer, from its balance panel, come from the server's ACARI.
    <Fact>
    Public Sub Movements_of_the_invoice_customer_from_the_server()
        Db.Sql(Catalog, "INSERT INTO ACARI (MUSNO, MUSKOD, MUSADI, TARIH, BA, BAACIKLA, BORC, ALACAK, ISLEMNO) VALUES (11, 'M011', 'DELTA', '2024-02-01', 'B', 'Satış', 300, 0, 40)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   InvoiceTests.Yeni(f, "M011")
                   Ui.Raise(f.txtcariadi, "GotFocus")
                   Ui.Raise(f.LinkHareketler, "Click")
                   Dim h As CariHareketler = DalviNia.My.MyProject.Forms.CariHareketler
                   Assert.True(h.Visible)
                   Assert.Equal(300.0, h.TBLCARIISLEMLERBindingSource.Cast(Of DataRowView)().Single()("Borc"))
               End Sub)
    End Sub

    ' F3 online: an open invoice of an earlier session, whose customer's card is not on the handheld (the
    ' cards are emptied at an online login), closed in cash from the list's menu is stored closed.
    <Fact>
    Public Sub F3_Closed_in_cash_without_its_card_on_the_handheld()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHARDETBAG (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTarihi, IslemTipi, KdvHD, AcikKapali, IrsaliyeTarihi, GenelTutar, PocketIslemNo, AdresNo) VALUES (11, 'F', 11, 'M011', 'DELTA', '2026-01-05 10:00:00', 'Satış', 'H', 'A', '2026-01-05', 118, 50, 1)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   f.MenuItem2.PerformClick()
                   Assert.Equal({"Fatura Kapatılacaktır. Emin Misiniz?"}, Ui.Boxes)
               End Sub)
        Assert.Equal("K Tahsilat 118.0", Convert.ToString(Db.Sql(Db.Local, "SELECT AcikKapali || ' ' || (SELECT IslemTipi || ' ' || Alacak FROM TBLCARIISLEMLER) FROM TBLSTOKHARDETBAG"), Globalization.CultureInfo.InvariantCulture))
    End Sub

    ' The price read from the server for a card whose code begins another card's code (K5, K50) is its own.
    <Fact>
    Public Sub Price_of_a_code_that_begins_another_code()
        Db.Sql(Catalog, "INSERT INTO STOKKARTI (StokNo, Kodu, StokAdi, Barkodu, AnaBirim, F5Fiyat, AlisKdv, SatisKdv, StokAdedi) VALUES (50, 'K50', 'KAHVE', '5000', 'ADET', 30, 8, 8, 10)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   InvoiceTests.Yeni(f, "M012")
                   InvoiceTests.Okut(f, "1", "555")
                   Dim satir As DataRowView = f.TBLSTOKHARBindingSource.Current
                   Assert.Equal("K5 12", String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1}", satir("StokKodu"), satir("KdvsizBirimFiyat")))
                   Assert.Empty(Ui.Boxes)
               End Sub)
    End Sub

    ' When the server gives no transaction number (its counter cannot be advanced), nothing is written
    ' and the invoice stays on the handheld to be sent again.
    <Fact>
    Public Sub Invoice_kept_when_the_server_gives_no_transaction_number()
        Steps.IslemNoKilitli(Catalog, Sub()
                                          Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                                          InvoiceTests.Yeni(f, "M011")
                                          InvoiceTests.Okut(f, "1", "555")
                                          Ui.Raise(f.btnkaydet, "Click")
                                          f.MenuItem4.PerformClick()
                                          Assert.Equal({"Yeni kayıt için gerekli İşlem Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz."}, Ui.Boxes)
                                          Assert.Equal(1, f.TBLSTOKHARDETBAGBindingSource.Count)
                                      End Sub)
        Assert.Equal("0 500", Sunucu("SELECT (SELECT count(*) FROM STOKHARDETBAG) || ' ' || ISLEMNO FROM ADIGSABITLER"))
    End Sub

    ' A sale settled in cash whose lines, and then whose cash row, the server refuses stays on the handheld
    ' each time, to be sent again; refused lines write no account row.
    <Fact>
    Public Sub Invoice_kept_when_the_server_refuses_its_lines_or_its_cash_row()
        Dim f As Fatura = Nothing
        Steps.EklemeReddedilir(Catalog, "STOKHAR", Sub()
                                                       f = Ac("Fatura", "Fatura İşlemleri")
                                                       InvoiceTests.Yeni(f, "M011")
                                                       InvoiceTests.Okut(f, "2", "555")
                                                       f.cmbak.SelectedIndex = 1
                                                       Ui.Raise(f.btnkaydet, "Click")
                                                       Ui.Raise(f.btnfatkapattamam, "Click")
                                                       f.MenuItem4.PerformClick()
                                                       Assert.Equal(1, f.TBLSTOKHARDETBAGBindingSource.Count)
                                                   End Sub)
        Assert.Equal("0", Sunucu("SELECT COUNT(*) FROM ACARI"))
        Steps.EklemeReddedilir(Catalog, "KASA", Sub()
                                                    f.MenuItem4.PerformClick()
                                                    Assert.Equal(1, f.TBLSTOKHARDETBAGBindingSource.Count)
                                                End Sub)
        Assert.Equal({"Yeni Fatura Detay Kalemi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.",
                      "Yeni Kasa İşlemi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz."}, Ui.Boxes)
    End Sub

    ' An order of an earlier session sent from the list: its header is written, its lines cannot be (the
    ' online login took their stock card off the handheld), and it stays on the handheld to be sent again.
    <Fact>
    Public Sub Order_kept_when_its_lines_cannot_be_written()
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHARDETBAG (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTarihi, IslemTipi, KdvHD, AcikKapali, IrsaliyeTarihi, GenelTutar, PocketIslemNo) VALUES (12, 'S', 11, 'M011', 'DELTA', '2026-01-05 10:00:00', 'Alınan', 'H', 'A', '2026-01-05', 43.2, 60)")
        Db.Sql(Db.Local, "INSERT INTO TBLSTOKHAR (FisNo, HareketTuru, CariNo, CariKodu, CariAdi, IslemTipi, StokKodu, StokAdi, Miktar, FaturaMiktari, Birim, KdvsizBirimFiyat, KdvOrani, IsksizTutar, KdvTutar, GenelTutar, PocketIslemNo) VALUES (12, 'S', 11, 'M011', 'DELTA', 'Alınan', 'K5', 'CAY', 4, 4, 'ADET', 10, 8, 40, 3.2, 43.2, 60)")
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Sipariş", "Sipariş İşlemleri")
                   f.MenuItem8.PerformClick()
                   Assert.Equal({"Yeni Sipariş Modülü Detay Kalemi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz."}, Ui.Boxes)
                   Assert.Equal(1, f.TBLSTOKHARDETBAGBindingSource.Count)
               End Sub)
        Assert.Equal("1", Sunucu("SELECT COUNT(*) FROM SIPARISHARDETBAG"))
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLSTOKHAR"))
    End Sub

    ' A purchase return (Alış İade) is sent with its lines on the debit side, as a sale's are.
    <Fact>
    Public Sub Purchase_return_lines_sent_on_the_debit_side()
        Ui.Run(Sub()
                   Dim f As Fatura = Ac("Fatura", "Fatura İşlemleri")
                   Ui.Raise(f.btnyeni, "Click")
                   f.cmbturu.SelectedIndex = 2
                   f.txtcarikodu.Text = "M011"
                   Ui.Raise(f.txtcarikodu, "LostFocus")
                   Ui.Raise(f.btnbarkod, "Click")
                   InvoiceTests.Okut(f, "1", "555")
                   Ui.Raise(f.btnkaydet, "Click")
                   f.MenuItem4.PerformClick()
               End Sub)
        Assert.Equal("Alış İade C 8.64 0.0", Sunucu("SELECT IslemTuru || ' ' || GC || ' ' || DovizBorc || ' ' || DovizAlacak FROM STOKHAR"))
    End Sub
End Class
