' Prints the current stock-movement document as a plain-text invoice, either over a serial port or
' through the M3PosDllNet printer object, depending on the chkdahiliyazici box. Yazdir first
' selects design 1 or 2 on the three template binding sources and takes their current rows: top
' band, detail columns and bottom band. It then writes, in order: blank-line gaps, the top band, a
' column title line, one line per stock-movement row, then the bottom band. Every printed line is
' built from padding spaces followed by a title and a value. UstBantSablonu, DetayBaslikYaz,
' DetayBantSablonu, AltBantSablonu and sayiyazi are each called just before the lines that read
' the B, S, A and yazi fields. The VAT totals held in class fields are reset at the start and
' summed during the detail loop, which repeats the top band every KalemSayisi rows and pads the
' last page so the footer starts at a fixed line.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Yazici matters only on the serial path: 1 reads the port name from YaziciPortu in the
    ''' constants row, and any other value reads YaziciPortu2. The internal path takes its port from
    ''' GetPort instead. Errors raised inside the Try are shown in a message box rather than passed
    ''' to the caller, but the template lookups before the Try are not covered by it.
    ''' </summary>
    Private Sub Yazdir(ByVal Yazici As Integer)
        ' i counts detail rows already written on the current page, k is the number of rows in the
        ' document, and sy is the count of padding lines after the last row.
        Dim i, k, sy, o As Integer
        ' These Object variables are loop counters whose upper bounds come straight from template
        ' columns, so the loops are late bound.
        Dim l, m, s, n, h As Object
        Dim sayac As Double
        Dim Ws As System.Data.DataRowView
        Dim sablon As System.Data.DataRowView
        Dim SFtr As System.Data.DataRowView
        Dim Detay As System.Data.DataRowView
        Dim AltSablon As System.Data.DataRowView
        Dim r As Object
        Dim e As System.Data.DataRowView
        Dim Port As String
        Dim BaudRate As UInt32
        Dim hWnd, msgHwnd As System.IntPtr

        ' Holds the due date on the internal path; the serial path uses its own local vade.
        Dim a As Date
        ' Set only once Init has succeeded, so the Catch block knows the internal printer needs
        ' Deinit and Close_Printer. It stays False on the serial path and when Init fails.
        Dim dahiliAcik As Boolean
        Cursor.Current = Cursors.WaitCursor
        ' The four VAT buckets (rates 1, 8, 18 and 0) are class fields that the detail loop only
        ' adds to. They are zeroed here so that a second print does not carry over the previous
        ' document's totals.
        Kdv1Matrah = 0 : Kdv1Tutar = 0
        Kdv8Matrah = 0 : Kdv8Tutar = 0
        Kdv18Matrah = 0 : Kdv18Tutar = 0
        Kdv0Matrah = 0 : Kdv0Tutar = 0

        ' Design 1 is used when rdfatura is checked and design 2 otherwise. All three template
        ' sources get the same number, so the header, detail and footer layouts always come from
        ' one design.
        If rdfatura.Checked Then
            Sabitler.TBLYAZICIUSTTASARIMBindingSource.Filter = "TasarimNo=1"
            Sabitler.TBLYAZICIDETAYTASARIMBindingSource.Filter = "TasarimNo=1"
            Sabitler.TBLYAZICIALTTASARIMBindingSource.Filter = "TasarimNo=1"
        Else
            Sabitler.TBLYAZICIUSTTASARIMBindingSource.Filter = "TasarimNo=2"
            Sabitler.TBLYAZICIDETAYTASARIMBindingSource.Filter = "TasarimNo=2"
            Sabitler.TBLYAZICIALTTASARIMBindingSource.Filter = "TasarimNo=2"
        End If
        Dim comparer As StringComparer = StringComparer.OrdinalIgnoreCase

        ' Current is read after the filters are set, so sablon, Detay and AltSablon are rows of
        ' the chosen design. Ws is the document being printed, and e supplies the serial port
        ' names.
        e = CType(Sabitler.TBLSABITLERBindingSource.Current, DataRowView)
        Ws = CType(TBLSTOKHARDETBAGBindingSource.Current, DataRowView)
        sablon = CType(Sabitler.TBLYAZICIUSTTASARIMBindingSource.Current, DataRowView)
        Detay = CType(Sabitler.TBLYAZICIDETAYTASARIMBindingSource.Current, DataRowView)
        AltSablon = CType(Sabitler.TBLYAZICIALTTASARIMBINDINGSOURCE.Current, DataRowView)

        Try
            ' An unchecked box selects the serial path; a checked box selects the internal printer
            ' held in Login.dllPrinter.
            If chkdahiliyazici.Checked = False Then
                ' The port runs at 9600 baud with 8 data bits, no parity, one stop bit and no
                ' handshake. With a 500 ms write timeout, a WriteLine that cannot finish in time
                ' raises a TimeoutException, which the Catch reports after closing the port.
                yaziciportu = New System.IO.Ports.SerialPort()
                If Yazici = 1 Then
                    yaziciportu.PortName = CType(e("YaziciPortu"), String)
                Else
                    yaziciportu.PortName = CType(e("YaziciPortu2"), String)
                End If
                yaziciportu.BaudRate = 9600
                yaziciportu.Parity = IO.Ports.Parity.None
                yaziciportu.DataBits = 8
                yaziciportu.StopBits = IO.Ports.StopBits.One
                yaziciportu.Handshake = IO.Ports.Handshake.None
                yaziciportu.ReadTimeout = 500
                yaziciportu.WriteTimeout = 500
                yaziciportu.Open()

                ' Each spacing loop writes one line containing a single space per count, and a
                ' count of 0 writes nothing. SayfaUstBosluk is the top margin before the band.
                For h = 1 To sablon("SayfaUstBosluk")
                    yaziciportu.WriteLine(" ")
                Next
                ' Called before the band lines below are built from the B Baslik and B Veri
                ' fields, and again at every page break.
                UstBantSablonu()

                ' Each top-band line holds three blocks, each written as BnBosluk spaces, then
                ' BnBaslik, then BnVeri. For example, B1Bosluk 2 with title "No:" and value "15"
                ' starts the line with "  No:15", and block 2 follows directly after.
                yaziciportu.WriteLine(Space(CType(sablon("B1Bosluk"), Integer)) & B1Baslik & B1Veri & Space(CType(sablon("B2Bosluk"), Integer)) & B2Baslik & B2Veri & Space(CType(sablon("B3Bosluk"), Integer)) & B3Baslik & B3Veri)
                yaziciportu.WriteLine(Space(CType(sablon("B4Bosluk"), Integer)) & B4Baslik & B4Veri & Space(CType(sablon("B5Bosluk"), Integer)) & B5Baslik & B5Veri & Space(CType(sablon("B6Bosluk"), Integer)) & B6Baslik & B6Veri)
                yaziciportu.WriteLine(Space(CType(sablon("B7Bosluk"), Integer)) & B7Baslik & B7Veri & Space(CType(sablon("B8Bosluk"), Integer)) & B8Baslik & B8Veri & Space(CType(sablon("B9Bosluk"), Integer)) & B9Baslik & B9Veri)
                yaziciportu.WriteLine(Space(CType(sablon("B10Bosluk"), Integer)) & B10Baslik & B10Veri & Space(CType(sablon("B11Bosluk"), Integer)) & B11Baslik & B11Veri & Space(CType(sablon("B12Bosluk"), Integer)) & B12Baslik & B12Veri)
                yaziciportu.WriteLine(Space(CType(sablon("B13Bosluk"), Integer)) & B13Baslik & B13Veri & Space(CType(sablon("B14Bosluk"), Integer)) & B14Baslik & B14Veri & Space(CType(sablon("B15Bosluk"), Integer)) & B15Baslik & B15Veri)

                ' UstBlokArasi blank lines separate blocks 1 to 15 from the optional second group.
                For l = 1 To sablon("UstBlokArasi")
                    yaziciportu.WriteLine(" ")
                Next

                ' Any UstBlokSayisi above 5 prints all of blocks 16 to 30 as five more lines, and
                ' 5 or less stops at block 15. A value of 6 and a value of 10 therefore give the
                ' same output.
                If sablon("UstBlokSayisi") > 5 Then
                    yaziciportu.WriteLine(Space(CType(sablon("B16Bosluk"), Integer)) & B16Baslik & B16Veri & Space(CType(sablon("B17Bosluk"), Integer)) & B17Baslik & B17Veri & Space(CType(sablon("B18Bosluk"), Integer)) & B18Baslik & B18Veri)
                    yaziciportu.WriteLine(Space(CType(sablon("B19Bosluk"), Integer)) & B19Baslik & B19Veri & Space(CType(sablon("B20Bosluk"), Integer)) & B20Baslik & B20Veri & Space(CType(sablon("B21Bosluk"), Integer)) & B21Baslik & B21Veri)
                    yaziciportu.WriteLine(Space(CType(sablon("B22Bosluk"), Integer)) & B22Baslik & B22Veri & Space(CType(sablon("B23Bosluk"), Integer)) & B23Baslik & B23Veri & Space(CType(sablon("B24Bosluk"), Integer)) & B24Baslik & B24Veri)
                    yaziciportu.WriteLine(Space(CType(sablon("B25Bosluk"), Integer)) & B25Baslik & B25Veri & Space(CType(sablon("B26Bosluk"), Integer)) & B26Baslik & B26Veri & Space(CType(sablon("B27Bosluk"), Integer)) & B27Baslik & B27Veri)
                    yaziciportu.WriteLine(Space(CType(sablon("B28Bosluk"), Integer)) & B28Baslik & B28Veri & Space(CType(sablon("B29Bosluk"), Integer)) & B29Baslik & B29Veri & Space(CType(sablon("B30Bosluk"), Integer)) & B30Baslik & B30Veri)
                End If

                ' BlokArasi blank lines separate the top band from the detail column titles.
                For m = 1 To sablon("BlokArasi")
                    yaziciportu.WriteLine(" ")
                Next


                sayac = 0
                k = 0
                i = 0
                ' The detail rows are the stock-movement rows sharing this document's
                ' PocketIslemNo, and the binding source stays filtered after the print. k is taken
                ' once, and MoveFirst puts Current on the first row because the loop reads Current
                ' and advances it with MoveNext.
                TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & Ws("PocketIslemNo")
                k = TBLSTOKHARBindingSource.Count
                TBLSTOKHARBindingSource.MoveFirst()
                ' Called before the column title line is built from S1Baslik to S11Baslik.
                DetayBaslikYaz()


                ' The title line has eleven columns, each written as SnBosluk spaces then
                ' SnBaslik. The same SnBosluk values pad every data line below.
                yaziciportu.WriteLine(Space(CType(Detay("S1Bosluk"), Integer)) & S1Baslik & Space(CType(Detay("S2Bosluk"), Integer)) & S2Baslik & Space(CType(Detay("S3Bosluk"), Integer)) & S3Baslik & Space(CType(Detay("S4Bosluk"), Integer)) & S4Baslik & Space(CType(Detay("S5Bosluk"), Integer)) & S5Baslik & Space(CType(Detay("S6Bosluk"), Integer)) & S6Baslik & Space(CType(Detay("S7Bosluk"), Integer)) & S7Baslik & Space(CType(Detay("S8Bosluk"), Integer)) & S8Baslik & Space(CType(Detay("S9Bosluk"), Integer)) & S9Baslik & Space(CType(Detay("S10Bosluk"), Integer)) & S10Baslik & Space(CType(Detay("S11Bosluk"), Integer)) & S11Baslik)
                ' Runs once per filtered row. With k equal to 0, no rows print and i stays 0,
                ' which the padding step below relies on.
                For j = 1 To k
                    SFtr = CType(TBLSTOKHARBindingSource.Current, DataRowView)
                    ' Each row's base is GenelTutar minus KdvTutar. A row at rate 18 with
                    ' GenelTutar 118 and KdvTutar 18 adds 100 to Kdv18Matrah and 18 to Kdv18Tutar.
                    ' A row at any other rate is still printed but is added to no bucket.
                    If SFtr("KdvOrani") = 1 Then
                        Kdv1Matrah = Kdv1Matrah + (CDbl(SFtr("GenelTutar")) - CDbl(SFtr("KdvTutar")))
                        Kdv1Tutar = Kdv1Tutar + CDbl(SFtr("KdvTutar"))
                    ElseIf SFtr("KdvOrani") = 8 Then
                        Kdv8Matrah = Kdv8Matrah + (CDbl(SFtr("GenelTutar")) - CDbl(SFtr("KdvTutar")))
                        Kdv8Tutar = Kdv8Tutar + CDbl(SFtr("KdvTutar"))
                    ElseIf SFtr("KdvOrani") = 18 Then
                        Kdv18Matrah = Kdv18Matrah + (CDbl(SFtr("GenelTutar")) - CDbl(SFtr("KdvTutar")))
                        Kdv18Tutar = Kdv18Tutar + CDbl(SFtr("KdvTutar"))
                    ElseIf SFtr("KdvOrani") = 0 Then
                        Kdv0Matrah = Kdv0Matrah + (CDbl(SFtr("GenelTutar")) - CDbl(SFtr("KdvTutar")))
                        Kdv0Tutar = Kdv0Tutar + CDbl(SFtr("KdvTutar"))
                    End If
                    ' i counts lines on the current page only; it is compared with KalemSayisi
                    ' below and reset to 0 at each page break.
                    i = i + 1
                    ' Called for each row after Current has moved to it, and before the data line
                    ' is built from the S Veri fields.
                    DetayBantSablonu()
                    yaziciportu.WriteLine(Space(CType(Detay("S1Bosluk"), Integer)) & S1Veri & Space(CType(Detay("S2Bosluk"), Integer)) & S2Veri & Space(CType(Detay("S3Bosluk"), Integer)) & S3Veri & Space(CType(Detay("S4Bosluk"), Integer)) & S4Veri & Space(CType(Detay("S5Bosluk"), Integer)) & S5Veri & Space(CType(Detay("S6Bosluk"), Integer)) & S6Veri & Space(CType(Detay("S7Bosluk"), Integer)) & S7Veri & Space(CType(Detay("S8Bosluk"), Integer)) & S8Veri & Space(CType(Detay("S9Bosluk"), Integer)) & S9Veri & Space(CType(Detay("S10Bosluk"), Integer)) & S10Veri & Space(CType(Detay("S11Bosluk"), Integer)) & S11Veri)
                    ' Advances after the row is written so the next pass reads the next row. The
                    ' page-break test below uses j and k, not the binding position.
                    TBLSTOKHARBindingSource.MoveNext()

                    ' Page break: once KalemSayisi rows have gone out, this feeds the bottom gap,
                    ' prints the top band and the column titles again, and restarts the row count.
                    ' The break is skipped after the last row, so an evenly dividing line count
                    ' adds no extra page.
                    If i = Detay("KalemSayisi") AndAlso j < k Then
                        ' On this path the page gap is AltBlokBosluk blank lines only; the
                        ' internal path writes AltBlokSayisi plus AltBlokBosluk blank lines at the
                        ' same point.
                        For r = 1 To AltSablon("AltBlokBosluk")
                            yaziciportu.WriteLine(" ")
                        Next

                        ' The repeated header starts with the same top margin as the first page.
                        For s = 1 To sablon("SayfaUstBosluk")
                            yaziciportu.WriteLine(" ")
                        Next
                        ' Called again so the repeated top band is built from freshly set B
                        ' fields.
                        UstBantSablonu()

                        yaziciportu.WriteLine(Space(CType(sablon("B1Bosluk"), Integer)) & B1Baslik & B1Veri & Space(CType(sablon("B2Bosluk"), Integer)) & B2Baslik & B2Veri & Space(CType(sablon("B3Bosluk"), Integer)) & B3Baslik & B3Veri)
                        yaziciportu.WriteLine(Space(CType(sablon("B4Bosluk"), Integer)) & B4Baslik & B4Veri & Space(CType(sablon("B5Bosluk"), Integer)) & B5Baslik & B5Veri & Space(CType(sablon("B6Bosluk"), Integer)) & B6Baslik & B6Veri)
                        yaziciportu.WriteLine(Space(CType(sablon("B7Bosluk"), Integer)) & B7Baslik & B7Veri & Space(CType(sablon("B8Bosluk"), Integer)) & B8Baslik & B8Veri & Space(CType(sablon("B9Bosluk"), Integer)) & B9Baslik & B9Veri)
                        yaziciportu.WriteLine(Space(CType(sablon("B10Bosluk"), Integer)) & B10Baslik & B10Veri & Space(CType(sablon("B11Bosluk"), Integer)) & B11Baslik & B11Veri & Space(CType(sablon("B12Bosluk"), Integer)) & B12Baslik & B12Veri)
                        yaziciportu.WriteLine(Space(CType(sablon("B13Bosluk"), Integer)) & B13Baslik & B13Veri & Space(CType(sablon("B14Bosluk"), Integer)) & B14Baslik & B14Veri & Space(CType(sablon("B15Bosluk"), Integer)) & B15Baslik & B15Veri)

                        For t = 1 To sablon("UstBlokArasi")
                            yaziciportu.WriteLine(" ")
                        Next

                        ' The same above-5 rule as on the first page decides whether blocks 16 to
                        ' 30 repeat.
                        If sablon("UstBlokSayisi") > 5 Then
                            yaziciportu.WriteLine(Space(CType(sablon("B16Bosluk"), Integer)) & B16Baslik & B16Veri & Space(CType(sablon("B17Bosluk"), Integer)) & B17Baslik & B17Veri & Space(CType(sablon("B18Bosluk"), Integer)) & B18Baslik & B18Veri)
                            yaziciportu.WriteLine(Space(CType(sablon("B19Bosluk"), Integer)) & B19Baslik & B19Veri & Space(CType(sablon("B20Bosluk"), Integer)) & B20Baslik & B20Veri & Space(CType(sablon("B21Bosluk"), Integer)) & B21Baslik & B21Veri)
                            yaziciportu.WriteLine(Space(CType(sablon("B22Bosluk"), Integer)) & B22Baslik & B22Veri & Space(CType(sablon("B23Bosluk"), Integer)) & B23Baslik & B23Veri & Space(CType(sablon("B24Bosluk"), Integer)) & B24Baslik & B24Veri)
                            yaziciportu.WriteLine(Space(CType(sablon("B25Bosluk"), Integer)) & B25Baslik & B25Veri & Space(CType(sablon("B26Bosluk"), Integer)) & B26Baslik & B26Veri & Space(CType(sablon("B27Bosluk"), Integer)) & B27Baslik & B27Veri)
                            yaziciportu.WriteLine(Space(CType(sablon("B28Bosluk"), Integer)) & B28Baslik & B28Veri & Space(CType(sablon("B29Bosluk"), Integer)) & B29Baslik & B29Veri & Space(CType(sablon("B30Bosluk"), Integer)) & B30Baslik & B30Veri)
                        End If

                        For u = 1 To sablon("BlokArasi")
                            yaziciportu.WriteLine(" ")
                        Next

                        ' Reset after the repeated header so each following page again holds up to
                        ' KalemSayisi rows.
                        i = 0
                        DetayBaslikYaz()
                        yaziciportu.WriteLine(Space(CType(Detay("S1Bosluk"), Integer)) & S1Baslik & Space(CType(Detay("S2Bosluk"), Integer)) & S2Baslik & Space(CType(Detay("S3Bosluk"), Integer)) & S3Baslik & Space(CType(Detay("S4Bosluk"), Integer)) & S4Baslik & Space(CType(Detay("S5Bosluk"), Integer)) & S5Baslik & Space(CType(Detay("S6Bosluk"), Integer)) & S6Baslik & Space(CType(Detay("S7Bosluk"), Integer)) & S7Baslik & Space(CType(Detay("S8Bosluk"), Integer)) & S8Baslik & Space(CType(Detay("S9Bosluk"), Integer)) & S9Baslik & Space(CType(Detay("S10Bosluk"), Integer)) & S10Baslik & Space(CType(Detay("S11Bosluk"), Integer)) & S11Baslik)
                    End If
                Next

                ' Unless KalemSayisi is 1000, the last page is padded with KalemSayisi minus i
                ' blank lines. With KalemSayisi 20 and 47 rows, pages hold 20, 20 and 7 rows, and
                ' 13 blank lines follow. With no rows, a full KalemSayisi of blank lines is
                ' written. A KalemSayisi of 0 never equals i after its increment, so no break
                ' happens and the negative count writes nothing.
                If Detay("KalemSayisi") <> 1000 Then
                    sy = 0
                    sy = Detay("KalemSayisi") - i
                    For o = 1 To sy
                        yaziciportu.WriteLine(" ")
                    Next
                End If

                ' Each remark line is written only when its column is not empty, indented by
                ' S1Bosluk so it lines up with the first detail column.
                If Ws("Aciklama1") <> "" Then yaziciportu.WriteLine(Space(CType(Detay("S1Bosluk"), Integer)) & "Aciklama-1 : " & Ws("Aciklama1"))
                If Ws("Aciklama2") <> "" Then yaziciportu.WriteLine(Space(CType(Detay("S1Bosluk"), Integer)) & "Aciklama-2 : " & Ws("Aciklama2"))
                If Ws("Aciklama3") <> "" Then yaziciportu.WriteLine(Space(CType(Detay("S1Bosluk"), Integer)) & "Aciklama-3 : " & Ws("Aciklama3"))
                yaziciportu.WriteLine(" ")
                ' Between footer lines this path blocks the calling thread for 750 ms each time.
                ' Six pauses (4.5 s) are always taken, and four more (3 s) when AltBlokSayisi is
                ' above 5.
                Threading.Thread.Sleep(750)


                ' Called after the detail loop has finished the VAT totals, and before the footer
                ' lines read the A Baslik and A Veri fields.
                AltBantSablonu()
                ' Or evaluates both comparisons. IslemTipi must match one of the two strings
                ' exactly, Turkish letters included, for the return-invoice line to print.
                If Ws("IslemTipi") = "Alış İade" Or Ws("IslemTipi") = "Satış İade" Then yaziciportu.WriteLine(Space(5) & "IADE FATURASIDIR")

                ' The due date is IslemTarihi plus VadeGun days, so VadeGun 30 gives thirty days
                ' after the transaction date and 0 gives the same day. CType formats the date with
                ' the current culture.
                Dim vade As Date = CDate(Ws("IslemTarihi"))
                vade = vade.AddDays(Ws("VadeGun"))
                yaziciportu.WriteLine(Space(CType(AltSablon("A1Bosluk"), Integer)) & "Bu faturanin odeme vadesi " & CType(vade, String) & " dir.")
                Threading.Thread.Sleep(750)
                ' Footer blocks A1 to A10 print two per line; A11 to A25 print three per line.
                yaziciportu.WriteLine(Space(CType(AltSablon("A1Bosluk"), Integer)) & A1Baslik & A1Veri & Space(CType(AltSablon("A2Bosluk"), Integer)) & A2Baslik & A2Veri)
                Threading.Thread.Sleep(750)
                yaziciportu.WriteLine(Space(CType(AltSablon("A3Bosluk"), Integer)) & A3Baslik & A3Veri & Space(CType(AltSablon("A4Bosluk"), Integer)) & A4Baslik & A4Veri)
                Threading.Thread.Sleep(750)
                yaziciportu.WriteLine(Space(CType(AltSablon("A5Bosluk"), Integer)) & A5Baslik & A5Veri & Space(CType(AltSablon("A6Bosluk"), Integer)) & A6Baslik & A6Veri)
                Threading.Thread.Sleep(750)
                yaziciportu.WriteLine(Space(CType(AltSablon("A7Bosluk"), Integer)) & A7Baslik & A7Veri & Space(CType(AltSablon("A8Bosluk"), Integer)) & A8Baslik & A8Veri)
                Threading.Thread.Sleep(750)
                yaziciportu.WriteLine(Space(CType(AltSablon("A9Bosluk"), Integer)) & A9Baslik & A9Veri & Space(CType(AltSablon("A10Bosluk"), Integer)) & A10Baslik & A10Veri)
                ' An AltBlokSayisi above 5 adds the AltBlokBosluk gap and the A11 to A25 lines.
                ' The internal path writes that gap whatever AltBlokSayisi is.
                If AltSablon("AltBlokSayisi") > 5 Then
                    For n = 1 To AltSablon("AltBlokBosluk")
                        yaziciportu.WriteLine(" ")
                    Next
                    yaziciportu.WriteLine(Space(CType(AltSablon("A11Bosluk"), Integer)) & A11Baslik & A11Veri & Space(CType(AltSablon("A12Bosluk"), Integer)) & A12Baslik & A12Veri & Space(CType(AltSablon("A13Bosluk"), Integer)) & A13Baslik & A13Veri)
                    Threading.Thread.Sleep(750)
                    yaziciportu.WriteLine(Space(CType(AltSablon("A14Bosluk"), Integer)) & A14Baslik & A14Veri & Space(CType(AltSablon("A15Bosluk"), Integer)) & A15Baslik & A15Veri & Space(CType(AltSablon("A16Bosluk"), Integer)) & A16Baslik & A16Veri)
                    Threading.Thread.Sleep(750)
                    yaziciportu.WriteLine(Space(CType(AltSablon("A17Bosluk"), Integer)) & A17Baslik & A17Veri & Space(CType(AltSablon("A18Bosluk"), Integer)) & A18Baslik & A18Veri & Space(CType(AltSablon("A19Bosluk"), Integer)) & A19Baslik & A19Veri)
                    Threading.Thread.Sleep(750)
                    yaziciportu.WriteLine(Space(CType(AltSablon("A20Bosluk"), Integer)) & A20Baslik & A20Veri & Space(CType(AltSablon("A21Bosluk"), Integer)) & A21Baslik & A21Veri & Space(CType(AltSablon("A22Bosluk"), Integer)) & A22Baslik & A22Veri)
                    Threading.Thread.Sleep(750)
                    yaziciportu.WriteLine(Space(CType(AltSablon("A23Bosluk"), Integer)) & A23Baslik & A23Veri & Space(CType(AltSablon("A24Bosluk"), Integer)) & A24BAslik & A24Veri & Space(CType(AltSablon("A25Bosluk"), Integer)) & A25Baslik & A25Veri)
                End If

                ' Called before the "YALNIZ" line, which reads yazi.
                sayiyazi()
                yaziciportu.WriteLine(Space(CType(AltSablon("A1Bosluk"), Integer)) & "YALNIZ" & yazi)
                ' SayfaAltBosluk blank lines form the bottom margin after the amount-in-words
                ' line.
                For sv = 1 To AltSablon("SayfaAltBosluk")
                    yaziciportu.WriteLine(" ")
                Next

                ' The port is closed after the last line. The customer-card filter that follows is
                ' set only when the serial print completes, since an exception jumps past it.
                yaziciportu.Close()
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
            Else

                ' The internal path takes port and baud rate from GetPort and GetBaudRate; neither
                ' Yazici nor the port names in e are used here.
                Port = GetPort()
                BaudRate = GetBaudRate()
                hWnd = Me.Handle
                msgHwnd = MsgWin.Hwnd
                ' A new printer object replaces whatever Login.dllPrinter held, so the shared
                ' field afterwards refers to this print's object.
                Login.dllPrinter = New M3PosDllNet.M3PosPrinterNet

                ' When Init fails, the library's error text is shown and nothing is spooled.
                ' dahiliAcik stays False, so the Catch never deinitialises a printer that did not
                ' start.
                If Not Login.dllPrinter.Init(msgHwnd, Port, BaudRate) Then
                    MsgBox(Login.dllPrinter.Get_POSError_Printer)
                Else
                    ' Set straight after a successful Init so that any later exception reaches
                    ' Deinit and Close_Printer in the Catch.
                    dahiliAcik = True
                    CheckStatus()
                    ' Polls every 100 ms until IsReady is true. A CheckStatus result of -1 ends
                    ' the wait with Deinit, Close_Printer and a cursor reset, and Yazdir returns
                    ' with nothing printed. The wait has no other limit.
                    Do While (Login.dllPrinter.IsReady() = False)
                        Threading.Thread.Sleep(100)
                        If (CheckStatus() = -1) Then Login.dllPrinter.Deinit() : Login.dllPrinter.Close_Printer() : Cursor.Current = Cursors.Default : Return
                    Loop
                    ' This path reproduces the serial layout, but passes each line to Save_Spool
                    ' with vbNewLine written into the text, where the serial path relies on
                    ' WriteLine.
                    For h = 1 To sablon("SayfaUstBosluk")
                        Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                    Next
                    UstBantSablonu()
                    Login.dllPrinter.Save_Spool(Space(CType(sablon("B1Bosluk"), Integer)) & B1Baslik & B1Veri & Space(CType(sablon("B2Bosluk"), Integer)) & B2Baslik & B2Veri & Space(CType(sablon("B3Bosluk"), Integer)) & B3Baslik & B3Veri & vbNewLine, 0, False)
                    Login.dllPrinter.Save_Spool(Space(CType(sablon("B4Bosluk"), Integer)) & B4Baslik & B4Veri & Space(CType(sablon("B5Bosluk"), Integer)) & B5Baslik & B5Veri & Space(CType(sablon("B6Bosluk"), Integer)) & B6Baslik & B6Veri & vbNewLine, 0, False)
                    Login.dllPrinter.Save_Spool(Space(CType(sablon("B7Bosluk"), Integer)) & B7Baslik & B7Veri & Space(CType(sablon("B8Bosluk"), Integer)) & B8Baslik & B8Veri & Space(CType(sablon("B9Bosluk"), Integer)) & B9Baslik & B9Veri & vbNewLine, 0, False)
                    Login.dllPrinter.Save_Spool(Space(CType(sablon("B10Bosluk"), Integer)) & B10Baslik & B10Veri & Space(CType(sablon("B11Bosluk"), Integer)) & B11Baslik & B11Veri & Space(CType(sablon("B12Bosluk"), Integer)) & B12Baslik & B12Veri & vbNewLine, 0, False)
                    Login.dllPrinter.Save_Spool(Space(CType(sablon("B13Bosluk"), Integer)) & B13Baslik & B13Veri & Space(CType(sablon("B14Bosluk"), Integer)) & B14Baslik & B14Veri & Space(CType(sablon("B15Bosluk"), Integer)) & B15Baslik & B15Veri & vbNewLine, 0, False)
                    For l = 1 To sablon("UstBlokArasi")
                        Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                    Next
                    If sablon("UstBlokSayisi") > 5 Then
                        Login.dllPrinter.Save_Spool(Space(CType(sablon("B16Bosluk"), Integer)) & B16Baslik & B16Veri & Space(CType(sablon("B17Bosluk"), Integer)) & B17Baslik & B17Veri & Space(CType(sablon("B18Bosluk"), Integer)) & B18Baslik & B18Veri & vbNewLine, 0, False)
                        Login.dllPrinter.Save_Spool(Space(CType(sablon("B19Bosluk"), Integer)) & B19Baslik & B19Veri & Space(CType(sablon("B20Bosluk"), Integer)) & B20Baslik & B20Veri & Space(CType(sablon("B21Bosluk"), Integer)) & B21Baslik & B21Veri & vbNewLine, 0, False)
                        Login.dllPrinter.Save_Spool(Space(CType(sablon("B22Bosluk"), Integer)) & B22Baslik & B22Veri & Space(CType(sablon("B23Bosluk"), Integer)) & B23Baslik & B23Veri & Space(CType(sablon("B24Bosluk"), Integer)) & B24Baslik & B24Veri & vbNewLine, 0, False)
                        Login.dllPrinter.Save_Spool(Space(CType(sablon("B25Bosluk"), Integer)) & B25Baslik & B25Veri & Space(CType(sablon("B26Bosluk"), Integer)) & B26Baslik & B26Veri & Space(CType(sablon("B27Bosluk"), Integer)) & B27Baslik & B27Veri & vbNewLine, 0, False)
                        Login.dllPrinter.Save_Spool(Space(CType(sablon("B28Bosluk"), Integer)) & B28Baslik & B28Veri & Space(CType(sablon("B29Bosluk"), Integer)) & B29Baslik & B29Veri & Space(CType(sablon("B30Bosluk"), Integer)) & B30Baslik & B30Veri & vbNewLine, 0, False)
                    End If

                    For m = 1 To sablon("BlokArasi")
                        Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                    Next

                    sayac = 0
                    k = 0
                    i = 0
                    ' Same row selection as the serial path: rows matching the document's
                    ' PocketIslemNo, counted once, starting from the first.
                    TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & Ws("PocketIslemNo")
                    k = TBLSTOKHARBindingSource.Count
                    TBLSTOKHARBindingSource.MoveFirst()
                    DetayBaslikYaz()
                    Login.dllPrinter.Save_Spool(Space(CType(Detay("S1Bosluk"), Integer)) & S1Baslik & Space(CType(Detay("S2Bosluk"), Integer)) & S2Baslik & Space(CType(Detay("S3Bosluk"), Integer)) & S3Baslik & Space(CType(Detay("S4Bosluk"), Integer)) & S4Baslik & Space(CType(Detay("S5Bosluk"), Integer)) & S5Baslik & Space(CType(Detay("S6Bosluk"), Integer)) & S6Baslik & Space(CType(Detay("S7Bosluk"), Integer)) & S7Baslik & Space(CType(Detay("S8Bosluk"), Integer)) & S8Baslik & Space(CType(Detay("S9Bosluk"), Integer)) & S9Baslik & Space(CType(Detay("S10Bosluk"), Integer)) & S10Baslik & Space(CType(Detay("S11Bosluk"), Integer)) & S11Baslik & vbNewLine, 0, False)

                    ' The VAT bucket sums and per-page counting here match the serial loop
                    ' exactly.
                    For j = 1 To k
                        SFtr = CType(TBLSTOKHARBindingSource.Current, DataRowView)
                        ''Stok Bilgisini Yaz
                        If SFtr("KdvOrani") = 1 Then
                            Kdv1Matrah = Kdv1Matrah + (CDbl(SFtr("GenelTutar")) - CDbl(SFtr("KdvTutar")))
                            Kdv1Tutar = Kdv1Tutar + CDbl(SFtr("KdvTutar"))
                        ElseIf SFtr("KdvOrani") = 8 Then
                            Kdv8Matrah = Kdv8Matrah + (CDbl(SFtr("GenelTutar")) - CDbl(SFtr("KdvTutar")))
                            Kdv8Tutar = Kdv8Tutar + CDbl(SFtr("KdvTutar"))
                        ElseIf SFtr("KdvOrani") = 18 Then
                            Kdv18Matrah = Kdv18Matrah + (CDbl(SFtr("GenelTutar")) - CDbl(SFtr("KdvTutar")))
                            Kdv18Tutar = Kdv18Tutar + CDbl(SFtr("KdvTutar"))
                        ElseIf SFtr("KdvOrani") = 0 Then
                            Kdv0Matrah = Kdv0Matrah + (CDbl(SFtr("GenelTutar")) - CDbl(SFtr("KdvTutar")))
                            Kdv0Tutar = Kdv0Tutar + CDbl(SFtr("KdvTutar"))
                        End If
                        i = i + 1
                        DetayBantSablonu()
                        Login.dllPrinter.Save_Spool(Space(CType(Detay("S1Bosluk"), Integer)) & S1Veri & Space(CType(Detay("S2Bosluk"), Integer)) & S2Veri & Space(CType(Detay("S3Bosluk"), Integer)) & S3Veri & Space(CType(Detay("S4Bosluk"), Integer)) & S4Veri & Space(CType(Detay("S5Bosluk"), Integer)) & S5Veri & Space(CType(Detay("S6Bosluk"), Integer)) & S6Veri & Space(CType(Detay("S7Bosluk"), Integer)) & S7Veri & Space(CType(Detay("S8Bosluk"), Integer)) & S8Veri & Space(CType(Detay("S9Bosluk"), Integer)) & S9Veri & Space(CType(Detay("S10Bosluk"), Integer)) & S10Veri & Space(CType(Detay("S11Bosluk"), Integer)) & S11Veri & vbNewLine, 0, False)
                        TBLSTOKHARBindingSource.MoveNext()

                        If i = Detay("KalemSayisi") AndAlso j < k Then
                            ' The page gap here is AltBlokSayisi blank lines followed by
                            ' AltBlokBosluk blank lines, so it is longer than the serial path's
                            ' gap whenever AltBlokSayisi is above 0.
                            For r = 1 To AltSablon("AltBlokSayisi")
                                Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                            Next
                            For t = 1 To AltSablon("AltBlokBosluk")
                                Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                            Next
                            For s = 1 To sablon("SayfaUstBosluk")
                                Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                            Next

                            UstBantSablonu()
                            Login.dllPrinter.Save_Spool(Space(CType(sablon("B1Bosluk"), Integer)) & B1Baslik & B1Veri & Space(CType(sablon("B2Bosluk"), Integer)) & B2Baslik & B2Veri & Space(CType(sablon("B3Bosluk"), Integer)) & B3Baslik & B3Veri & vbNewLine, 0, False)
                            Login.dllPrinter.Save_Spool(Space(CType(sablon("B4Bosluk"), Integer)) & B4Baslik & B4Veri & Space(CType(sablon("B5Bosluk"), Integer)) & B5Baslik & B5Veri & Space(CType(sablon("B6Bosluk"), Integer)) & B6Baslik & B6Veri & vbNewLine, 0, False)
                            Login.dllPrinter.Save_Spool(Space(CType(sablon("B7Bosluk"), Integer)) & B7Baslik & B7Veri & Space(CType(sablon("B8Bosluk"), Integer)) & B8Baslik & B8Veri & Space(CType(sablon("B9Bosluk"), Integer)) & B9Baslik & B9Veri & vbNewLine, 0, False)
                            Login.dllPrinter.Save_Spool(Space(CType(sablon("B10Bosluk"), Integer)) & B10Baslik & B10Veri & Space(CType(sablon("B11Bosluk"), Integer)) & B11Baslik & B11Veri & Space(CType(sablon("B12Bosluk"), Integer)) & B12Baslik & B12Veri & vbNewLine, 0, False)
                            Login.dllPrinter.Save_Spool(Space(CType(sablon("B13Bosluk"), Integer)) & B13Baslik & B13Veri & Space(CType(sablon("B14Bosluk"), Integer)) & B14Baslik & B14Veri & Space(CType(sablon("B15Bosluk"), Integer)) & B15Baslik & B15Veri & vbNewLine, 0, False)

                            For t = 1 To sablon("UstBlokArasi")
                                Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                            Next

                            If sablon("UstBlokSayisi") > 5 Then
                                Login.dllPrinter.Save_Spool(Space(CType(sablon("B16Bosluk"), Integer)) & B16Baslik & B16Veri & Space(CType(sablon("B17Bosluk"), Integer)) & B17Baslik & B17Veri & Space(CType(sablon("B18Bosluk"), Integer)) & B18Baslik & B18Veri & vbNewLine, 0, False)
                                Login.dllPrinter.Save_Spool(Space(CType(sablon("B19Bosluk"), Integer)) & B19Baslik & B19Veri & Space(CType(sablon("B20Bosluk"), Integer)) & B20Baslik & B20Veri & Space(CType(sablon("B21Bosluk"), Integer)) & B21Baslik & B21Veri & vbNewLine, 0, False)
                                Login.dllPrinter.Save_Spool(Space(CType(sablon("B22Bosluk"), Integer)) & B22Baslik & B22Veri & Space(CType(sablon("B23Bosluk"), Integer)) & B23Baslik & B23Veri & Space(CType(sablon("B24Bosluk"), Integer)) & B24Baslik & B24Veri & vbNewLine, 0, False)
                                Login.dllPrinter.Save_Spool(Space(CType(sablon("B25Bosluk"), Integer)) & B25Baslik & B25Veri & Space(CType(sablon("B26Bosluk"), Integer)) & B26Baslik & B26Veri & Space(CType(sablon("B27Bosluk"), Integer)) & B27Baslik & B27Veri & vbNewLine, 0, False)
                                Login.dllPrinter.Save_Spool(Space(CType(sablon("B28Bosluk"), Integer)) & B28Baslik & B28Veri & Space(CType(sablon("B29Bosluk"), Integer)) & B29Baslik & B29Veri & Space(CType(sablon("B30Bosluk"), Integer)) & B30Baslik & B30Veri & vbNewLine, 0, False)
                            End If

                            For u = 1 To sablon("BlokArasi")
                                Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                            Next

                            i = 0
                            DetayBaslikYaz()
                            Login.dllPrinter.Save_Spool(Space(CType(Detay("S1Bosluk"), Integer)) & S1Baslik & Space(CType(Detay("S2Bosluk"), Integer)) & S2Baslik & Space(CType(Detay("S3Bosluk"), Integer)) & S3Baslik & Space(CType(Detay("S4Bosluk"), Integer)) & S4Baslik & Space(CType(Detay("S5Bosluk"), Integer)) & S5Baslik & Space(CType(Detay("S6Bosluk"), Integer)) & S6Baslik & Space(CType(Detay("S7Bosluk"), Integer)) & S7Baslik & Space(CType(Detay("S8Bosluk"), Integer)) & S8Baslik & Space(CType(Detay("S9Bosluk"), Integer)) & S9Baslik & Space(CType(Detay("S10Bosluk"), Integer)) & S10Baslik & Space(CType(Detay("S11Bosluk"), Integer)) & S11Baslik & vbNewLine, 0, False)
                        End If
                    Next
                    ' Same padding rule as the serial path: KalemSayisi minus i blank lines unless
                    ' KalemSayisi is 1000.
                    If Detay("KalemSayisi") <> 1000 Then
                        sy = 0
                        sy = Detay("KalemSayisi") - i
                        For o = 1 To sy
                            Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                        Next
                    End If
                    ' These remark lines end with vbCr and vbLf, the same CR LF pair as vbNewLine.
                    ' No Sleep pauses are taken anywhere on this path.
                    If Ws("Aciklama1") <> "" Then Login.dllPrinter.Save_Spool(Space(CType(Detay("S1Bosluk"), Integer)) & "Aciklama-1 : " & (Ws("Aciklama1") + vbCr) & vbLf, 0, False)
                    If Ws("Aciklama2") <> "" Then Login.dllPrinter.Save_Spool(Space(CType(Detay("S1Bosluk"), Integer)) & "Aciklama-2 : " & (Ws("Aciklama2") + vbCr) & vbLf, 0, False)
                    If Ws("Aciklama3") <> "" Then Login.dllPrinter.Save_Spool(Space(CType(Detay("S1Bosluk"), Integer)) & "Aciklama-3 : " & (Ws("Aciklama3") + vbCr) & vbLf, 0, False)
                    Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)

                    AltBantSablonu()
                    If Ws("IslemTipi") = "Alış İade" Or Ws("IslemTipi") = "Satış İade" Then Login.dllPrinter.Save_Spool(Space(5) & "IADE FATURASIDIR" & vbNewLine, 0, False)
                    ' The due date is IslemTarihi plus VadeGun days, built the same way as on the
                    ' serial path.
                    a = CDate(Ws("IslemTarihi"))
                    a = a.AddDays(Ws("VadeGun"))
                    Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A1Bosluk"), Integer)) & "Bu faturanin odeme vadesi " & CType(a, String) & " dir." & vbNewLine, 0, False)
                    Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A1Bosluk"), Integer)) & A1Baslik & A1Veri & Space(CType(AltSablon("A2Bosluk"), Integer)) & A2Baslik & A2Veri & vbNewLine, 0, False)
                    Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A3Bosluk"), Integer)) & A3Baslik & A3Veri & Space(CType(AltSablon("A4Bosluk"), Integer)) & A4Baslik & A4Veri & vbNewLine, 0, False)
                    Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A5Bosluk"), Integer)) & A5Baslik & A5Veri & Space(CType(AltSablon("A6Bosluk"), Integer)) & A6Baslik & A6Veri & vbNewLine, 0, False)
                    Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A7Bosluk"), Integer)) & A7Baslik & A7Veri & Space(CType(AltSablon("A8Bosluk"), Integer)) & A8Baslik & A8Veri & vbNewLine, 0, False)
                    Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A9Bosluk"), Integer)) & A9Baslik & A9Veri & Space(CType(AltSablon("A10Bosluk"), Integer)) & A10Baslik & A10Veri & vbNewLine, 0, False)
                    ' AltBlokBosluk blank lines are written here before AltBlokSayisi is tested,
                    ' so this gap appears on every footer.
                    For s = 1 To AltSablon("AltBlokBosluk")
                        Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                    Next
                    If AltSablon("AltBlokSayisi") > 5 Then
                        Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A11Bosluk"), Integer)) & A11Baslik & A11Veri & Space(CType(AltSablon("A12Bosluk"), Integer)) & A12Baslik & A12Veri & Space(CType(AltSablon("A13Bosluk"), Integer)) & A13Baslik & A13Veri & vbNewLine, 0, False)
                        Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A14Bosluk"), Integer)) & A14Baslik & A14Veri & Space(CType(AltSablon("A15Bosluk"), Integer)) & A15Baslik & A15Veri & Space(CType(AltSablon("A16Bosluk"), Integer)) & A16Baslik & A16Veri & vbNewLine, 0, False)
                        Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A17Bosluk"), Integer)) & A17Baslik & A17Veri & Space(CType(AltSablon("A18Bosluk"), Integer)) & A18Baslik & A18Veri & Space(CType(AltSablon("A19Bosluk"), Integer)) & A19Baslik & A19Veri & vbNewLine, 0, False)
                        Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A20Bosluk"), Integer)) & A20Baslik & A20Veri & Space(CType(AltSablon("A21Bosluk"), Integer)) & A21Baslik & A21Veri & Space(CType(AltSablon("A22Bosluk"), Integer)) & A22Baslik & A22Veri & vbNewLine, 0, False)
                        Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A23Bosluk"), Integer)) & A23Baslik & A23Veri & Space(CType(AltSablon("A24Bosluk"), Integer)) & A24BAslik & A24Veri & Space(CType(AltSablon("A25Bosluk"), Integer)) & A25Baslik & A25Veri & vbNewLine, 0, False)
                    End If
                    sayiyazi()
                    Login.dllPrinter.Save_Spool(Space(CType(AltSablon("A1Bosluk"), Integer)) & "YALNIZ" & yazi & vbNewLine, 0, False)

                    For s = 1 To AltSablon("SayfaAltBosluk")
                        Login.dllPrinter.Save_Spool(" " & vbNewLine, 0, False)
                    Next
                    ' On this path the customer-card filter is set before Print_Spool rather than
                    ' after the printer is released.
                    CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
                    ' Print_Spool is called once, after every line has been saved. The same ready
                    ' wait as before printing follows, with the same early release when
                    ' CheckStatus gives -1.
                    Login.dllPrinter.Print_Spool(True)
                    CheckStatus()
                    Do While (Login.dllPrinter.IsReady() = False)
                        Threading.Thread.Sleep(100)
                        If (CheckStatus() = -1) Then Login.dllPrinter.Deinit() : Login.dllPrinter.Close_Printer() : Cursor.Current = Cursors.Default : Return
                    Loop

                    ' Deinit and then Close_Printer, the same order used by the early returns and
                    ' by the Catch.
                    Login.dllPrinter.Deinit()
                    Login.dllPrinter.Close_Printer()
                End If

            End If
            ' The wait cursor set at the start is cleared both here and in the Catch. The early
            ' Return paths in the ready loops reset it themselves.
            Cursor.Current = Cursors.Default
        Catch Ex As Exception
            ' The serial port is closed only if it exists and is open. yaziciportu is not declared
            ' in this method, so it can still hold the port from an earlier call. The internal
            ' printer is released only when dahiliAcik is True, and the message shows the full
            ' exception text.
            Cursor.Current = Cursors.Default
            If yaziciportu IsNot Nothing AndAlso yaziciportu.IsOpen Then yaziciportu.Close()
            If dahiliAcik Then
                Login.dllPrinter.Deinit()
                Login.dllPrinter.Close_Printer()
            End If
            MsgBox("Yazıcı Bağlantısı Yok : " & Ex.ToString)
        End Try

    End Sub

End Class
