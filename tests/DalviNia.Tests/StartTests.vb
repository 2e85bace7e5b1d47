' L1 Start: the program opens on the Login screen.
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub Opens_on_Login_with_the_local_users()
        Db.Sql(Db.Local, "INSERT INTO TBLKULLANICILAR (KullaniciNo, KullaniciAdi, Sifre) VALUES (@p0, @p1, @p2)", 7, "AYSE", "1")
        Ui.Run(Sub()
                   Dim login As DalviNia.Login = DalviNia.My.MyProject.Forms.Login
                   Assert.Same(login, Ui.StartProgram())
                   Assert.True(login.Visible)
                   Assert.Contains("AYSE", login.cmbkullanici.Items.Cast(Of Object)().Select(AddressOf login.cmbkullanici.GetItemText))
               End Sub)
    End Sub
End Class
