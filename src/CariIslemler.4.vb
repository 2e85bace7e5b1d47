' Records current-account (cari) transactions on a form: it looks up an account by typed code,
' fills cash-box defaults by box type, opens a numeric keypad for the document number, resets
' fields for a new entry, copies an account's last balance into the amount, and prints collection
' receipts. Printing runs through Yazdir, which first calls AltBilgiAl to fill the shared balance
' fields bakiye, tahsilat and oncekibakiye and to set altbilgitamam, then sends lines either to
' the M3Pos printer library or to a serial port. Account names and codes pass through
' turkcesuzgeci by way of the shared field sozcuk. Several methods temporarily filter
' CariKartlar's binding source and then restore or remove that filter, so other users of that
' source see it unfiltered or route-filtered again.
Imports System.IO.Ports
Imports M3PosDllNet

Partial Public Class CariIslemler
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to False at the start of AltBilgiAl and to True only after every balance field is
    ''' computed; Yazdir stops before printing anything unless it is True.
    ''' </summary>
    Private altbilgitamam As Boolean

    ''' <summary>
    ''' Apostrophes are doubled so they do not break the filter expression, e.g. code AB'1 becomes
    ''' CariKodu='AB''1'. Unless the caller is "Fatura", a user whose RutDisi permission is not "E"
    ''' only matches accounts with RutIci 'E' or 'B'. An empty code box changes nothing.
    ''' </summary>
    Private Sub CariKoduTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CariKoduTextBox.LostFocus
        Dim kayitsayisi As Integer = 0
        klavye.Enabled = False
        If CariKoduTextBox.Text <> "" Then
            Dim satirgetir As DataRowView
            If GelenForm <> "Fatura" Then
                Dim satiryetki As DataRowView
                satiryetki = Sabitler.TBLYETKILERBindingSource.Current
                If satiryetki("RutDisi") = "E" Then
                    CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & CariKoduTextBox.Text.Replace("'", "''") & "'"
                Else
                    CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & CariKoduTextBox.Text.Replace("'", "''") & "' and (RutIci='E' or RutIci='B')"
                End If
            Else
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & CariKoduTextBox.Text.Replace("'", "''") & "'"
            End If
            kayitsayisi = CariKartlar.TBLCARIKARTLARBindingSource.Count
            ' When nothing matches, the box is cleared and the card list opens with the in-route
            ' filter so the user can pick an account there instead.
            If kayitsayisi = 0 Then
                MsgBox("Girdiğiniz Koda Uygun Cari Kart Bulunamadı")
                CariKoduTextBox.Text = ""
                CariKartlar.txtadibul.Text = ""
                CariKartlar.txtkodbul.Text = ""
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
                CariKartlar.tabcarikartlar.SelectedIndex = 0
                CariKartlar.Show()
                CariKartlar.GelenForm = "CariIslemler"
            Else
                ' With duplicate codes, whichever filtered row Current points at supplies the
                ' account.
                satirgetir = CariKartlar.TBLCARIKARTLARBindingSource.Current
                ' Only the exact value "Açık" counts as unlocked ("H"); any other Kilitli value
                ' marks the account locked ("E").
                If satirgetir("Kilitli") = "Açık" Then
                    CariKilitli = "H"
                Else
                    CariKilitli = "E"
                End If
                IslemCariNo = satirgetir("CariNo")
                CariKoduTextBox.Text = satirgetir("CariKodu")
                CariAdiTextBox.Text = satirgetir("CariAdi")
                txtrisklimiti.Text = satirgetir("RiskLimiti")
            End If
            ' Runs on both branches, so the card source is always left with the in-route filter
            ' after a lookup.
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
        End If
    End Sub

    ''' <summary>
    ''' Does nothing while islem is "incele", so an inspected record keeps its stored cash box.
    ''' Index 0 shows 'N' boxes, loads the default cash box from the constants and locks both
    ''' combos. Index 1 shows 'V' boxes with the VVisa defaults and leaves them editable. Any other
    ''' index changes nothing.
    ''' </summary>
    Private Sub KasaTipiCombobox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KasaTipiCombobox.SelectedIndexChanged

        If islem <> "incele" Then
            Dim satirgetir As DataRowView
            satirgetir = Sabitler.TBLSABITLERBindingSource.Current
            If KasaTipiCombobox.SelectedIndex = 0 Then
                TBLKASABindingSource.Filter = "KasaTuru='N'"
                KasaKoduComboBox.Enabled = True
                KasaAdiComboBox.Enabled = True
                KasaAdiComboBox.Text = satirgetir("VKasaAdi")
                KasaKoduComboBox.Text = satirgetir("VKasaKodu")
                KasaKoduComboBox.Enabled = False
                KasaAdiComboBox.Enabled = False
            End If
            If KasaTipiCombobox.SelectedIndex = 1 Then
                TBLKASABindingSource.Filter = "KasaTuru='V'"
                KasaKoduComboBox.Enabled = True
                KasaAdiComboBox.Enabled = True
                KasaAdiComboBox.Text = satirgetir("VVisaAdi")
                KasaKoduComboBox.Text = satirgetir("VVisaKodu")
            End If
        End If

    End Sub

    ''' <summary>
    ''' The box is cleared before Show and refilled afterwards. GelenForm and GelenBolum are set
    ''' before FormAyarla, so the keypad is configured with both already in place.
    ''' </summary>
    Private Sub BelgeNoTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BelgeNoTextBox.GotFocus
        'kullanıcı manuel bir belge no numarası girmek istemisse 
        If KlavyeAcilacakMi = "Evet" And islem <> "incele" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = BelgeNoTextBox.Text
            SayisalKlavye.GelenForm = "CariIslemler"
            SayisalKlavye.GelenBolum = "BelgeNo"
            SayisalKlavye.FormAyarla()
        End If
    End Sub

    ''' <summary>
    ''' Re-arms the keypad for the next focus; any other value of KlavyeAcilacakMi suppresses it
    ''' only until the box loses focus again.
    ''' </summary>
    Private Sub BelgeNoTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BelgeNoTextBox.LostFocus
        KlavyeAcilacakMi = "Evet"
    End Sub

    ''' <summary>
    ''' Style 4 gives Yes/No buttons. A Yes answer only shows pnlyaz and does not print here. When
    ''' there is no current row, the "only collections" message is shown as well.
    ''' </summary>
    Private Sub btnyazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyazdir.Click
        Dim satirgetir As DataRowView
        satirgetir = TBLCARIISLEMLERBindingSource.Current
        If satirgetir IsNot Nothing AndAlso satirgetir("IslemTipi") = "Tahsilat" Then
            Dim yazsorgu As MsgBoxResult
            yazsorgu = MsgBox("Seçili İşlem Yazdırılsın Mı?", 4)
            If yazsorgu = MsgBoxResult.Yes Then
                pnlyaz.Visible = True
            End If
        Else
            MsgBox("Sadece Tahsilat Makbuzları Yazdırılabilir!")
        End If
    End Sub
    ''' <summary>
    ''' Yazici chooses between YaziciPortu (1) and YaziciPortu2 (anything else), but only on the
    ''' serial path; checking either internal-printer box ignores it.
    ''' </summary>
    Private Sub Yazdir(ByVal Yazici As Integer)

        Dim satirgetir2 As DataRowView
        Dim satirgetir As DataRowView
        Dim c2 As StringComparer = StringComparer.OrdinalIgnoreCase

        satirgetir = Sabitler.TBLSABITLERBindingSource.Current

        satirgetir2 = TBLCARIISLEMLERBindingSource.Current
        Try
            ' Must run first, because the printed old and new balances come from the fields it
            ' fills.
            AltBilgiAl()
            If Not altbilgitamam Then
                Cursor.Current = Cursors.Default
                Exit Sub
            End If
            If chkdahiliyazici.Checked = True Or chkdahiliyazici2.Checked = True Then
                'dahili yazıcı ssdkdemosundaki gibi işlem yapılacak
                Dim ParentHwnd As IntPtr
                Dim WndProcHwnd As IntPtr
                Dim Baudrate As UInt32
                Dim PortName As String = GetPort()
                Baudrate = GetBaudRate()

                ParentHwnd = Me.Handle
                WndProcHwnd = MsgWin.Hwnd

                Login.dllPrinter = New M3PosDllNet.M3PosPrinterNet()
                ' If Init fails, the library's error text is shown and nothing is printed.
                If Not Login.dllPrinter.Init(WndProcHwnd, PortName, Baudrate) Then
                    MsgBox(Login.dllPrinter.Get_POSError_Printer())
                Else

                    ' Polls every 100 ms until the printer is ready; only a CheckStatus result of
                    ' -1 ends the wait early, releasing the printer and abandoning the print.
                    CheckStatus()
                    Do While Not Login.dllPrinter.IsReady()
                        System.Threading.Thread.Sleep(100)
                        If (CheckStatus() = -1) Then
                            Login.dllPrinter.Deinit()
                            Exit Sub
                        End If
                    Loop

                    ' Lines are queued with Save_Spool and sent together by Print_Spool; the four
                    ' blank lines form a top margin.
                    Login.dllPrinter.Save_Spool(" " + vbCrLf, 0, False)
                    Login.dllPrinter.Save_Spool(" " + vbCrLf, 0, False)
                    Login.dllPrinter.Save_Spool(" " + vbCrLf, 0, False)
                    Login.dllPrinter.Save_Spool(" " + vbCrLf, 0, False)
                    ' Left keeps only the first ten characters of the date text, which cuts off a
                    ' trailing time part.
                    Login.dllPrinter.Save_Spool("Tarih      : " & Microsoft.VisualBasic.Left(satirgetir2("Tarih").ToString, 10) + vbCrLf, 0, False)
                    ' turkcesuzgeci works on the shared sozcuk field, so the value is assigned
                    ' first and read back after the call; Aciklama is printed unfiltered.
                    sozcuk = satirgetir2("CariKodu").ToString
                    turkcesuzgeci()
                    Login.dllPrinter.Save_Spool("Cari Kodu  : " + sozcuk + vbCrLf, 0, False)
                    sozcuk = satirgetir2("CariAdi").ToString
                    turkcesuzgeci()
                    Login.dllPrinter.Save_Spool("Cari Adi   : " + sozcuk + vbCrLf, 0, False)
                    Login.dllPrinter.Save_Spool("Aciklama   : " + satirgetir2("Aciklama").ToString + vbCrLf, 0, False)
                    Login.dllPrinter.Save_Spool("Eski Bakiye: " + oncekibakiye.ToString + vbCrLf, 0, False)
                    Login.dllPrinter.Save_Spool("Tahsilat T.: " + satirgetir2("Alacak").ToString + vbCrLf, 0, False)
                    Login.dllPrinter.Save_Spool("Son Bakiye : " + bakiye.ToString + vbCrLf, 0, False)
                    Login.dllPrinter.Save_Spool(" " + vbCrLf, 0, False)

                    Login.dllPrinter.Save_Spool("Yukarida yazili olan hesabiniza " + satirgetir2("Alacak").ToString + "TL tahsilat islemi olarak kaydedilmistir." + vbCrLf, 0, False)
                    Login.dllPrinter.Save_Spool("    Parayi Alan                       Parayi Veren " + vbCrLf, 0, False)
                    Login.dllPrinter.Save_Spool(" " + vbCrLf, 0, False)

                    Login.dllPrinter.Print_Spool(True)

                    ' Waits for the printer to become ready again before Deinit, so it is not
                    ' released while the spool is still printing.
                    CheckStatus()

                    Do While Not Login.dllPrinter.IsReady()
                        System.Threading.Thread.Sleep(100)
                        If (CheckStatus() = -1) Then
                            Login.dllPrinter.Deinit()
                            Exit Sub
                        End If
                    Loop

                    Login.dllPrinter.Deinit()
                End If

            Else
                ' Opens the port at 9600 baud, 8 data bits, no parity, one stop bit, no handshake
                ' and 500 ms timeouts. Most writes are preceded by a 500 ms pause, so a receipt
                ' takes several seconds.
                yaziciportu1 = New SerialPort
                If Yazici = 1 Then
                    yaziciportu1.PortName = satirgetir("YaziciPortu")
                Else
                    yaziciportu1.PortName = satirgetir("YaziciPortu2")
                End If
                yaziciportu1.BaudRate = 9600
                yaziciportu1.Parity = Parity.None
                yaziciportu1.DataBits = 8
                yaziciportu1.StopBits = StopBits.One
                yaziciportu1.Handshake = Handshake.None
                yaziciportu1.ReadTimeout = 500
                yaziciportu1.WriteTimeout = 500

                yaziciportu1.Open()

                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine(" ")
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine(" ")
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine(" ")
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine(" ")
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("Tarih      : " & Microsoft.VisualBasic.Left(satirgetir2("Tarih").ToString, 10))
                System.Threading.Thread.Sleep(500)
                sozcuk = satirgetir2("CariKodu").ToString
                System.Threading.Thread.Sleep(500)
                turkcesuzgeci()
                yaziciportu1.WriteLine("Cari Kodu  : " & sozcuk)
                System.Threading.Thread.Sleep(500)
                sozcuk = satirgetir2("CariAdi").ToString
                System.Threading.Thread.Sleep(500)
                turkcesuzgeci()
                yaziciportu1.WriteLine("Cari Adi   : " & sozcuk)
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("Aciklama   : " + satirgetir2("Aciklama").ToString)
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("Eski Bakiye: " + oncekibakiye.ToString)
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("Tahsilat T.: " + satirgetir2("Alacak").ToString)
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("Son Bakiye : " + bakiye.ToString)
                yaziciportu1.WriteLine(" ")
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("Yukarida yazili olan hesabiniza " & satirgetir2("Alacak").ToString & "TL tahsilat islemi olarak kaydedilmistir.")
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("    Parayi Alan                       Parayi Veren ")
                System.Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine(" ")
                System.Threading.Thread.Sleep(500)
                yaziciportu1.Close()

            End If
        Catch ex As Exception
            ' Any failure on either path closes the serial port if one exists, restores the cursor
            ' and reports a missing printer connection.
            If yaziciportu1 IsNot Nothing Then
                yaziciportu1.Close()
            End If
            Cursor.Current = Cursors.Default
            MsgBox("Yazıcı Bağlantısı Yok")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Finds the card matching both code and name of the current transaction row. The card's Bakiye
    ''' becomes the new balance and the row's Alacak the collection, and the old balance is their
    ''' sum, e.g. balance 150 with Alacak 50 gives 200. The filter is removed rather than reset on
    ''' both success and failure.
    ''' </summary>
    Private Sub AltBilgiAl()
        altbilgitamam = False
        Try
            Dim satirgetir2 As DataRowView
            Dim satirgetir As DataRowView
            satirgetir = TBLCARIISLEMLERBindingSource.Current
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & satirgetir("CariKodu").ToString.Replace("'", "''") & "' and CariAdi='" & satirgetir("CariAdi").ToString.Replace("'", "''") & "'"

            satirgetir2 = CariKartlar.TBLCARIKARTLARBindingSource.Current

            tahsilat = 0
            oncekibakiye = 0
            bakiye = 0

            bakiye = satirgetir2("Bakiye")
            bakiye = Format(bakiye, "#,##0.00")
            tahsilat = satirgetir("Alacak")
            tahsilat = Format(tahsilat, "#,##0.00")
            oncekibakiye = bakiye + tahsilat
            oncekibakiye = Format(oncekibakiye, "#,##0.00")
            CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
            altbilgitamam = True
        Catch ex As Exception
            CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
            MessageBox.Show("AltBilgiAl : " & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces six lowercase and six uppercase Turkish letters with plain ASCII letters (dotted İ
    ''' becomes I) and leaves every other character unchanged.
    ''' </summary>
    Private Sub turkcesuzgeci()
        'TURKCE CARAKTER SORUNU GIDERILIYOR
        sozcuk = sozcuk.Replace("ı", "i")
        sozcuk = sozcuk.Replace("ğ", "g")
        sozcuk = sozcuk.Replace("ü", "u")
        sozcuk = sozcuk.Replace("ş", "s")
        sozcuk = sozcuk.Replace("ö", "o")
        sozcuk = sozcuk.Replace("ç", "c")

        sozcuk = sozcuk.Replace("İ", "I")
        sozcuk = sozcuk.Replace("Ğ", "G")
        sozcuk = sozcuk.Replace("Ü", "U")
        sozcuk = sozcuk.Replace("Ş", "S")
        sozcuk = sozcuk.Replace("Ö", "O")
        sozcuk = sozcuk.Replace("Ç", "C")
        'TURKCE CARAKTER SORUNU GIDERILIYOR SONU

    End Sub

    ''' <summary>
    ''' Filters by code only, with no route restriction. Format "#0.00" rounds to two decimals, e.g.
    ''' -1234.567 becomes -1234.57. A negative balance triggers the credit message and is flipped,
    ''' so the amount box receives 1234.57.
    ''' </summary>
    Private Sub btnsonbakiye_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsonbakiye.Click
        If CariKoduTextBox.Text = "" Or CariAdiTextBox.Text = "" Then
            MsgBox("Lütfen son bakiye getirmek için bir cari kart seçiniz!")
        Else
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu ='" + CariKoduTextBox.Text.Replace("'", "''") + "'"
            Dim satirgetir As DataRowView
            satirgetir = CariKartlar.TBLCARIKARTLARBindingSource.Current
            Dim bakiye As Double = Format(satirgetir("Bakiye"), "#0.00")
            If bakiye < 0 Then
                MsgBox("Seçili Kart Alacaklıdır")
                bakiye = -1 * bakiye
            End If
            TutarTextBox.Text = bakiye
        End If
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to 0 raises no change event when it is already 0, and the handler
    ''' skips while islem is still "incele". The index-0 cash-box defaults are therefore applied
    ''' here directly, before islem becomes "yeni".
    ''' </summary>
    Private Sub btnyeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyeni.Click
        DataGirisModuAc()
        CariKoduTextBox.Focus()
        IslemCariNo = 0
        CariKoduTextBox.Text = ""
        CariAdiTextBox.Text = ""
        BelgeNoTextBox.Text = Sabitler.BelgeNoAl()
        IslemTuruComboBox.SelectedIndex = 2
        AciklamaTextBox.Text = ""
        TutarTextBox.Text = "0"
        KasaTipiCombobox.SelectedIndex = 0
        Dim satirgetir As DataRowView
        satirgetir = Sabitler.TBLSABITLERBindingSource.Current
        TBLKASABindingSource.Filter = "KasaTuru='N'"
        KasaKoduComboBox.Enabled = True
        KasaAdiComboBox.Enabled = True
        KasaAdiComboBox.Text = satirgetir("VKasaAdi")
        KasaKoduComboBox.Text = satirgetir("VKasaKodu")
        KasaKoduComboBox.Enabled = False
        KasaAdiComboBox.Enabled = False
        islem = "yeni"
        tabcariislemler.SelectedIndex = 1
        ' Text takes the date alone (Mono's picker reads Text only in its own date format); Value the
        ' current time.
        TarihDateTimePicker.Text = Date.Today
        TarihDateTimePicker.Value = Date.Now

    End Sub


End Class
