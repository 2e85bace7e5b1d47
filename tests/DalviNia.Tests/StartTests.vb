Imports System.Runtime.InteropServices

' L1 Start: the program opens on the Login screen; a screen shown over another comes in front of it.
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

    Private Declare Function XOpenDisplay Lib "libX11" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XCloseDisplay Lib "libX11" (ByVal d As IntPtr) As Integer
    Private Declare Function XQueryTree Lib "libX11" (ByVal d As IntPtr, ByVal w As IntPtr, ByRef kok As IntPtr, ByRef ust As IntPtr, ByRef cocuklar As IntPtr, ByRef n As Integer) As Integer

    ' Where a form's window stands among the display's top-level windows (0 = bottom).
    Private Shared Function Katman(ByVal d As IntPtr, ByVal f As Form) As Integer
        Dim w As IntPtr = f.Handle, kok, ust, cocuklar As IntPtr, n As Integer
        Do
            XQueryTree(d, w, kok, ust, cocuklar, n)
            If ust = kok Then Exit Do
            w = ust
        Loop
        XQueryTree(d, kok, kok, ust, cocuklar, n)
        Return Enumerable.Range(0, n).First(Function(i) Marshal.ReadIntPtr(cocuklar, i * IntPtr.Size) = w)
    End Function

    ' The keypad's window is made at login, before Gelir-Gider's; shown from Gelir-Gider's amount it is
    ' in front of it on the display (DoEvents: the messages the program's loop takes between taps).
    <Fact>
    Public Sub The_keypad_opens_in_front_of_the_screen_that_shows_it()
        Db.Sql(Db.Local, "INSERT INTO TBLKULLANICILAR (KullaniciNo, KullaniciAdi, Sifre) VALUES (@p0, @p1, @p2)", 7, "AYSE", "1")
        Ui.Run(Sub()
                   StockTests.Ac("Gelir-Gider", Function(m) m.lstGelirGider, "Gelir-Gider İşlemleri")
                   Application.DoEvents()
                   Dim gg As DalviNia.GelirGider = DalviNia.My.MyProject.Forms.GelirGider
                   Ui.Raise(gg.btnyeni, "Click")
                   Ui.Raise(gg.TutarTextBox, "GotFocus")
                   Application.DoEvents()
                   Dim d As IntPtr = XOpenDisplay(IntPtr.Zero)
                   Assert.True(Katman(d, DalviNia.My.MyProject.Forms.SayisalKlavye) > Katman(d, gg), "the keypad is behind Gelir-Gider")
                   XCloseDisplay(d)
               End Sub)
    End Sub
End Class
