Imports System.IO

' L2-L11 offline: server settings, login, odometer, quit, module menu, backup, load-list print and
' the two keypads, from the Login screen as the user runs them.
Public Class LoginTests
    Inherits ProgramTest
    Implements IClassFixture(Of SerialPrinter)
    Private ReadOnly Printer As SerialPrinter

    Public Sub New(ByVal printer As SerialPrinter)
        Me.Printer = printer
        Db.Sql(Db.Local, "INSERT INTO TBLKULLANICILAR (KullaniciNo, KullaniciAdi, Sifre) VALUES (@p0, @p1, @p2)", 7, "AYSE", "1")
    End Sub

    ' The user list, the password, "Giriş" (the list is AYSE alone).
    Friend Shared Sub Giris(ByVal sifre As String)
        Dim login As DalviNia.Login = Ui.StartProgram()
        Ui.Raise(login.cmbkullanici, "GotFocus")
        login.txtsifre.Text = sifre
        Ui.Raise(login.btngiris, "Click")
    End Sub

    ' A main-menu item, then (when given) an item of the list it shows, as a tap on each.
    Friend Shared Sub Menu(ByVal modul As String, Optional ByVal liste As ListView = Nothing, Optional ByVal madde As String = Nothing)
        Sec(DalviNia.My.MyProject.Forms.AnaMenu.lstAna, modul)
        If liste IsNot Nothing Then Sec(liste, madde)
    End Sub

    Private Shared Sub Sec(ByVal liste As ListView, ByVal madde As String)
        liste.FocusedItem = liste.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = madde)
        Ui.Raise(liste, "ItemActivate")
    End Sub

    ' Typing into a box and pressing a button as the user does: each takes the focus first, so a
    ' bound box hands its text to its row when the button is pressed.
    Friend Shared Sub Yaz(ByVal kutu As Control, ByVal metin As String)
        kutu.Focus()
        kutu.Text = metin
    End Sub

    Friend Shared Sub Bas(ByVal dugme As Control)
        dugme.Focus()
        Ui.Raise(dugme, "Click")
    End Sub

    <Fact>
    Public Sub L2_server_settings_are_saved()
        Ui.Run(Sub()
                   Dim login As DalviNia.Login = Ui.StartProgram()
                   Ui.Raise(login.btnonline, "Click")
                   Assert.True(login.pnlonline.Visible)
                   Yaz(login.txtsunucu, "127.0.0.1,1433")
                   Yaz(login.txtfirma, "ACME")
                   login.chkonlineaktif.Focus()
                   login.chkonlineaktif.Checked = True
                   Bas(login.btnkaydet)
                   Assert.False(login.pnlonline.Visible)
               End Sub)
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
                   Assert.True(login.pnlonline.Visible)
               End Sub)
        Assert.Equal({"Online Bağlanı Aktif Olması İçin Sunucu ve Firma Girmelisiniz"}, Ui.Boxes)
        Assert.Equal(False, Db.Sql(Db.Local, "SELECT Online FROM TBLSABITLER"))
    End Sub

    <Fact>
    Public Sub L3_offline_login_opens_the_menu_with_the_customers_loaded()
        Db.Sql(Db.Local, "INSERT INTO TBLCARIKARTLAR (CariKodu, CariAdi, RutIci) VALUES ('C1', 'BAKKAL', 'E')")
        Ui.Run(Sub()
                   Giris("1")
                   Assert.True(DalviNia.My.MyProject.Forms.AnaMenu.Visible)
                   Assert.False(DalviNia.My.MyProject.Forms.Login.Visible)
                   ' Customer lookups elsewhere (CariIslemler, EvrakAktar) read CariKartlar's table.
                   Assert.Equal("BAKKAL", DalviNia.My.MyProject.Forms.CariKartlar.TBLCARIKARTLARBindingSource(0)("CariAdi"))
               End Sub)
        Assert.Empty(Ui.Boxes)
    End Sub

    <Fact>
    Public Sub L3_a_wrong_password_is_refused()
        Ui.Run(Sub()
                   Giris("2")
                   Assert.True(DalviNia.My.MyProject.Forms.Login.Visible)
               End Sub)
        Assert.Equal({"Girmiş Olduğunuz Şifre Hatalı!"}, Ui.Boxes)
    End Sub

    <Fact>
    Public Sub L3_line_discounts_open_with_the_shipped_rights()
        Ui.Run(Sub()
                   Giris("1")
                   Assert.False(DalviNia.My.MyProject.Forms.SatirAktar.txtsatirisk1.ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Public Sub L5_start_km_after_login_and_end_km_on_exit()
        Db.Sql(Db.Local, "UPDATE TBLYETKILER SET KmTakibi = 'E'")
        Ui.Run(Sub()
                   Giris("1")
                   Dim sabitler As DalviNia.Sabitler = DalviNia.My.MyProject.Forms.Sabitler
                   Assert.True(sabitler.Visible)
                   Assert.Equal("Rut Başlangıç Km Giriniz", sabitler.Label1.Text)
                   sabitler.txtkm.Text = "12500"
                   Ui.Raise(sabitler.Button1, "Click")
                   Assert.True(DalviNia.My.MyProject.Forms.AnaMenu.Visible)
                   Menu("Çıkış")
                   Assert.Equal("Rut Bitiş Km Giriniz", sabitler.Label1.Text)
                   sabitler.txtkm.Text = "12400"
                   Ui.Raise(sabitler.Button1, "Click")
                   sabitler.txtkm.Text = "12620"
                   Ui.Raise(sabitler.Button1, "Click")
                   Assert.True(sabitler.IsDisposed)
               End Sub)
        Assert.Equal({"Çıkmak İstediğinize Emin Misiniz?", "Bitiş Km'si Başlangıç Km'sinden Küçük Olamaz!"}, Ui.Boxes)
        Assert.Equal(1L, Db.Sql(Db.Local, "SELECT RutBaslangicKm = 12500 AND RutBitisKm = 12620 FROM TBLSABITLER"))
    End Sub
End Class
