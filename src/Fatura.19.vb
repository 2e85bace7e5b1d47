' Event handlers and helpers for an invoice form. The three footer discounts are kept in step as
' percentages and as amounts by two mirror methods, each of which walks the TBLSTOKHAR lines of
' the current document. Focus handlers open the numeric keypad or switch the keyboard control on,
' but not in view mode ("incele"). Menu items and buttons open the visit, route-customer and print
' paths, store a GPS position in Login's fields, and bring customer and stock cards from the
' server into the local tables. Other forms are reached through their default instances, and a
' timer closes the entry tab after it has been open for Login.FaturaTimeOut minutes.
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Hidden message window that passes window message 1114 to the owning form's OnPrinterMessage.
    ''' </summary>
    Public Class MsgWindow
        Inherits Microsoft.WindowsCE.Forms.MessageWindow

        ''' <summary>
        ''' The form that receives the relayed messages. It is set once, in the constructor.
        ''' </summary>
        Private msgform As Fatura

        Public Sub New(ByVal msgform As Fatura)
            MyBase.New()
            Me.msgform = msgform
        End Sub

        ' Pencereye gelen mesajları burada dinliyoruz
        Protected Overrides Sub WndProc(ByRef msg As Microsoft.WindowsCE.Forms.Message)
            ' Message 1114 is forwarded with its WParam and LParam narrowed to Integer. Every
            ' message, forwarded or not, still reaches the base WndProc afterwards.
            Select Case msg.Msg
                Case 1114
                    Dim p As IntPtr = msg.WParam
                    Dim l As IntPtr = msg.LParam
                    msgform.OnPrinterMessage(CType(p, Integer), CType(l, Integer))
                    Exit Select
                Case Else
                    Exit Select
            End Select
            MyBase.WndProc(msg)
        End Sub
    End Class

    Private Sub txtekisktutar1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisktutar1.GotFocus
        ' Both operands of And are always evaluated, so the keypad opens only when
        ' KlavyeAcilacakMi is "Evet" and the form is not in view mode. The box and form names tell
        ' SayisalKlavye where the value came from before FormAyarla runs.
        If KlavyeAcilacakMi = "Evet" And Not islem = "incele" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = txtekisktutar1.Text
            SayisalKlavye.GelenForm = "Fatura"
            SayisalKlavye.GelenBolum = "txtekisktutar1"
            SayisalKlavye.FormAyarla()
        End If
    End Sub

    Private Sub txtekisktutar2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisktutar2.GotFocus
        ' Same keypad path as the first amount box, tagged "txtekisktutar2".
        If KlavyeAcilacakMi = "Evet" And Not islem = "incele" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = txtekisktutar2.Text
            SayisalKlavye.GelenForm = "Fatura"
            SayisalKlavye.GelenBolum = "txtekisktutar2"
            SayisalKlavye.FormAyarla()
        End If
    End Sub

    Private Sub txtekisktutar3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisktutar3.GotFocus
        ' Same keypad path as the first amount box, tagged "txtekisktutar3".
        If KlavyeAcilacakMi = "Evet" And Not islem = "incele" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = txtekisktutar3.Text
            SayisalKlavye.GelenForm = "Fatura"
            SayisalKlavye.GelenBolum = "txtekisktutar3"
            SayisalKlavye.FormAyarla()
        End If
    End Sub


    Private Sub txtekisktutar1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisktutar1.LostFocus
        If islem <> "incele" Then
            ' Leaving the box turns the typed amounts into percentages, re-arms the numeric keypad
            ' for the next focus and recalculates the footer discounts.
            AltIskYuzdeYaz()
            KlavyeAcilacakMi = "Evet"
            AltIskHesap()
        End If
    End Sub

    Private Sub txtekisktutar2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisktutar2.LostFocus
        ' Same sequence as leaving the first amount box, so each box rewrites all three
        ' percentages.
        If islem <> "incele" Then
            AltIskYuzdeYaz()
            KlavyeAcilacakMi = "Evet"
            AltIskHesap()
        End If
    End Sub

    Private Sub txtekisktutar3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtekisktutar3.LostFocus
        ' Same sequence as leaving the first amount box.
        If islem <> "incele" Then
            AltIskYuzdeYaz()
            KlavyeAcilacakMi = "Evet"
            AltIskHesap()
        End If
    End Sub

    ''' <summary>
    ''' Converts the three footer percentages into amounts and writes them to the amount boxes. The
    ''' discounts cascade per line: the first is taken from the line's net (IsksizTutar minus
    ''' SatirIskTutar), the second from what remains after the first, and the third after the
    ''' second. Example: a net of 200 at 10%, 5% and 0% gives 20, then 9 on 180, then 0.
    ''' </summary>
    Public Sub AltIskTutarYaz()
        Dim satirsayisi As Integer
        Dim i As Integer
        Dim iskyuzdesi1 As Double
        Dim iskyuzdesi2 As Double
        Dim iskyuzdesi3 As Double
        Dim tutar1 As Double
        Dim tutar2 As Double
        Dim tutar3 As Double
        Dim tutar4 As Double
        Dim tutar5 As Double
        Dim tutar6 As Double
        Dim Fiyat As Double
        Dim SatirIskTutar As Double
        Dim KDVOrani As Double
        Dim toplam1 As Double = 0
        Dim toplam2 As Double = 0
        Dim toplam3 As Double = 0

        ' Overwrites any existing filter on the shared binding source, so that only this
        ' document's lines are walked. The filter is still in place when the method returns.
        TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & FisIslemNo
        ' With no lines the loop does not run, and the amount boxes keep their old text.
        satirsayisi = TBLSTOKHARBindingSource.Count
        TBLSTOKHARBindingSource.MoveFirst()

        For i = 1 To satirsayisi
            Dim TBLSTOKHARRow As DataRowView = TBLSTOKHARBindingSource.Current

            ' The percentage boxes are read as Double on every pass. Text that cannot be converted
            ' to a number throws here.
            iskyuzdesi1 = txtekisk1.Text
            iskyuzdesi2 = txtekisk2.Text
            iskyuzdesi3 = txtekisk3.Text
            Fiyat = TBLSTOKHARRow("IsksizTutar")
            SatirIskTutar = TBLSTOKHARRow("SatirIskTutar")
            KDVOrani = TBLSTOKHARRow("KdvOrani")

            tutar1 = Fiyat - SatirIskTutar

            ' Each line's three discount amounts are added to the totals. With lines of 200 and
            ' 100 at 10%, toplam1 ends as 20 + 10 = 30.
            tutar2 = iskyuzdesi1 / 100 * tutar1
            tutar3 = tutar1 - tutar2
            ' The amount boxes show the running totals, so after the loop they hold the sum over
            ' all lines.
            toplam1 = toplam1 + tutar2
            txtekisktutar1.Text = toplam1

            tutar4 = iskyuzdesi2 / 100 * tutar3
            tutar5 = tutar3 - tutar4
            toplam2 = toplam2 + tutar4
            txtekisktutar2.Text = toplam2

            tutar6 = iskyuzdesi3 / 100 * tutar5
            Dim tutar7 As Double = tutar5 - tutar6
            toplam3 = toplam3 + tutar6
            txtekisktutar3.Text = toplam3
            TBLSTOKHARBindingSource.MoveNext()
        Next
    End Sub

    ''' <summary>
    ''' The reverse of AltIskTutarYaz, for a footer discount typed as an amount: each amount box
    ''' becomes the percentage it is of what the document's lines leave after their line discounts
    ''' and the footer discounts before it. For example, 20 off 200 is 10%, then 9 off 180 is 5%.
    ''' </summary>
    Public Sub AltIskYuzdeYaz()
        Dim satirsayisi As Integer
        Dim tutar1 As Double = 0
        ' The amounts typed in the boxes are converted to Double. Text that cannot be converted to
        ' a number throws before any line is read.
        Dim tutar2 As Double = txtekisktutar1.Text
        Dim tutar4 As Double = txtekisktutar2.Text
        Dim tutar6 As Double = txtekisktutar3.Text

        TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & FisIslemNo
        satirsayisi = TBLSTOKHARBindingSource.Count
        TBLSTOKHARBindingSource.MoveFirst()
        For i As Integer = 1 To satirsayisi
            Dim TBLSTOKHARRow As DataRowView = TBLSTOKHARBindingSource.Current
            ' tutar1 becomes the document's total net after line discounts. AltIskTutarYaz applies
            ' one percentage to every line, so its total amount is that same percentage of this
            ' sum, and dividing by the sum recovers the percentage.
            tutar1 = tutar1 + TBLSTOKHARRow("IsksizTutar") - TBLSTOKHARRow("SatirIskTutar")
            TBLSTOKHARBindingSource.MoveNext()
        Next

        ' Each division is guarded against a zero or negative base. When a base is not positive,
        ' that percentage box and every box after it keep their old values.
        If tutar1 > 0 Then
            txtekisk1.Text = tutar2 / tutar1 * 100
            Dim tutar3 As Double = tutar1 - tutar2
            If tutar3 > 0 Then txtekisk2.Text = tutar4 / tutar3 * 100
            Dim tutar5 As Double = tutar3 - tutar4
            If tutar5 > 0 Then txtekisk3.Text = tutar6 / tutar5 * 100
        End If
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click, MenuItem8.Click
        ' Sends the selected detail row's PocketIslemNo to SunucuyaYaz. A current row is required.
        Dim row As DataRowView = TBLSTOKHARDETBAGBindingSource.Current
        SunucuyaYaz(row("PocketIslemNo"))
    End Sub

    Private Sub MusteriGetir()
        Try
            Dim kayit As Integer = 0
            ' Single quotes in the scanned text are doubled so the value stays one literal inside
            ' the filter expression.
            CariKartlar.TBLCARICLUBKARTBindingSource.Filter = String.Format("CariKartNo='{0}'", txtbarkodu.Text.Replace("'", "''"))
            kayit = CariKartlar.TBLCARICLUBKARTBindingSource.Count
            ' The scan box is emptied whether or not a card matched, so it is ready for the next
            ' scan.
            txtbarkodu.Text = ""
            If kayit > 0 Then
                Dim row As DataRowView = CariKartlar.TBLCARICLUBKARTBindingSource.Current
                ' AdresSart becomes an extra condition on the card's AdresNo, in the form " And
                ' AdresNo=n ". The customer code is then looked up by CariKodBul.
                AdresSart = " And AdresNo=" & row("AdresNo").ToString & " "
                txtcarikodu.Text = row("CariKodu")
                CariKodBul()
                txtbarkodu.Focus()
            Else
                MsgBox("Okuttuğunuz Karta Ait Bir Cari Kart Bulunamadı.")
            End If

        Catch ex As Exception
            ' Any failure in the lookup, including a bad filter, ends in this message and never
            ' propagates.
            MsgBox("Kart Bulunamadı. Hata : " & ex.Message)
        End Try
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        GPSPozisyonAl()
    End Sub


    Private Sub GPSPozisyonAl()
        Try

            ' The device is opened on first use and stays open for later calls.
            If GPS.Opened = False Then
                GPS.Open()
            End If

            If GPS.Opened Then
                Dim Intenlem, IntBolyam As Integer
                Dim Enlem As String
                Dim Boylam As String

                Intenlem = 0
                IntBolyam = 0

                ' Only the text before the first "." of each degrees-minutes-seconds string is
                ' kept, and its apostrophes are then removed. If the string has no ".", IndexOf
                ' returns -1, Strings.Left throws, and the catch reports the error.
                Intenlem = GPS.GetPosition.LatitudeInDegreesMinutesSeconds.ToString.IndexOf(".")
                IntBolyam = GPS.GetPosition.LongitudeInDegreesMinutesSeconds.ToString.IndexOf(".")
                Enlem = Strings.Left(GPS.GetPosition.LatitudeInDegreesMinutesSeconds.ToString, Intenlem)
                Boylam = Strings.Left(GPS.GetPosition.LongitudeInDegreesMinutesSeconds.ToString, IntBolyam)
                Enlem = Replace(Enlem, "'", String.Empty)
                Boylam = Replace(Boylam, "'", String.Empty)

                ' A position equal to the stored one is not written again, but the message at the
                ' end is shown in both cases.
                If Enlem = Login.Enlem And Boylam = Login.Boylam Then
                    MsgBox("Bu Konum Bilgisi Daha Önce Alınmıştır")
                Else
                    Login.Enlem = Enlem
                    Login.Boylam = Boylam
                End If

                MsgBox("GPS Pozisyon Alındı. Enlem : " & Login.Enlem & " / Boylam : " & Login.Boylam)
            End If
        Catch ex As Exception
            MsgBox("HATA : GPS Pozisyon Alınamadı." & ex.ToString)
        End Try
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        GPSPozisyonAl()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        ' Opens the visit form on its first tab with empty search boxes.
        Ziyaret.Show()
        Ziyaret.txtkodbul.Text = ""
        Ziyaret.txtadibul.Text = ""
        Ziyaret.tabziyaretler.SelectedIndex = 0
    End Sub

    Private Sub LinkZiyaret_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkZiyaret.Click
        ' Opens the visit form in entry mode on tab 1, filled from this form's customer. The time
        ' is the first five characters of TimeOfDay, so 14:05:33.12 becomes "14:05".
        Ziyaret.Show()
        Ziyaret.PckCariAdresNo = PckCariAdresNo
        Ziyaret.DataGirisModuAc()

        Ziyaret.CariAdiTextBox.Text = txtcariadi.Text
        Ziyaret.CariKoduTextBox.Text = txtcarikodu.Text
        Ziyaret.TarihDateTimePicker.Text = Date.Today
        Ziyaret.SaatiTextBox.Text = Strings.Left(Date.Now.TimeOfDay.ToString, 5)
        Ziyaret.AciklamaTextBox.Text = ""
        Ziyaret.islem = "yeni"
        Ziyaret.tabziyaretler.SelectedIndex = 1
        Ziyaret.GelenForm = "Fatura"
    End Sub

    Private Sub btnyaz1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyaz1.Click
        ' The print panel is hidden before Yazdir runs with option 1.
        pnlyazdir.Visible = False
        Yazdir(1)
    End Sub

    Private Sub btyaz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btyaz2.Click
        ' The print panel is hidden before Yazdir runs with option 2.
        pnlyazdir.Visible = False
        Yazdir(2)
    End Sub

    Private Sub txtvadegun_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvadegun.GotFocus
        ' The keyboard control is enabled only while this box has focus.
        klavye.Enabled = True
    End Sub

    Private Sub txtvadegun_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtvadegun.LostFocus
        klavye.Enabled = False
    End Sub

    Private Sub txtirsaliyeno_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtirsaliyeno.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub txtirsaliyeno_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtirsaliyeno.LostFocus
        klavye.Enabled = False
    End Sub

    Private Sub txttevkifatorani_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttevkifatorani.LostFocus
        ' Leaving the rate box recalculates the invoice totals, except in view mode.
        If islem <> "incele" Then
            klavye.Enabled = False
            FaturaToplamlarHesapla()
        End If
    End Sub

    Private Sub txttevkifatorani_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttevkifatorani.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub tmrklavye_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrklavye.Tick
        ' The timer fires once. Text in the scan box shorter than 12 characters at that moment is
        ' discarded.
        tmrklavye.Enabled = False
        If txtbarkodu.Text.Length < 12 Then
            txtbarkodu.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Online the local cards are emptied at login, so the card is brought from the server as
    ''' CariKartlar's "Bul" brings it, by its code.
    ''' </summary>
    Private Sub OnlineCariKodGetir(ByVal ArananCariKodu As String)
        ' The name search is cleared so that only the code drives OnlineCariGetir.
        CariKartlar.txtadibul.Text = ""
        CariKartlar.txtkodbul.Text = ArananCariKodu
        CariKartlar.OnlineCariGetir()
    End Sub

    ''' <summary>
    ''' Online the local stock cards are emptied at login. The card one of whose barcodes this is
    ''' comes from the server as StokKartlari's "Bul" brings it by its code, with all its prices, and
    ''' is kept in the local table, where the barcode lookups and the later line and stock work read
    ''' it. A card already there is not brought again.
    ''' </summary>
    Private Sub OnlineStokGetir(ByVal Barkod As String)
        ' Finds the stock code whose main, second, third or fourth unit barcode equals the scanned
        ' value, passed as a parameter.
        Dim kod As New SqlClient.SqlCommand("SELECT Kodu FROM STOKKARTI WHERE Barkodu=@Barkod OR IkinciBirimBarkodu=@Barkod OR UcuncuBirimBarkodu=@Barkod OR DorduncuBirimBarkodu=@Barkod", Login.sunucubaglantisi)
        kod.Parameters.AddWithValue("@Barkod", Barkod)
        Dim BulunanKod As String = ""
        ' The connection is closed in Finally even if the query throws. Convert.ToString turns no
        ' row or a null into "", which ends the method.
        Login.sunucubaglantisi.Open()
        Try
            BulunanKod = Convert.ToString(kod.ExecuteScalar())
        Finally
            Login.sunucubaglantisi.Close()
        End Try
        If BulunanKod = "" Then Exit Sub
        ' Loads the local row for this code. If any row comes back, the card is already stored
        ' locally and nothing is fetched.
        StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetir(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, BulunanKod)
        If StokKartlari.TBLSTOKKARTLARIBindingSource.Count > 0 Then Exit Sub
        StokKartlari.txtadibul.Text = ""
        StokKartlari.txtkodbul.Text = BulunanKod
        StokKartlari.OnlineStokGetir()
        ' The binding source is positioned on the fetched card first, because the price read works
        ' on the current card. Update then writes the card and its prices to the local table.
        StokKartlari.TBLSTOKKARTLARIBindingSource.Position = StokKartlari.TBLSTOKKARTLARIBindingSource.Find("StokKodu", BulunanKod)
        OnlineStokFiyatOku()
        StokKartlari.TBLSTOKKARTLARITableAdapter.Update(StokKartlari.PocketDataSet.TBLSTOKKARTLARI)
    End Sub

    ''' <summary>
    ''' The current card's twenty prices from the server, as StokKartlari reads them.
    ''' </summary>
    Private Sub OnlineStokFiyatOku()
        StokKartlari.OnlineStokFiyatOku()
    End Sub

    Private Sub btnRut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRut.Click
        ' Opens the customer list filtered to route customers (RutIci='E'), in view mode with its
        ' cancel button shown. The wait cursor is set only while the form is prepared.
        Cursor.Current = Cursors.WaitCursor
        CariKartlar.RutIci = "E"
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
        CariKartlar.txtadibul.Text = ""
        CariKartlar.txtkodbul.Text = ""
        CariKartlar.tabcarikartlar.SelectedIndex = 0
        CariKartlar.Show()
        CariKartlar.GelenForm = "RutGoster"
        CariKartlar.islem = "incele"
        CariKartlar.btniptal.Visible = True
        Cursor.Current = Cursors.Default
    End Sub

    Public Sub CariKontrolu(ByVal CariSatir As DataRowView)
        Dim OzelDurumSatir As DataRowView = TBLSABITLERBindingSource.Current
        ' Customers flagged with fixtures open their barcode list before the campaign check. A card
        ' from the server carries no flag (DBNull), which counts as none.
        If CariSatir("DemirbasVar").ToString = "E" Then
            CariBarkodlari.PckCariAdresNo = PckCariAdresNo
            CariBarkodlari.CariBarkodGetir(CariSatir("CariKodu"), CariSatir("AdresNo"))
            CariBarkodlari.btnara.Visible = False
            CariBarkodlari.CariAdiTextBox.Visible = False
            CariBarkodlari.Show()
        End If
        KampanyaCariAlanDegeri = ""
        ' Campaigns apply only when the settings row enables them. Convert.ToBoolean throws if
        ' that field is DBNull.
        If Convert.ToBoolean(OzelDurumSatir("KampanyaStkGoster")) Then
            If OzelDurumSatir("KampanyaCariAlani").ToString <> "" Then
                ' The settings row names which customer column holds the campaign key. An empty
                ' name or an empty value means no campaign.
                KampanyaCariAlanDegeri = CariSatir(OzelDurumSatir("KampanyaCariAlani").ToString).ToString
            End If
            If KampanyaCariAlanDegeri <> "" Then
                ' Earlier selections are cleared and saved before the list is refilled for this
                ' key. AcceptChanges marks every table in PocketDataSet as unchanged, not only the
                ' campaign table.
                Me.TBLKAMPANYALISTOKTableAdapter.Secimiptal()
                Me.TBLKAMPANYALISTOKTableAdapter.Update(Me.PocketDataSet.TBLKAMPANYALISTOK)
                Me.PocketDataSet.AcceptChanges()
                Me.TBLKAMPANYALISTOKTableAdapter.Fill(Me.PocketDataSet.TBLKAMPANYALISTOK, KampanyaCariAlanDegeri)
                ' The campaign list is shown only when this key has campaign stock.
                If TBLKAMPANYALISTOKBindingSource.Count > 0 Then
                    KampanyaliStokListesi.Show()
                    KampanyaliStokListesi.FormAyarla()
                End If
            End If
        End If
    End Sub

    Private Sub TarihDateTime_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TarihDateTime.LostFocus
        Dim YetkilerSatir As DataRowView = Sabitler.TBLYETKILERBindingSource.Current

        ' When past dates are not allowed ("H"), a date earlier than ServerTarih is reset to
        ' ServerTarih.
        If YetkilerSatir("GecmisTarih").ToString = "H" And TarihDateTime.Value < Convert.ToDateTime(YetkilerSatir("ServerTarih")) Then
            MsgBox("Eski tarihli giriş yapamazsınız !")
            TarihDateTime.Value = Convert.ToDateTime(YetkilerSatir("ServerTarih"))
        End If
    End Sub

    Private Sub TimerAcikKalma_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAcikKalma.Tick
        ' The timer is stopped while the tick runs so the modal prompt cannot stack further ticks.
        ' It is restarted at the end.
        TimerAcikKalma.Enabled = False
        ' A FaturaTimeOut of zero or less turns the check off.
        If Login.FaturaTimeOut > 0 Then
            If tabfaturalar.SelectedIndex = 1 Then
                AcikKalmaSn = AcikKalmaSn + 1
                ' The counter is compared in minutes as AcikKalmaSn / 60. With FaturaTimeOut = 5,
                ' the prompt appears on the 300th tick spent on tab 1.
                If AcikKalmaSn / 60 >= Login.FaturaTimeOut Then
                    AcikKalmaSn = 0
                    Dim res As MsgBoxResult = MsgBox("Kayıt ekranın uzun süre açık kaldığı için ekran kapatılacaktır. Kaydetmek İstiyrmusunuz ?", MsgBoxStyle.YesNo, "Uyarı")
                    If res = MsgBoxResult.Yes Then
                        IslemiKaydet()
                        ' If the save does not succeed, the entry is cancelled anyway, so the tab
                        ' always closes after the prompt.
                        If Kaydedildi = False Then
                            IslemiIptalEt()
                        End If
                    Else
                        IslemiIptalEt()
                    End If
                End If
            Else
                ' Leaving tab 1 restarts the count from zero.
                AcikKalmaSn = 0
            End If
        End If
        TimerAcikKalma.Enabled = True
    End Sub
End Class
