' Builds the label and value strings of an invoice footer from a printer layout row, so that each
' footer cell comes out at a fixed character width. AltBantSablonu reads three current rows: the
' footer template, the current invoice line and the constants row. For each of the 25 slots it
' trims or pads the label on the right and the value on the left to the widths the template gives.
' Values come from invoice columns named by the template, from a computed due date, from the
' seller constants, or from whatever the class fields already hold. The results stay in
' class-level fields rather than being returned, and any failure ends in a single message box.
Imports System.Data.SqlClient
Imports System.IO.StringReader
Imports System.IO.Ports
Imports Microsoft.WindowsCE.Forms
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

#Region "Yazıcıya Gönderim"

''' <summary>
''' Fills the A1 to A25 Baslik and Veri fields, and must run while the three binding sources below
''' are positioned on the rows to be printed, since it reads only their Current rows.
''' </summary>
Private Sub AltBantSablonu()
    Try
        ' AltBilgiAl runs before any field is read. The Veri fields this method pads without
        ' assigning (A1, A3, A5, A7, A9, A11, A14, A17, A20) are used with whatever content they
        ' hold once it returns.
        AltBilgiAl()

        Dim TasFatura, CariFatura, Sabit As DataRowView
        Dim i, CariKodu, CariAdi As String
        ' Length, LenCha and j are reused by every slot, and each block overwrites them before
        ' use, so no value carries from one slot to the next; i likewise holds only the column
        ' name of the current slot.
        Dim Length, LenCha As Integer
        ' Current returns the row the binding source is positioned on. If a source has no current
        ' row, the Item calls below fail and control jumps to the Catch.
        TasFatura = Sabitler.TBLYAZICIALTTASARIMBindingSource.Current
        CariFatura = TBLSTOKHARDETBAGBindingSource.Current
        Sabit = Sabitler.TBLSABITLERBindingSource.Current

        ' CStr on a DBNull column value throws, which also lands in the Catch and abandons the
        ' whole footer.
        CariKodu = CStr(CariFatura.Item("CariKodu"))
        CariAdi = CStr(CariFatura.Item("CariAdi"))

        ' Filters the customer cards down to the one matching both code and name. Single quotes
        ' are doubled, so a name such as A'B becomes A''B inside the filter literal instead of
        ' ending it early. The filter stays active until RemoveFilter runs at the end or in the
        ' Catch.
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & Replace(CariKodu, "'", "''") & "' and CariAdi='" & Replace(CariAdi, "'", "''") & "'"
        Dim CariKart As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
        Dim j As Integer

        ' Labels are left-aligned: a label longer than its width is cut to its first LenCha
        ' characters, and a shorter one gets j trailing spaces. Example: "Toplam" (6 characters)
        ' with width 10 gives j = 4 and "Toplam    ", while width 4 gives "Topl". Equal lengths
        ' give j = 0, and Space(0) adds nothing.
        A1Baslik = CStr(TasFatura.Item("A1Baslik"))
        Length = Strings.Len(A1Baslik)
        ' The width is converted implicitly from the template column, so a DBNull width throws and
        ' ends in the Catch. A negative width makes the length test true and Strings.Left throw,
        ' with the same result.
        LenCha = TasFatura.Item("A1BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A1Baslik = Strings.Left(A1Baslik, LenCha)
        Else
            A1Baslik = A1Baslik & Strings.Space(j)
        End If

        ' Values are right-aligned, the mirror of the label rule, so the spaces go in front.
        ' Example: "12.50" (5 characters) with width 8 gives "   12.50". A1Veri is not set here;
        ' if it is Nothing, Len gives 0 and the cell becomes all spaces.
        Length = Strings.Len(A1Veri)
        LenCha = TasFatura.Item("A1VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A1Veri = Strings.Left(A1Veri, LenCha)
        Else
            A1Veri = Strings.Space(j) & A1Veri
        End If

        A2Baslik = CStr(TasFatura.Item("A2Baslik"))
        Length = Strings.Len(A2Baslik)
        LenCha = TasFatura.Item("A2BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A2Baslik = Strings.Left(A2Baslik, LenCha)
        Else
            A2Baslik = A2Baslik & Strings.Space(j)
        End If
        ' The template's A2Veri cell holds a column name, not a value, and the value is read from
        ' that column of the current invoice row. An unknown column name throws and ends in the
        ' Catch.
        i = CStr(TasFatura.Item("A2Veri"))
        ' "#0.00" always gives at least one integer digit and exactly two decimals: 5 becomes
        ' "5.00" and 1234.5 becomes "1234.50".
        A2Veri = Strings.Format(CariFatura.Item(i), "#0.00")
        Length = Strings.Len(A2Veri)
        LenCha = TasFatura.Item("A2VeriUzunluk")
        j = LenCha - Length
        ' Truncating a right-aligned number keeps its leading characters, so "1234.50" in width 5
        ' becomes "1234." and loses the decimals rather than the high digits.
        If Length > LenCha Then
            A2Veri = Strings.Left(A2Veri, LenCha)
        Else
            A2Veri = Strings.Space(j) & A2Veri
        End If

        A3Baslik = CStr(TasFatura.Item("A3Baslik"))
        Length = Strings.Len(A3Baslik)
        LenCha = TasFatura.Item("A3BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A3Baslik = Strings.Left(A3Baslik, LenCha)
        Else
            A3Baslik = A3Baslik & Strings.Space(j)
        End If

        Length = Strings.Len(A3Veri)
        LenCha = TasFatura.Item("A3VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A3Veri = Strings.Left(A3Veri, LenCha)
        Else
            A3Veri = Strings.Space(j) & A3Veri
        End If

        A4Baslik = CStr(TasFatura.Item("A4Baslik"))
        Length = Strings.Len(A4Baslik)
        LenCha = TasFatura.Item("A4BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A4Baslik = Strings.Left(A4Baslik, LenCha)
        Else
            A4Baslik = A4Baslik & Strings.Space(j)
        End If
        ' Same lookup-and-format pattern as A2. Slots A2, A4, A6, A8, A10, A13, A16, A19, A22 and
        ' A25 all take their values this way.
        i = CStr(TasFatura.Item("A4Veri"))
        A4Veri = Strings.Format(CariFatura.Item(i), "#0.00")
        Length = Strings.Len(A4Veri)
        LenCha = TasFatura.Item("A4VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A4Veri = Strings.Left(A4Veri, LenCha)
        Else
            A4Veri = Strings.Space(j) & A4Veri
        End If
        A5Baslik = CStr(TasFatura.Item("A5Baslik"))
        Length = Strings.Len(A5Baslik)
        LenCha = TasFatura.Item("A5BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A5Baslik = Strings.Left(A5Baslik, LenCha)
        Else
            A5Baslik = A5Baslik & Strings.Space(j)
        End If

        Length = Strings.Len(A5Veri)
        LenCha = TasFatura.Item("A5VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A5Veri = Strings.Left(A5Veri, LenCha)
        Else
            A5Veri = Strings.Space(j) & A5Veri
        End If

        A6Baslik = CStr(TasFatura.Item("A6Baslik"))
        Length = Strings.Len(A6Baslik)
        LenCha = TasFatura.Item("A6BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A6Baslik = Strings.Left(A6Baslik, LenCha)
        Else
            A6Baslik = A6Baslik & Strings.Space(j)
        End If
        i = CStr(TasFatura.Item("A6Veri"))
        A6Veri = Strings.Format(CariFatura.Item(i), "#0.00")
        Length = Strings.Len(A6Veri)
        LenCha = TasFatura.Item("A6VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A6Veri = Strings.Left(A6Veri, LenCha)
        Else
            A6Veri = Strings.Space(j) & A6Veri
        End If

        A7Baslik = CStr(TasFatura.Item("A7Baslik"))
        Length = Strings.Len(A7Baslik)
        LenCha = TasFatura.Item("A7BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A7Baslik = Strings.Left(A7Baslik, LenCha)
        Else
            A7Baslik = A7Baslik & Strings.Space(j)
        End If

        Length = Strings.Len(A7Veri)
        LenCha = TasFatura.Item("A7VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A7Veri = Strings.Left(A7Veri, LenCha)
        Else
            A7Veri = Strings.Space(j) & A7Veri
        End If

        A8Baslik = CStr(TasFatura.Item("A8Baslik"))
        Length = Strings.Len(A8Baslik)
        LenCha = TasFatura.Item("A8BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A8Baslik = Strings.Left(A8Baslik, LenCha)
        Else
            A8Baslik = A8Baslik & Strings.Space(j)
        End If
        i = CStr(TasFatura.Item("A8Veri"))
        A8Veri = Strings.Format(CariFatura.Item(i), "#0.00")
        Length = Strings.Len(A8Veri)
        LenCha = TasFatura.Item("A8VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A8Veri = Strings.Left(A8Veri, LenCha)
        Else
            A8Veri = Strings.Space(j) & A8Veri
        End If
        A9Baslik = CStr(TasFatura.Item("A9Baslik"))
        Length = Strings.Len(A9Baslik)
        LenCha = TasFatura.Item("A9BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A9Baslik = Strings.Left(A9Baslik, LenCha)
        Else
            A9Baslik = A9Baslik & Strings.Space(j)
        End If

        Length = Strings.Len(A9Veri)
        LenCha = TasFatura.Item("A9VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A9Veri = Strings.Left(A9Veri, LenCha)
        Else
            A9Veri = Strings.Space(j) & A9Veri
        End If

        A10Baslik = CStr(TasFatura.Item("A10Baslik"))
        Length = Strings.Len(A10Baslik)
        LenCha = TasFatura.Item("A10BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A10Baslik = Strings.Left(A10Baslik, LenCha)
        Else
            A10Baslik = A10Baslik & Strings.Space(j)
        End If
        i = CStr(TasFatura.Item("A10Veri"))
        A10Veri = Strings.Format(CariFatura.Item(i), "#0.00")
        Length = Strings.Len(A10Veri)
        LenCha = TasFatura.Item("A10VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A10Veri = Strings.Left(A10Veri, LenCha)
        Else
            A10Veri = Strings.Space(j) & A10Veri
        End If
        A11Baslik = CStr(TasFatura.Item("A11Baslik"))
        Length = Strings.Len(A11Baslik)
        LenCha = TasFatura.Item("A11BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A11Baslik = Strings.Left(A11Baslik, LenCha)
        Else
            A11Baslik = A11Baslik & Strings.Space(j)
        End If

        Length = Strings.Len(A11Veri)
        LenCha = TasFatura.Item("A11VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A11Veri = Strings.Left(A11Veri, LenCha)
        Else
            A11Veri = Strings.Space(j) & A11Veri
        End If

        A12Baslik = CStr(TasFatura.Item("A12Baslik"))
        Length = Strings.Len(A12Baslik)
        LenCha = TasFatura.Item("A12BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A12Baslik = Strings.Left(A12Baslik, LenCha)
        Else
            A12Baslik = A12Baslik & Strings.Space(j)
        End If

        ' A12Veri is cleared so that the padding below yields a blank cell exactly LenCha spaces
        ' wide, for example six spaces for width 6. A15, A18 and A21 are handled the same way.
        A12Veri = ""

        Length = Strings.Len(A12Veri)
        LenCha = TasFatura.Item("A12VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A12Veri = Strings.Left(A12Veri, LenCha)
        Else
            A12Veri = Strings.Space(j) & A12Veri
        End If

        A13Baslik = CStr(TasFatura.Item("A13Baslik"))
        Length = Strings.Len(A13Baslik)
        LenCha = TasFatura.Item("A13BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A13Baslik = Strings.Left(A13Baslik, LenCha)
        Else
            A13Baslik = A13Baslik & Strings.Space(j)
        End If
        i = CStr(TasFatura.Item("A13Veri"))
        A13Veri = Strings.Format(CariFatura.Item(i), "#0.00")
        Length = Strings.Len(A13Veri)
        LenCha = TasFatura.Item("A13VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A13Veri = Strings.Left(A13Veri, LenCha)
        Else
            A13Veri = Strings.Space(j) & A13Veri
        End If
        A14Baslik = CStr(TasFatura.Item("A14Baslik"))
        Length = Strings.Len(A14Baslik)
        LenCha = TasFatura.Item("A14BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A14Baslik = Strings.Left(A14Baslik, LenCha)
        Else
            A14Baslik = A14Baslik & Strings.Space(j)
        End If

        Length = Strings.Len(A14Veri)
        LenCha = TasFatura.Item("A14VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A14Veri = Strings.Left(A14Veri, LenCha)
        Else
            A14Veri = Strings.Space(j) & A14Veri
        End If

        A15Baslik = CStr(TasFatura.Item("A15Baslik"))
        Length = Strings.Len(A15Baslik)
        LenCha = TasFatura.Item("A15BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A15Baslik = Strings.Left(A15Baslik, LenCha)
        Else
            A15Baslik = A15Baslik & Strings.Space(j)
        End If


        A15Veri = ""

        Length = Strings.Len(A15Veri)
        LenCha = TasFatura.Item("A15VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A15Veri = Strings.Left(A15Veri, LenCha)
        Else
            A15Veri = Strings.Space(j) & A15Veri
        End If
        A16Baslik = CStr(TasFatura.Item("A16Baslik"))
        Length = Strings.Len(A16Baslik)
        LenCha = TasFatura.Item("A16BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A16Baslik = Strings.Left(A16Baslik, LenCha)
        Else
            A16Baslik = A16Baslik & Strings.Space(j)
        End If
        i = CStr(TasFatura.Item("A16Veri"))
        A16Veri = Strings.Format(CariFatura.Item(i), "#0.00")
        Length = Strings.Len(A16Veri)
        LenCha = TasFatura.Item("A16VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A16Veri = Strings.Left(A16Veri, LenCha)
        Else
            A16Veri = Strings.Space(j) & A16Veri
        End If

        A17Baslik = CStr(TasFatura.Item("A17Baslik"))
        Length = Strings.Len(A17Baslik)
        LenCha = TasFatura.Item("A17BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A17Baslik = Strings.Left(A17Baslik, LenCha)
        Else
            A17Baslik = A17Baslik & Strings.Space(j)
        End If

        Length = Strings.Len(A17Veri)
        LenCha = TasFatura.Item("A17VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A17Veri = Strings.Left(A17Veri, LenCha)
        Else
            A17Veri = Strings.Space(j) & A17Veri
        End If


        A18Baslik = CStr(TasFatura.Item("A18Baslik"))
        Length = Strings.Len(A18Baslik)
        LenCha = TasFatura.Item("A18BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A18Baslik = Strings.Left(A18Baslik, LenCha)
        Else
            A18Baslik = A18Baslik & Strings.Space(j)
        End If


        A18Veri = ""

        Length = Strings.Len(A18Veri)
        LenCha = TasFatura.Item("A18VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A18Veri = Strings.Left(A18Veri, LenCha)
        Else
            A18Veri = Strings.Space(j) & A18Veri
        End If

        A19Baslik = CStr(TasFatura.Item("A19Baslik"))
        Length = Strings.Len(A19Baslik)
        LenCha = TasFatura.Item("A19BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A19Baslik = Strings.Left(A19Baslik, LenCha)
        Else
            A19Baslik = A19Baslik & Strings.Space(j)
        End If
        i = CStr(TasFatura.Item("A19Veri"))
        A19Veri = Strings.Format(CariFatura.Item(i), "#0.00")
        Length = Strings.Len(A19Veri)
        LenCha = TasFatura.Item("A19VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A19Veri = Strings.Left(A19Veri, LenCha)
        Else
            A19Veri = Strings.Space(j) & A19Veri
        End If

        A20Baslik = CStr(TasFatura.Item("A20Baslik"))
        Length = Strings.Len(A20Baslik)
        LenCha = TasFatura.Item("A20BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A20Baslik = Strings.Left(A20Baslik, LenCha)
        Else
            A20Baslik = A20Baslik & Strings.Space(j)
        End If

        Length = Strings.Len(A20Veri)
        LenCha = TasFatura.Item("A20VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A20Veri = Strings.Left(A20Veri, LenCha)
        Else
            A20Veri = Strings.Space(j) & A20Veri
        End If

        A21Baslik = CStr(TasFatura.Item("A21Baslik"))
        Length = Strings.Len(A21Baslik)
        LenCha = TasFatura.Item("A21BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A21Baslik = Strings.Left(A21Baslik, LenCha)
        Else
            A21Baslik = A21Baslik & Strings.Space(j)
        End If


        A21Veri = ""

        Length = Strings.Len(A21Veri)
        LenCha = TasFatura.Item("A21VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A21Veri = Strings.Left(A21Veri, LenCha)
        Else
            A21Veri = Strings.Space(j) & A21Veri
        End If

        A22Baslik = CStr(TasFatura.Item("A22Baslik"))
        Length = Strings.Len(A22Baslik)
        LenCha = TasFatura.Item("A22BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A22Baslik = Strings.Left(A22Baslik, LenCha)
        Else
            A22Baslik = A22Baslik & Strings.Space(j)
        End If
        i = CStr(TasFatura.Item("A22Veri"))
        A22Veri = Strings.Format(CariFatura.Item(i), "#0.00")
        Length = Strings.Len(A22Veri)
        LenCha = TasFatura.Item("A22VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A22Veri = Strings.Left(A22Veri, LenCha)
        Else
            A22Veri = Strings.Space(j) & A22Veri
        End If

        A23Baslik = CStr(TasFatura.Item("A23Baslik"))
        Length = Strings.Len(A23Baslik)
        LenCha = TasFatura.Item("A23BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A23Baslik = Strings.Left(A23Baslik, LenCha)
        Else
            A23Baslik = A23Baslik & Strings.Space(j)
        End If
        Dim Vade As Date
        ' The due date is the transaction date plus VadeGun days, so VadeGun 30 gives a date 30
        ' days after IslemTarihi. A DBNull in either column makes the conversion throw and ends in
        ' the Catch.
        Vade = CariFatura.Item("IslemTarihi")
        Vade = Vade.AddDays(CariFatura.Item("VadeGun"))

        ' Date.ToString uses the current culture's general format, which includes the time. The
        ' string is therefore often longer than the width, and the step below cuts it to its first
        ' LenCha characters.
        A23Veri = Vade.ToString
        Length = Strings.Len(A23Veri)
        LenCha = TasFatura.Item("A23VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A23Veri = Strings.Left(A23Veri, LenCha)
        Else
            A23Veri = Strings.Space(j) & A23Veri
        End If


        A24BAslik = CStr(TasFatura.Item("A24Baslik"))
        Length = Strings.Len(A24BAslik)
        LenCha = TasFatura.Item("A24BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A24BAslik = Strings.Left(A24BAslik, LenCha)
        Else
            A24BAslik = A24BAslik & Strings.Space(j)
        End If
        ' The seller code and name from the constants row are joined with a hyphen: code "S01" and
        ' name "Merkez" give "S01-Merkez". ToString turns a DBNull into an empty string instead of
        ' throwing, so a missing name leaves "S01-".
        A24Veri = Sabit("VSaticiKodu").ToString & "-" & Sabit("VSaticiAdi").ToString

        Length = Strings.Len(A24Veri)
        LenCha = TasFatura.Item("A24VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A24Veri = Strings.Left(A24Veri, LenCha)
        Else
            A24Veri = Strings.Space(j) & A24Veri
        End If
        A25Baslik = CStr(TasFatura.Item("A25Baslik"))
        Length = Strings.Len(A25Baslik)
        LenCha = TasFatura.Item("A25BaslikUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A25Baslik = Strings.Left(A25Baslik, LenCha)
        Else
            A25Baslik = A25Baslik & Strings.Space(j)
        End If
        ' The last slot again reads its value from the invoice column named in the template and
        ' formats it with two decimals before right-aligning it.
        i = CStr(TasFatura.Item("A25Veri"))
        A25Veri = Strings.Format(CariFatura.Item(i), "#0.00")
        Length = Strings.Len(A25Veri)
        LenCha = TasFatura.Item("A25VeriUzunluk")
        j = LenCha - Length
        If Length > LenCha Then
            A25Veri = Strings.Left(A25Veri, LenCha)
        Else
            A25Veri = Strings.Space(j) & A25Veri
        End If

        ' Clears the customer card filter so the binding source lists all rows again once the
        ' footer is built.
        CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()

    Catch ex As Exception
        ' The filter is removed on the failure path too, so an exception at any step cannot leave
        ' the customer list narrowed to one card.
        CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
        ' The same message is shown for every exception caught here, whether a template column is
        ' missing, a value is DBNull or a width is invalid. Fields assigned before the failure
        ' keep their new values, and the later ones keep their old values.
        MessageBox.Show("Tasarim Dosyasi Alt Bant Sablonu Bulunamadi")
    End Try

End Sub

#End Region
End Class
