Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Imports System.Math
Imports DalviNia.PrintUsb
Partial Public Class Fatura
    ''' <summary>
    ''' Builds the printed header from the current template row. For each of the 30 slots it takes a
    ''' caption from the template and a value from the column the template names, and forces both to
    ''' the template's width. Only values are cleaned. Results go to the class fields B1Baslik to
    ''' B30Veri.
    ''' </summary>
    Private Sub UstBantSablonu()
        ' degisken holds one column name at a time, read from the template's Veri field of the
        ' current slot. The next slot overwrites it, so after a slot it only names that slot's
        ' column, and it is never used once the thirtieth slot is done.
        Dim degisken As String
        ' x is assigned the address number from the line row before the filter is built, so the
        ' starting value 1 never reaches the filter. Because x is an Integer, a fractional AdresNo
        ' would be rounded half to even on conversion, so 2.5 would become 2 and 3.5 would become
        ' 4.
        Dim x As Integer = 1
        ' ayrac1 is the current length of the text being sized, and it counts every character,
        ' including spaces already in the text. "Ad  " measures 4. It is recomputed before each
        ' caption and each value, so no slot sees a length left over from another slot.
        Dim ayrac1 As Integer
        ' ayrac2 is the target width, taken from the template's Uzunluk column for the text being
        ' sized. The assignment converts the field to Integer, so a DBNull width throws into the
        ' Catch. A fractional width is rounded half to even, so 7.5 gives 8 and 6.5 gives 6.
        Dim ayrac2 As Integer
 
        ' drv is the customer card row selected by the filter below. It supplies the values for
        ' every slot whose number is not a multiple of three, except slot 21. That makes twenty
        ' slots read from this row: 1, 2, 4, 5 and so on up to 28 and 29.
        Dim drv As Data.DataRowView
        ' fark is the width minus the current length. For example, width 10 and a text of length 6
        ' give 4. It is recomputed for every caption and every value, just before the comparison
        ' that decides between cutting and padding.
        Dim fark As Integer
 
        ' drv2 is the current invoice line row. It has two roles: it supplies the customer code,
        ' name and address number for the filter, and it is the row passed to DegerEkle for slots
        ' 3, 6, 9 and so on up to 30.
        Dim drv2 As Data.DataRowView
 
        ' sablon is the template row. For each slot N it supplies the caption column BNBaslik, its
        ' width BNBaslikUzunluk, the value column name BNVeri and the value width BNVeriUzunluk.
        ' Slot 21 is the one exception: its BNVeri column is never read.
        Dim sablon As Data.DataRowView
  
        ' Both are Strings and are read once from the line row. They are used only to build the
        ' customer filter, so changing them later would have no effect on the header.
        Dim CariKodu, CariAdi As String


        ' One Try spans all thirty slots, so the first exception anywhere skips every later slot.
        ' While the filter is in place, anything else bound to the customer card binding source
        ' sees only the rows matching this line's customer. That is why the Finally below removes
        ' the filter on both the success path and the failure path.
        Try
            ' Both Current rows must already be set by the caller: the template on the layout to
            ' use, and the line binding source on the line whose customer is printed.
            sablon = Sabitler.TBLYAZICIUSTTASARIMBindingSource.Current

            ' Current is an Object and is converted to DataRowView by this assignment. If the
            ' binding source is positioned on an item of another type, the conversion throws into
            ' the Catch before the customer filter has been touched.
            drv2 = Me.TBLSTOKHARDETBAGBindingSource.Current

            ' If there is no current line row, or these columns hold DBNull, this throws into the
            ' single Catch and nothing below runs.
            CariKodu = drv2("CariKodu")
            ' The name is part of the match as well as the code. If a line carries a name that
            ' differs from the one on the customer card, no row matches and the header stops at
            ' the first read from drv.
            CariAdi = drv2("CariAdi")
            ' AdresNo picks one address of the customer. It goes into the filter without quotes,
            ' so it must convert to a number here.
            x = drv2("AdresNo")

            ' Single quotes are doubled so an apostrophe in a code or name stays inside its string
            ' literal instead of ending the filter expression. The customer row must match code,
            ' name and address number together.
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & Replace(CariKodu, "'", "''") & "' and CariAdi='" & Replace(CariAdi, "'", "''") & "' and AdresNo=" & x
            ' With no matching row Current is Nothing, and the first drv read below throws into
            ' the Catch.
            drv = CariKartlar.TBLCARIKARTLARBindingSource.Current

            ' Every caption and value follows one rule. Text longer than its width is cut, and
            ' shorter text is padded with spaces to exactly that width. Example: with width 8,
            ' "Tarih" (5) gets 3 trailing spaces and "Musteri Adi" (11) becomes "Musteri ". A
            ' width of 0 gives an empty string. A negative width makes Left throw, which ends the
            ' whole header in the Catch.
            B1Baslik = sablon("B1Baslik")
            ' The caption is measured as it came from the template. Any leading or trailing spaces
            ' stored in the template count toward the width, so a caption saved as "Ad  " leaves
            ' one space less padding at width 5.
            ayrac1 = Len(B1Baslik)
            ' The caption and the value each have their own width column. Changing one of them in
            ' the template does not move or shorten the other.
            ayrac2 = sablon("B1BaslikUzunluk")
            ' fark is used only when it is zero or positive. In the cut branch it is negative and
            ' ignored, so Space never gets a negative count.
            fark = ayrac2 - ayrac1
            ' Equal lengths take the Else branch. For example, "Tarih" at width 5 gives fark 0,
            ' and Space(0) appends nothing, so text already at its width is left as it is.
            If ayrac1 > ayrac2 Then
                ' Left keeps the first ayrac2 characters, so a long caption loses its end and not
                ' its start. Width 4 turns "Toplam" into "Topl".
                B1Baslik = Strings.Left(B1Baslik, ayrac2)
            Else
                ' The spaces go to the right of the text, so every caption is left-aligned in its
                ' field. "Ad" at width 5 becomes "Ad" followed by three spaces.
                B1Baslik = B1Baslik + Space(fark)
            End If

            ' The template holds a column name, not the text itself. A name that is not a column
            ' of the customer row throws and stops the header.
            degisken = sablon("B1Veri")
            ' The template decides which customer column fills this slot. Its B1Veri text is used
            ' as the column key on drv, so pointing the slot at another column is a template
            ' change, not a code change.
            B1Veri = drv(degisken)
            sozcuk = B1Veri
            ' sozcuk is the in/out slot of turkcesuzgeci, so it must be set just before the call
            ' and read back right after. Cleaning comes before the length check so the width
            ' applies to the text that is actually printed.
            turkcesuzgeci()
            B1Veri = sozcuk
            ' The value now follows the same cut-or-pad rule as the caption, using B1VeriUzunluk
            ' as its width. Suppose the cleaned text is "ISTANBUL" (8 characters). At width 12 it
            ' gains 4 spaces, and at width 5 it becomes "ISTAN".
            ayrac1 = Len(B1Veri)
            ayrac2 = sablon("B1VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B1Veri = Strings.Left(B1Veri, ayrac2)
            Else
                B1Veri = B1Veri + Space(fark)
            End If

            ' Slot 2 repeats slot 1 step for step. From slot to slot only the four template
            ' columns and the target fields change. A change to the sizing rule has to be made in
            ' each of the thirty copies, and in both the caption and value halves of each.
            B2Baslik = sablon("B2Baslik")
            ayrac1 = Len(B2Baslik)
            ayrac2 = sablon("B2BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B2Baslik = Strings.Left(B2Baslik, ayrac2)
            Else
                B2Baslik = B2Baslik + Space(fark)
            End If

            ' degisken is a String, so assigning a DBNull template field to it throws. A slot left
            ' with no column name in the template therefore stops the header at this slot instead
            ' of printing a blank value.
            degisken = sablon("B2Veri")
            B2Veri = drv(degisken)
            sozcuk = B2Veri
            turkcesuzgeci()
            B2Veri = sozcuk
            ayrac1 = Len(B2Veri)
            ayrac2 = sablon("B2VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B2Veri = Strings.Left(B2Veri, ayrac2)
            Else
                B2Veri = B2Veri + Space(fark)
            End If

            ' Slot 3's caption is sized exactly like every other caption. The DegerEkle result
            ' below does not affect it, so the caption is filled even when the value stays
            ' Nothing.
            B3Baslik = sablon("B3Baslik")
            ayrac1 = Len(B3Baslik)
            ayrac2 = sablon("B3BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B3Baslik = Strings.Left(B3Baslik, ayrac2)
            Else
                B3Baslik = B3Baslik + Space(fark)
            End If

            degisken = sablon("B3Veri")
            ' Every third value (slots 3, 6, ... 30) is not read from the customer row. Its column
            ' name goes to DegerEkle together with the invoice line row instead.
            B3Veri = DegerEkle(drv2, degisken)
            ' A Nothing result skips cleaning and padding. The field then stays Nothing rather
            ' than becoming spaces of the set width, and whatever prints it must allow for that.
            If B3Veri Is Nothing Then

            Else
                ' Cleaning and sizing run only in this branch. B3VeriUzunluk is read only here, so
                ' a DBNull or unconvertible width in that column throws only when DegerEkle
                ' returned a value. While the result is Nothing, that column is never checked.
                sozcuk = B3Veri
                turkcesuzgeci()
                B3Veri = sozcuk
                ayrac1 = Len(B3Veri)
                ayrac2 = sablon("B3VeriUzunluk")
                fark = ayrac2 - ayrac1
                If ayrac1 > ayrac2 Then
                    B3Veri = Strings.Left(B3Veri, ayrac2)
                Else
                    B3Veri = B3Veri + Space(fark)
                End If
            End If


            ' From here the slots follow a fixed pattern: two slots read from the customer row,
            ' then one slot from DegerEkle. It runs through slot 30 and is broken only at slot 21,
            ' which prints the time.
            B4Baslik = sablon("B4Baslik")
            ayrac1 = Len(B4Baslik)
            ayrac2 = sablon("B4BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B4Baslik = Strings.Left(B4Baslik, ayrac2)
            Else
                B4Baslik = B4Baslik + Space(fark)
            End If

            degisken = sablon("B4Veri")
            ' Like slot 1, this value is looked up on the filtered customer row. A column name in
            ' B4Veri that the customer table lacks throws here and ends the header.
            B4Veri = drv(degisken)
            sozcuk = B4Veri
            turkcesuzgeci()
            B4Veri = sozcuk
            ayrac1 = Len(B4Veri)
            ayrac2 = sablon("B4VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B4Veri = Strings.Left(B4Veri, ayrac2)
            Else
                B4Veri = B4Veri + Space(fark)
            End If

            B5Baslik = sablon("B5Baslik")
            ayrac1 = Len(B5Baslik)
            ayrac2 = sablon("B5BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B5Baslik = Strings.Left(B5Baslik, ayrac2)
            Else
                B5Baslik = B5Baslik + Space(fark)
            End If

            degisken = sablon("B5Veri")
            B5Veri = drv(degisken)
            sozcuk = B5Veri
            turkcesuzgeci()
            B5Veri = sozcuk
            ayrac1 = Len(B5Veri)
            ayrac2 = sablon("B5VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B5Veri = Strings.Left(B5Veri, ayrac2)
            Else
                B5Veri = B5Veri + Space(fark)
            End If

            B6Baslik = sablon("B6Baslik")
            ayrac1 = Len(B6Baslik)
            ayrac2 = sablon("B6BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B6Baslik = Strings.Left(B6Baslik, ayrac2)
            Else
                B6Baslik = B6Baslik + Space(fark)
            End If

            degisken = sablon("B6Veri")
            ' Slot 6 passes the same invoice line row to DegerEkle as slot 3 did. Only the column
            ' name taken from B6Veri differs, so any difference in the result comes from that
            ' name.
            B6Veri = DegerEkle(drv2, degisken)
            ' The same rule as slot 3 applies here: if the result is Nothing, the value field is
            ' left Nothing and its width column goes unread.
            If B6Veri Is Nothing Then

            Else
                sozcuk = B6Veri
                turkcesuzgeci()
                B6Veri = sozcuk
                ayrac1 = Len(B6Veri)
                ayrac2 = sablon("B6VeriUzunluk")
                fark = ayrac2 - ayrac1
                If ayrac1 > ayrac2 Then
                    B6Veri = Strings.Left(B6Veri, ayrac2)
                Else
                    B6Veri = B6Veri + Space(fark)
                End If
            End If

            B7Baslik = sablon("B7Baslik")
            ayrac1 = Len(B7Baslik)
            ayrac2 = sablon("B7BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B7Baslik = Strings.Left(B7Baslik, ayrac2)
            Else
                B7Baslik = B7Baslik + Space(fark)
            End If

            degisken = sablon("B7Veri")
            B7Veri = drv(degisken)
            sozcuk = B7Veri
            turkcesuzgeci()
            B7Veri = sozcuk
            ayrac1 = Len(B7Veri)
            ayrac2 = sablon("B7VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B7Veri = Strings.Left(B7Veri, ayrac2)
            Else
                B7Veri = B7Veri + Space(fark)
            End If

            B8Baslik = sablon("B8Baslik")
            ayrac1 = Len(B8Baslik)
            ayrac2 = sablon("B8BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B8Baslik = Strings.Left(B8Baslik, ayrac2)
            Else
                B8Baslik = B8Baslik + Space(fark)
            End If

            degisken = sablon("B8Veri")
            B8Veri = drv(degisken)
            sozcuk = B8Veri
            turkcesuzgeci()
            B8Veri = sozcuk
            ayrac1 = Len(B8Veri)
            ayrac2 = sablon("B8VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B8Veri = Strings.Left(B8Veri, ayrac2)
            Else
                B8Veri = B8Veri + Space(fark)
            End If

            B9Baslik = sablon("B9Baslik")
            ayrac1 = Len(B9Baslik)
            ayrac2 = sablon("B9BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B9Baslik = Strings.Left(B9Baslik, ayrac2)
            Else
                B9Baslik = B9Baslik + Space(fark)
            End If

            degisken = sablon("B9Veri")
            ' Slot 9 is the third DegerEkle slot and handles its result the same way as slots 3
            ' and 6.
            B9Veri = DegerEkle(drv2, degisken)
            If B9Veri Is Nothing Then

            Else
                sozcuk = B9Veri
                turkcesuzgeci()
                B9Veri = sozcuk
                ayrac1 = Len(B9Veri)
                ayrac2 = sablon("B9VeriUzunluk")
                fark = ayrac2 - ayrac1
                If ayrac1 > ayrac2 Then
                    B9Veri = Strings.Left(B9Veri, ayrac2)
                Else
                    B9Veri = B9Veri + Space(fark)
                End If
            End If

            ' Slot 10 returns to the customer row. Like every slot, its caption is sized before
            ' its value is read, so a failure in the value leaves this caption updated and the
            ' value field unchanged.
            B10Baslik = sablon("B10Baslik")
            ayrac1 = Len(B10Baslik)
            ayrac2 = sablon("B10BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B10Baslik = Strings.Left(B10Baslik, ayrac2)
            Else
                B10Baslik = B10Baslik + Space(fark)
            End If

            degisken = sablon("B10Veri")
            B10Veri = drv(degisken)
            sozcuk = B10Veri
            turkcesuzgeci()
            B10Veri = sozcuk
            ayrac1 = Len(B10Veri)
            ayrac2 = sablon("B10VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B10Veri = Strings.Left(B10Veri, ayrac2)
            Else
                B10Veri = B10Veri + Space(fark)
            End If


            B11Baslik = sablon("B11Baslik")
            ayrac1 = Len(B11Baslik)
            ayrac2 = sablon("B11BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B11Baslik = Strings.Left(B11Baslik, ayrac2)
            Else
                B11Baslik = B11Baslik + Space(fark)
            End If

            degisken = sablon("B11Veri")
            B11Veri = drv(degisken)
            sozcuk = B11Veri
            turkcesuzgeci()
            B11Veri = sozcuk
            ayrac1 = Len(B11Veri)
            ayrac2 = sablon("B11VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B11Veri = Strings.Left(B11Veri, ayrac2)
            Else
                B11Veri = B11Veri + Space(fark)
            End If

            B12Baslik = sablon("B12Baslik")
            ayrac1 = Len(B12Baslik)
            ayrac2 = sablon("B12BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B12Baslik = Strings.Left(B12Baslik, ayrac2)
            Else
                B12Baslik = B12Baslik + Space(fark)
            End If

            degisken = sablon("B12Veri")
            ' Slot 12 is a DegerEkle slot. Its caption above was sized before the call, whatever
            ' the call returns.
            B12Veri = DegerEkle(drv2, degisken)
            If B12Veri Is Nothing Then

            Else
                sozcuk = B12Veri
                turkcesuzgeci()
                B12Veri = sozcuk
                ayrac1 = Len(B12Veri)
                ayrac2 = sablon("B12VeriUzunluk")
                fark = ayrac2 - ayrac1
                If ayrac1 > ayrac2 Then
                    B12Veri = Strings.Left(B12Veri, ayrac2)
                Else
                    B12Veri = B12Veri + Space(fark)
                End If
            End If

            B13Baslik = sablon("B13Baslik")
            ayrac1 = Len(B13Baslik)
            ayrac2 = sablon("B13BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B13Baslik = Strings.Left(B13Baslik, ayrac2)
            Else
                B13Baslik = B13Baslik + Space(fark)
            End If

            degisken = sablon("B13Veri")
            B13Veri = drv(degisken)
            sozcuk = B13Veri
            turkcesuzgeci()
            B13Veri = sozcuk
            ayrac1 = Len(B13Veri)
            ayrac2 = sablon("B13VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B13Veri = Strings.Left(B13Veri, ayrac2)
            Else
                B13Veri = B13Veri + Space(fark)
            End If

            B14Baslik = sablon("B14Baslik")
            ayrac1 = Len(B14Baslik)
            ayrac2 = sablon("B14BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B14Baslik = Strings.Left(B14Baslik, ayrac2)
            Else
                B14Baslik = B14Baslik + Space(fark)
            End If

            degisken = sablon("B14Veri")
            B14Veri = drv(degisken)
            sozcuk = B14Veri
            turkcesuzgeci()
            B14Veri = sozcuk
            ayrac1 = Len(B14Veri)
            ayrac2 = sablon("B14VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B14Veri = Strings.Left(B14Veri, ayrac2)
            Else
                B14Veri = B14Veri + Space(fark)
            End If

            B15Baslik = sablon("B15Baslik")
            ayrac1 = Len(B15Baslik)
            ayrac2 = sablon("B15BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B15Baslik = Strings.Left(B15Baslik, ayrac2)
            Else
                B15Baslik = B15Baslik + Space(fark)
            End If

            degisken = sablon("B15Veri")
            ' Slot 15 goes through DegerEkle. When the result is not Nothing it is cleaned and
            ' then sized to B15VeriUzunluk.
            B15Veri = DegerEkle(drv2, degisken)
            If B15Veri Is Nothing Then

            Else
                sozcuk = B15Veri
                turkcesuzgeci()
                B15Veri = sozcuk
                ayrac1 = Len(B15Veri)
                ayrac2 = sablon("B15VeriUzunluk")
                fark = ayrac2 - ayrac1
                If ayrac1 > ayrac2 Then
                    B15Veri = Strings.Left(B15Veri, ayrac2)
                Else
                    B15Veri = B15Veri + Space(fark)
                End If
            End If

            B16Baslik = sablon("B16Baslik")
            ayrac1 = Len(B16Baslik)
            ayrac2 = sablon("B16BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B16Baslik = Strings.Left(B16Baslik, ayrac2)
            Else
                B16Baslik = B16Baslik + Space(fark)
            End If

            degisken = sablon("B16Veri")
            B16Veri = drv(degisken)
            sozcuk = B16Veri
            turkcesuzgeci()
            B16Veri = sozcuk
            ayrac1 = Len(B16Veri)
            ayrac2 = sablon("B16VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B16Veri = Strings.Left(B16Veri, ayrac2)
            Else
                B16Veri = B16Veri + Space(fark)
            End If

            B17Baslik = sablon("B17Baslik")
            ayrac1 = Len(B17Baslik)
            ayrac2 = sablon("B17BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B17Baslik = Strings.Left(B17Baslik, ayrac2)
            Else
                B17Baslik = B17Baslik + Space(fark)
            End If

            degisken = sablon("B17Veri")
            B17Veri = drv(degisken)
            sozcuk = B17Veri
            turkcesuzgeci()
            B17Veri = sozcuk
            ayrac1 = Len(B17Veri)
            ayrac2 = sablon("B17VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B17Veri = Strings.Left(B17Veri, ayrac2)
            Else
                B17Veri = B17Veri + Space(fark)
            End If

            B18Baslik = sablon("B18Baslik")
            ayrac1 = Len(B18Baslik)
            ayrac2 = sablon("B18BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B18Baslik = Strings.Left(B18Baslik, ayrac2)
            Else
                B18Baslik = B18Baslik + Space(fark)
            End If

            degisken = sablon("B18Veri")
            ' Slot 18 goes through DegerEkle with the line row, following the same Nothing check
            ' as the earlier multiples of three.
            B18Veri = DegerEkle(drv2, degisken)
            If B18Veri Is Nothing Then

            Else
                sozcuk = B18Veri
                turkcesuzgeci()
                B18Veri = sozcuk
                ayrac1 = Len(B18Veri)
                ayrac2 = sablon("B18VeriUzunluk")
                fark = ayrac2 - ayrac1
                If ayrac1 > ayrac2 Then
                    B18Veri = Strings.Left(B18Veri, ayrac2)
                Else
                    B18Veri = B18Veri + Space(fark)
                End If
            End If

            B19Baslik = sablon("B19Baslik")
            ayrac1 = Len(B19Baslik)
            ayrac2 = sablon("B19BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B19Baslik = Strings.Left(B19Baslik, ayrac2)
            Else
                B19Baslik = B19Baslik + Space(fark)
            End If

            degisken = sablon("B19Veri")
            B19Veri = drv(degisken)
            sozcuk = B19Veri
            turkcesuzgeci()
            B19Veri = sozcuk
            ayrac1 = Len(B19Veri)
            ayrac2 = sablon("B19VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B19Veri = Strings.Left(B19Veri, ayrac2)
            Else
                B19Veri = B19Veri + Space(fark)
            End If

            ' Slot 20 is the last customer-row slot before the time slot. It is sized with the
            ' same rule as slot 1.
            B20Baslik = sablon("B20Baslik")
            ayrac1 = Len(B20Baslik)
            ayrac2 = sablon("B20BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B20Baslik = Strings.Left(B20Baslik, ayrac2)
            Else
                B20Baslik = B20Baslik + Space(fark)
            End If

            degisken = sablon("B20Veri")
            B20Veri = drv(degisken)
            sozcuk = B20Veri
            turkcesuzgeci()
            B20Veri = sozcuk
            ayrac1 = Len(B20Veri)
            ayrac2 = sablon("B20VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B20Veri = Strings.Left(B20Veri, ayrac2)
            Else
                B20Veri = B20Veri + Space(fark)
            End If

            ' Slot 21's caption still comes from the template and is sized as usual. Only the
            ' value source differs, and the B21Veri column is not read at all.
            B21Baslik = sablon("B21Baslik")
            ayrac1 = Len(B21Baslik)
            ayrac2 = sablon("B21BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B21Baslik = Strings.Left(B21Baslik, ayrac2)
            Else
                B21Baslik = B21Baslik + Space(fark)
            End If

            ' Slot 21 reads no value name from the template and prints the current clock time.
            ' TimeOfDay is under one day and never negative, so its text starts with zero-padded
            ' hours and minutes. For example, 09:05:33.1234567 gives "09:05". Seconds are dropped,
            ' so headers printed in the same minute show the same time.
            B21Veri = Strings.Left(Date.Now.TimeOfDay.ToString, 5)
            ' The time text goes through the same cleaning call as every other value before it is
            ' sized, keeping the rule that the width applies to the cleaned text.
            sozcuk = B21Veri
            turkcesuzgeci()
            B21Veri = sozcuk
            ayrac1 = Len(B21Veri)
            ' The width is still read from B21VeriUzunluk. Suppose cleaning returns "09:05"
            ' unchanged. At width 8 it gains three spaces, and at width 2 it becomes "09", which
            ' drops the minutes.
            ayrac2 = sablon("B21VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B21Veri = Strings.Left(B21Veri, ayrac2)
            Else
                B21Veri = B21Veri + Space(fark)
            End If

            B22Baslik = sablon("B22Baslik")
            ayrac1 = Len(B22Baslik)
            ayrac2 = sablon("B22BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B22Baslik = Strings.Left(B22Baslik, ayrac2)
            Else
                B22Baslik = B22Baslik + Space(fark)
            End If

            degisken = sablon("B22Veri")
            ' Slot 22 reads from the customer row again, resuming the two-plus-one pattern after
            ' the time slot.
            B22Veri = drv(degisken)
            sozcuk = B22Veri
            turkcesuzgeci()
            B22Veri = sozcuk
            ayrac1 = Len(B22Veri)
            ayrac2 = sablon("B22VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B22Veri = Strings.Left(B22Veri, ayrac2)
            Else
                B22Veri = B22Veri + Space(fark)
            End If

            B23Baslik = sablon("B23Baslik")
            ayrac1 = Len(B23Baslik)
            ayrac2 = sablon("B23BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B23Baslik = Strings.Left(B23Baslik, ayrac2)
            Else
                B23Baslik = B23Baslik + Space(fark)
            End If

            degisken = sablon("B23Veri")
            B23Veri = drv(degisken)
            sozcuk = B23Veri
            turkcesuzgeci()
            B23Veri = sozcuk
            ayrac1 = Len(B23Veri)
            ayrac2 = sablon("B23VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B23Veri = Strings.Left(B23Veri, ayrac2)
            Else
                B23Veri = B23Veri + Space(fark)
            End If

            B24Baslik = sablon("B24Baslik")
            ayrac1 = Len(B24Baslik)
            ayrac2 = sablon("B24BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B24Baslik = Strings.Left(B24Baslik, ayrac2)
            Else
                B24Baslik = B24Baslik + Space(fark)
            End If

            degisken = sablon("B24Veri")
            ' Slot 24 is a DegerEkle slot. If the result is Nothing, B24Veri keeps that Nothing,
            ' and its width column is not consulted.
            B24Veri = DegerEkle(drv2, degisken)
            If B24Veri Is Nothing Then

            Else
                sozcuk = B24Veri
                turkcesuzgeci()
                B24Veri = sozcuk
                ayrac1 = Len(B24Veri)
                ayrac2 = sablon("B24VeriUzunluk")
                fark = ayrac2 - ayrac1
                If ayrac1 > ayrac2 Then
                    B24Veri = Strings.Left(B24Veri, ayrac2)
                Else
                    B24Veri = B24Veri + Space(fark)
                End If
            End If

            B25Baslik = sablon("B25Baslik")
            ayrac1 = Len(B25Baslik)
            ayrac2 = sablon("B25BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B25Baslik = Strings.Left(B25Baslik, ayrac2)
            Else
                B25Baslik = B25Baslik + Space(fark)
            End If

            degisken = sablon("B25Veri")
            B25Veri = drv(degisken)
            sozcuk = B25Veri
            turkcesuzgeci()
            B25Veri = sozcuk
            ayrac1 = Len(B25Veri)
            ayrac2 = sablon("B25VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B25Veri = Strings.Left(B25Veri, ayrac2)
            Else
                B25Veri = B25Veri + Space(fark)
            End If

            B26Baslik = sablon("B26Baslik")
            ayrac1 = Len(B26Baslik)
            ayrac2 = sablon("B26BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B26Baslik = Strings.Left(B26Baslik, ayrac2)
            Else
                B26Baslik = B26Baslik + Space(fark)
            End If

            degisken = sablon("B26Veri")
            B26Veri = drv(degisken)
            sozcuk = B26Veri
            turkcesuzgeci()
            B26Veri = sozcuk
            ayrac1 = Len(B26Veri)
            ayrac2 = sablon("B26VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B26Veri = Strings.Left(B26Veri, ayrac2)
            Else
                B26Veri = B26Veri + Space(fark)
            End If

            B27Baslik = sablon("B27Baslik")
            ayrac1 = Len(B27Baslik)
            ayrac2 = sablon("B27BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B27Baslik = Strings.Left(B27Baslik, ayrac2)
            Else
                B27Baslik = B27Baslik + Space(fark)
            End If

            degisken = sablon("B27Veri")
            ' Slot 27 goes through DegerEkle with the line row and follows the same Nothing check
            ' as the other multiples of three.
            B27Veri = DegerEkle(drv2, degisken)
            If B27Veri Is Nothing Then

            Else
                sozcuk = B27Veri
                turkcesuzgeci()
                B27Veri = sozcuk
                ayrac1 = Len(B27Veri)
                ayrac2 = sablon("B27VeriUzunluk")
                fark = ayrac2 - ayrac1
                If ayrac1 > ayrac2 Then
                    B27Veri = Strings.Left(B27Veri, ayrac2)
                Else
                    B27Veri = B27Veri + Space(fark)
                End If
            End If

            B28Baslik = sablon("B28Baslik")
            ayrac1 = Len(B28Baslik)
            ayrac2 = sablon("B28BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B28Baslik = Strings.Left(B28Baslik, ayrac2)
            Else
                B28Baslik = B28Baslik + Space(fark)
            End If

            degisken = sablon("B28Veri")
            ' Slot 28 takes its value from the customer row through the column named in B28Veri,
            ' then cleans and sizes it like the others.
            B28Veri = drv(degisken)
            sozcuk = B28Veri
            turkcesuzgeci()
            B28Veri = sozcuk
            ayrac1 = Len(B28Veri)
            ayrac2 = sablon("B28VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B28Veri = Strings.Left(B28Veri, ayrac2)
            Else
                B28Veri = B28Veri + Space(fark)
            End If

            B29Baslik = sablon("B29Baslik")
            ayrac1 = Len(B29Baslik)
            ayrac2 = sablon("B29BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B29Baslik = Strings.Left(B29Baslik, ayrac2)
            Else
                B29Baslik = B29Baslik + Space(fark)
            End If

            degisken = sablon("B29Veri")
            B29Veri = drv(degisken)
            sozcuk = B29Veri
            turkcesuzgeci()
            B29Veri = sozcuk
            ayrac1 = Len(B29Veri)
            ayrac2 = sablon("B29VeriUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B29Veri = Strings.Left(B29Veri, ayrac2)
            Else
                B29Veri = B29Veri + Space(fark)
            End If

            ' Slot 30 is the last slot. Once its value is sized, the Try ends normally and the
            ' Finally lifts the customer filter.
            B30Baslik = sablon("B30Baslik")
            ayrac1 = Len(B30Baslik)
            ayrac2 = sablon("B30BaslikUzunluk")
            fark = ayrac2 - ayrac1
            If ayrac1 > ayrac2 Then
                B30Baslik = Strings.Left(B30Baslik, ayrac2)
            Else
                B30Baslik = B30Baslik + Space(fark)
            End If

            degisken = sablon("B30Veri")
            ' The last DegerEkle slot. After this, nothing else in the method reads drv or drv2.
            B30Veri = DegerEkle(drv2, degisken)
            If B30Veri Is Nothing Then

            Else
                sozcuk = B30Veri
                turkcesuzgeci()
                B30Veri = sozcuk
                ayrac1 = Len(B30Veri)
                ayrac2 = sablon("B30VeriUzunluk")
                fark = ayrac2 - ayrac1
                If ayrac1 > ayrac2 Then
                    B30Veri = Strings.Left(B30Veri, ayrac2)
                Else
                    B30Veri = B30Veri + Space(fark)
                End If
            End If


        Catch ex As Exception
            ' Every exception in the Try ends here with this one message, whatever its cause.
            ' Fields filled before the failure keep their new values, and later ones keep what
            ' they held before (another document's), so the error goes on to Yazdir, which stops
            ' the print instead of printing that header.
            MessageBox.Show("Tasarim Dosyası Üst Sablonu Bulunamadı")
            ' Throw with no argument rethrows the same exception with its original stack. The
            ' caller therefore sees the real cause, while the user has seen only the general
            ' message. The Finally block runs after the message box is closed and before the
            ' exception leaves this method.
            Throw
        Finally
            ' The filter is lifted after every value has been read from drv, the row that was
            ' taken under that filter, or after a failure.
            CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
        End Try
    End Sub

End Class
