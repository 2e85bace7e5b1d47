''' <summary>
''' Shows sales and purchase totals with their returns for a chosen date range, along with cash and
''' card collections and payments, each formatted to two decimals. The report button gets the
''' aggregate totals through table adapters held by the Fatura and KasaIslemleri forms and writes
''' each one to a label. It then reads those labels back to derive the outgoing, incoming and
''' remaining figures, so each derived value must come after its inputs are written. On load, the
''' date pickers default to the whole current day, and the back button returns to AnaMenu.
''' </summary>
Public Class AlisSatisRaporu

    Private Sub btnrapor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrapor.Click
        ' The wait cursor stays on until the last line, so if a query throws, the reset is
        ' skipped.
        Cursor.Current = Cursors.WaitCursor
        Dim toplam As Double, alisiade As Double, satisiade As Double
        Dim alistoplam As Double, satistoplam As Double
        Dim visatahsilat As Double, nakittahsilat As Double
        Dim visaodeme As Double, nakitodeme As Double

        lblsatistoplam.Text = Fatura.TBLSTOKHARDETBAGTableAdapter.SatislarToplami(dtbaslangic.Value, dtbitis.Value).ToString()
        ' An empty result text becomes 0.00. Otherwise the text is converted implicitly to Double
        ' and shown again with two decimals, so 1234.5 appears as 1234.50.
        If lblsatistoplam.Text = "" Then
            lblsatistoplam.Text = "0.00"
        Else
            toplam = lblsatistoplam.Text
            lblsatistoplam.Text = Format(toplam, "#0.00")
        End If
        lblalisiade.Text = Fatura.TBLSTOKHARDETBAGTableAdapter.AlisIadelerToplami(dtbaslangic.Value, dtbitis.Value).ToString()
        If lblalisiade.Text = "" Then
            lblalisiade.Text = "0.00"
        Else
            toplam = lblalisiade.Text
            lblalisiade.Text = Format(toplam, "#0.00")
        End If
        ' The derived figures read back the formatted labels, so they use values already rounded
        ' to two decimals and parsed under the current culture.
        satistoplam = lblsatistoplam.Text
        alisiade = lblalisiade.Text
        ' Outgoing goods are sales plus purchase returns; for example, 100.50 and 20 give 120.50.
        lblcikis.Text = satistoplam + alisiade
        If lblcikis.Text = "" Then
            lblcikis.Text = "0.00"
        Else
            toplam = lblcikis.Text
            lblcikis.Text = Format(toplam, "#0.00")
        End If
        lblalistoplam.Text = Fatura.TBLSTOKHARDETBAGTableAdapter.AlislarToplami(dtbaslangic.Value, dtbitis.Value).ToString()
        If lblalistoplam.Text = "" Then
            lblalistoplam.Text = "0.00"
        Else
            toplam = lblalistoplam.Text
            lblalistoplam.Text = Format(toplam, "#0.00")
        End If
        lblsatisiade.Text = Fatura.TBLSTOKHARDETBAGTableAdapter.SatisIadelerToplami(dtbaslangic.Value, dtbitis.Value).ToString()
        If lblsatisiade.Text = "" Then
            lblsatisiade.Text = "0.00"
        Else
            toplam = lblsatisiade.Text
            lblsatisiade.Text = Format(toplam, "#0.00")
        End If
        alistoplam = lblalistoplam.Text
        satisiade = lblsatisiade.Text
        ' Incoming goods are purchases plus sales returns.
        lblgiris.Text = alistoplam + satisiade
        If lblgiris.Text = "" Then
            lblgiris.Text = "0.00"
        Else
            toplam = lblgiris.Text
            lblgiris.Text = Format(toplam, "#0.00")
        End If

        lblntahsilat.Text = KasaIslemleri.TBLKASAHAREKETLERITableAdapter.NakitTahsilatToplami(dtbaslangic.Value, dtbitis.Value).ToString()
        If lblntahsilat.Text = "" Then
            lblntahsilat.Text = "0.00"
        Else
            toplam = lblntahsilat.Text
            lblntahsilat.Text = Format(toplam, "#0.00")
        End If
        lblnodeme.Text = KasaIslemleri.TBLKASAHAREKETLERITableAdapter.NakitOdemeToplami(dtbaslangic.Value, dtbitis.Value).ToString()
        If lblnodeme.Text = "" Then
            lblnodeme.Text = "0.00"
        Else
            toplam = lblnodeme.Text
            lblnodeme.Text = Format(toplam, "#0.00")
        End If
        nakittahsilat = lblntahsilat.Text
        nakitodeme = lblnodeme.Text
        ' Cash remaining is collections minus payments and can be negative; for example, 50 minus
        ' 80 shows -30.00.
        lblnkalan.Text = nakittahsilat - nakitodeme
        If lblnkalan.Text = "" Then
            lblnkalan.Text = "0.00"
        Else
            toplam = lblnkalan.Text
            lblnkalan.Text = Format(toplam, "#0.00")
        End If

        lblvtahsilat.Text = KasaIslemleri.TBLKASAHAREKETLERITableAdapter.VisaTahsilatToplami(dtbaslangic.Value, dtbitis.Value).ToString()
        If lblvtahsilat.Text = "" Then
            lblvtahsilat.Text = "0.00"
        Else
            toplam = lblvtahsilat.Text
            lblvtahsilat.Text = Format(toplam, "#0.00")
        End If
        ' Card payments are fixed at zero rather than queried, so the card remaining always equals
        ' the card collection.
        lblvodeme.Text = "0.00"
        visatahsilat = lblvtahsilat.Text
        visaodeme = lblvodeme.Text
        lblvkalan.Text = visatahsilat - visaodeme
        If lblvkalan.Text = "" Then
            lblvkalan.Text = "0.00"
        Else
            toplam = lblvkalan.Text
            lblvkalan.Text = Format(toplam, "#0.00")
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        ' The form is hidden, not closed, so its date range and figures are still there when it is
        ' shown again.
        AnaMenu.Show()
        Me.Hide()
    End Sub

    Private Sub AlisSatisRaporu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The range spans the whole current day. Each bound is built as text and parsed back with
        ' CDate, so it relies on the current culture reading its own date format.
        dtbaslangic.Value = CDate(CStr(System.DateTime.Now.Date) + " " + "00:00:00")
        dtbitis.Value = CDate(CStr(System.DateTime.Now.Date) + " " + "23:59:59")
    End Sub
End Class
