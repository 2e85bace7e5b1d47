' Records a route's start and end kilometres, hands out running document numbers from a single
' settings row, and prints the in-stock item list to a serial printer. Yazdir drives printing. It
' narrows the three template tables to design 3, then calls UstBantSablonu, DetayBantSablonu and
' AltBantSablonu. Those methods leave padded text in the class fields B*, S* and A*, and Yazdir
' joins them into printed lines. Most text passes through turkcesuzgeci by way of the shared field
' sozcuk. Sabitler_Load must have filled the tables before any other member reads a binding
' source's Current row.
Imports System.IO.Ports
Imports System
Imports System.Threading
Imports System.Windows.Forms
Imports System.Data

''' <summary>
''' Button1 and the numbering functions read and write the settings row through
''' TBLSABITLERBindingSource.Current. Moving that binding source therefore changes which row they
''' touch.
''' </summary>
Public Class Sabitler
    ''' <summary>
    ''' Shared by every instance of the form. Yazdir assigns a new SerialPort on each call and
    ''' closes it at the end of both the normal path and the failure path.
    ''' </summary>
    Shared yaziciportu As SerialPort
    ''' <summary>
    ''' Header block texts. UstBantSablonu sets each title and value, padded or cut to its template
    ''' width, and Yazdir joins them three per line. The fields keep their values between calls, so
    ''' a block left unset after a failed template read prints its last value.
    ''' </summary>
    Dim B1Baslik, B2Baslik, B3Baslik, B4Baslik, B5Baslik, B6Baslik, B7Baslik, B8Baslik, B9Baslik, B10Baslik As String
    Dim B11Baslik, B12Baslik, B13Baslik, B14Baslik, B15Baslik, B16Baslik, B17Baslik, B18Baslik, B19Baslik, B20Baslik As String
    Dim B21Baslik, B22Baslik, B23Baslik, B24Baslik, B25Baslik, B26Baslik, B27Baslik, B28Baslik, B29Baslik, B30Baslik As String
    Dim B1Veri, B2Veri, B3Veri, B4Veri, B5Veri, B6Veri, B7Veri, B8Veri, B9Veri, B10Veri As String
    Dim B11Veri, B12Veri, B13Veri, B14Veri, B15Veri, B16Veri, B17Veri, B18Veri, B19Veri, B20Veri As String
    Dim B21Veri, B22Veri, B23Veri, B24Veri, B25Veri, B26Veri, B27Veri, B28Veri, B29Veri, B30Veri As String
    ''' <summary>
    ''' Detail columns for one stock line. DetayBantSablonu rebuilds them for each item just before
    ''' Yazdir writes that line.
    ''' </summary>
    Dim S1Baslik, S2Baslik, S3Baslik, S4Baslik, S5Baslik, S6Baslik, S7Baslik, S8Baslik, S9Baslik, S10Baslik, S11Baslik As String
    Dim S1Veri, S2Veri, S3Veri, S4Veri, S5Veri, S6Veri, S7Veri, S8Veri, S9Veri, S10Veri, S11Veri As String
    ''' <summary>
    ''' Footer block titles, set and padded by AltBantSablonu each time the footer is printed.
    ''' </summary>
    Dim A1Baslik, A2Baslik, A3Baslik, A4Baslik, A5Baslik, A6Baslik, A7Baslik, A8Baslik, A9Baslik, A10Baslik, A11Baslik, A12Baslik, A13Baslik As String
    Dim A14Baslik, A15Baslik, A16Baslik, A17Baslik, A18Baslik, A19Baslik, A20Baslik, A21Baslik, A22Baslik, A23Baslik, A24BAslik, A25Baslik As String
    ''' <summary>
    ''' Footer values. Nine of them (A1, A3, A5, A7, A9, A11, A14, A17 and A20) are only padded in
    ''' AltBantSablonu and never assigned there, so they carry whatever the field already holds.
    ''' </summary>
    Dim A1Veri, A2Veri, A3Veri, A4Veri, A5Veri, A6Veri, A7Veri, A8Veri, A9Veri, A10Veri, A11Veri, A12Veri, A13Veri As String
    Dim A14Veri, A15Veri, A16Veri, A17Veri, A18Veri, A19Veri, A20Veri, A21Veri, A22Veri, A23Veri, A24Veri, A25Veri As String
    Dim yazi As String
    ''' <summary>
    ''' In/out slot for turkcesuzgeci. A caller copies text in, calls the method, then copies the
    ''' result back. Because the field is shared, a second conversion must not start before the
    ''' first result has been read.
    ''' </summary>
    Dim sozcuk As String
    ''' <summary>
    ''' Set by txtkm_KeyDown and read by the KeyPress raised for the same key. This lets the
    ''' rejection decision carry from one event to the next.
    ''' </summary>
    Dim nonNumberEntered As Boolean = False
    ''' <summary>
    ''' Fills the settings table, the three printer template tables and two more tables of
    ''' PocketDataSet. Without these fills, Current on the template and settings binding sources has
    ''' no row, and Yazdir, Button1 and the numbering functions fail.
    ''' </summary>
    Private Sub Sabitler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TBLSABITLERTableAdapter.Fill(Me.PocketDataSet.TBLSABITLER)
        Me.TBLYAZICIUSTTASARIMTableAdapter.Fill(Me.PocketDataSet.TBLYAZICIUSTTASARIM)
        Me.TBLYAZICIDETAYTASARIMTableAdapter.Fill(Me.PocketDataSet.TBLYAZICIDETAYTASARIM)
        Me.TBLYAZICIALTTASARIMTableAdapter.Fill(Me.PocketDataSet.TBLYAZICIALTTASARIM)
        Me.TBLYETKILERTableAdapter.Fill(Me.PocketDataSet.TBLYETKILER)
        Me.TBLFIYATGRUPTableAdapter.Fill(Me.PocketDataSet.TBLFIYATGRUP)
    End Sub

    ''' <summary>
    ''' Leaves without recording any kilometres. It deletes DalviNia.txt from the current working
    ''' directory and ends the application.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        System.IO.File.Delete("DalviNia.txt")
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Saves the kilometre reading from txtkm into the settings row. Label1's text chooses the
    ''' mode. The start prompt stores RutBaslangicKm and opens AnaMenu. The end prompt checks the
    ''' reading against the start, stores RutBitisKm and quits. Any conversion or save failure lands
    ''' in the catch.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim KmRow As DataRowView
            Dim BaslangicKm, BitisKm As Double
            ' txtkm_LostFocus turns an empty box into "0". Blank input and zero input both end
            ' here, and Label1's own prompt is shown again as the message.
            If txtkm.Text = "0" Then
                MsgBox(Label1.Text)

            Else
                ' Both branches edit the row at the binding source's current position. Nothing in
                ' this handler repositions it, so a numbering function that ran MoveFirst earlier
                ' decides the row.
                KmRow = TBLSABITLERBindingSource.Current
                ' The branch matches Label1's exact text, so rewording the label disables it. The
                ' label is unchanged after this branch, so the end-km test below is false and
                ' control falls through to the end.
                If Label1.Text = "Rut Başlangıç Km Giriniz" Then

                    ' The text is assigned straight into the column. The DataRow converts it to
                    ' the column's type, and a non-numeric entry throws there and reaches the
                    ' catch.
                    KmRow.Item("RutBaslangicKm") = txtkm.Text

                    ' EndEdit commits the pending row edit so Update can see it, and Update writes
                    ' it to the database. AcceptChanges then marks every table in PocketDataSet as
                    ' unchanged, including any other table that still holds unsaved edits.
                    TBLSABITLERBindingSource.EndEdit()
                    TBLSABITLERTableAdapter.Update(Me.PocketDataSet.TBLSABITLER)
                    PocketDataSet.AcceptChanges()

                    ' The controls and the form are hidden rather than closed. The instance stays
                    ' alive with its filled tables, so later calls such as Yazdir and the
                    ' numbering functions can still use it.
                    AnaMenu.Show()
                    Me.Label1.Visible = False
                    Me.txtkm.Visible = False
                    Me.Button1.Visible = False
                    Me.Button2.Visible = False
                    Me.Hide()
                End If
                If Label1.Text = "Rut Bitiş Km Giriniz" Then
                    ' Both readings become Double through implicit conversion, so a DBNull start
                    ' value or non-numeric text throws. Example: a start of 1200 and an end of
                    ' 1185 is rejected with the message; an end of 1250 is saved and the
                    ' application exits.
                    BaslangicKm = KmRow.Item("RutBaslangicKm")
                    BitisKm = txtkm.Text
                    If BitisKm < BaslangicKm Then
                        MsgBox("Bitiş Km'si Başlangıç Km'sinden Küçük Olamaz!")
                    Else
                        ' The Double is stored back as the end reading. The row is then saved with
                        ' the same EndEdit, Update and AcceptChanges sequence as the start
                        ' reading.
                        KmRow.Item("RutBitisKm") = BitisKm

                        TBLSABITLERBindingSource.EndEdit()
                        TBLSABITLERTableAdapter.Update(Me.PocketDataSet.TBLSABITLER)
                        PocketDataSet.AcceptChanges()
                        ' Both exit paths, here and in Button2, delete DalviNia.txt before
                        ' quitting. File.Delete does not throw when the file is absent.
                        System.IO.File.Delete("DalviNia.txt")
                        Application.Exit()
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any exception in the handler comes here, including a failed database update, not
            ' only text that is not a number.
            MsgBox("Geçerli Bir Km Bilgisi Giriniz")
        End Try
    End Sub
    ''' <summary>
    ''' Turning a blank box into "0" lets Button1 treat it as no entry instead of a failed
    ''' conversion. Switching klavye off mirrors GotFocus switching it on.
    ''' </summary>
    Private Sub txtkm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkm.LostFocus
        If Me.txtkm.Text = "" Then
            Me.txtkm.Text = "0"
        End If
        klavye.Enabled = False
    End Sub
    ''' <summary>
    ''' Prints each stock card with StokAdedi above 0 to the serial port named in the settings row,
    ''' laid out by design 3 of the three template tables. Each page gets a top margin, header lines
    ''' and item lines. After the last item come filler lines, the footer and the bottom margin. The
    ''' whole run happens on the calling thread, so the form does not respond until it ends.
    ''' </summary>
    Public Sub Yazdir()
        Cursor.Current = Cursors.WaitCursor
        ' Show followed by Hide makes StokKartlari load. Its Load event has then run before its
        ' table adapter and binding source are used below, and the form is not left on screen.
        StokKartlari.Show()
        StokKartlari.Hide()
        ' All three templates are narrowed to TasarimNo=3, so each Current read below is the first
        ' design-3 row of its table. If a table has no such row, Current is Nothing and the first
        ' Item call on it throws into the catch.
        TBLYAZICIUSTTASARIMBindingSource.Filter = "TasarimNo=3"
        TBLYAZICIDETAYTASARIMBindingSource.Filter = "TasarimNo=3"
        TBLYAZICIALTTASARIMBindingSource.Filter = "TasarimNo=3"

        ' KalemSayisi is the total number of printed items and SayfaKalemSayisi the count on the
        ' current page. KalemSayisi3 is the number of filler lines, and AyrikKalemSiraNo is its
        ' loop counter.
        Dim KalemSayisi, KalemSayisi3, AyrikKalemSiraNo, SayfaKalemSayisi As Integer

        Dim Sabitler As DataRowView
        Dim UstBaslikSablon As DataRowView
        Dim AltBaslikSablon As DataRowView
        Dim DetayBaslikSablon As DataRowView
        Dim myenc As StringComparer = System.StringComparer.OrdinalIgnoreCase

        ' Every one of these Current rows is taken once, before the Try. The template methods
        ' called later read Current again themselves.
        Sabitler = TBLSABITLERBindingSource.Current

        UstBaslikSablon = TBLYAZICIUSTTASARIMBindingSource.Current

        DetayBaslikSablon = TBLYAZICIDETAYTASARIMBindingSource.Current

        AltBaslikSablon = TBLYAZICIALTTASARIMBindingSource.Current

        ' Every failure in this block ends in the same catch with the printer message. That covers
        ' a bad port name, a write timeout, a missing template row and a DBNull margin value
        ' alike.
        Try
            yaziciportu = New SerialPort
            ' The port name comes from the YaziciPortu column of the settings row, for example
            ' COM1. An unknown or busy port makes Open throw.
            yaziciportu.PortName = Sabitler.Item("YaziciPortu") 'parametreden alıyoruz
            ' The port is set to 9600 baud, 8 data bits, no parity, one stop bit and no handshake.
            ' With the 500 ms write timeout, WriteLine throws TimeoutException if the port cannot
            ' take the text in time, which stops the printout at that line.
            yaziciportu.BaudRate = 9600
            yaziciportu.Parity = Parity.None
            yaziciportu.DataBits = 8
            yaziciportu.StopBits = StopBits.One
            yaziciportu.Handshake = Handshake.None
            yaziciportu.ReadTimeout = 500
            yaziciportu.WriteTimeout = 500

            yaziciportu.Open()

            ' SayfaUstBosluk blank lines form the top margin, and a value of 0 prints none. Each
            ' WriteLine sends its text followed by the port's NewLine sequence.
            For i = 1 To UstBaslikSablon.Item("SayfaUstBosluk")
                yaziciportu.WriteLine(" ")
            Next
            ' Rebuilds B1 to B30 before this first page. The later page-break call rebuilds them
            ' again, so the time in B21, and any date or time chosen through DegerEkle, reflect
            ' when each page is built.
            UstBantSablonu()

            ' Each header line holds three blocks, each built as Space(BnBosluk) + title + value.
            ' Example: B1Bosluk 2, a title "No" fitted to 4 and a value "123" fitted to 5 give "
            ' No  123  ", which is 11 characters.
            yaziciportu.WriteLine(Space(UstBaslikSablon.Item("B1Bosluk")) + B1Baslik + B1Veri + Space(UstBaslikSablon.Item("B2Bosluk")) + B2Baslik + B2Veri + Space(UstBaslikSablon.Item("B3Bosluk")) + B3Baslik + B3Veri)
            yaziciportu.WriteLine(Space(UstBaslikSablon.Item("B4Bosluk")) + B4Baslik + B4Veri + Space(UstBaslikSablon.Item("B5Bosluk")) + B5Baslik + B5Veri + Space(UstBaslikSablon.Item("B6Bosluk")) + B6Baslik + B6Veri)
            yaziciportu.WriteLine(Space(UstBaslikSablon.Item("B7Bosluk")) + B7Baslik + B7Veri + Space(UstBaslikSablon.Item("B8Bosluk")) + B8Baslik + B8Veri + Space(UstBaslikSablon.Item("B9Bosluk")) + B9Baslik + B9Veri)
            yaziciportu.WriteLine(Space(UstBaslikSablon.Item("B10Bosluk")) + B10Baslik + B10Veri + Space(UstBaslikSablon.Item("B11Bosluk")) + B11Baslik + B11Veri + Space(UstBaslikSablon.Item("B12Bosluk")) + B12Baslik + B12Veri)
            yaziciportu.WriteLine(Space(UstBaslikSablon.Item("B13Bosluk")) + B13Baslik + B13Veri + Space(UstBaslikSablon.Item("B14Bosluk")) + B14Baslik + B14Veri + Space(UstBaslikSablon.Item("B15Bosluk")) + B15Baslik + B15Veri)
            ' UstBlokArasi blank lines separate the first five header lines from the optional
            ' second group. They are written even when the second group is skipped.
            For i = 1 To UstBaslikSablon.Item("UstBlokArasi")
                yaziciportu.WriteLine(" ")
            Next
            ' Only an UstBlokSayisi above 5 prints blocks 16 to 30. A value of 5 or less leaves
            ' those blocks built but not printed.
            If UstBaslikSablon.Item("UstBlokSayisi") > 5 Then
                yaziciportu.WriteLine((Space(UstBaslikSablon.Item("B16Bosluk")) + B16Baslik + B16Veri + Space(UstBaslikSablon.Item("B17Bosluk")) + B17Baslik + B17Veri + Space(UstBaslikSablon.Item("B18Bosluk")) + B18Baslik + B18Veri))
                yaziciportu.WriteLine((Space(UstBaslikSablon.Item("B19Bosluk")) + B19Baslik + B19Veri + Space(UstBaslikSablon.Item("B20Bosluk")) + B20Baslik + B20Veri + Space(UstBaslikSablon.Item("B21Bosluk")) + B21Baslik + B21Veri))
                yaziciportu.WriteLine((Space(UstBaslikSablon.Item("B22Bosluk")) + B22Baslik + B22Veri + Space(UstBaslikSablon.Item("B23Bosluk")) + B23Baslik + B23Veri + Space(UstBaslikSablon.Item("B24Bosluk")) + B24Baslik + B24Veri))
                yaziciportu.WriteLine((Space(UstBaslikSablon.Item("B25Bosluk")) + B25Baslik + B25Veri + Space(UstBaslikSablon.Item("B26Bosluk")) + B26Baslik + B26Veri + Space(UstBaslikSablon.Item("B27Bosluk")) + B27Baslik + B27Veri))
                yaziciportu.WriteLine((Space(UstBaslikSablon.Item("B28Bosluk")) + B28Baslik + B28Veri + Space(UstBaslikSablon.Item("B29Bosluk")) + B29Baslik + B29Veri + Space(UstBaslikSablon.Item("B30Bosluk")) + B30Baslik + B30Veri))
            End If
            ' BlokArasi blank lines separate the header from the first item line.
            For i = 1 To UstBaslikSablon.Item("BlokArasi")
                yaziciportu.WriteLine(" ")
            Next

            ' KalemSayisi is overwritten with the filtered count just below. SayfaKalemSayisi
            ' starts at zero so the first page's break comes after a full page of items.
            KalemSayisi = 0
            SayfaKalemSayisi = 0
            ' Only items with StokAdedi above 0 are printed. The count is taken after filtering,
            ' and the filter stays on until RemoveFilter after the footer. The table is refilled
            ' first offline, since stock searches and saves leave only some of the cards in it.
            If Not Login.chkonlineaktif.Checked Then StokKartlari.TBLSTOKKARTLARITableAdapter.Fill(StokKartlari.PocketDataSet.TBLSTOKKARTLARI)
            StokKartlari.TBLSTOKKARTLARIBindingSource.Filter = "StokAdedi>0"
            KalemSayisi = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
            ' MoveFirst puts the filtered list on its first card. DetayBantSablonu reads Current,
            ' and the MoveNext after each line advances it, so items print in the binding source's
            ' order.
            StokKartlari.TBLSTOKKARTLARIBindingSource.MoveFirst()
            For i = 1 To KalemSayisi
                SayfaKalemSayisi = SayfaKalemSayisi + 1
                ' Refreshes S1 to S11 from the card at the current position. The write that
                ' follows must come after this call, or it would print the previous item's
                ' columns.
                DetayBantSablonu()
                ' A detail line has eleven columns, each Space(SnBosluk) + value. S5 to S11 are
                ' blanks of their template width, so they only add spacing.
                yaziciportu.WriteLine(Space(DetayBaslikSablon.Item("S1Bosluk")) + S1Veri + Space(DetayBaslikSablon.Item("S2Bosluk")) + S2Veri + Space(DetayBaslikSablon.Item("S3Bosluk")) + S3Veri + Space(DetayBaslikSablon.Item("S4Bosluk")) + S4Veri + Space(DetayBaslikSablon.Item("S5Bosluk")) + S5Veri + Space(DetayBaslikSablon.Item("S6Bosluk")) + S6Veri + Space(DetayBaslikSablon.Item("S7Bosluk")) + S7Veri + Space(DetayBaslikSablon.Item("S8Bosluk")) + S8Veri + Space(DetayBaslikSablon.Item("S9Bosluk")) + S9Veri + Space(DetayBaslikSablon.Item("S10Bosluk")) + S10Veri + Space(DetayBaslikSablon.Item("S11Bosluk")) + S11Veri)

                ' Advances to the next card for the next pass. The page-break test that follows
                ' uses the counters, not the position.
                StokKartlari.TBLSTOKKARTLARIBindingSource.MoveNext()


                ' A page break happens once the page holds the template's KalemSayisi items. It
                ' writes the bottom margin, the next page's top margin and the date lines, then
                ' only the first five header lines and the BlokArasi gap. The second header group
                ' and UstBlokArasi are not repeated. A KalemSayisi of 0 never matches, because the
                ' counter is at least 1 here, so no breaks occur. The break is skipped after the
                ' last item, so an evenly dividing item count adds no extra page.
                If SayfaKalemSayisi = DetayBaslikSablon.Item("KalemSayisi") AndAlso i < KalemSayisi Then
                    ' Writes the bottom margin of the finished page and then the top margin of the
                    ' next one. Together they stand in for a form feed.
                    For SayfaDongu = 1 To AltBaslikSablon.Item("SayfaAltBosluk")
                        yaziciportu.WriteLine(" ")
                    Next

                    For SayfaDongu = 1 To UstBaslikSablon.Item("SayfaUstBosluk")
                        yaziciportu.WriteLine(" ")
                    Next

                    ' Prints the first ten characters of DateTime.Now.ToString, indented 49
                    ' spaces, and prints it twice. With a dd.MM.yyyy short date those ten
                    ' characters are exactly the date. The first page does not get these two
                    ' lines.
                    yaziciportu.WriteLine(Space(49) + Microsoft.VisualBasic.Left(DateTime.Now.ToString, 10))

                    yaziciportu.WriteLine(Space(49) + Microsoft.VisualBasic.Left(DateTime.Now.ToString, 10))

                    ' This uses Write, not WriteLine. The space becomes a prefix of the first
                    ' reprinted header line, which moves it one column right compared with the
                    ' first page.
                    yaziciportu.Write(" ")

                    ' Rebuilds the header blocks for this page, including the current time in B21.
                    UstBantSablonu()

                    yaziciportu.WriteLine(Space(UstBaslikSablon.Item("B1Bosluk")) + B1Baslik + B1Veri + Space(UstBaslikSablon.Item("B2Bosluk")) + B2Baslik + B2Veri + Space(UstBaslikSablon.Item("B3Bosluk")) + B3Baslik + B3Veri)
                    yaziciportu.WriteLine(Space(UstBaslikSablon.Item("B4Bosluk")) + B4Baslik + B4Veri + Space(UstBaslikSablon.Item("B5Bosluk")) + B5Baslik + B5Veri + Space(UstBaslikSablon.Item("B6Bosluk")) + B6Baslik + B6Veri)
                    yaziciportu.WriteLine(Space(UstBaslikSablon.Item("B7Bosluk")) + B7Baslik + B7Veri + Space(UstBaslikSablon.Item("B8Bosluk")) + B8Baslik + B8Veri + Space(UstBaslikSablon.Item("B9Bosluk")) + B9Baslik + B9Veri)
                    yaziciportu.WriteLine(Space(UstBaslikSablon.Item("B10Bosluk")) + B10Baslik + B10Veri + Space(UstBaslikSablon.Item("B11Bosluk")) + B11Baslik + B11Veri + Space(UstBaslikSablon.Item("B12Bosluk")) + B12Baslik + B12Veri)
                    yaziciportu.WriteLine(Space(UstBaslikSablon.Item("B13Bosluk")) + B13Baslik + B13Veri + Space(UstBaslikSablon.Item("B14Bosluk")) + B14Baslik + B14Veri + Space(UstBaslikSablon.Item("B15Bosluk")) + B15Baslik + B15Veri)
                    ' The same BlokArasi gap as on the first page separates the repeated header
                    ' from the next items.
                    For SayfaDongu = 1 To UstBaslikSablon.Item("BlokArasi")
                        yaziciportu.WriteLine(" ")
                    Next
                    ' Resetting the per-page count makes the next break come after another
                    ' KalemSayisi items.
                    SayfaKalemSayisi = 0
                End If

            Next i

            KalemSayisi3 = 0

            ' The filler is the template's KalemSayisi minus the total item count. Example: 20 per
            ' page and 7 items gives 13 blank lines, which places the footer where a full page
            ' would. The total is used rather than the last page's items, so 25 items gives -5 and
            ' the loop writes nothing.
            KalemSayisi3 = DetayBaslikSablon.Item("KalemSayisi") - KalemSayisi
            For AyrikKalemSiraNo = 1 To KalemSayisi3
                yaziciportu.WriteLine(" ")
            Next AyrikKalemSiraNo

            ' One blank line, then AltBantSablonu builds the footer blocks. Each 750 ms Sleep
            ' blocks the calling thread. Six pauses in the first footer part add 4.5 s, and the
            ' second group adds 3 s more.
            yaziciportu.WriteLine(" ")
            Thread.Sleep(750)
            AltBantSablonu()
            Thread.Sleep(750)

            ' The first five footer lines hold two blocks each, Space(AnBosluk) + title + value.
            ' AltBantSablonu has already right-aligned the values.
            yaziciportu.WriteLine(Space(AltBaslikSablon.Item("A1Bosluk")) + A1Baslik + A1Veri + Space(AltBaslikSablon.Item("A2Bosluk")) + A2Baslik + A2Veri)
            Thread.Sleep(750)
            yaziciportu.WriteLine(Space(AltBaslikSablon.Item("A3Bosluk")) + A3Baslik + A3Veri + Space(AltBaslikSablon.Item("A4Bosluk")) + A4Baslik + A4Veri)
            Thread.Sleep(750)
            yaziciportu.WriteLine(Space(AltBaslikSablon.Item("A5Bosluk")) + A5Baslik + A5Veri + Space(AltBaslikSablon.Item("A6Bosluk")) + A6Baslik + A6Veri)
            Thread.Sleep(750)
            yaziciportu.WriteLine(Space(AltBaslikSablon.Item("A7Bosluk")) + A7Baslik + A7Veri + Space(AltBaslikSablon.Item("A8Bosluk")) + A8Baslik + A8Veri)
            Thread.Sleep(750)
            yaziciportu.WriteLine(Space(AltBaslikSablon.Item("A9Bosluk")) + A9Baslik + A9Veri + Space(AltBaslikSablon.Item("A10Bosluk")) + A10Baslik + A10Veri)

            ' AltBlokBosluk blank lines separate the two footer groups. They are written even when
            ' the second group is skipped.
            For i = 1 To AltBaslikSablon.Item("AltBlokBosluk")
                yaziciportu.WriteLine(" ")
            Next
            ' Only an AltBlokSayisi above 5 prints A11 to A25, three blocks per line, with a pause
            ' before each line after the first.
            If AltBaslikSablon.Item("AltBlokSayisi") > 5 Then
                yaziciportu.WriteLine((Space(AltBaslikSablon.Item("A11Bosluk")) + A11Baslik + A11Veri + Space(AltBaslikSablon.Item("A12Bosluk")) + A12Baslik + A12Veri + Space(AltBaslikSablon.Item("A13Bosluk")) + A13Baslik + A13Veri))
                Thread.Sleep(750)
                yaziciportu.WriteLine((Space(AltBaslikSablon.Item("A14Bosluk")) + A14Baslik + A14Veri + Space(AltBaslikSablon.Item("A15Bosluk")) + A15Baslik + A15Veri + Space(AltBaslikSablon.Item("A16Bosluk")) + A16Baslik + A16Veri))

                Thread.Sleep(750)
                yaziciportu.WriteLine((Space(AltBaslikSablon.Item("A17Bosluk")) + A17Baslik + A17Veri + Space(AltBaslikSablon.Item("A18Bosluk")) + A18Baslik + A18Veri + Space(AltBaslikSablon.Item("A19Bosluk")) + A19Baslik + A19Veri))

                Thread.Sleep(750)
                yaziciportu.WriteLine((Space(AltBaslikSablon.Item("A20Bosluk")) + A20Baslik + A20Veri + Space(AltBaslikSablon.Item("A21Bosluk")) + A21Baslik + A21Veri + Space(AltBaslikSablon.Item("A22Bosluk")) + A22Baslik + A22Veri))

                Thread.Sleep(750)
                yaziciportu.WriteLine((Space(AltBaslikSablon.Item("A23Bosluk")) + A23Baslik + A23Veri + Space(AltBaslikSablon.Item("A24Bosluk")) + A24BAslik + A24Veri + Space(AltBaslikSablon.Item("A25Bosluk")) + A25Baslik + A25Veri))

            End If

            ' SayfaAltBosluk blank lines form the bottom margin of the last page, matching the
            ' margin used at page breaks.
            For SayfaDongu = 1 To AltBaslikSablon.Item("SayfaAltBosluk")
                yaziciportu.WriteLine(" ")
            Next
            ' The port is closed before the filter is removed. Only this success path removes the
            ' StokAdedi>0 filter from StokKartlari's binding source and restores its full list.
            yaziciportu.Close()
            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ' Close also runs when the port never opened, and returns the cursor to normal. The
            ' message is the same whatever caused the failure, and the stock filter set earlier
            ' stays on StokKartlari's binding source.
            yaziciportu.Close()
            Cursor.Current = Cursors.Default
            MsgBox("Yazıcı Bağlantısı Yok")
            Exit Sub

        End Try
    End Sub
    ''' <summary>
    ''' Resolves a template value. The names IslemTarihi, IslemSaati and TicaretSicilNo give the
    ''' current date, the current hh:mm time and Login's TicaretSicilNo. Any other name is read as a
    ''' column of the given row. If that read fails, a message names the field and the function
    ''' returns Nothing, which makes the caller's turkcesuzgeci throw and ends UstBantSablonu
    ''' through its catch.
    ''' </summary>
    Private Function DegerEkle(ByVal Tablo As DataRowView, ByVal Alan As String) As String

        Try
            If Alan = "IslemTarihi" Then
                ' This is the same first-ten-characters date as on the page-break lines in Yazdir,
                ' so its result depends on the culture's date format.
                DegerEkle = Microsoft.VisualBasic.Left(DateTime.Now.ToString, 10)
                Exit Function
            End If
            If Alan = "IslemSaati" Then
                ' TimeSpan.ToString gives hh:mm:ss followed by fractions of a second. The first
                ' five characters are the hours and minutes, for example 14:07.
                DegerEkle = Microsoft.VisualBasic.Left(DateTime.Now.TimeOfDay.ToString, 5)
                Exit Function
            End If
            If Alan = "TicaretSicilNo" Then
                ' Read from the Login form at the moment the header is built, not taken from the
                ' template row.
                DegerEkle = Login.TicaretSicilNo
                Exit Function
            End If
            ' Assigning the column to a String result throws for DBNull or for an unknown column
            ' name, and both cases go to the catch.
            DegerEkle = Tablo.Item(Alan)
        Catch ex As Exception
            MessageBox.Show("Tasarımda " & Alan & " Alan değeri bulunamadı !")
        End Try

    End Function

    ''' <summary>
    ''' Builds the thirty header blocks from the current design-3 top template. Each title comes
    ''' from BnBaslik and is padded with trailing spaces or cut to BnBaslikUzunluk. Each value goes
    ''' through turkcesuzgeci and is fitted to BnVeriUzunluk the same way. A throw anywhere, such as
    ''' a DBNull column converted to String, shows a message and leaves the remaining blocks with
    ''' their previous values, which Yazdir still prints.
    ''' </summary>
    Private Sub UstBantSablonu()

        Try
            Dim Veri, SabitMetin, BosDeger As String
            Dim TextUzunlugu, Uzunluk, BosUzunluk As Integer
            Dim UstBaslikSablon As DataRowView

            ' The template row is read again here instead of being passed in from Yazdir. Both
            ' reads give the same row because the TasarimNo filter is already set.
            UstBaslikSablon = TBLYAZICIUSTTASARIMBindingSource.Current

            BosDeger = ""

            ' B1's value is always this fixed text. turkcesuzgeci turns its Turkish letters into
            ' ASCII before it is fitted.
            SabitMetin = "Muhtelif Müşterilere Satılmak Üzere"

            ' Every block uses the same fitting rule. BosUzunluk is the width minus the length; a
            ' longer text is cut with Left, otherwise spaces are added on the right. Example: at
            ' width 8, "Toplam" becomes "Toplam" plus two spaces, and "Musteri Adi" becomes
            ' "Musteri ".
            B1Baslik = UstBaslikSablon.Item("B1Baslik")
            TextUzunlugu = Len(B1Baslik)
            Uzunluk = UstBaslikSablon.Item("B1BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B1Baslik = Microsoft.VisualBasic.Left(B1Baslik, Uzunluk)
            Else
                B1Baslik = B1Baslik + Space(BosUzunluk)
            End If

            Veri = UstBaslikSablon.Item("B1Veri")
            B1Veri = SabitMetin
            ' The text goes into sozcuk, is converted, and is read back before its length is
            ' measured. Each replacement swaps one character for one, so the width check is
            ' unaffected.
            sozcuk = B1Veri
            turkcesuzgeci()
            B1Veri = sozcuk
            TextUzunlugu = Len(B1Veri)
            Uzunluk = UstBaslikSablon.Item("B1VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B1Veri = Microsoft.VisualBasic.Left(B1Veri, Uzunluk)
            Else
                B1Veri = B1Veri + Space(BosUzunluk)
            End If

            B2Baslik = UstBaslikSablon.Item("B2Baslik")
            TextUzunlugu = Len(B2Baslik)
            Uzunluk = UstBaslikSablon.Item("B2BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B2Baslik = Microsoft.VisualBasic.Left(B2Baslik, Uzunluk)
            Else
                B2Baslik = B2Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B2Veri")
            ' B2, B4, B5, B7, B8, B10, B11, B13 and B14 get an empty value, so each of their value
            ' parts is just BnVeriUzunluk spaces.
            B2Veri = ""
            sozcuk = B2Veri
            turkcesuzgeci()
            B2Veri = sozcuk
            TextUzunlugu = Len(B2Veri)
            Uzunluk = UstBaslikSablon.Item("B2VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B2Veri = Microsoft.VisualBasic.Left(B2Veri, Uzunluk)
            Else
                B2Veri = B2Veri + Space(BosUzunluk)
            End If

            B3Baslik = UstBaslikSablon.Item("B3Baslik")
            TextUzunlugu = Len(B3Baslik)
            Uzunluk = UstBaslikSablon.Item("B3BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B3Baslik = Microsoft.VisualBasic.Left(B3Baslik, Uzunluk)
            Else
                B3Baslik = B3Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B3Veri")
            ' B3, B6, B9, B12 and B15 treat their template value as a field name for DegerEkle.
            ' For example, IslemSaati prints the current time, while an ordinary column name
            ' prints that column of the same template row.
            B3Veri = DegerEkle(UstBaslikSablon, Veri)
            sozcuk = B3Veri
            turkcesuzgeci()
            B3Veri = sozcuk
            TextUzunlugu = Len(B3Veri)
            Uzunluk = UstBaslikSablon.Item("B3VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B3Veri = Microsoft.VisualBasic.Left(B3Veri, Uzunluk)
            Else
                B3Veri = B3Veri + Space(BosUzunluk)
            End If

            B4Baslik = UstBaslikSablon.Item("B4Baslik")
            TextUzunlugu = Len(B4Baslik)
            Uzunluk = UstBaslikSablon.Item("B4BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B4Baslik = Microsoft.VisualBasic.Left(B4Baslik, Uzunluk)
            Else
                B4Baslik = B4Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B4Veri")
            B4Veri = ""
            sozcuk = B4Veri
            turkcesuzgeci()
            B4Veri = sozcuk
            TextUzunlugu = Len(B4Veri)
            Uzunluk = UstBaslikSablon.Item("B4VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B4Veri = Microsoft.VisualBasic.Left(B4Veri, Uzunluk)
            Else
                B4Veri = B4Veri + Space(BosUzunluk)
            End If

            B5Baslik = UstBaslikSablon.Item("B5Baslik")
            TextUzunlugu = Len(B5Baslik)
            Uzunluk = UstBaslikSablon.Item("B5BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B5Baslik = Microsoft.VisualBasic.Left(B5Baslik, Uzunluk)
            Else
                B5Baslik = B5Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B5Veri")
            B5Veri = ""
            sozcuk = B5Veri
            turkcesuzgeci()
            B5Veri = sozcuk
            TextUzunlugu = Len(B5Veri)
            Uzunluk = UstBaslikSablon.Item("B5VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B5Veri = Microsoft.VisualBasic.Left(B5Veri, Uzunluk)
            Else
                B5Veri = B5Veri + Space(BosUzunluk)
            End If

            B6Baslik = UstBaslikSablon.Item("B6Baslik")
            TextUzunlugu = Len(B6Baslik)
            Uzunluk = UstBaslikSablon.Item("B6BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B6Baslik = Microsoft.VisualBasic.Left(B6Baslik, Uzunluk)
            Else
                B6Baslik = B6Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B6Veri")
            ' The DegerEkle result is converted and fitted exactly like the other values. If
            ' DegerEkle failed, the Nothing it returns makes the turkcesuzgeci call throw.
            B6Veri = DegerEkle(UstBaslikSablon, Veri)

            sozcuk = B6Veri
            turkcesuzgeci()
            B6Veri = sozcuk

            TextUzunlugu = Len(B6Veri)
            Uzunluk = UstBaslikSablon.Item("B6VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B6Veri = Microsoft.VisualBasic.Left(B6Veri, Uzunluk)
            Else
                B6Veri = B6Veri + Space(BosUzunluk)
            End If

            B7Baslik = UstBaslikSablon.Item("B7Baslik")
            TextUzunlugu = Len(B7Baslik)
            Uzunluk = UstBaslikSablon.Item("B7BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B7Baslik = Microsoft.VisualBasic.Left(B7Baslik, Uzunluk)
            Else
                B7Baslik = B7Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B7Veri")
            B7Veri = ""
            sozcuk = B7Veri
            turkcesuzgeci()
            B7Veri = sozcuk
            TextUzunlugu = Len(B7Veri)
            Uzunluk = UstBaslikSablon.Item("B7VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B7Veri = Microsoft.VisualBasic.Left(B7Veri, Uzunluk)
            Else
                B7Veri = B7Veri + Space(BosUzunluk)
            End If

            B8Baslik = UstBaslikSablon.Item("B8Baslik")
            TextUzunlugu = Len(B8Baslik)
            Uzunluk = UstBaslikSablon.Item("B8BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B8Baslik = Microsoft.VisualBasic.Left(B8Baslik, Uzunluk)
            Else
                B8Baslik = B8Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B8Veri")
            B8Veri = ""
            sozcuk = B8Veri
            turkcesuzgeci()
            B8Veri = sozcuk
            TextUzunlugu = Len(B8Veri)
            Uzunluk = UstBaslikSablon.Item("B8VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B8Veri = Microsoft.VisualBasic.Left(B8Veri, Uzunluk)
            Else
                B8Veri = B8Veri + Space(BosUzunluk)
            End If

            B9Baslik = UstBaslikSablon.Item("B9Baslik")
            TextUzunlugu = Len(B9Baslik)
            Uzunluk = UstBaslikSablon.Item("B9BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B9Baslik = Microsoft.VisualBasic.Left(B9Baslik, Uzunluk)
            Else
                B9Baslik = B9Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B9Veri")
            B9Veri = DegerEkle(UstBaslikSablon, Veri)
            sozcuk = B9Veri
            turkcesuzgeci()
            B9Veri = sozcuk
            TextUzunlugu = Len(B9Veri)
            Uzunluk = UstBaslikSablon.Item("B9VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B9Veri = Microsoft.VisualBasic.Left(B9Veri, Uzunluk)
            Else
                B9Veri = B9Veri + Space(BosUzunluk)
            End If

            B10Baslik = UstBaslikSablon.Item("B10Baslik")
            TextUzunlugu = Len(B10Baslik)
            Uzunluk = UstBaslikSablon.Item("B10BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B10Baslik = Microsoft.VisualBasic.Left(B10Baslik, Uzunluk)
            Else
                B10Baslik = B10Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B10Veri")
            B10Veri = ""
            sozcuk = B10Veri
            turkcesuzgeci()
            B10Veri = sozcuk
            TextUzunlugu = Len(B10Veri)
            Uzunluk = UstBaslikSablon.Item("B10VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B10Veri = Microsoft.VisualBasic.Left(B10Veri, Uzunluk)
            Else
                B10Veri = B10Veri + Space(BosUzunluk)
            End If

            B11Baslik = UstBaslikSablon.Item("B11Baslik")
            TextUzunlugu = Len(B11Baslik)
            Uzunluk = UstBaslikSablon.Item("B11BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B11Baslik = Microsoft.VisualBasic.Left(B11Baslik, Uzunluk)
            Else
                B11Baslik = B11Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B11Veri")
            B11Veri = ""
            sozcuk = B11Veri
            turkcesuzgeci()
            B11Veri = sozcuk
            TextUzunlugu = Len(B11Veri)
            Uzunluk = UstBaslikSablon.Item("B11VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B11Veri = Microsoft.VisualBasic.Left(B11Veri, Uzunluk)
            Else
                B11Veri = B11Veri + Space(BosUzunluk)
            End If

            B12Baslik = UstBaslikSablon.Item("B12Baslik")
            TextUzunlugu = Len(B12Baslik)
            Uzunluk = UstBaslikSablon.Item("B12BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B12Baslik = Microsoft.VisualBasic.Left(B12Baslik, Uzunluk)
            Else
                B12Baslik = B12Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B12Veri")
            B12Veri = DegerEkle(UstBaslikSablon, Veri)
            sozcuk = B12Veri
            turkcesuzgeci()
            B12Veri = sozcuk
            TextUzunlugu = Len(B12Veri)
            Uzunluk = UstBaslikSablon.Item("B12VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B12Veri = Microsoft.VisualBasic.Left(B12Veri, Uzunluk)
            Else
                B12Veri = B12Veri + Space(BosUzunluk)
            End If

            B13Baslik = UstBaslikSablon.Item("B13Baslik")
            TextUzunlugu = Len(B13Baslik)
            Uzunluk = UstBaslikSablon.Item("B13BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B13Baslik = Microsoft.VisualBasic.Left(B13Baslik, Uzunluk)
            Else
                B13Baslik = B13Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B13Veri")
            B13Veri = ""
            sozcuk = B13Veri
            turkcesuzgeci()
            B13Veri = sozcuk
            TextUzunlugu = Len(B13Veri)
            Uzunluk = UstBaslikSablon.Item("B13VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B13Veri = Microsoft.VisualBasic.Left(B13Veri, Uzunluk)
            Else
                B13Veri = B13Veri + Space(BosUzunluk)
            End If

            B14Baslik = UstBaslikSablon.Item("B14Baslik")
            TextUzunlugu = Len(B14Baslik)
            Uzunluk = UstBaslikSablon.Item("B14BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B14Baslik = Microsoft.VisualBasic.Left(B14Baslik, Uzunluk)
            Else
                B14Baslik = B14Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B14Veri")
            B14Veri = ""
            sozcuk = B14Veri
            turkcesuzgeci()
            B14Veri = sozcuk
            TextUzunlugu = Len(B14Veri)
            Uzunluk = UstBaslikSablon.Item("B14VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B14Veri = Microsoft.VisualBasic.Left(B14Veri, Uzunluk)
            Else
                B14Veri = B14Veri + Space(BosUzunluk)
            End If

            B15Baslik = UstBaslikSablon.Item("B15Baslik")
            TextUzunlugu = Len(B15Baslik)
            Uzunluk = UstBaslikSablon.Item("B15BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B15Baslik = Microsoft.VisualBasic.Left(B15Baslik, Uzunluk)
            Else
                B15Baslik = B15Baslik + Space(BosUzunluk)
            End If
            Veri = UstBaslikSablon.Item("B15Veri")
            B15Veri = DegerEkle(UstBaslikSablon, Veri)
            sozcuk = B15Veri
            turkcesuzgeci()
            B15Veri = sozcuk
            TextUzunlugu = Len(B15Veri)
            Uzunluk = UstBaslikSablon.Item("B15VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B15Veri = Microsoft.VisualBasic.Left(B15Veri, Uzunluk)
            Else
                B15Veri = B15Veri + Space(BosUzunluk)
            End If

            B16Baslik = UstBaslikSablon.Item("B16Baslik")
            TextUzunlugu = Len(B16Baslik)
            Uzunluk = UstBaslikSablon.Item("B16BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B16Baslik = Microsoft.VisualBasic.Left(B16Baslik, Uzunluk)
            Else
                B16Baslik = B16Baslik + Space(BosUzunluk)
            End If
            ' From B16 on, the template's value column is printed directly as text instead of
            ' being looked up. B21 is the only exception.
            B16Veri = UstBaslikSablon.Item("B16Veri")
            sozcuk = B16Veri
            turkcesuzgeci()
            B16Veri = sozcuk
            TextUzunlugu = Len(B16Veri)
            Uzunluk = UstBaslikSablon.Item("B16VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B16Veri = Microsoft.VisualBasic.Left(B16Veri, Uzunluk)
            Else
                B16Veri = B16Veri + Space(BosUzunluk)
            End If

            B17Baslik = UstBaslikSablon.Item("B17Baslik")
            TextUzunlugu = Len(B17Baslik)
            Uzunluk = UstBaslikSablon.Item("B17BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B17Baslik = Microsoft.VisualBasic.Left(B17Baslik, Uzunluk)
            Else
                B17Baslik = B17Baslik + Space(BosUzunluk)
            End If
            B17Veri = UstBaslikSablon.Item("B17Veri")
            sozcuk = B17Veri
            turkcesuzgeci()
            B17Veri = sozcuk
            TextUzunlugu = Len(B17Veri)
            Uzunluk = UstBaslikSablon.Item("B17VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B17Veri = Microsoft.VisualBasic.Left(B17Veri, Uzunluk)
            Else
                B17Veri = B17Veri + Space(BosUzunluk)
            End If

            B18Baslik = UstBaslikSablon.Item("B18Baslik")
            TextUzunlugu = Len(B18Baslik)
            Uzunluk = UstBaslikSablon.Item("B18BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B18Baslik = Microsoft.VisualBasic.Left(B18Baslik, Uzunluk)
            Else
                B18Baslik = B18Baslik + Space(BosUzunluk)
            End If
            B18Veri = UstBaslikSablon.Item("B18Veri")
            sozcuk = B18Veri
            turkcesuzgeci()
            B18Veri = sozcuk
            TextUzunlugu = Len(B18Veri)
            Uzunluk = UstBaslikSablon.Item("B18VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B18Veri = Microsoft.VisualBasic.Left(B18Veri, Uzunluk)
            Else
                B18Veri = B18Veri + Space(BosUzunluk)
            End If

            B19Baslik = UstBaslikSablon.Item("B19Baslik")
            TextUzunlugu = Len(B19Baslik)
            Uzunluk = UstBaslikSablon.Item("B19BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B19Baslik = Microsoft.VisualBasic.Left(B19Baslik, Uzunluk)
            Else
                B19Baslik = B19Baslik + Space(BosUzunluk)
            End If
            B19Veri = UstBaslikSablon.Item("B19Veri")
            sozcuk = B19Veri
            turkcesuzgeci()
            B19Veri = sozcuk
            TextUzunlugu = Len(B19Veri)
            Uzunluk = UstBaslikSablon.Item("B19VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B19Veri = Microsoft.VisualBasic.Left(B19Veri, Uzunluk)
            Else
                B19Veri = B19Veri + Space(BosUzunluk)
            End If

            B20Baslik = UstBaslikSablon.Item("B20Baslik")
            TextUzunlugu = Len(B20Baslik)
            Uzunluk = UstBaslikSablon.Item("B20BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B20Baslik = Microsoft.VisualBasic.Left(B20Baslik, Uzunluk)
            Else
                B20Baslik = B20Baslik + Space(BosUzunluk)
            End If
            B20Veri = UstBaslikSablon.Item("B20Veri")
            sozcuk = B20Veri
            turkcesuzgeci()
            B20Veri = sozcuk
            TextUzunlugu = Len(B20Veri)
            Uzunluk = UstBaslikSablon.Item("B20VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B20Veri = Microsoft.VisualBasic.Left(B20Veri, Uzunluk)
            Else
                B20Veri = B20Veri + Space(BosUzunluk)
            End If

            B21Baslik = UstBaslikSablon.Item("B21Baslik")
            TextUzunlugu = Len(B21Baslik)
            Uzunluk = UstBaslikSablon.Item("B21BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B21Baslik = Microsoft.VisualBasic.Left(B21Baslik, Uzunluk)
            Else
                B21Baslik = B21Baslik + Space(BosUzunluk)
            End If
            ' B21 always shows the current time as hh:mm and ignores its template value. The
            ' header of every page therefore carries the time that page was built.
            B21Veri = Microsoft.VisualBasic.Left(DateTime.Now.TimeOfDay.ToString, 5)
            sozcuk = B21Veri
            turkcesuzgeci()
            B21Veri = sozcuk
            TextUzunlugu = Len(B21Veri)
            Uzunluk = UstBaslikSablon.Item("B21VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B21Veri = Microsoft.VisualBasic.Left(B21Veri, Uzunluk)
            Else
                B21Veri = B21Veri + Space(BosUzunluk)
            End If
            B22Baslik = UstBaslikSablon.Item("B22Baslik")
            TextUzunlugu = Len(B22Baslik)
            Uzunluk = UstBaslikSablon.Item("B22BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B22Baslik = Microsoft.VisualBasic.Left(B22Baslik, Uzunluk)
            Else
                B22Baslik = B22Baslik + Space(BosUzunluk)
            End If
            B22Veri = UstBaslikSablon.Item("B22Veri")
            sozcuk = B22Veri
            turkcesuzgeci()
            B22Veri = sozcuk
            TextUzunlugu = Len(B22Veri)
            Uzunluk = UstBaslikSablon.Item("B22VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B22Veri = Microsoft.VisualBasic.Left(B22Veri, Uzunluk)
            Else
                B22Veri = B22Veri + Space(BosUzunluk)
            End If

            B23Baslik = UstBaslikSablon.Item("B23Baslik")
            TextUzunlugu = Len(B23Baslik)
            Uzunluk = UstBaslikSablon.Item("B23BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B23Baslik = Microsoft.VisualBasic.Left(B23Baslik, Uzunluk)
            Else
                B23Baslik = B23Baslik + Space(BosUzunluk)
            End If
            B23Veri = UstBaslikSablon.Item("B23Veri")
            sozcuk = B23Veri
            turkcesuzgeci()
            B23Veri = sozcuk
            TextUzunlugu = Len(B23Veri)
            Uzunluk = UstBaslikSablon.Item("B23VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B23Veri = Microsoft.VisualBasic.Left(B23Veri, Uzunluk)
            Else
                B23Veri = B23Veri + Space(BosUzunluk)
            End If

            B24Baslik = UstBaslikSablon.Item("B24Baslik")
            TextUzunlugu = Len(B24Baslik)
            Uzunluk = UstBaslikSablon.Item("B24BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B24Baslik = Microsoft.VisualBasic.Left(B24Baslik, Uzunluk)
            Else
                B24Baslik = B24Baslik + Space(BosUzunluk)
            End If
            B24Veri = UstBaslikSablon.Item("B24Veri")
            sozcuk = B24Veri
            turkcesuzgeci()
            B24Veri = sozcuk
            TextUzunlugu = Len(B24Veri)
            Uzunluk = UstBaslikSablon.Item("B24VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B24Veri = Microsoft.VisualBasic.Left(B24Veri, Uzunluk)
            Else
                B24Veri = B24Veri + Space(BosUzunluk)
            End If

            B25Baslik = UstBaslikSablon.Item("B25Baslik")
            TextUzunlugu = Len(B25Baslik)
            Uzunluk = UstBaslikSablon.Item("B25BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B25Baslik = Microsoft.VisualBasic.Left(B25Baslik, Uzunluk)
            Else
                B25Baslik = B25Baslik + Space(BosUzunluk)
            End If
            B25Veri = UstBaslikSablon.Item("B25Veri")
            sozcuk = B25Veri
            turkcesuzgeci()
            B25Veri = sozcuk
            TextUzunlugu = Len(B25Veri)
            Uzunluk = UstBaslikSablon.Item("B25VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B25Veri = Microsoft.VisualBasic.Left(B25Veri, Uzunluk)
            Else
                B25Veri = B25Veri + Space(BosUzunluk)
            End If

            B26Baslik = UstBaslikSablon.Item("B26Baslik")
            TextUzunlugu = Len(B26Baslik)
            Uzunluk = UstBaslikSablon.Item("B26BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B26Baslik = Microsoft.VisualBasic.Left(B26Baslik, Uzunluk)
            Else
                B26Baslik = B26Baslik + Space(BosUzunluk)
            End If
            B26Veri = UstBaslikSablon.Item("B26Veri")
            sozcuk = B26Veri
            turkcesuzgeci()
            B26Veri = sozcuk
            TextUzunlugu = Len(B26Veri)
            Uzunluk = UstBaslikSablon.Item("B26VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B26Veri = Microsoft.VisualBasic.Left(B26Veri, Uzunluk)
            Else
                B26Veri = B26Veri + Space(BosUzunluk)
            End If

            B27Baslik = UstBaslikSablon.Item("B27Baslik")
            TextUzunlugu = Len(B27Baslik)
            Uzunluk = UstBaslikSablon.Item("B27BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B27Baslik = Microsoft.VisualBasic.Left(B27Baslik, Uzunluk)
            Else
                B27Baslik = B27Baslik + Space(BosUzunluk)
            End If
            B27Veri = UstBaslikSablon.Item("B27Veri")
            sozcuk = B27Veri
            turkcesuzgeci()
            B27Veri = sozcuk
            TextUzunlugu = Len(B27Veri)
            Uzunluk = UstBaslikSablon.Item("B27VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B27Veri = Microsoft.VisualBasic.Left(B27Veri, Uzunluk)
            Else
                B27Veri = B27Veri + Space(BosUzunluk)
            End If

            B28Baslik = UstBaslikSablon.Item("B28Baslik")
            TextUzunlugu = Len(B28Baslik)
            Uzunluk = UstBaslikSablon.Item("B28BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B28Baslik = Microsoft.VisualBasic.Left(B28Baslik, Uzunluk)
            Else
                B28Baslik = B28Baslik + Space(BosUzunluk)
            End If
            B28Veri = UstBaslikSablon.Item("B28Veri")
            sozcuk = B28Veri
            turkcesuzgeci()
            B28Veri = sozcuk
            TextUzunlugu = Len(B28Veri)
            Uzunluk = UstBaslikSablon.Item("B28VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B28Veri = Microsoft.VisualBasic.Left(B28Veri, Uzunluk)
            Else
                B28Veri = B28Veri + Space(BosUzunluk)
            End If

            B29Baslik = UstBaslikSablon.Item("B29Baslik")
            TextUzunlugu = Len(B29Baslik)
            Uzunluk = UstBaslikSablon.Item("B29BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B29Baslik = Microsoft.VisualBasic.Left(B29Baslik, Uzunluk)
            Else
                B29Baslik = B29Baslik + Space(BosUzunluk)
            End If
            B29Veri = UstBaslikSablon.Item("B29Veri")
            sozcuk = B29Veri
            turkcesuzgeci()
            B29Veri = sozcuk
            TextUzunlugu = Len(B29Veri)
            Uzunluk = UstBaslikSablon.Item("B29VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B29Veri = Microsoft.VisualBasic.Left(B29Veri, Uzunluk)
            Else
                B29Veri = B29Veri + Space(BosUzunluk)
            End If

            B30Baslik = UstBaslikSablon.Item("B30Baslik")
            TextUzunlugu = Len(B30Baslik)
            Uzunluk = UstBaslikSablon.Item("B30BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B30Baslik = Microsoft.VisualBasic.Left(B30Baslik, Uzunluk)
            Else
                B30Baslik = B30Baslik + Space(BosUzunluk)
            End If
            B30Veri = UstBaslikSablon.Item("B30Veri")
            sozcuk = B30Veri
            turkcesuzgeci()
            B30Veri = sozcuk
            TextUzunlugu = Len(B30Veri)
            Uzunluk = UstBaslikSablon.Item("B30VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                B30Veri = Microsoft.VisualBasic.Left(B30Veri, Uzunluk)
            Else
                B30Veri = B30Veri + Space(BosUzunluk)
            End If

            ' Clears any filter on CariKartlar's binding source every time the header is built,
            ' including the rebuilds at page breaks.
            CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
        Catch ex As Exception
            ' The message appears once per failed build. At page breaks it can appear again for
            ' each page, and printing goes on with the older block values.
            MessageBox.Show("Tasarim Dosyası Üst Sablonu Bulunamadı")
            Exit Sub

        End Try

    End Sub
    ''' <summary>
    ''' Fills S1 to S11 from the current design-3 detail template and the card at StokKartlari's
    ''' current position. StokKodu, StokAdi and AnaBirim are left-aligned in S1, S2 and S4, and
    ''' StokAdedi in S3 is right-aligned. S5 to S11 are empty and become spaces of their width. A
    ''' throw, such as a DBNull stock field converted to String, shows a message and leaves the
    ''' previous item's values in the untouched columns.
    ''' </summary>
    Private Sub DetayBantSablonu()
        Try
            Dim TextUzunlugu, Uzunluk, BosUzunluk As Integer
            Dim Veri As String

            Dim DetayBaslikSablon As DataRowView
            Dim StokKart As DataRowView

            DetayBaslikSablon = TBLYAZICIDETAYTASARIMBindingSource.Current
            ' This is the same binding source Yazdir steps with MoveFirst and MoveNext. Its
            ' Current is the item being printed on this pass.
            StokKart = StokKartlari.TBLSTOKKARTLARIBindingSource.Current

            Veri = DetayBaslikSablon.Item("S1Veri")
            ' Detail widths come from SnUzunluk, and the gap before each column comes from
            ' SnBosluk, which Yazdir reads.
            S1Veri = StokKart.Item("StokKodu")

            sozcuk = S1Veri
            turkcesuzgeci()
            S1Veri = sozcuk

            TextUzunlugu = Len(S1Veri)
            Uzunluk = DetayBaslikSablon.Item("S1Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S1Veri = Microsoft.VisualBasic.Left(S1Veri, Uzunluk)
            Else
                S1Veri = S1Veri + Space(BosUzunluk)
            End If

            Veri = DetayBaslikSablon.Item("S2Veri")
            S2Veri = StokKart.Item("StokAdi")

            sozcuk = S2Veri
            turkcesuzgeci()
            S2Veri = sozcuk

            TextUzunlugu = Len(S2Veri)
            Uzunluk = DetayBaslikSablon.Item("S2Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S2Veri = Microsoft.VisualBasic.Left(S2Veri, Uzunluk)
            Else
                S2Veri = S2Veri + Space(BosUzunluk)
            End If

            Veri = DetayBaslikSablon.Item("S3Veri")
            ' StokAdedi is converted to its string form. It is right-aligned so quantities line up
            ' on their last digit. Example: width 6 and a quantity of 12 give four spaces and then
            ' 12; a quantity longer than 6 characters is cut from the right.
            S3Veri = StokKart.Item("StokAdedi")

            sozcuk = S3Veri
            turkcesuzgeci()
            S3Veri = sozcuk

            TextUzunlugu = Len(S3Veri)
            Uzunluk = DetayBaslikSablon.Item("S3Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S3Veri = Microsoft.VisualBasic.Left(S3Veri, Uzunluk)
            Else
                S3Veri = Space(BosUzunluk) + S3Veri
            End If

            Veri = DetayBaslikSablon.Item("S4Veri")
            S4Veri = StokKart.Item("AnaBirim")

            sozcuk = S4Veri
            turkcesuzgeci()
            S4Veri = sozcuk

            TextUzunlugu = Len(S4Veri)
            Uzunluk = DetayBaslikSablon.Item("S4Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S4Veri = Microsoft.VisualBasic.Left(S4Veri, Uzunluk)
            Else
                S4Veri = S4Veri + Space(BosUzunluk)
            End If

            Veri = DetayBaslikSablon.Item("S5Veri")
            ' S5 to S11 are always empty, so only their widths matter. A width of 0 adds nothing
            ' to the line.
            S5Veri = ""
            TextUzunlugu = Len(S5Veri)
            Uzunluk = DetayBaslikSablon.Item("S5Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S5Veri = Microsoft.VisualBasic.Left(S5Veri, Uzunluk)
            Else
                S5Veri = Space(BosUzunluk) + S5Veri
            End If
            Veri = DetayBaslikSablon.Item("S6Veri")
            S6Veri = ""
            TextUzunlugu = Len(S6Veri)
            Uzunluk = DetayBaslikSablon.Item("S6Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S6Veri = Microsoft.VisualBasic.Left(S6Veri, Uzunluk)
            Else
                S6Veri = Space(BosUzunluk) + S6Veri
            End If
            Veri = DetayBaslikSablon.Item("S7Veri")
            S7Veri = ""
            TextUzunlugu = Len(S7Veri)
            Uzunluk = DetayBaslikSablon.Item("S7Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S7Veri = Microsoft.VisualBasic.Left(S7Veri, Uzunluk)
            Else
                S7Veri = Space(BosUzunluk) + S7Veri
            End If
            Veri = DetayBaslikSablon.Item("S8Veri")
            S8Veri = ""
            TextUzunlugu = Len(S8Veri)
            Uzunluk = DetayBaslikSablon.Item("S8Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S8Veri = Microsoft.VisualBasic.Left(S8Veri, Uzunluk)
            Else
                S8Veri = Space(BosUzunluk) + S8Veri
            End If
            Veri = DetayBaslikSablon.Item("S9Veri")
            S9Veri = ""
            TextUzunlugu = Len(S9Veri)
            Uzunluk = DetayBaslikSablon.Item("S9Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S9Veri = Microsoft.VisualBasic.Left(S9Veri, Uzunluk)
            Else
                S9Veri = Space(BosUzunluk) + S9Veri
            End If
            Veri = DetayBaslikSablon.Item("S10Veri")
            S10Veri = ""
            TextUzunlugu = Len(S10Veri)
            Uzunluk = DetayBaslikSablon.Item("S10Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S10Veri = Microsoft.VisualBasic.Left(S10Veri, Uzunluk)
            Else
                S10Veri = Space(BosUzunluk) + S10Veri
            End If
            Veri = DetayBaslikSablon.Item("S11Veri")
            S11Veri = ""
            TextUzunlugu = Len(S11Veri)
            Uzunluk = DetayBaslikSablon.Item("S11Uzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                S11Veri = Microsoft.VisualBasic.Left(S11Veri, Uzunluk)
            Else
                S11Veri = Space(BosUzunluk) + S11Veri
            End If
        Catch ex As Exception
            ' Yazdir does not learn of this failure. It still writes the line with whatever the S
            ' fields hold.
            MessageBox.Show("Tasarim Dosyasi Detay Sablonu Bulunamadi")
            Exit Sub

        End Try

    End Sub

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
    ''' Switches klavye on while txtkm has focus; LostFocus switches it off again.
    ''' </summary>
    Private Sub txtkm_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkm.GotFocus
        klavye.Enabled = True
    End Sub

    ''' <summary>
    ''' Toggles klavye by hand, regardless of which control has focus.
    ''' </summary>
    Private Sub btnklavye_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnklavye.Click
        If klavye.Enabled = False Then
            klavye.Enabled = True
        Else
            klavye.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Decides, for each key, whether its character may reach the box. Top-row digits (48 to 57),
    ''' keypad digits (96 to 105), Backspace and key value 190, which is Keys.OemPeriod, are let
    ''' through. Any other key sets nonNumberEntered.
    ''' </summary>
    Private Sub txtkm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtkm.KeyDown
        Try
            ' Clearing the flag first stops a rejected key from also blocking the next one.
            nonNumberEntered = False
            If e.KeyValue <> 190 Then '. nokta kontrolü (float sayı kontrolü için gerekli bir kontrol)
                If e.KeyCode < 48 Or e.KeyCode > 57 Then ' sayısal değer kontrolü
                    If e.KeyCode < 96 Or e.KeyCode > 105 Then
                        If e.KeyCode <> Keys.Back Then
                            nonNumberEntered = True
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("BIRIMFIYATTextBox_KeyDown :" + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Setting Handled keeps a character that KeyDown flagged out of the text box. Keys that raise
    ''' no KeyPress, such as the arrow keys, are not affected.
    ''' </summary>
    Private Sub txtkm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtkm.KeyPress
        Try
            If nonNumberEntered = True Then
                e.Handled = True
            End If
        Catch ex As Exception
            MessageBox.Show("BIRIMFIYATTextBox_KeyPress : " + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Goes back to AnaMenu without saving anything. Hiding the form keeps the instance and the
    ''' text already typed.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        AnaMenu.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Returns the current PocketIslemNo of the first settings row and stores that value plus one,
    ''' so consecutive calls give consecutive numbers. Example: a stored 41 returns 41 and leaves
    ''' 42. With no As clause, the return type is Object holding an Integer.
    ''' </summary>
    Public Function IslemNoAl()
        ' MoveFirst makes Current the first row, and every numbering function relies on that row
        ' holding the counters. The move also changes the row Button1 edits afterwards.
        Me.TBLSABITLERBindingSource.MoveFirst()

        Dim SabitlerTablosu As DataRowView
        SabitlerTablosu = Me.TBLSABITLERBindingSource.Current
        Dim IslemNo As Integer = SabitlerTablosu.Item("PocketIslemNo")
        SabitlerTablosu.Item("PocketIslemNo") = IslemNo + 1

        ' Saves with the same sequence as Button1: EndEdit, then Update, then AcceptChanges on the
        ' whole dataset. The Fill then reloads the settings table from the database before the old
        ' number is returned.
        TBLSABITLERBindingSource.EndEdit()
        TBLSABITLERTableAdapter.Update(PocketDataSet.TBLSABITLER)
        PocketDataSet.AcceptChanges()
        Me.TBLSABITLERTableAdapter.Fill(PocketDataSet.TBLSABITLER)

        Return IslemNo

    End Function
    ''' <summary>
    ''' Read-only: returns BelgeNo without changing it. BelgeNoArtir stores the next value
    ''' separately, so two reads before an increment return the same number.
    ''' </summary>
    Public Function BelgeNoAl()
        Me.TBLSABITLERBindingSource.MoveFirst()

        Dim SabitlerTablosu As DataRowView
        SabitlerTablosu = Me.TBLSABITLERBindingSource.Current
        Dim IslemNo As Integer = SabitlerTablosu.Item("BelgeNo")

        Return IslemNo
    End Function
    ''' <summary>
    ''' Works like IslemNoAl for BordroNo: it returns the stored value and saves that value plus
    ''' one.
    ''' </summary>
    Public Function BordroNoAl()
        Me.TBLSABITLERBindingSource.MoveFirst()

        Dim SabitlerTablosu As DataRowView
        SabitlerTablosu = Me.TBLSABITLERBindingSource.Current
        Dim IslemNo As Integer = SabitlerTablosu.Item("BordroNo")
        SabitlerTablosu.Item("BordroNo") = IslemNo + 1

        TBLSABITLERBindingSource.EndEdit()
        TBLSABITLERTableAdapter.Update(PocketDataSet.TBLSABITLER)
        PocketDataSet.AcceptChanges()
        Me.TBLSABITLERTableAdapter.Fill(PocketDataSet.TBLSABITLER)

        Return IslemNo

    End Function

    ''' <summary>
    ''' Works like IslemNoAl for PortfoyNo: it returns the stored value and saves that value plus
    ''' one.
    ''' </summary>
    Public Function PortfoyNoAl()
        Me.TBLSABITLERBindingSource.MoveFirst()

        Dim SabitlerTablosu As DataRowView
        SabitlerTablosu = Me.TBLSABITLERBindingSource.Current
        Dim IslemNo As Integer = SabitlerTablosu.Item("PortfoyNo")
        SabitlerTablosu.Item("PortfoyNo") = IslemNo + 1

        TBLSABITLERBindingSource.EndEdit()
        TBLSABITLERTableAdapter.Update(PocketDataSet.TBLSABITLER)
        PocketDataSet.AcceptChanges()
        Me.TBLSABITLERTableAdapter.Fill(PocketDataSet.TBLSABITLER)

        Return IslemNo

    End Function

    ''' <summary>
    ''' Reads FNo without incrementing it. FaturaNoArtir writes the next value.
    ''' </summary>
    Public Function FaturaNoAl()
        Me.TBLSABITLERBindingSource.MoveFirst()

        Dim SabitlerTablosu As DataRowView
        SabitlerTablosu = Me.TBLSABITLERBindingSource.Current
        Dim IslemNo As Integer = SabitlerTablosu.Item("FNo")

        Return IslemNo

    End Function

    ''' <summary>
    ''' Reads SNo without incrementing it. SiparisNoArtir writes the next value.
    ''' </summary>
    Public Function SiparisNoAl()
        Me.TBLSABITLERBindingSource.MoveFirst()

        Dim SabitlerTablosu As DataRowView
        SabitlerTablosu = Me.TBLSABITLERBindingSource.Current
        Dim IslemNo As Integer = SabitlerTablosu.Item("SNo")

        Return IslemNo

    End Function
    ''' <summary>
    ''' Stores FisNo + 1 in FNo whatever FNo held before. Passing 100 leaves 101, even if FNo had
    ''' already moved past that. It saves like the other counters and returns True as Object.
    ''' </summary>
    Public Function FaturaNoArtir(ByVal FisNo As Integer)

        Me.TBLSABITLERBindingSource.MoveFirst()

        Dim SabitlerTablosu As DataRowView
        SabitlerTablosu = Me.TBLSABITLERBindingSource.Current
        SabitlerTablosu.Item("FNo") = FisNo + 1

        TBLSABITLERBindingSource.EndEdit()
        TBLSABITLERTableAdapter.Update(PocketDataSet.TBLSABITLER)
        PocketDataSet.AcceptChanges()
        Me.TBLSABITLERTableAdapter.Fill(PocketDataSet.TBLSABITLER)

        Return True
    End Function
    ''' <summary>
    ''' Works like FaturaNoArtir for SNo: the number passed in plus one becomes the stored value.
    ''' </summary>
    Public Function SiparisNoArtir(ByVal FisNo As Integer)

        Me.TBLSABITLERBindingSource.MoveFirst()

        Dim SabitlerTablosu As DataRowView
        SabitlerTablosu = Me.TBLSABITLERBindingSource.Current
        SabitlerTablosu.Item("SNo") = FisNo + 1

        TBLSABITLERBindingSource.EndEdit()
        TBLSABITLERTableAdapter.Update(PocketDataSet.TBLSABITLER)
        PocketDataSet.AcceptChanges()
        Me.TBLSABITLERTableAdapter.Fill(PocketDataSet.TBLSABITLER)

        Return True
    End Function

    ''' <summary>
    ''' Follows the same pattern for BelgeNo: the caller's number plus one becomes the stored value,
    ''' and the table is saved and refilled.
    ''' </summary>
    Public Function BelgeNoArtir(ByVal BelgeNo As Integer)

        Me.TBLSABITLERBindingSource.MoveFirst()

        Dim SabitlerTablosu As DataRowView
        SabitlerTablosu = Me.TBLSABITLERBindingSource.Current
        SabitlerTablosu.Item("BelgeNo") = BelgeNo + 1

        TBLSABITLERBindingSource.EndEdit()
        TBLSABITLERTableAdapter.Update(PocketDataSet.TBLSABITLER)
        PocketDataSet.AcceptChanges()
        Me.TBLSABITLERTableAdapter.Fill(PocketDataSet.TBLSABITLER)

        Return True
    End Function

    ''' <summary>
    ''' Builds A1 to A25 from the current design-3 bottom template. Titles are left-aligned like the
    ''' header, but values are right-aligned with spaces in front. No value here goes through
    ''' turkcesuzgeci, unlike in the header and detail. A throw shows a message and leaves the later
    ''' blocks with their earlier values.
    ''' </summary>
    Private Sub AltBantSablonu()
        Try
            Dim TextUzunlugu, Uzunluk, BosUzunluk As Integer

            Dim AltBaslikSablon As DataRowView

            AltBaslikSablon = TBLYAZICIALTTASARIMBindingSource.Current

            A1Baslik = AltBaslikSablon.Item("A1Baslik")
            TextUzunlugu = Len(A1Baslik)
            Uzunluk = AltBaslikSablon.Item("A1BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A1Baslik = Microsoft.VisualBasic.Left(A1Baslik, Uzunluk)
            Else
                A1Baslik = A1Baslik + Space(BosUzunluk)
            End If

            ' A1Veri is not assigned in this method, so it keeps whatever the field already holds;
            ' the same is true of A3, A5, A7, A9, A11, A14, A17 and A20. Len of Nothing is 0, so a
            ' field that was never set prints as spaces of the value width.
            TextUzunlugu = Len(A1Veri)
            Uzunluk = AltBaslikSablon.Item("A1VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A1Veri = Microsoft.VisualBasic.Left(A1Veri, Uzunluk)
            Else
                ' Right-alignment example: width 7 and the value "12.50" give two spaces and then
                ' "12.50". A value longer than the width is cut from the right, not the left.
                A1Veri = Space(BosUzunluk) + A1Veri
            End If

            A2Baslik = AltBaslikSablon.Item("A2Baslik")
            TextUzunlugu = Len(A2Baslik)
            Uzunluk = AltBaslikSablon.Item("A2BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A2Baslik = Microsoft.VisualBasic.Left(A2Baslik, Uzunluk)
            Else
                A2Baslik = A2Baslik + Space(BosUzunluk)
            End If
            ' A2, A4, A6, A8, A10, A13, A16, A19 and A22 to A25 print the template's value column
            ' as plain text.
            A2Veri = AltBaslikSablon.Item("A2Veri")
            TextUzunlugu = Len(A2Veri)
            Uzunluk = AltBaslikSablon.Item("A2VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A2Veri = Microsoft.VisualBasic.Left(A2Veri, Uzunluk)
            Else
                A2Veri = Space(BosUzunluk) + A2Veri
            End If

            A3Baslik = AltBaslikSablon.Item("A3Baslik")
            TextUzunlugu = Len(A3Baslik)
            Uzunluk = AltBaslikSablon.Item("A3BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A3Baslik = Microsoft.VisualBasic.Left(A3Baslik, Uzunluk)
            Else
                A3Baslik = A3Baslik + Space(BosUzunluk)
            End If
            TextUzunlugu = Len(A3Veri)
            Uzunluk = AltBaslikSablon.Item("A3VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A3Veri = Microsoft.VisualBasic.Left(A3Veri, Uzunluk)
            Else
                A3Veri = Space(BosUzunluk) + A3Veri
            End If

            A4Baslik = AltBaslikSablon.Item("A4Baslik")
            TextUzunlugu = Len(A4Baslik)
            Uzunluk = AltBaslikSablon.Item("A4BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A4Baslik = Microsoft.VisualBasic.Left(A4Baslik, Uzunluk)
            Else
                A4Baslik = A4Baslik + Space(BosUzunluk)
            End If
            A4Veri = AltBaslikSablon.Item("A4Veri")
            TextUzunlugu = Len(A4Veri)
            Uzunluk = AltBaslikSablon.Item("A4VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A4Veri = Microsoft.VisualBasic.Left(A4Veri, Uzunluk)
            Else
                A4Veri = Space(BosUzunluk) + A4Veri
            End If

            A5Baslik = AltBaslikSablon.Item("A5Baslik")
            TextUzunlugu = Len(A5Baslik)
            Uzunluk = AltBaslikSablon.Item("A5BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A5Baslik = Microsoft.VisualBasic.Left(A5Baslik, Uzunluk)
            Else
                A5Baslik = A5Baslik + Space(BosUzunluk)
            End If
            TextUzunlugu = Len(A5Veri)
            Uzunluk = AltBaslikSablon.Item("A5VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A5Veri = Microsoft.VisualBasic.Left(A5Veri, Uzunluk)
            Else
                A5Veri = Space(BosUzunluk) + A5Veri
            End If

            A6Baslik = AltBaslikSablon.Item("A6Baslik")
            TextUzunlugu = Len(A6Baslik)
            Uzunluk = AltBaslikSablon.Item("A6BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A6Baslik = Microsoft.VisualBasic.Left(A6Baslik, Uzunluk)
            Else
                A6Baslik = A6Baslik + Space(BosUzunluk)
            End If
            A6Veri = AltBaslikSablon.Item("A6Veri")
            TextUzunlugu = Len(A6Veri)
            Uzunluk = AltBaslikSablon.Item("A6VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A6Veri = Microsoft.VisualBasic.Left(A6Veri, Uzunluk)
            Else
                A6Veri = Space(BosUzunluk) + A6Veri
            End If


            A7Baslik = AltBaslikSablon.Item("A7Baslik")
            TextUzunlugu = Len(A7Baslik)
            Uzunluk = AltBaslikSablon.Item("A7BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A7Baslik = Microsoft.VisualBasic.Left(A7Baslik, Uzunluk)
            Else
                A7Baslik = A7Baslik + Space(BosUzunluk)
            End If
            TextUzunlugu = Len(A7Veri)
            Uzunluk = AltBaslikSablon.Item("A7VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A7Veri = Microsoft.VisualBasic.Left(A7Veri, Uzunluk)
            Else
                A7Veri = Space(BosUzunluk) + A7Veri
            End If
            A8Baslik = AltBaslikSablon.Item("A8Baslik")
            TextUzunlugu = Len(A8Baslik)
            Uzunluk = AltBaslikSablon.Item("A8BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A8Baslik = Microsoft.VisualBasic.Left(A8Baslik, Uzunluk)
            Else
                A8Baslik = A8Baslik + Space(BosUzunluk)
            End If
            A8Veri = AltBaslikSablon.Item("A8Veri")
            TextUzunlugu = Len(A8Veri)
            Uzunluk = AltBaslikSablon.Item("A8VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A8Veri = Microsoft.VisualBasic.Left(A8Veri, Uzunluk)
            Else
                A8Veri = Space(BosUzunluk) + A8Veri
            End If


            A9Baslik = AltBaslikSablon.Item("A9Baslik")
            TextUzunlugu = Len(A9Baslik)
            Uzunluk = AltBaslikSablon.Item("A9BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A9Baslik = Microsoft.VisualBasic.Left(A9Baslik, Uzunluk)
            Else
                A9Baslik = A9Baslik + Space(BosUzunluk)
            End If
            TextUzunlugu = Len(A9Veri)
            Uzunluk = AltBaslikSablon.Item("A9VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A9Veri = Microsoft.VisualBasic.Left(A9Veri, Uzunluk)
            Else
                A9Veri = Space(BosUzunluk) + A9Veri
            End If
            A10Baslik = AltBaslikSablon.Item("A10Baslik")
            TextUzunlugu = Len(A10Baslik)
            Uzunluk = AltBaslikSablon.Item("A10BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A10Baslik = Microsoft.VisualBasic.Left(A10Baslik, Uzunluk)
            Else
                A10Baslik = A10Baslik + Space(BosUzunluk)
            End If
            A10Veri = AltBaslikSablon.Item("A10Veri")
            TextUzunlugu = Len(A10Veri)
            Uzunluk = AltBaslikSablon.Item("A10VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A10Veri = Microsoft.VisualBasic.Left(A10Veri, Uzunluk)
            Else
                A10Veri = Space(BosUzunluk) + A10Veri
            End If


            A11Baslik = AltBaslikSablon.Item("A11Baslik")
            TextUzunlugu = Len(A11Baslik)
            Uzunluk = AltBaslikSablon.Item("A11BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A11Baslik = Microsoft.VisualBasic.Left(A11Baslik, Uzunluk)
            Else
                A11Baslik = A11Baslik + Space(BosUzunluk)
            End If
            TextUzunlugu = Len(A11Veri)
            Uzunluk = AltBaslikSablon.Item("A11VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A11Veri = Microsoft.VisualBasic.Left(A11Veri, Uzunluk)
            Else
                A11Veri = Space(BosUzunluk) + A11Veri
            End If
            A12Baslik = AltBaslikSablon.Item("A12Baslik")
            TextUzunlugu = Len(A12Baslik)
            Uzunluk = AltBaslikSablon.Item("A12BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A12Baslik = Microsoft.VisualBasic.Left(A12Baslik, Uzunluk)
            Else
                A12Baslik = A12Baslik + Space(BosUzunluk)
            End If
            ' A12, A15, A18 and A21 are always empty, so they print only spaces of their width.
            A12Veri = ""
            TextUzunlugu = Len(A12Veri)
            Uzunluk = AltBaslikSablon.Item("A12VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A12Veri = Microsoft.VisualBasic.Left(A12Veri, Uzunluk)
            Else
                A12Veri = Space(BosUzunluk) + A12Veri
            End If


            A13Baslik = AltBaslikSablon.Item("A13Baslik")
            TextUzunlugu = Len(A13Baslik)
            Uzunluk = AltBaslikSablon.Item("A13BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A13Baslik = Microsoft.VisualBasic.Left(A13Baslik, Uzunluk)
            Else
                A13Baslik = A13Baslik + Space(BosUzunluk)
            End If
            A13Veri = AltBaslikSablon.Item("A13Veri")
            TextUzunlugu = Len(A13Veri)
            Uzunluk = AltBaslikSablon.Item("A13VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A13Veri = Microsoft.VisualBasic.Left(A13Veri, Uzunluk)
            Else
                A13Veri = Space(BosUzunluk) + A13Veri
            End If
            A14Baslik = AltBaslikSablon.Item("A14Baslik")
            TextUzunlugu = Len(A14Baslik)
            Uzunluk = AltBaslikSablon.Item("A14BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A14Baslik = Microsoft.VisualBasic.Left(A14Baslik, Uzunluk)
            Else
                A14Baslik = A14Baslik + Space(BosUzunluk)
            End If
            TextUzunlugu = Len(A14Veri)
            Uzunluk = AltBaslikSablon.Item("A14VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A14Veri = Microsoft.VisualBasic.Left(A14Veri, Uzunluk)
            Else
                A14Veri = Space(BosUzunluk) + A14Veri
            End If


            A15Baslik = AltBaslikSablon.Item("A15Baslik")
            TextUzunlugu = Len(A15Baslik)
            Uzunluk = AltBaslikSablon.Item("A15BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A15Baslik = Microsoft.VisualBasic.Left(A15Baslik, Uzunluk)
            Else
                A15Baslik = A15Baslik + Space(BosUzunluk)
            End If
            A15Veri = ""
            TextUzunlugu = Len(A15Veri)
            Uzunluk = AltBaslikSablon.Item("A15VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A15Veri = Microsoft.VisualBasic.Left(A15Veri, Uzunluk)
            Else
                A15Veri = Space(BosUzunluk) + A15Veri
            End If
            A16Baslik = AltBaslikSablon.Item("A16Baslik")
            TextUzunlugu = Len(A16Baslik)
            Uzunluk = AltBaslikSablon.Item("A16BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A16Baslik = Microsoft.VisualBasic.Left(A16Baslik, Uzunluk)
            Else
                A16Baslik = A16Baslik + Space(BosUzunluk)
            End If
            A16Veri = AltBaslikSablon.Item("A16Veri")
            TextUzunlugu = Len(A16Veri)
            Uzunluk = AltBaslikSablon.Item("A16VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A16Veri = Microsoft.VisualBasic.Left(A16Veri, Uzunluk)
            Else
                A16Veri = Space(BosUzunluk) + A16Veri
            End If
            A17Baslik = AltBaslikSablon.Item("A17Baslik")
            TextUzunlugu = Len(A17Baslik)
            Uzunluk = AltBaslikSablon.Item("A17BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A17Baslik = Microsoft.VisualBasic.Left(A17Baslik, Uzunluk)
            Else
                A17Baslik = A17Baslik + Space(BosUzunluk)
            End If
            TextUzunlugu = Len(A17Veri)
            Uzunluk = AltBaslikSablon.Item("A17VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A17Veri = Microsoft.VisualBasic.Left(A17Veri, Uzunluk)
            Else
                A17Veri = Space(BosUzunluk) + A17Veri
            End If
            A18Baslik = AltBaslikSablon.Item("A18Baslik")
            TextUzunlugu = Len(A18Baslik)
            Uzunluk = AltBaslikSablon.Item("A18BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A18Baslik = Microsoft.VisualBasic.Left(A18Baslik, Uzunluk)
            Else
                A18Baslik = A18Baslik + Space(BosUzunluk)
            End If
            A18Veri = ""
            TextUzunlugu = Len(A18Veri)
            Uzunluk = AltBaslikSablon.Item("A18VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A18Veri = Microsoft.VisualBasic.Left(A18Veri, Uzunluk)
            Else
                A18Veri = Space(BosUzunluk) + A18Veri
            End If

            A19Baslik = AltBaslikSablon.Item("A19Baslik")
            TextUzunlugu = Len(A19Baslik)
            Uzunluk = AltBaslikSablon.Item("A19BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A19Baslik = Microsoft.VisualBasic.Left(A19Baslik, Uzunluk)
            Else
                A19Baslik = A19Baslik + Space(BosUzunluk)
            End If
            A19Veri = AltBaslikSablon.Item("A19Veri")
            TextUzunlugu = Len(A19Veri)
            Uzunluk = AltBaslikSablon.Item("A19VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A19Veri = Microsoft.VisualBasic.Left(A19Veri, Uzunluk)
            Else
                A19Veri = Space(BosUzunluk) + A19Veri
            End If

            A20Baslik = AltBaslikSablon.Item("A20Baslik")
            TextUzunlugu = Len(A20Baslik)
            Uzunluk = AltBaslikSablon.Item("A20BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A20Baslik = Microsoft.VisualBasic.Left(A20Baslik, Uzunluk)
            Else
                A20Baslik = A20Baslik + Space(BosUzunluk)
            End If
            TextUzunlugu = Len(A20Veri)
            Uzunluk = AltBaslikSablon.Item("A20VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A20Veri = Microsoft.VisualBasic.Left(A20Veri, Uzunluk)
            Else
                A20Veri = Space(BosUzunluk) + A20Veri
            End If
            A21Baslik = AltBaslikSablon.Item("A21Baslik")
            TextUzunlugu = Len(A21Baslik)
            Uzunluk = AltBaslikSablon.Item("A21BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A21Baslik = Microsoft.VisualBasic.Left(A21Baslik, Uzunluk)
            Else
                A21Baslik = A21Baslik + Space(BosUzunluk)
            End If
            A21Veri = ""
            TextUzunlugu = Len(A21Veri)
            Uzunluk = AltBaslikSablon.Item("A21VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A21Veri = Microsoft.VisualBasic.Left(A21Veri, Uzunluk)
            Else
                A21Veri = Space(BosUzunluk) + A21Veri
            End If

            A22Baslik = AltBaslikSablon.Item("A22Baslik")
            TextUzunlugu = Len(A22Baslik)
            Uzunluk = AltBaslikSablon.Item("A22BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A22Baslik = Microsoft.VisualBasic.Left(A22Baslik, Uzunluk)
            Else
                A22Baslik = A22Baslik + Space(BosUzunluk)
            End If
            A22Veri = AltBaslikSablon.Item("A22Veri")

            TextUzunlugu = Len(A22Veri)
            Uzunluk = AltBaslikSablon.Item("A22VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A22Veri = Microsoft.VisualBasic.Left(A22Veri, Uzunluk)
            Else
                A22Veri = Space(BosUzunluk) + A22Veri
            End If

            A23Baslik = AltBaslikSablon.Item("A23Baslik")
            TextUzunlugu = Len(A23Baslik)
            Uzunluk = AltBaslikSablon.Item("A23BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A23Baslik = Microsoft.VisualBasic.Left(A23Baslik, Uzunluk)
            Else
                A23Baslik = A23Baslik + Space(BosUzunluk)
            End If
            A23Veri = AltBaslikSablon.Item("A23Veri")
            TextUzunlugu = Len(A23Veri)
            Uzunluk = AltBaslikSablon.Item("A23VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A23Veri = Microsoft.VisualBasic.Left(A23Veri, Uzunluk)
            Else
                A23Veri = Space(BosUzunluk) + A23Veri
            End If
            ' A24's title is kept in the field spelled A24BAslik, and Yazdir reads that same field
            ' for the last footer line.
            A24BAslik = AltBaslikSablon.Item("A24Baslik")
            TextUzunlugu = Len(A24BAslik)
            Uzunluk = AltBaslikSablon.Item("A24BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A24BAslik = Microsoft.VisualBasic.Left(A24BAslik, Uzunluk)
            Else
                A24BAslik = A24BAslik + Space(BosUzunluk)
            End If
            A24Veri = AltBaslikSablon.Item("A24Veri")
            TextUzunlugu = Len(A24Veri)
            Uzunluk = AltBaslikSablon.Item("A24VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A24Veri = Microsoft.VisualBasic.Left(A24Veri, Uzunluk)
            Else
                A24Veri = Space(BosUzunluk) + A24Veri
            End If

            A25Baslik = AltBaslikSablon.Item("A25Baslik")
            TextUzunlugu = Len(A25Baslik)
            Uzunluk = AltBaslikSablon.Item("A25BaslikUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A25Baslik = Microsoft.VisualBasic.Left(A25Baslik, Uzunluk)
            Else
                A25Baslik = A25Baslik + Space(BosUzunluk)
            End If
            A25Veri = AltBaslikSablon.Item("A25Veri")
            TextUzunlugu = Len(A25Veri)
            Uzunluk = AltBaslikSablon.Item("A25VeriUzunluk")
            BosUzunluk = Uzunluk - TextUzunlugu
            If TextUzunlugu > Uzunluk Then
                A25Veri = Microsoft.VisualBasic.Left(A25Veri, Uzunluk)
            Else
                A25Veri = Space(BosUzunluk) + A25Veri
            End If
        Catch ex As Exception
            MessageBox.Show("Tasarim Dosyasi Alt Bant Sablonu Bulunamadi")
            Exit Sub

        End Try

    End Sub

 End Class
