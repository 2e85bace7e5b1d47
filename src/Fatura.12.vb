' Builds the fixed-width text pieces an invoice printout needs and keeps them in form-level
' fields. DetayBaslikYaz and DetayBantSablonu read the current row of the printer design table,
' whose per-column widths (SnUzunluk) both use, so the headings and each detail line line up
' column by column. DetayBantSablonu also reads the current stock-movement row, so the caller must
' position both binding sources before each call. DegerEkle returns a single field value, and
' sayiyazi writes the grand total in Turkish words into yazi. Each method catches its own errors
' and shows a message box, so callers never see an exception from here.
Imports System.Data.SqlServerCe
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns the value for design field Alan as a string. Three names are computed here rather
    ''' than read from Tablo. If reading Tablo fails, the Catch shows a message and the function
    ''' returns Nothing, because its result was never assigned.
    ''' </summary>
    Private Function DegerEkle(ByVal Tablo As DataRowView, ByVal Alan As String) As String

        Try


            If Alan = "IslemTarihi" Then
                ' Keeps the first 10 characters of the current date and time, which is the date
                ' part only when the culture writes dates as dd.MM.yyyy.
                DegerEkle = Strings.Left(DateTime.Now.ToString, 10)
                Exit Function

            ElseIf Alan = "IslemSaati" Then
                ' TimeOfDay.ToString begins "hh:mm:ss", so keeping 5 characters leaves hours and
                ' minutes, e.g. 14:05:33.12 gives "14:05".
                DegerEkle = Strings.Left(DateTime.Now.TimeOfDay.ToString(), 5)
                Exit Function
            ElseIf Alan = "TicaretSicilNo" Then
                DegerEkle = Login.TicaretSicilNo
                Exit Function

            End If

            ' Any other name is read as a column of Tablo; a column that does not exist throws and
            ' ends up in the Catch.
            DegerEkle = Tablo.Item(Alan)
            Exit Function

        Catch ex As Exception
            MessageBox.Show("Tasarımda " & Alan & " Alan değeri bulunamadı !")
        End Try

    End Function

    ''' <summary>
    ''' Fills S1Veri to S11Veri for one detail line. The design row names the source column (SnVeri)
    ''' and the width (SnUzunluk) of each, and every value is cut or padded to exactly that width.
    ''' </summary>
    Private Sub DetayBantSablonu()

        Try


            Dim cnt As Integer, bs As Integer
            Dim FieldName As String


            ' Both rows are whatever is Current in their binding sources, so
            ' TBLSTOKHARBindingSource must sit on the line being printed before each call.
            Dim rowview As DataRowView = Sabitler.TBLYAZICIDETAYTASARIMBindingSource.Current()
            Dim belge As DataRowView = TBLSTOKHARBindingSource.Current
            FieldName = rowview("S1Veri")
            ' S1 to S4 pass through turkcesuzgeci, which works on the shared field sozcuk. The
            ' copy in, the call and the copy back must stay in this order. S5 to S11 skip this
            ' step.
            S1Veri = belge(FieldName)
            sozcuk = S1Veri
            turkcesuzgeci()
            S1Veri = sozcuk
            cnt = Len(S1Veri)
            Dim l As Integer = rowview("S1Uzunluk")
            bs = l - cnt

            ' Longer values keep their leftmost l characters, and shorter ones get bs spaces on
            ' the right, so S1 is left-aligned. Width 6 turns "ABC" into "ABC   " and "ABCDEFGH"
            ' into "ABCDEF". When cnt equals l, bs is 0 and Space(0) adds nothing.
            If cnt > l Then
                S1Veri = Strings.Left(S1Veri, l)
            Else
                S1Veri = S1Veri + Space(bs)
            End If
            FieldName = rowview("S2Veri")
            S2Veri = belge(FieldName)
            sozcuk = S2Veri
            turkcesuzgeci()
            S2Veri = sozcuk

            cnt = Len(S2Veri)
            l = rowview("S2Uzunluk")
            bs = l - cnt

            If cnt > l Then
                S2Veri = Strings.Left(S2Veri, l)
            Else
                S2Veri = S2Veri + Space(bs)
            End If
            FieldName = rowview("S3Veri")
            S3Veri = belge(FieldName)
            sozcuk = S3Veri
            turkcesuzgeci()
            S3Veri = sozcuk

            cnt = Len(S3Veri)
            l = rowview("S3Uzunluk")
            bs = l - cnt

            If cnt > l Then
                S3Veri = Strings.Left(S3Veri, l)
            Else
                ' S3 is padded on the left, so it is right-aligned, unlike S1, S2 and S4.
                S3Veri = Space(bs) + S3Veri
            End If

            FieldName = rowview("S4Veri")
            S4Veri = belge(FieldName)
            sozcuk = S4Veri
            turkcesuzgeci()
            S4Veri = sozcuk

            cnt = Len(S4Veri)
            l = rowview("S4Uzunluk")
            bs = l - cnt

            If cnt > l Then
                S4Veri = Strings.Left(S4Veri, l)
            Else
                S4Veri = S4Veri + Space(bs)
            End If

            FieldName = rowview("S5Veri")
            ' From S5 on, every column is right-aligned, and none of them goes through
            ' turkcesuzgeci.
            S5Veri = belge(FieldName)

            cnt = Len(S5Veri)
            l = rowview("S5Uzunluk")
            bs = l - cnt

            If cnt > l Then
                S5Veri = Strings.Left(S5Veri, l)
            Else
                S5Veri = Space(bs) + S5Veri
            End If

            FieldName = rowview("S6Veri")
            S6Veri = belge(FieldName)
            cnt = Len(S6Veri)
            l = rowview("S6Uzunluk")
            bs = l - cnt

            If cnt > l Then
                S6Veri = Strings.Left(S6Veri, l)
            Else
                S6Veri = Space(bs) + S6Veri
            End If

            FieldName = rowview("S7Veri")
            S7Veri = belge(FieldName)
            cnt = Len(S7Veri)
            l = rowview("S7Uzunluk")
            bs = l - cnt


            If cnt > l Then
                S7Veri = Strings.Left(S7Veri, l)
            Else
                S7Veri = Space(bs) + S7Veri
            End If

            FieldName = rowview("S8Veri")
            S8Veri = belge(FieldName)
            cnt = Len(S8Veri)
            l = rowview("S8Uzunluk")
            bs = l - cnt


            If cnt > l Then
                S8Veri = Strings.Left(S8Veri, l)
            Else
                S8Veri = Space(bs) + S8Veri
            End If

            FieldName = rowview("S9Veri")
            S9Veri = belge(FieldName)
            cnt = Len(S9Veri)
            l = rowview("S9Uzunluk")
            bs = l - cnt
            If cnt > l Then
                S9Veri = Strings.Left(S9Veri, l)
            Else
                S9Veri = Space(bs) + S9Veri
            End If
            FieldName = rowview("S10Veri")
            ' S10 and S11 are formatted with two decimals and the current culture's separator
            ' before fitting. For example, 12.5 gives "12.50" (5 characters), which at width 8
            ' becomes "   12.50". Cutting keeps the leftmost characters, so an amount wider than
            ' its column loses its last digits.
            S10Veri = Format(belge(FieldName), "#0.00")
            cnt = Len(S10Veri)
            l = rowview("S10Uzunluk")
            bs = l - cnt
            If cnt > l Then
                S10Veri = Strings.Left(S10Veri, l)
            Else
                S10Veri = Space(bs) + S10Veri
            End If
            FieldName = rowview("S11Veri")
            S11Veri = Format(belge(FieldName), "#0.00")
            cnt = Len(S11Veri)
            l = rowview("S11Uzunluk")
            bs = l - cnt
            If cnt > l Then
                S11Veri = Strings.Left(S11Veri, l)
            Else
                S11Veri = Space(bs) + S11Veri
            End If


        Catch ex As Exception
            ' A failure at any column stops there. Columns already done keep their new values, and
            ' later ones keep what the previous call left.
            MessageBox.Show("Tasarim Dosyasi Detay Sablonu Bulunamadi")
        End Try
    End Sub
    ''' <summary>
    ''' Builds S1Baslik to S11Baslik from the same design row and the same widths as
    ''' DetayBantSablonu, so each heading is as wide as its detail column. Every heading is
    ''' left-aligned, including those over the right-aligned columns S3 and S5 to S11.
    ''' </summary>
    Private Sub DetayBaslikYaz()
        Try
            Dim cnt As Integer, bs As Integer

            Dim rowview As DataRowView = Sabitler.TBLYAZICIDETAYTASARIMBindingSource.Current()

            S1Baslik = rowview("S1Baslik")
            cnt = Len(S1Baslik)

            Dim l As Integer = rowview("S1Uzunluk")
            bs = l - cnt

            If cnt > l Then
                S1Baslik = Strings.Left(S1Baslik, l)
            Else
                S1Baslik = S1Baslik + Space(bs)
            End If

            ' Each heading is fitted exactly like S1: cut to its leftmost l characters or padded
            ' with spaces on the right.
            S2Baslik = rowview("S2Baslik")
            cnt = Len(S2Baslik)
            l = rowview("S2Uzunluk")
            bs = l - cnt

            If cnt > l Then
                S2Baslik = Strings.Left(S2Baslik, l)
            Else
                S2Baslik = S2Baslik + Space(bs)
            End If
            S3Baslik = rowview("S3Baslik")
            cnt = Len(S3Baslik)
            l = rowview("S3Uzunluk")

            bs = l - cnt

            If cnt > l Then
                S3Baslik = Strings.Left(S3Baslik, l)
            Else
                S3Baslik = S3Baslik + Space(bs)
            End If
            S4Baslik = rowview("S4Baslik")
            cnt = Len(S4Baslik)
            l = rowview("S4Uzunluk")

            bs = l - cnt

            If cnt > l Then
                S4Baslik = Strings.Left(S4Baslik, l)
            Else
                S4Baslik = S4Baslik + Space(bs)
            End If

            S5Baslik = rowview("S5Baslik")
            cnt = Len(S5Baslik)
            l = rowview("S5Uzunluk")
            bs = l - cnt

            If cnt > l Then
                S5Baslik = Strings.Left(S5Baslik, l)
            Else
                S5Baslik = S5Baslik + Space(bs)
            End If

            S6Baslik = rowview("S6Baslik")
            cnt = Len(S6Baslik)
            l = rowview("S6Uzunluk")

            bs = l - cnt

            If cnt > l Then
                S6Baslik = Strings.Left(S6Baslik, l)
            Else
                S6Baslik = S6Baslik + Space(bs)
            End If

            S7Baslik = rowview("S7Baslik")
            cnt = Len(S7Baslik)
            l = rowview("S7Uzunluk")
            bs = l - cnt


            If cnt > l Then
                S7Baslik = Strings.Left(S7Baslik, l)
            Else
                S7Baslik = S7Baslik + Space(bs)
            End If

            S8Baslik = rowview("S8Baslik")
            cnt = Len(S8Baslik)
            l = rowview("S8Uzunluk")
            bs = l - cnt


            If cnt > l Then
                S8Baslik = Strings.Left(S8Baslik, l)
            Else
                S8Baslik = S8Baslik + Space(bs)
            End If

            S9Baslik = rowview("S9Baslik")
            cnt = Len(S9Baslik)
            l = rowview("S9Uzunluk")
            bs = l - cnt

            If cnt > l Then
                S9Baslik = Strings.Left(S9Baslik, l)
            Else
                S9Baslik = S9Baslik + Space(bs)
            End If

            S10Baslik = rowview("S10Baslik")
            cnt = Len(S10Baslik)
            l = rowview("S10Uzunluk")
            bs = l - cnt

            If cnt > l Then
                S10Baslik = Strings.Left(S10Baslik, l)
            Else
                S10Baslik = S10Baslik + Space(bs)
            End If

            S11Baslik = rowview("S11Baslik")
            cnt = Len(S11Baslik)
            l = rowview("S11Uzunluk")
            bs = l - cnt
            If cnt > l Then
                S11Baslik = Strings.Left(S11Baslik, l)
            Else
                S11Baslik = S11Baslik + Space(bs)
            End If

        Catch ex As Exception
            ' A failure leaves later headings with their values from the previous call.
            MessageBox.Show("Tasarim Dosyasi Detay Sablonu Bulunamadi")
        End Try

    End Sub

    ''' <summary>
    ''' Writes GenelTutar in Turkish words into the form field yazi. The result has no spaces, the
    ''' lira part is followed by "TL", and the kuruş part is followed by "KR" when it is not zero.
    ''' </summary>
    Private Sub sayiyazi()
        Dim kurus1, kurus2, str5, str6 As String
        Dim str1, str2, str3, str4, str7, str8 As String
        Dim uzan As Long

        Dim sayi As Integer

        Try
            ' The total comes from the current row of TBLSTOKHARDETBAGBindingSource, a different
            ' source from the detail rows.
            Dim rowview As DataRowView = TBLSTOKHARDETBAGBindingSource.Current
            Dim GenelTutar As Double = rowview("GenelTutar")

            ' "#0.00" always gives at least one integer digit, the separator and two decimals, so
            ' str4 has at least 4 characters (0 gives "0.00").
            str4 = Format(GenelTutar, "#0.00")
            yazi = ""

            str5 = ""
            str7 = ""
            str1 = ""
            str2 = ""
            str8 = ""
            str3 = ""
            str6 = ""
            kurus1 = ""
            kurus2 = ""
            uzan = Len(str4)

            Dim uzan2 As Long
            If uzan > 0 Then
                If uzan = 1 And GenelTutar < 10 Then str4 += ".00"
                If uzan = 2 And GenelTutar >= 10 And GenelTutar < 100 Then str4 += ".00"
                If uzan = 3 And GenelTutar >= 100 And GenelTutar < 1000 Then str4 += ".00"
                If uzan = 4 And GenelTutar >= 1000 And GenelTutar < 10000 Then str4 += ".00"

                If GenelTutar < 10 And uzan = 3 Then str4 += "0"


                If GenelTutar > 9.99 And GenelTutar <= 99.9 And uzan = 4 Then str4 += "0"

                If GenelTutar > 99.99 And GenelTutar <= 999.9 And uzan = 5 Then str4 += "0"
                If GenelTutar > 999.99 And GenelTutar <= 99999.9 And uzan = 6 Then str4 += "0"
                uzan = Len(str4)

                ' The last two characters are the kuruş. Left(uzan - 3) drops them and the
                ' separator, so any one-character separator works. For example, 1234.5 gives
                ' "1234.50", so kurus2 is "50" and str4 is "1234".
                kurus2 = Strings.Right(str4, 2)
                sayi = uzan - 3
                str4 = Strings.Left(str4, sayi)
                uzan2 = Len(str4)

                ' Digits are placed from the right: str3 is ones, str2 tens, str1 hundreds, str5
                ' thousands, str7 ten-thousands and str6 hundred-thousands. An integer part longer
                ' than six digits matches no branch, so every place stays empty.
                If uzan2 = 1 Then str3 = Mid(str4, 1, 1)
                If uzan2 = 2 Then
                    str2 = Mid(str4, 1, 1)
                    str3 = Mid(str4, 2, 1)
                End If

                If uzan2 = 3 Then
                    str1 = Mid(str4, 1, 1)
                    str2 = Mid(str4, 2, 1)
                    str3 = Mid(str4, 3, 1)
                End If
                If uzan2 = 4 Then
                    str5 = Mid(str4, 1, 1)
                    str1 = Mid(str4, 2, 1)
                    str2 = Mid(str4, 3, 1)
                    str3 = Mid(str4, 4, 1)
                End If

                If uzan2 = 5 Then
                    str7 = Mid(str4, 1, 1)
                    str5 = Mid(str4, 2, 1)
                    str1 = Mid(str4, 3, 1)
                    str2 = Mid(str4, 4, 1)
                    str3 = Mid(str4, 5, 1)
                End If
                If uzan2 = 6 Then
                    str6 = Mid(str4, 1, 1)
                    str7 = Mid(str4, 2, 1)
                    str5 = Mid(str4, 3, 1)
                    str1 = Mid(str4, 4, 1)
                    str2 = Mid(str4, 5, 1)
                    str3 = Mid(str4, 6, 1)
                End If
                ' kurus1 becomes the tens digit of the kuruş and kurus2 the ones digit. For "50"
                ' these are "5" and "0".
                kurus1 = Mid(kurus2, 1, 1)
                kurus2 = Mid(kurus2, 2, 1)

                ' Words are appended from the highest place down. A "0" in any place matches no
                ' case and adds nothing, apart from the thousands rule below.
                If str6 = "" Then yazi = ""
                If str6 = "1" Then yazi = "Yuz"
                If str6 = "2" Then yazi = "IkiYuz"
                If str6 = "3" Then yazi = "UcYuz"
                If str6 = "4" Then yazi = "DortYuz"
                If str6 = "5" Then yazi = "BesYuz"
                If str6 = "6" Then yazi = "AltiYuz"
                If str6 = "7" Then yazi = "YediYuz"
                If str6 = "8" Then yazi = "SekizYuz"
                If str6 = "9" Then yazi = "DokuzYuz"

                If str7 = "" Then yazi += ""
                If str7 = "1" Then yazi += "On"
                If str7 = "2" Then yazi += "Yirmi"
                If str7 = "3" Then yazi += "Otuz"
                If str7 = "4" Then yazi += "Kirk"
                If str7 = "5" Then yazi += "Elli"
                If str7 = "6" Then yazi += "Altmis"
                If str7 = "7" Then yazi += "Yetmis"
                If str7 = "8" Then yazi += "Seksen"
                If str7 = "9" Then yazi += "Doksan"

                If str5 = "" Then yazi += ""
                ' A 1 in the thousands or hundreds place gives "Bin" or "Yuz" alone, without
                ' "Bir", as Turkish numbers are spoken, unless higher digits come before it (11,000
                ' gives "OnBirBin"). "Bin" closes the whole thousands group, so 20,000 gives
                ' "YirmiBin" and 120,000 "YuzYirmiBin". Any other "0" adds nothing.
                If str5 = "1" Then yazi += If(yazi = "", "Bin", "BirBin")
                If str5 = "2" Then yazi += "IkiBin"
                If str5 = "3" Then yazi += "UcBin"
                If str5 = "4" Then yazi += "DortBin"
                If str5 = "5" Then yazi += "BesBin"
                If str5 = "6" Then yazi += "AltiBin"
                If str5 = "7" Then yazi += "YediBin"
                If str5 = "8" Then yazi += "SekizBin"
                If str5 = "9" Then yazi += "DokuzBin"
                If str5 = "0" And Val(str6 & str7) > 0 Then yazi += "Bin"

                If str1 = "" Then yazi += ""
                ' A 1 in the hundreds gives plain "Yuz", matching how hundreds are spoken, so 100
                ' gives "YuzTL".
                If str1 = "1" Then yazi += "Yuz"
                If str1 = "2" Then yazi += "IkiYuz"
                If str1 = "3" Then yazi += "UcYuz"
                If str1 = "4" Then yazi += "DortYuz"
                If str1 = "5" Then yazi += "BesYuz"
                If str1 = "6" Then yazi += "AltiYuz"
                If str1 = "7" Then yazi += "YediYuz"
                If str1 = "8" Then yazi += "SekizYuz"
                If str1 = "9" Then yazi += "DokuzYuz"

                If str2 = "" Then yazi += ""
                If str2 = "1" Then yazi += "On"
                If str2 = "2" Then yazi += "Yirmi"
                If str2 = "3" Then yazi += "Otuz"
                If str2 = "4" Then yazi += "Kirk"
                If str2 = "5" Then yazi += "Elli"
                If str2 = "6" Then yazi += "Altmis"
                If str2 = "7" Then yazi += "Yetmis"
                If str2 = "8" Then yazi += "Seksen"
                If str2 = "9" Then yazi += "Doksan"

                If str3 = "" Then yazi += ""
                If str3 = "1" Then yazi += "Bir"
                If str3 = "2" Then yazi += "Iki"
                If str3 = "3" Then yazi += "Uc"
                If str3 = "4" Then yazi += "Dort"
                If str3 = "5" Then yazi += "Bes"
                If str3 = "6" Then yazi += "Alti"
                If str3 = "7" Then yazi += "Yedi"
                If str3 = "8" Then yazi += "Sekiz"
                If str3 = "9" Then yazi += "Dokuz"
                ' "TL" is always appended, even for a zero integer part, so 0 gives just "TL".
                yazi += "TL"

                If kurus1 = "" Then yazi += ""
                If kurus1 = "1" Then yazi += "On"
                If kurus1 = "2" Then yazi += "Yirmi"
                If kurus1 = "3" Then yazi += "Otuz"
                If kurus1 = "4" Then yazi += "Kirk"
                If kurus1 = "5" Then yazi += "Elli"
                If kurus1 = "6" Then yazi += "Altmis"
                If kurus1 = "7" Then yazi += "Yetmis"
                If kurus1 = "8" Then yazi += "Seksen"
                If kurus1 = "9" Then yazi += "Doksan"


                If kurus2 = "" Then yazi += ""
                If kurus2 = "1" Then yazi += "Bir"
                If kurus2 = "2" Then yazi += "Iki"
                If kurus2 = "3" Then yazi += "Uc"
                If kurus2 = "4" Then yazi += "Dort"
                If kurus2 = "5" Then yazi += "Bes"
                If kurus2 = "6" Then yazi += "Alti"
                If kurus2 = "7" Then yazi += "Yedi"
                If kurus2 = "8" Then yazi += "Sekiz"
                If kurus2 = "9" Then yazi += "Dokuz"
                ' Visual Basic converts the digit strings to numbers for this comparison, so "KR"
                ' is added only when some kuruş digit is nonzero. Tracing 1234.5: "Bin", "IkiYuz",
                ' "Otuz", "Dort", "TL", "Elli", then "KR", giving "BinIkiYuzOtuzDortTLElliKR".
                If kurus1 > 0 Or kurus2 > 0 Then yazi = yazi + "KR"
            End If
        Catch ex As Exception
            ' If reading GenelTutar fails, yazi keeps the previous call's text. A later failure
            ' leaves yazi empty or partly built.
            MessageBox.Show("sayiyazi : " & ex.ToString)
        End Try
    End Sub

End Class
