' Builds a purchase and sales summary for a chosen date range and prints it as fixed-width text on
' a serial printer. btnrapor_Click first saves pending rows held by other forms' datasets.
' SatisRaporuAl then fills this form's total labels from scalar queries and hands over to
' YaziciGonder, which opens the port and writes the sections picked by check boxes: per-customer
' totals, per-stock movements, overall totals, cash and Visa figures, and part-paid note
' collections. Row values pass between the helper methods and the print loops through the class's
' string fields. Most columns are padded or cut to a fixed width so rows line up under their
' headers.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.IO.Ports
Public Class AlisSatisDetayRaporu
    ''' <summary>
    ''' Shared, so all instances of the form use one port object; YaziciGonder replaces it with a
    ''' new SerialPort on each report and closes it when printing ends.
    ''' </summary>
    Shared yaziciportu As SerialPort ' fiziksel yaziciportu
    ''' <summary>
    ''' Set by CariBilgiAl or EvrakTahsilatYaz to the padded customer name that the print loop
    ''' writes next.
    ''' </summary>
    Private CariAdi As String
    Private SatisToplamlari As String
    Private CariBakiye As String
    Private TahsilatToplami As String
    Private VisaTahsilatToplamlari As String
    Private IadeToplamlari As String
    Private EvrakToplamlari As String
    ''' <summary>
    ''' Input and output of turkcesuzgeci: the caller stores the text here, calls it, then reads the
    ''' converted text back.
    ''' </summary>
    Private sozcuk As String
    ''' <summary>
    ''' Customer code of the row handled last in the customer loop; a row with the same code is
    ''' skipped, so each customer prints once.
    ''' </summary>
    Private eskicarikodu As String
    ''' <summary>
    ''' "E" means the current customer row is printed, "H" means it is skipped; set by CariBilgiAl.
    ''' </summary>
    Private yazilacakmi As String
    ''' <summary>
    ''' Formatted with two decimals by SatisRaporuAl and printed unpadded in the cash movements
    ''' section.
    ''' </summary>
    Private KasaGirenToplami As String
    Private KasaCikanToplami As String
    Private KasaFarki As String
    Private Tahsilat As String
    Private Portfoyno As String
    ''' <summary>
    ''' Saves each listed form's pending table changes to the database before any totals are
    ''' queried, so the scalar queries also count rows that were added or changed in those forms.
    ''' Any exception from the save, the totals or the printing is caught here and its full text is
    ''' shown in a message box.
    ''' </summary>
    Private Sub btnrapor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrapor.Click
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
            CariKartlar.PocketDataSet.AcceptChanges()

            CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
            CariIslemler.PocketDataSet.AcceptChanges()

            Sabitler.TBLSABITLERTableAdapter.Update(Sabitler.PocketDataSet.TBLSABITLER)
            Sabitler.PocketDataSet.AcceptChanges()

            Ziyaret.TBLZIYARETTableAdapter.Update(Ziyaret.PocketDataSet.TBLZIYARET)
            Ziyaret.PocketDataSet.AcceptChanges()

            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
            KasaIslemleri.PocketDataSet.AcceptChanges()

            Cursor.Current = System.Windows.Forms.Cursors.Default
            ' Runs only after every save has succeeded; a failed save jumps to the Catch, and no
            ' report is printed.
            SatisRaporuAl()
        Catch ex As Exception
            MsgBox("Rapor Oluşturulamadı.Hata : " & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the report labels with totals for the dtbaslangic to dtbitis range, then prints. Each
    ''' query result is turned into text; an empty text, such as a DBNull result gives, becomes
    ''' "0.00", and any other value is parsed and reformatted with two decimals. YaziciGonder reads
    ''' these labels, so they have to be filled first.
    ''' </summary>
    Private Sub SatisRaporuAl()
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        lblsatistoplam.Text = Fatura.TBLSTOKHARDETBAGTableAdapter.SatislarToplami(dtbaslangic.Value, dtbitis.Value).ToString
        If lblsatistoplam.Text = "" Then
            lblsatistoplam.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblsatistoplam.Text)
            lblsatistoplam.Text = Format(sayi, "#0.00")
        End If

        lblalisiade.Text = Fatura.TBLSTOKHARDETBAGTableAdapter.AlisIadelerToplami(dtbaslangic.Value, dtbitis.Value).ToString
        If lblalisiade.Text = "" Then
            lblalisiade.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblalisiade.Text)
            lblalisiade.Text = Format(sayi, "#0.00")
        End If
        'CÝKÝÞ TOPLAMI
        Dim toplam As Double
        ' Outgoing total is sales plus purchase returns; for example, sales 100 and purchase
        ' returns 20 give an outgoing total of 120.00.
        toplam = CDbl(lblsatistoplam.Text) + CDbl(lblalisiade.Text)
        lblcikis.Text = toplam
        If lblcikis.Text = "" Then
            lblcikis.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblcikis.Text)
            lblcikis.Text = Format(sayi, "#0.00")
        End If
        'ALIÞ VE SATIÞ ÝADE TOPLAMLARI
        lblalistoplam.Text = Fatura.TBLSTOKHARDETBAGTableAdapter.AlislarToplami(dtbaslangic.Value, dtbitis.Value).ToString
        If lblalistoplam.Text = "" Then
            lblalistoplam.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblalistoplam.Text)
            lblalistoplam.Text = Format(sayi, "#0.00")
        End If
        lblsatisiade.Text = Fatura.TBLSTOKHARDETBAGTableAdapter.SatisIadelerToplami(dtbaslangic.Value, dtbitis.Value).ToString
        If lblsatisiade.Text = "" Then
            lblsatisiade.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblsatisiade.Text)
            lblsatisiade.Text = Format(sayi, "#0.00")
        End If
        'GÝRÝÞ TOPLAMI
        Dim toplam2 As Double
        ' Incoming total is purchases plus sales returns, built the same way as the outgoing total
        ' above.
        toplam2 = CDbl(lblalistoplam.Text) + CDbl(lblsatisiade.Text)
        lblgiris.Text = toplam2
        If lblgiris.Text = "" Then
            lblgiris.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblgiris.Text)
            lblgiris.Text = Format(sayi, "#0.00")
        End If

        'NAKÝT VE VISA TOPLAMLARI
        lblntahsilat.Text = KasaIslemleri.TBLKASAHAREKETLERITableAdapter.NakitTahsilatToplami(dtbaslangic.Value, dtbitis.Value).ToString
        If lblntahsilat.Text = "" Then
            lblntahsilat.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblntahsilat.Text)
            lblntahsilat.Text = Format(sayi, "#0.00")
        End If
        ' These two queries take no date arguments, unlike the other totals, and their results are
        ' kept in fields rather than in labels.
        Dim sayi4 As Double = CDbl(KasaIslemleri.TBLKASAHAREKETLERITableAdapter.KasaGirenToplami)
        KasaGirenToplami = Format(sayi4, "#0.00")
        Dim sayi5 As Double = CDbl(KasaIslemleri.TBLKASAHAREKETLERITableAdapter.KasaCikanToplami)
        KasaCikanToplami = Format(sayi5, "#0.00")
        ' Cash balance is money in minus money out; for example, in 800 and out 300 give "500.00".
        Dim sayi6 As Double = CDbl(KasaGirenToplami) - CDbl(KasaCikanToplami)
        KasaFarki = Format(sayi6, "#0.00")

        lblnodeme.Text = KasaIslemleri.TBLKASAHAREKETLERITableAdapter.NakitOdemeToplami(dtbaslangic.Value, dtbitis.Value).ToString
        If lblnodeme.Text = "" Then
            lblnodeme.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblnodeme.Text)
            lblnodeme.Text = Format(sayi, "#0.00")
        End If
        Dim day1, day2, day3 As Double
        day1 = CDbl(lblntahsilat.Text)
        day2 = CDbl(lblnodeme.Text)
        ' Cash remaining is cash collected minus cash paid; for example, 500 collected and 150
        ' paid give 350.00.
        day3 = day1 - day2
        lblnkalan.Text = day3


        If lblnkalan.Text = "" Then
            lblnkalan.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblnkalan.Text)
            lblnkalan.Text = Format(sayi, "#0.00")
        End If

        lblvtahsilat.Text = KasaIslemleri.TBLKASAHAREKETLERITableAdapter.VisaTahsilatToplami(dtbaslangic.Value, dtbitis.Value).ToString
        If lblvtahsilat.Text = "" Then
            lblvtahsilat.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblvtahsilat.Text)
            lblvtahsilat.Text = Format(sayi, "#0.00")
        End If
        ' Visa payments are fixed at zero, so the Visa remaining figure below always equals the
        ' Visa collections.
        lblvodeme.Text = "0.00"

        Dim d1, d2, d3 As Double
        d1 = CDbl(lblvtahsilat.Text)
        d2 = CDbl(lblvodeme.Text)
        d3 = d1 - d2
        lblvkalan.Text = d3
        If lblvkalan.Text = "" Then
            lblvkalan.Text = "0.00"
        Else
            Dim sayi As Double = CDbl(lblvkalan.Text)
            lblvkalan.Text = Format(sayi, "#0.00")
        End If
        YaziciGonder()
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Writes the report to the serial printer. The sections appear in a fixed order: date line,
    ''' customers, stock, totals, collections, notes. Each section is printed only when its check
    ''' box is ticked. Labels filled by SatisRaporuAl are padded in place here, so the form's labels
    ''' show the padded text afterwards.
    ''' </summary>
    Public Sub YaziciGonder()
        ' Each form is shown and hidden at once so that it has been loaded before its binding
        ' sources and table adapters are used below.
        CariIslemler.Show()
        CariIslemler.Hide()
        StokKartlari.Show()
        StokKartlari.Hide()
        Fatura.Show()
        Fatura.Hide()
        CekSenet.Show()
        CekSenet.Hide()
        KasaIslemleri.Show()
        KasaIslemleri.Hide()
        ' The printer port name is read from the YaziciPortu column of the current row of the
        ' settings binding source.
        Dim drow As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        Dim stokmiktari As String
        Dim sn As Integer
        Dim StokToplami As Integer
        Dim StokGirisi, StokCikisi, StokKalani As Double
        Dim SayiSayisi As Integer
        Dim ff As Integer
        Dim Gb As Integer

        Dim stokkalani123, ortfiytarakam, stoktutarrakam As Double
        Dim sayi As Double

        Dim comparer As StringComparer = StringComparer.OrdinalIgnoreCase ' büyük küçük harf farkýný kaldurmak için kullanýldý 


        ' 9600 baud, 8 data bits, no parity, one stop bit and no handshake; a write that stalls
        ' past 500 ms throws, and the exception reaches the Catch in btnrapor_Click after the
        ' Finally closes the port.
        yaziciportu = New SerialPort
        yaziciportu.PortName = drow.Item("YaziciPortu")
        yaziciportu.BaudRate = 9600
        yaziciportu.Parity = Parity.None
        yaziciportu.DataBits = 8
        yaziciportu.StopBits = StopBits.One
        yaziciportu.Handshake = Handshake.None
        yaziciportu.ReadTimeout = 500
        yaziciportu.WriteTimeout = 500

        ' The table is refilled and the filter removed before counting, so the stock loop visits
        ' every stock card (offline, stock searches and saves leave only some of the cards in the table).
        If Not Login.chkonlineaktif.Checked Then StokKartlari.TBLSTOKKARTLARITableAdapter.Fill(StokKartlari.PocketDataSet.TBLSTOKKARTLARI)
        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        ' The card count is taken after the filter is removed; the stock loop runs exactly this
        ' many times, moving the position forward one card each time.
        StokToplami = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
        Dim ortmiktari, tutarmiktari As String
        Dim kalanmiktari, ortfiyati, yuklememiktari As String
        ' Open is outside the Try, so if opening fails the Finally does not run and the exception
        ' goes straight to the caller.
        yaziciportu.Open()
        Try
            ' The date is built from day, month and year without zero padding, 40 spaces in from
            ' the left edge.
            yaziciportu.WriteLine(Space(40) & "Tarih : " & DateTime.Now.Day & "." & DateTime.Now.Month & "." & DateTime.Now.Year)
            If chkcari.Checked = True Then
                yaziciportu.WriteLine("CARI ADI             SATIS   NAKIT     VISA   EVRAK   BAKIYE")
                yaziciportu.WriteLine("------------------------------------------------------------")
                ' Only rows with PocketIslemNo above 0 are walked. Sorting by CariKodu keeps each
                ' customer's rows next to each other, which the repeat check in CariBilgiAl relies
                ' on.
                CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
                CariIslemler.TBLCARIISLEMLERBindingSource.Sort = "CariKodu ASC"
                SayiSayisi = CariIslemler.TBLCARIISLEMLERBindingSource.Count()
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
                ' Reset so the first customer row always differs from the stored code and is
                ' printed.
                eskicarikodu = ""
                For Gb = 1 To SayiSayisi
                    yazilacakmi = "E"
                    CariBilgiAl()
                    ' BakiyeAl runs for every row, including skipped repeats, and moves the form's
                    ' own customer card filter each time.
                    BakiyeAl()
                    If yazilacakmi = "E" Then
                        ' Column widths: name 21, sales 8, cash 8, Visa 7 and notes 7, separated
                        ' by single spaces, followed by the balance as stored, without padding.
                        yaziciportu.WriteLine(CariAdi & SatisToplamlari & " " & TahsilatToplami & " " & VisaTahsilatToplamlari & " " & EvrakToplamlari & " " & CariBakiye)
                    End If
                    CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
                Next
                ' The filter is set back to PocketIslemNo>0 and the sort is dropped, so
                ' CariIslemler goes back to its unsorted order.
                CariIslemler.TBLCARIISLEMLERBindingSource.RemoveFilter()
                CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
                CariIslemler.TBLCARIISLEMLERBindingSource.RemoveSort()
            End If

            If chkstok.Checked = True Then
                yaziciportu.WriteLine("STOK ADI         YKLN.  GIRIS  CIKIS  KALAN   ORT.FT   TUTAR")
                yaziciportu.WriteLine("------------------------------------------------------------")
                StokKartlari.TBLSTOKKARTLARIBindingSource.MoveFirst()
                ' For each stock card, its movements are summed from the Fatura stock movement
                ' rows filtered to the card's StokKodu.
                For sn = 1 To StokToplami
                    Dim Drow1 As DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                    ' Single quotes in the code are doubled so the code stays one string literal
                    ' inside the filter expression.
                    Fatura.TBLSTOKHARBindingSource.Filter = "StokKodu='" & Drow1.Item("StokKodu").ToString().Replace("'", "''") & "'"
                    SayiSayisi = Fatura.TBLSTOKHARBindingSource.Count()
                    Fatura.TBLSTOKHARBindingSource.MoveFirst()
                    StokGirisi = 0
                    StokCikisi = 0
                    ' Remaining stock starts from the loaded quantity; incoming invoice rows add
                    ' to it and outgoing invoice rows subtract from it.
                    StokKalani = Drow1.Item("YuklemeMiktari")
                    ortfiytarakam = 0
                    stoktutarrakam = 0
                    For ff = 1 To SayiSayisi
                        Dim Drow2 As DataRowView = Fatura.TBLSTOKHARBindingSource.Current
                        ' Only rows with HareketTuru "F" are counted; a row with any other GC or
                        ' HareketTuru value changes none of the sums.
                        If Drow2.Item("GC") = "G" And Drow2.Item("HareketTuru") = "F" Then
                            StokGirisi = StokGirisi + Drow2.Item("Miktar")
                            StokKalani = StokKalani + Drow2.Item("Miktar")
                        End If
                        If Drow2.Item("GC") = "C" And Drow2.Item("HareketTuru") = "F" Then
                            StokCikisi = StokCikisi + Drow2.Item("Miktar")
                            StokKalani = StokKalani - Drow2.Item("Miktar")
                            ' GenelTutar is summed over the outgoing "F" movement rows of the item.
                            stoktutarrakam = stoktutarrakam + Drow2.Item("GenelTutar")
                        End If
                        Fatura.TBLSTOKHARBindingSource.MoveNext()
                    Next
                    ' The average price is outgoing value divided by outgoing quantity, and stays
                    ' 0 when nothing went out. Example: outgoing rows of 4 and 6 units worth 40
                    ' and 66 give 106 / 10 = 10.6; with a load of 20 and 5 incoming, remaining is
                    ' 20 + 5 - 10 = 15.
                    If StokCikisi <> 0 Then
                        ortfiytarakam = stoktutarrakam / StokCikisi
                    End If
                    ' Format gives a two-decimal string, and assigning it back to the Double
                    ' rounds the value to two decimals.
                    ortfiytarakam = Format(ortfiytarakam, "#0.00")
                    ortmiktari = StokGirisi.ToString
                    stokmiktari = StokCikisi.ToString
                    kalanmiktari = StokKalani.ToString
                    ortfiyati = ortfiytarakam.ToString
                    tutarmiktari = stoktutarrakam.ToString
                    Dim sayi2Str As String = Drow1.Item("StokAdi").ToString
                    sozcuk = sayi2Str
                    turkcesuzgeci()
                    sayi2Str = sozcuk
                    ' From here on StokKalani and SayiSayisi hold text lengths and pad counts, not
                    ' quantities; kalanmiktari has already taken the remaining quantity, so it has
                    ' to stay above this line.
                    StokKalani = Len(sayi2Str)
                    ' The stock name is left-justified in 17 characters: a shorter name is padded
                    ' on the right, a longer one is cut to its first 17 characters.
                    sayi = 17
                    SayiSayisi = sayi - StokKalani
                    If StokKalani > sayi Then
                        sayi2Str = Strings.Left(sayi2Str, sayi)
                    Else
                        sayi2Str = sayi2Str & Space(SayiSayisi)
                    End If
                    yuklememiktari = Drow1.Item("YuklemeMiktari").ToString
                    If yuklememiktari = "" Then
                        yuklememiktari = "0"
                    End If
                    ' Each number is rounded to two decimals and turned back into text with CStr,
                    ' which drops trailing zeros, so 12.50 becomes "12.5".
                    stokkalani123 = CDbl(yuklememiktari)
                    stokkalani123 = Format(stokkalani123, "#0.00")
                    yuklememiktari = CStr(stokkalani123)
                    ' Quantities are right-justified in 6 characters: "12.5" gets two leading
                    ' spaces, while "1234.75" is cut to "1234.7".
                    StokKalani = Len(yuklememiktari)
                    sayi = 6
                    SayiSayisi = sayi - StokKalani
                    If StokKalani > sayi Then
                        yuklememiktari = Strings.Left(yuklememiktari, sayi)
                    Else
                        yuklememiktari = Space(SayiSayisi) & yuklememiktari
                    End If
                    If ortmiktari = "" Then
                        ortmiktari = "0"
                    End If
                    stokkalani123 = CDbl(ortmiktari)
                    stokkalani123 = Format(stokkalani123, "#0.00")
                    ortmiktari = CStr(stokkalani123)
                    StokKalani = Len(ortmiktari)
                    sayi = 6
                    SayiSayisi = sayi - StokKalani
                    If StokKalani > sayi Then
                        ortmiktari = Strings.Left(ortmiktari, sayi)
                    Else
                        ortmiktari = Space(SayiSayisi) & ortmiktari
                    End If

                    If stokmiktari = "" Then
                        stokmiktari = "0"
                    End If
                    stokkalani123 = CDbl(stokmiktari)
                    stokkalani123 = Format(stokkalani123, "#0.00")
                    stokmiktari = CStr(stokkalani123)
                    StokKalani = Len(stokmiktari)
                    sayi = 6
                    SayiSayisi = sayi - StokKalani
                    If StokKalani > sayi Then
                        stokmiktari = Strings.Left(stokmiktari, sayi)
                    Else
                        stokmiktari = Space(SayiSayisi) & stokmiktari
                    End If
                    If kalanmiktari = "" Then
                        kalanmiktari = "0"
                    End If
                    stokkalani123 = CDbl(kalanmiktari)
                    stokkalani123 = Format(stokkalani123, "#0.00")
                    kalanmiktari = CStr(stokkalani123)
                    StokKalani = Len(kalanmiktari)
                    sayi = 6
                    SayiSayisi = sayi - StokKalani
                    If StokKalani > sayi Then
                        kalanmiktari = Strings.Left(kalanmiktari, sayi)
                    Else
                        kalanmiktari = Space(SayiSayisi) & kalanmiktari
                    End If
                    If ortfiyati = "" Then
                        ortfiyati = "0"
                    End If
                    stokkalani123 = CDbl(ortfiyati)
                    stokkalani123 = Format(stokkalani123, "#0.00")
                    ortfiyati = CStr(stokkalani123)
                    StokKalani = Len(ortfiyati)
                    ' Average price and value get 7 characters each, so a full row is 17 + 6 + 7 +
                    ' 7 + 7 + 8 + 8 = 60 characters, the width of the dashed header line.
                    sayi = 7
                    SayiSayisi = sayi - StokKalani
                    If StokKalani > sayi Then
                        ortfiyati = Strings.Left(ortfiyati, sayi)
                    Else
                        ortfiyati = Space(SayiSayisi) & ortfiyati
                    End If

                    If tutarmiktari = "" Then
                        tutarmiktari = "0"
                    End If
                    stokkalani123 = CDbl(tutarmiktari)
                    stokkalani123 = Format(stokkalani123, "#0.00")
                    tutarmiktari = CStr(stokkalani123)
                    StokKalani = Len(tutarmiktari)
                    sayi = 7
                    SayiSayisi = sayi - StokKalani
                    If StokKalani > sayi Then
                        tutarmiktari = Strings.Left(tutarmiktari, sayi)
                    Else
                        tutarmiktari = Space(SayiSayisi) & tutarmiktari
                    End If
                    ' rdtum prints every card. rdislem prints a card only when its padded outgoing
                    ' quantity is above zero.
                    If rdtum.Checked = True Then
                        yaziciportu.WriteLine(sayi2Str & yuklememiktari & " " & ortmiktari & " " & stokmiktari & " " & kalanmiktari & " " & ortfiyati & " " & tutarmiktari)
                    ElseIf rdislem.Checked = True And CDbl(stokmiktari) > 0 Then
                        yaziciportu.WriteLine(sayi2Str & yuklememiktari & " " & ortmiktari & " " & stokmiktari & " " & kalanmiktari & " " & ortfiyati & " " & tutarmiktari)

                    End If

                    StokKartlari.TBLSTOKKARTLARIBindingSource.MoveNext()
                Next
            End If

            'TOPLAM DÜZENLEMESÝ
            StokKalani = Len(lblalistoplam.Text)
            sayi = 15
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblalistoplam.Text = Strings.Left(lblalistoplam.Text, sayi)
            Else
                lblalistoplam.Text = Space(SayiSayisi) & lblalistoplam.Text
            End If

            StokKalani = Len(lblsatistoplam.Text)
            sayi = 15
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblsatistoplam.Text = Strings.Left(lblsatistoplam.Text, sayi)
            Else
                lblsatistoplam.Text = Space(SayiSayisi) & lblsatistoplam.Text
            End If

            StokKalani = Len(lblalisiade.Text)
            sayi = 15
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblalisiade.Text = Strings.Left(lblalisiade.Text, sayi)
            Else
                lblalisiade.Text = Space(SayiSayisi) & lblalisiade.Text
            End If

            StokKalani = Len(lblsatisiade.Text)
            sayi = 15
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblsatisiade.Text = Strings.Left(lblsatisiade.Text, sayi)
            Else
                lblsatisiade.Text = Space(SayiSayisi) & lblsatisiade.Text
            End If

            StokKalani = Len(lblgiris.Text)
            sayi = 15
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblgiris.Text = Strings.Left(lblgiris.Text, sayi)
            Else
                lblgiris.Text = Space(SayiSayisi) & lblgiris.Text
            End If

            StokKalani = Len(lblcikis.Text)
            sayi = 15
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblcikis.Text = Strings.Left(lblcikis.Text, sayi)
            Else
                lblcikis.Text = Space(SayiSayisi) & lblcikis.Text
            End If


            If chktoplam.Checked = True Then
                yaziciportu.WriteLine(" ")
                yaziciportu.WriteLine("-----------------------TOPLAMLAR----------------------------")
                yaziciportu.WriteLine(" ")
                yaziciportu.WriteLine("Alislar    Toplami : " & lblalistoplam.Text)
                yaziciportu.WriteLine("Satislar   Toplami : " & lblsatistoplam.Text)
                yaziciportu.WriteLine("Alis  Iade Toplami : " & lblalisiade.Text)
                yaziciportu.WriteLine("Satis Iade Toplami : " & lblsatisiade.Text)
                yaziciportu.WriteLine("Girisler   Toplami : " & lblgiris.Text)
                yaziciportu.WriteLine("Cikislar   Toplami : " & lblcikis.Text)
            End If
            ' Each collection label is rounded to two decimals, written back with CStr, and then
            ' right-justified in 10 characters, again in place.
            If lblntahsilat.Text = "" Then
                lblntahsilat.Text = "0"
            End If
            sayi = CDbl(lblntahsilat.Text)
            sayi = Format(sayi, "#0.00")
            lblntahsilat.Text = CStr(sayi)
            StokKalani = Len(lblntahsilat.Text)
            sayi = 10
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblntahsilat.Text = Strings.Left(lblntahsilat.Text, sayi)
            Else
                lblntahsilat.Text = Space(SayiSayisi) & lblntahsilat.Text
            End If
            If lblnodeme.Text = "" Then
                lblnodeme.Text = "0"
            End If
            sayi = CDbl(lblnodeme.Text)
            sayi = Format(sayi, "#0.00")
            lblnodeme.Text = CStr(sayi)
            StokKalani = Len(lblnodeme.Text)
            sayi = 10
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblnodeme.Text = Strings.Left(lblnodeme.Text, sayi)
            Else
                lblnodeme.Text = Space(SayiSayisi) & lblnodeme.Text
            End If

            If lblnkalan.Text = "" Then
                lblnkalan.Text = "0"
            End If
            sayi = CDbl(lblnkalan.Text)
            sayi = Format(sayi, "#0.00")
            lblnkalan.Text = CStr(sayi)
            StokKalani = Len(lblnkalan.Text)
            sayi = 10
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblnkalan.Text = Strings.Left(lblnkalan.Text, sayi)
            Else
                lblnkalan.Text = Space(SayiSayisi) & lblnkalan.Text
            End If

            If lblvtahsilat.Text = "" Then
                lblvtahsilat.Text = "0"
            End If
            sayi = CDbl(lblvtahsilat.Text)
            sayi = Format(sayi, "#0.00")
            lblvtahsilat.Text = CStr(sayi)
            StokKalani = Len(lblvtahsilat.Text)
            sayi = 10
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblvtahsilat.Text = Strings.Left(lblvtahsilat.Text, sayi)
            Else
                lblvtahsilat.Text = Space(SayiSayisi) & lblvtahsilat.Text
            End If


            If lblvodeme.Text = "" Then
                lblvodeme.Text = "0"
            End If
            sayi = CDbl(lblvodeme.Text)
            sayi = Format(sayi, "#0.00")
            lblvodeme.Text = CStr(sayi)
            StokKalani = Len(lblvodeme.Text)
            sayi = 10
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblvodeme.Text = Strings.Left(lblvodeme.Text, sayi)
            Else
                lblvodeme.Text = Space(SayiSayisi) & lblvodeme.Text
            End If

            If lblvkalan.Text = "" Then
                lblvkalan.Text = "0"
            End If
            sayi = CDbl(lblvkalan.Text)
            sayi = Format(sayi, "#0.00")
            lblvkalan.Text = CStr(sayi)
            StokKalani = Len(lblvkalan.Text)
            sayi = 10
            SayiSayisi = sayi - StokKalani
            If StokKalani > sayi Then
                lblvkalan.Text = Strings.Left(lblvkalan.Text, sayi)
            Else
                lblvkalan.Text = Space(SayiSayisi) & lblvkalan.Text
            End If
            ' The printed values are read back from the padded labels as numbers, so each column
            ' shows the number's own ToString (150.00 prints as "150") and not the padded label
            ' text.
            If chktahsilat.Checked = True Then
                Dim nakittahsilat, visatahsilat, nakitodeme, visaodeme, nakitfark, visafark As Double
                nakittahsilat = CDbl(lblntahsilat.Text)
                nakittahsilat = Format(nakittahsilat, "#0.00")
                visatahsilat = CDbl(lblvtahsilat.Text)
                visatahsilat = Format(visatahsilat, "#0.00")
                nakitodeme = CDbl(lblnodeme.Text)
                nakitodeme = Format(nakitodeme, "#0.00")
                visaodeme = CDbl(lblvodeme.Text)
                visaodeme = Format(visaodeme, "#0.00")
                nakitfark = CDbl(lblnkalan.Text)
                nakitfark = Format(nakitfark, "#0.00")
                visafark = CDbl(lblvkalan.Text)
                visafark = Format(visafark, "#0.00")
                yaziciportu.WriteLine(" ")
                yaziciportu.WriteLine("-----------------------TAHSILAT VE ODEMELER-----------------")
                yaziciportu.WriteLine(" ")
                yaziciportu.WriteLine("             Tahsilat           Odeme           Fark")
                yaziciportu.WriteLine("Nakit     :   " & nakittahsilat.ToString & "         " & nakitodeme.ToString & "          " & nakitfark.ToString)
                yaziciportu.WriteLine("Visa      :   " & visatahsilat.ToString & "         " & visaodeme.ToString & "          " & visafark.ToString)
                yaziciportu.WriteLine("-------------------KASA TÜM HAREKETLER TOPLAMI--------------")
                yaziciportu.WriteLine(" ")
                yaziciportu.WriteLine("             Giren           Çıkan           Bakiye")
                ' The cash movement line uses the undated in and out totals kept by SatisRaporuAl,
                ' not the date-range labels.
                yaziciportu.WriteLine("Nakit     :   " & KasaGirenToplami & "         " & KasaCikanToplami & "          " & KasaFarki)
            End If

            If chksenettahsilat.Checked = True Then
                yaziciportu.WriteLine(" ")
                yaziciportu.WriteLine("----------------------PARCALI SENET TAHSILATI--------------")
                yaziciportu.WriteLine(" ")
                yaziciportu.WriteLine("CARI ADI                           PRTNO         TAHSILAT  ")
                yaziciportu.WriteLine("-----------------------------------------------------------")
                ' Only cash movement rows with a PortfoyNo above 0 are listed, one printed line
                ' per row. This filter stays on the binding source after the report.
                KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Filter = "PortfoyNo>0"
                Dim schsayisi As Integer = 0
                schsayisi = KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Count
                KasaIslemleri.TBLKASAHAREKETLERIBindingSource.MoveFirst()
                For ff = 1 To schsayisi
                    EvrakTahsilatYaz()
                    ' Columns: name 33 characters left-justified, portfolio number 10
                    ' left-justified, amount 10 right-justified, with fixed spaces between them.
                    yaziciportu.WriteLine(CariAdi & "  " & Portfoyno & "   " & Tahsilat)
                    KasaIslemleri.TBLKASAHAREKETLERIBindingSource.MoveNext()
                Next
            End If
        Finally
            ' Runs whether or not a write throws, so the port is released before any exception
            ' leaves this method.
            yaziciportu.Close()
        End Try
        ' Clears the stock card and stock movement filters left by the stock loop and moves the
        ' stock card position back to the first card.
        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        StokKartlari.TBLSTOKKARTLARIBindingSource.MoveFirst()
        Fatura.TBLSTOKHARBindingSource.RemoveFilter()
    End Sub
    ''' <summary>
    ''' Reads the current cash movement row and fills CariAdi, Tahsilat and Portfoyno with
    ''' fixed-width text for one note collection line. Unlike the customer section, the name here is
    ''' not passed through turkcesuzgeci.
    ''' </summary>
    Private Sub EvrakTahsilatYaz()
        Dim drow As DataRowView = KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Current
        CariAdi = drow.Item("CariAdi")
        Dim sayi2 As Double
        Dim sayi2Str As String
        Dim SayiSayisi, yazisayisi As Integer
        sayi2Str = CariAdi
        yazisayisi = Len(sayi2Str)
        sayi2 = 33
        SayiSayisi = sayi2 - yazisayisi
        ' The name is cut or padded on the right to 33 characters; for example, a 10-letter name
        ' gets 23 trailing spaces.
        If yazisayisi > sayi2 Then
            sayi2Str = Strings.Left(sayi2Str, sayi2)
        Else
            sayi2Str = sayi2Str & Space(SayiSayisi)
        End If
        CariAdi = sayi2Str

        ' The Borc column gives the collected amount, rounded to two decimals and right-justified
        ' in 10 characters.
        sayi2 = drow.Item("Borc")
        sayi2 = Format(sayi2, "#0.00")
        sayi2Str = CStr(sayi2)
        yazisayisi = Len(sayi2Str)
        sayi2 = 10
        SayiSayisi = sayi2 - yazisayisi
        If yazisayisi > sayi2 Then
            sayi2Str = Strings.Left(sayi2Str, sayi2)
        Else
            sayi2Str = Space(SayiSayisi) & sayi2Str
        End If
        Tahsilat = sayi2Str

        Dim sayi2pr As String
        ' The portfolio number is left-justified in 10 characters, padded on the right.
        sayi2pr = drow.Item("PortfoyNo")
        yazisayisi = Len(sayi2pr)
        sayi2 = 10
        SayiSayisi = sayi2 - yazisayisi
        If yazisayisi > sayi2 Then
            sayi2pr = Strings.Left(sayi2pr, sayi2)
        Else
            sayi2pr = sayi2pr & Space(SayiSayisi)
        End If
        Portfoyno = sayi2pr
    End Sub
    ''' <summary>
    ''' Finds the balance of the current customer row by filtering this form's own customer card
    ''' binding source to its CariKodu and reading Bakiye from its Current row. It relies on the
    ''' table filled in AlisSatisDetayRaporu_Load.
    ''' </summary>
    Private Sub BakiyeAl()
        Dim Drow4 As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.Current
        Dim bak As DataRowView
        Dim cekirdek As String
        cekirdek = Drow4.Item("CariKodu")
        ' Single quotes in the code are doubled so the filter expression stays valid.
        TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & cekirdek.Replace("'", "''") & "'"
        bak = TBLCARIKARTLARBindingSource.Current
        CariBakiye = bak.Item("Bakiye")

    End Sub
    ''' <summary>
    ''' Prepares one customer line from the current transaction row. When the customer code differs
    ''' from eskicarikodu, every column is queried and formatted and the row is marked "E"; a repeat
    ''' code leaves the fields unchanged and marks the row "H". Each total is rounded to two
    ''' decimals and right-justified; for example, 1234.50 becomes "1234.5" and then "  1234.5" in 8
    ''' characters.
    ''' </summary>
    Private Sub CariBilgiAl()
        Dim drow1 As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.Current
        Dim sayi2 As Double
        Dim SayiSayisi, yazisayisi As Integer
        Dim carikodu As String = drow1.Item("CariKodu")

        If eskicarikodu <> carikodu Then
            yazilacakmi = "E"
            eskicarikodu = carikodu
            CariAdi = drow1.Item("CariAdi")
            ' Turkish letters are replaced with plain letters before padding, so the name length
            ' is measured on the text that gets printed.
            sozcuk = CariAdi
            turkcesuzgeci()
            CariAdi = sozcuk
            yazisayisi = Len(CariAdi)
            ' The name is left-justified in 21 characters, padded on the right or cut.
            sayi2 = 21
            SayiSayisi = sayi2 - yazisayisi
            If yazisayisi > sayi2 Then
                CariAdi = Strings.Left(CariAdi, sayi2)
            Else
                CariAdi = CariAdi & Space(SayiSayisi)
            End If

            SatisToplamlari = ""
            SatisToplamlari = CariIslemler.TBLCARIISLEMLERTableAdapter.CariSatisToplami(carikodu).ToString
            If SatisToplamlari = "" Then
                SatisToplamlari = "0"
            End If
            sayi2 = CDbl(SatisToplamlari)
            sayi2 = Format(sayi2, "#0.00")
            SatisToplamlari = CStr(sayi2)
            yazisayisi = Len(SatisToplamlari)
            sayi2 = 8
            SayiSayisi = sayi2 - yazisayisi
            If yazisayisi > sayi2 Then
                SatisToplamlari = Strings.Left(SatisToplamlari, sayi2)
            Else
                SatisToplamlari = Space(SayiSayisi) & SatisToplamlari
            End If

            Dim adet As Integer
            adet = 0
            ' The collection total is only queried when the customer has at least one collection;
            ' otherwise it falls back to "0".
            adet = CariIslemler.TBLCARIISLEMLERTableAdapter.TahsilatSayisi(carikodu)
            If adet > 0 Then
                TahsilatToplami = CariIslemler.TBLCARIISLEMLERTableAdapter.CariTahsilatToplami(carikodu).ToString
            Else
                TahsilatToplami = ""
            End If

            If TahsilatToplami = "" Then
                TahsilatToplami = "0"
            End If
            sayi2 = CDbl(TahsilatToplami)
            sayi2 = Format(sayi2, "#0.00")
            TahsilatToplami = CStr(sayi2)
            yazisayisi = Len(TahsilatToplami)
            sayi2 = 8
            SayiSayisi = sayi2 - yazisayisi
            If yazisayisi > sayi2 Then
                TahsilatToplami = Strings.Left(TahsilatToplami, sayi2)
            Else
                TahsilatToplami = Space(SayiSayisi) & TahsilatToplami
            End If

            VisaTahsilatToplamlari = ""
            VisaTahsilatToplamlari = CariIslemler.TBLCARIISLEMLERTableAdapter.CariVisaToplami(carikodu).ToString
            If VisaTahsilatToplamlari = "" Then
                VisaTahsilatToplamlari = "0"
            End If
            sayi2 = CDbl(VisaTahsilatToplamlari)
            sayi2 = Format(sayi2, "#0.00")
            VisaTahsilatToplamlari = CStr(sayi2)
            yazisayisi = Len(VisaTahsilatToplamlari)
            ' Visa is given 7 characters, one fewer than the sales and cash columns.
            sayi2 = 7
            SayiSayisi = sayi2 - yazisayisi
            If yazisayisi > sayi2 Then
                VisaTahsilatToplamlari = Strings.Left(VisaTahsilatToplamlari, sayi2)
            Else
                VisaTahsilatToplamlari = Space(SayiSayisi) & VisaTahsilatToplamlari
            End If

            IadeToplamlari = ""
            IadeToplamlari = CariIslemler.TBLCARIISLEMLERTableAdapter.CariSatisIadeToplami(carikodu).ToString
            If IadeToplamlari = "" Then
                IadeToplamlari = "0"
            End If
            sayi2 = CDbl(IadeToplamlari)
            sayi2 = Format(sayi2, "#0.00")
            IadeToplamlari = CStr(sayi2)
            yazisayisi = Len(IadeToplamlari)
            sayi2 = 10
            SayiSayisi = sayi2 - yazisayisi
            If yazisayisi > sayi2 Then
                IadeToplamlari = Strings.Left(IadeToplamlari, sayi2)
            Else
                IadeToplamlari = Space(SayiSayisi) & IadeToplamlari
            End If

            EvrakToplamlari = ""
            ' Notes total comes from the cheque and note form's table adapter, keyed by the same
            ' customer code.
            EvrakToplamlari = CekSenet.TBLCEKSENETTableAdapter.EvrakToplami(carikodu).ToString
            If EvrakToplamlari = "" Then
                EvrakToplamlari = "0"
            End If
            sayi2 = CDbl(EvrakToplamlari)
            sayi2 = Format(sayi2, "#0.00")
            EvrakToplamlari = CStr(sayi2)
            yazisayisi = Len(EvrakToplamlari)
            sayi2 = 7
            SayiSayisi = sayi2 - yazisayisi
            If yazisayisi > sayi2 Then
                EvrakToplamlari = Strings.Left(EvrakToplamlari, sayi2)
            Else
                EvrakToplamlari = Space(SayiSayisi) & EvrakToplamlari
            End If

        Else
            ' A repeat row keeps the previous customer's field values; with "H" the caller skips
            ' printing them.
            yazilacakmi = "H"
        End If

    End Sub
    ''' <summary>
    ''' Replaces the six Turkish lowercase and uppercase letters that have plain ASCII look-alikes
    ''' in the shared sozcuk field, so names print on the serial printer as plain letters; all other
    ''' characters are left as they are.
    ''' </summary>
    Private Sub turkcesuzgeci()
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

    End Sub
    ''' <summary>
    ''' Returns to the main menu and only hides this form, so its fields and labels keep their
    ''' values for the next visit.
    ''' </summary>
    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        AnaMenu.Show()
        Me.Hide()
    End Sub

    Private Sub AlisSatisDetayRaporu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every customer card with the "%" argument; BakiyeAl filters this table to look up
        ' balances.
        Me.TBLCARIKARTLARTableAdapter.TumunuGetir(Me.PocketDataSet.TBLCARIKARTLAR, "%")
        ' The date range defaults to the whole of today: the Date text is joined with a start or
        ' end time, and the combined text is converted back when assigned to Value.
        dtbaslangic.Value = (DateTime.Now.Date) & " 00:00:00"
        dtbitis.Value = (DateTime.Now.Date) & " 23:59:59"
    End Sub

End Class
