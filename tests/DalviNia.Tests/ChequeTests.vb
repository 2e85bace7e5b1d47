Imports DalviNia

' K1-K4: cheque and note slips (CekSenet, EvrakAktar), the portfolio with its note collections and sending a
' slip to the server.
Public Class ChequeTests
    Inherits ProgramTest
    Implements IClassFixture(Of SerialPrinter)

    Private ReadOnly Printer As SerialPrinter

    ' The UI thread's default instances (My.Forms is one per thread).
    Private Shared ReadOnly Property Forms() As Object
        Get
            Return DalviNia.My.MyProject.Forms
        End Get
    End Property

    ' A user AHMET (password 1) and the customer C001 on the route.
    Public Sub New(ByVal printer As SerialPrinter)
        Me.Printer = printer
        Db.Sql(Db.Local, "INSERT INTO TBLKULLANICILAR (KullaniciNo, KullaniciAdi, Sifre) VALUES (1, 'AHMET', '1')")
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariNo, CariKodu, CariAdi, RutIci, Kilitli) VALUES (5, 'C001', 'ALİ VELİ', 'E', 'Açık')")
    End Sub

    ' Logs in as AHMET and opens "Çek-Senet" > item of AnaMenu.
    Private Shared Function Open(ByVal item As String) As CekSenet
        Dim login As Login = Forms.Login
        Ui.StartProgram()
        Ui.Raise(login.cmbkullanici, "GotFocus")
        login.txtsifre.Text = "1"
        Ui.Raise(login.btngiris, "Click")
        Dim menu As AnaMenu = Forms.AnaMenu
        Activate(menu.lstAna, "Çek-Senet")
        Activate(menu.lstBordrolar, item)
        Return Forms.CekSenet
    End Function

    Private Shared Sub Activate(ByVal list As ListView, ByVal text As String)
        list.FocusedItem = list.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = text)
        Ui.Raise(list, "ItemActivate")
    End Sub

    ' K1: a new note slip for C001 with one 150.00 note, saved.
    Private Shared Sub EnterSlip(ByVal cek As CekSenet)
        Ui.Raise(cek.btnyeni, "Click")
        Ui.Raise(cek.btnara, "Click")
        Dim kartlar As CariKartlar = Forms.CariKartlar
        Ui.Raise(kartlar.TBLCARIKARTLARDataGrid, "DoubleClick")
        Ui.Raise(cek.btnsatirekle, "Click")
        Dim evrak As EvrakAktar = Forms.EvrakAktar
        evrak.txtevrakno.Text = "77"
        evrak.txttutar.Text = "150"
        Ui.Raise(evrak.btnaktar, "Click")
        Ui.Raise(cek.btnkaydet, "Click")
    End Sub

    <Fact>
    Public Sub K1_a_note_slip_is_saved_with_its_note_credit_row_balance_and_visit()
        Ui.Run(Sub() EnterSlip(Open("Bordrolar")))
        Assert.Empty(Ui.Boxes)
        Dim islem As Object = Db.Sql(Db.Local, "SELECT PocketIslemNo FROM TBLBORDRO WHERE CariKodu = 'C001' AND EvrakTuru = 'Senet Girişi' AND Tutar = 150")
        Assert.NotNull(islem)
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLCEKSENET WHERE PocketIslemNo = @p0 AND EvrakNo = 77 AND Tutar = 150 AND Durum = 'SG'", islem))
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLCARIISLEMLER WHERE PocketIslemNo = @p0 AND CariKodu = 'C001' AND BA = 'A' AND Alacak = 150", islem))
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLZIYARET WHERE PocketIslemNo = @p0 AND CariKodu = 'C001'", islem))
        Assert.Equal(-150.0, Db.Sql(Db.Local, "SELECT Bakiye FROM TBLCARIKARTLAR WHERE CariKodu = 'C001'"))
    End Sub

    <Fact>
    Public Sub K2_deleting_a_slip_removes_its_rows_and_restores_the_balance()
        Ui.Run(Sub()
                   Dim cek As CekSenet = Open("Bordrolar")
                   EnterSlip(cek)
                   Ui.Raise(cek.btnsil, "Click")
               End Sub)
        Assert.Equal({"Bordroyu Silmek İstediğinize Emin Misiniz?"}, Ui.Boxes)
        For Each table As String In {"TBLBORDRO", "TBLCEKSENET", "TBLCARIISLEMLER"}
            Assert.Equal(0L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM " & table))
        Next
        Assert.Equal(0.0, Db.Sql(Db.Local, "SELECT Bakiye FROM TBLCARIKARTLAR WHERE CariKodu = 'C001'"))
    End Sub

    <Fact>
    Public Sub K3_a_part_collection_of_a_portfolio_note_books_the_cash_and_prints_its_receipt()
        Db.Sql(Db.Local, "UPDATE TBLSABITLER SET YaziciPortu = @p0", Printer.Port)
        Db.Sql(Db.Local, "INSERT INTO TBLCEKSENET (BordroNo, EvrakNo, PortfoyNo, EvrakTuru, EvrakDurum, Tarih, CariKodu, CariAdi, VadeTarihi, Tutar, Durum, Parcali, ParcaliBakiye, IslemNo, PocketIslemNo) " &
               "VALUES (3, 12, 40, 'Senet Girişi', 'Portföyde', '2024-01-10', 'C001', 'ALİ VELİ', '2024-06-10', 500, 'SG', 'Hayır', 500, 900, 0)")
        Ui.Run(Sub()
                   Dim cek As CekSenet = Open("Çekler-Senetler")
                   Ui.Raise(cek.btntahsilat, "Click")
                   cek.txttahsilattutar.Text = "200"
                   cek.rdnakit.Checked = True
                   Ui.Raise(cek.Button1, "Click")
               End Sub)
        Assert.Equal({"Makbuz Yazdırılsın Mı?"}, Ui.Boxes)
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT COUNT(*) FROM TBLKASAHAREKETLERI WHERE IslemTipi = 'Senet Tahsil' AND BA = 'B' AND Borc = 200 AND TahsilatTipi = 'N' AND PortfoyNo = 40 AND CariKodu = 'C001'"))
        Assert.Equal(300.0, Db.Sql(Db.Local, "SELECT ParcaliBakiye FROM TBLCEKSENET WHERE PortfoyNo = 40 AND Durum = 'ST'"))
        Assert.Contains("Cari Kodu  : C001", Printer.Text)
        Assert.Contains("Cari Adi   : ALI VELI", Printer.Text)
        Assert.Contains("Tahsilat T.: 200", Printer.Text)
    End Sub
End Class
