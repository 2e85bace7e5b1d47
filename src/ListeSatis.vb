''' <summary>
''' A stock-card picker form for building invoice or warehouse-transfer lines. It lists cards that
''' match the code, name, group and campaign-customer boxes, and takes a quantity per card from
''' on-screen digit buttons. It prices the current card using the chosen unit's multiplier, VAT, any
''' campaign and chained discounts, and keeps a running total. Entered quantities are flagged on the
''' bound row and written to the database only before a reload or transfer. On transfer, each listed
''' card becomes a movement row on the Fatura or DepoVirman form, picked by GelenForm, using the
''' Double fields the last BirimFiyatBul and TutarHesapla calls left behind.
''' </summary>
Public Class ListeSatis
    ''' <summary>
    ''' Name of the stock column whose value "H" means the list price excludes VAT; any other value
    ''' means the price includes it.
    ''' </summary>
    Public fiyatkdvgrup As String
    Public birim As String
    ''' <summary>
    ''' These fields hold the last results of BirimFiyatBul and TutarHesapla for the current card,
    ''' and Aktar copies them into the new movement row. carpan is the number of main units in the
    ''' chosen unit.
    ''' </summary>
    Private satirisktutari, ekisktutari, miktari, carpan, faturamiktari, birimfiyat, kdvsi, kdvorani As Double
    ''' <summary>
    ''' isk1..isk4 are percentages, each isk*t is the amount that step removes, and each isk*litutar
    ''' or isk*lututar is what remains after that step.
    ''' </summary>
    Private isk1, isk1t, isk1litutar, isk2, isk2t, isk2litutar, isk3, isk3t, isk3lututar, isk4, isk4t, isk4lututar As Double
    Private ekisk1, ekisk1t, ekisk2, ekisk2t, ekisk3, ekisk3t, ekisk1litutar, ekisk2litutar, ekisk3lututar As Double
    Private hesaplanacaktutar, kdvsizbirimfiyat, kdvlibirimfiyat, isksiztutar, kdvtutar, geneltutar, hesaplanantutar As Double
    ''' <summary>
    ''' eskitoplam is the running total without the current card's line, and yenitoplam is
    ''' eskitoplam plus that line.
    ''' </summary>
    Public eskitoplam As Double
    Public yenitoplam As Double
    Public GelenForm As String
    Public MevcutOlanlar As String = ""
    Public MevcutOlanlarAndli As String = ""
    ''' <summary>
    ''' Stays empty until FiyatGrubuUygula finishes. While it is empty, TutarHesapla computes
    ''' nothing and unit changes in cmbsatirbirim are ignored.
    ''' </summary>
    Public FiyatUygulandi As String = ""
    ''' <summary>
    ''' Column name read from the stock row as the base price per main unit.
    ''' </summary>
    Public ListeFiyatAdi As String = ""
    ''' <summary>
    ''' Its text, followed by "%", is the first pattern passed to StokGetir15Adet.
    ''' </summary>
    Public KampanyaCariKodu As String = ""
    ''' <summary>
    ''' True while CurrentChanged refills the unit combo, so SelectedIndexChanged does not treat the
    ''' refill as a user's unit change.
    ''' </summary>
    Private BirimYukleniyor As Boolean = False
    ''' <summary>
    ''' Set when a quantity is committed to a row. KaydiTamamla() writes the table to the database
    ''' and then clears it.
    ''' </summary>
    Private Kaydedildi As Boolean = False
    ''' <summary>
    ''' Group text of the last listing. The group combo reloads the list only when this differs or
    ''' the list is empty.
    ''' </summary>
    Private SeciliGrupAdi As String = ""
    ''' <summary>
    ''' True during Load, so filling the group source does not start a listing through
    ''' cmbstokdurum.TextChanged.
    ''' </summary>
    Private Yukleniyor As Boolean = False
    Private Sub ListeSatis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Yukleniyor = True
        Me.TBLGRUPTableAdapter.Fill(Me.PocketDataSet.TBLGRUP)
        ' Only rows whose Turu is G stay visible through this binding source.
        TBLGRUPBindingSource.Filter = "Turu='G'"
        ' The whole campaign table is loaded once, and BirimFiyatBul filters it for each customer
        ' and stock code.
        Me.TBLKAMPANYATableAdapter.Fill(Me.PocketDataSet.TBLKAMPANYA)
        ' The hidden quantity box gets its window here: Mono binds a control to its row only once
        ' the control has one, and this box is the row's GonderAdet.
        Dim AdetPenceresi As IntPtr = txtgonderadet.Handle
        ' The grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type), so the designed columns, the price one among them, show.
        TBLSTOKKARTLARITableStyleDataGridTableStyle.MappingName = CType(TBLSTOKKARTLARIBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        Yukleniyor = False
    End Sub
    ' Each showing names the style again, so the grid binds the price column to the field its
    ' caller chose this time (Mono binds a shown style's columns only when the style is named).
    Private Sub ListeSatis_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            ' The name is cleared first so that setting it again is a real change, even when the
            ' list name is the same.
            TBLSTOKKARTLARITableStyleDataGridTableStyle.MappingName = ""
            TBLSTOKKARTLARITableStyleDataGridTableStyle.MappingName = CType(TBLSTOKKARTLARIBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        End If
    End Sub
    Private Sub txtkodbul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.GotFocus
        ' klavye is enabled only while one of the two search boxes has focus, and LostFocus turns
        ' it off again.
        klavye.Enabled = True
    End Sub
    Private Sub txtkodbul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.LostFocus
        klavye.Enabled = False
    End Sub
    Private Sub txtkodbul_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.TextChanged
        ' Every keystroke in either search box reruns the database query.
        StokListele()
    End Sub
    Private Sub txtadibul_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.TextChanged
        StokListele()

    End Sub
    Private Sub txtadibul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.GotFocus

        klavye.Enabled = True
    End Sub
    Private Sub txtadibul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.LostFocus
        klavye.Enabled = False

    End Sub
    Private Sub cmbstokdurum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbstokdurum.TextChanged
        ' Example: picking the group that is already listed does nothing while rows are shown.
        ' With an empty list, the same group queries again.
        If Yukleniyor = False And (SeciliGrupAdi <> cmbstokdurum.Text Or TBLSTOKKARTLARIBindingSource.Count = 0) Then
            StokListele()
            SeciliGrupAdi = cmbstokdurum.Text
        End If

    End Sub
    ''' <summary>
    ''' Reloads the card table from the database using the four filter boxes. Pending quantities are
    ''' saved first, and afterwards the refresh button shows only when nothing matched.
    ''' </summary>
    Public Sub StokListele()
        Try
            ' The reload replaces the table's rows, so quantities flagged but not yet written
            ' would otherwise be lost.
            KaydiTamamla()
            Dim mevcutsay As Integer = 0
            If MevcutOlanlar <> "" Then
                mevcutsay = 0
            End If
            ' Each filter's text gets "%" appended, so an empty box passes just "%". Typing "AB"
            ' in the code box passes "AB%".
            TBLSTOKKARTLARITableAdapter.StokGetir15Adet(Me.PocketDataSet.TBLSTOKKARTLARI, KampanyaCariKodu & "%", txtadibul.Text & "%", txtkodbul.Text & "%", cmbstokdurum.Text & "%", "%")
        Catch ex As Exception
            MsgBox("StokListele - " & HataMsjiGetir(ex.Message))
        End Try

        ' After a reload, no row holds an unwritten quantity.
        Kaydedildi = False
        btnYenile.Visible = (TBLSTOKKARTLARIBindingSource.Count = 0)
    End Sub
    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Writes to the database only when a quantity was flagged. If Update throws, the flag stays
    ''' set, so the next call tries the write again.
    ''' </summary>
    Private Sub KaydiTamamla()
        Try
            If Kaydedildi = True Then
                TBLSTOKKARTLARITableAdapter.Update(Me.PocketDataSet.TBLSTOKKARTLARI)
                Kaydedildi = False
            End If
        Catch ex As Exception
            MsgBox("KaydiTamamla - " & HataMsjiGetir(ex.Message))
        End Try
    End Sub
    ''' <summary>
    ''' Replaces any message containing "enough storage" with a Turkish memory-error text. InStr
    ''' returns 0 when the text is absent, so every other message passes through unchanged.
    ''' </summary>
    Public Function HataMsjiGetir(ByVal Str As String) As String
        Dim cevap As String = Str
        If InStr(Str, "enough storage") <> 0 Then
            cevap = "Bellek Hatası ! Eğer bu hatayı sıklıkla görürsenin Cihazı yeniden başlatınız."
        End If
        Return cevap
    End Function
    Public Sub GonderimSifrla()
        Try
            ' The adapter's GonderimSifirla query runs first, then Update writes the in-memory
            ' table back.
            Me.TBLSTOKKARTLARITableAdapter.GonderimSifirla()
            Me.TBLSTOKKARTLARITableAdapter.Update(Me.PocketDataSet.TBLSTOKKARTLARI)
        Catch ex As Exception
            MsgBox("GonderimSifrla - " & HataMsjiGetir(ex.Message))
        End Try
    End Sub
    ''' <summary>
    ''' Saves pending quantities, reloads the table through StokGetirAktarilanlar, and walks every
    ''' row it returns from first to last. Each row is appended as a line to the form named in
    ''' GelenForm, whose line-count label is then updated. Afterwards the filter is removed, pending
    ''' changes are rolled back and the form hides.
    ''' </summary>
    Private Sub btnaktar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaktar.Click
        Dim sayac As Integer = 0
        KaydiTamamla()
        Me.TBLSTOKKARTLARITableAdapter.StokGetirAktarilanlar(Me.PocketDataSet.TBLSTOKKARTLARI)
        ' The count is taken once before the loop. MoveNext changes Current, which is the row that
        ' Hesapla, TutarHesapla, Aktar and AktarDepo all read.
        sayac = TBLSTOKKARTLARIBindingSource.Count
        TBLSTOKKARTLARIBindingSource.MoveFirst()
        For k As Integer = 1 To sayac
            If GelenForm = "Satis" Then
                Hesapla()
                Aktar()
                My.Forms.Fatura.lblsatirsayisi.Text = My.Forms.Fatura.TBLSTOKHARBindingSource.Count
            End If
            If GelenForm = "DepoVirman" Then
                ' TutarHesapla sets miktari, which AktarDepo copies as the quantity in main units.
                TutarHesapla()
                AktarDepo()
                My.Forms.DepoVirman.lblsatirsayisi.Text = My.Forms.DepoVirman.TBLSTOKHARBindingSource.Count
            End If
            TBLSTOKKARTLARIBindingSource.MoveNext()
        Next
        TBLSTOKKARTLARIBindingSource.RemoveFilter()
        ' Rolls back every unwritten change in this form's dataset. The quantities were already
        ' written by KaydiTamamla at the start.
        Me.PocketDataSet.RejectChanges()
        Me.Hide()
    End Sub
    Private Sub KaydiTamamla(ByVal Kontrol As Boolean)
        ' The entered quantity is committed into the bound row and flagged for the next database
        ' write. That write happens in KaydiTamamla() before a reload or transfer. The box is
        ' written to the row here, as its binding writes by itself only when the box loses focus.
        txtgonderadet.DataBindings("Text").WriteValue()
        TBLSTOKKARTLARIBindingSource.EndEdit()
        Kaydedildi = True
        ' MiktarKontrol itself calls this method with False, so the flag keeps that call from
        ' running the check and the total a second time.
        If Kontrol = True Then
            TBLSTOKKARTLARIDataGrid.Focus()
            MiktarKontrol()
            ToplamAl()
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A lone "0" is replaced rather than extended, so no leading zero forms. "0" then 1 gives
        ' "1", and "12" then 1 gives "121". Each digit button commits the new quantity and reruns
        ' the stock check and total.
        If txtgonderadet.Text = "0" Then
            txtgonderadet.Text = "1"
        Else
            txtgonderadet.Text = txtgonderadet.Text & "1"
        End If
        KaydiTamamla(True)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If txtgonderadet.Text = "0" Then
            txtgonderadet.Text = "2"
        Else
            txtgonderadet.Text = txtgonderadet.Text & "2"
        End If
        KaydiTamamla(True)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If txtgonderadet.Text = "0" Then
            txtgonderadet.Text = "3"
        Else
            txtgonderadet.Text = txtgonderadet.Text & "3"
        End If
        KaydiTamamla(True)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If txtgonderadet.Text = "0" Then
            txtgonderadet.Text = "4"
        Else
            txtgonderadet.Text = txtgonderadet.Text & "4"
        End If
        KaydiTamamla(True)
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If txtgonderadet.Text = "0" Then
            txtgonderadet.Text = "5"
        Else
            txtgonderadet.Text = txtgonderadet.Text & "5"
        End If
        KaydiTamamla(True)
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If txtgonderadet.Text = "0" Then
            ' The decimal point only edits the text and moves focus. It does not commit, so the
            ' next digit button commits the full number.
            txtgonderadet.Text = "0."
        Else
            txtgonderadet.Text = txtgonderadet.Text & "."
        End If
        TBLSTOKKARTLARIDataGrid.Focus()
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If txtgonderadet.Text = "0" Then
            txtgonderadet.Text = "6"
        Else
            txtgonderadet.Text = txtgonderadet.Text & "6"
        End If
        KaydiTamamla(True)
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If txtgonderadet.Text = "0" Then
            txtgonderadet.Text = "7"
        Else
            txtgonderadet.Text = txtgonderadet.Text & "7"
        End If
        KaydiTamamla(True)
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If txtgonderadet.Text = "0" Then
            txtgonderadet.Text = "8"
        Else
            txtgonderadet.Text = txtgonderadet.Text & "8"
        End If
        KaydiTamamla(True)
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If txtgonderadet.Text = "0" Then
            txtgonderadet.Text = "9"
        Else
            txtgonderadet.Text = txtgonderadet.Text & "9"
        End If
        KaydiTamamla(True)
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If txtgonderadet.Text = "0" Then
            ' Pressing zero on "0" keeps a single "0".
            txtgonderadet.Text = "0"
        Else
            txtgonderadet.Text = txtgonderadet.Text & "0"
        End If
        KaydiTamamla(True)
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Resets the quantity to 0 and commits it like a digit press.
        txtgonderadet.Text = "0"
        KaydiTamamla(True)

    End Sub
    ''' <summary>
    ''' Turns the box text into a number, converts it to main units with the chosen unit's
    ''' multiplier, and checks stock for sales. Example: the box holds "2", the second unit has
    ''' IkinciBirimMiktari 12, and StokAdedi is 20. That gives 24 main units, and 20 - 24 &lt; 0
    ''' raises the stock prompt.
    ''' </summary>
    Private Sub MiktarKontrol()
        Dim Ncvp As Integer = 0
        Dim Sncvp As Integer = 0
        Dim uisktutar As Double = 0
        Dim stokatt As DataRowView = TBLSTOKKARTLARIBindingSource.Current
        Dim pvtt As DataRowView = My.Forms.Sabitler.TBLYETKILERBindingSource.Current
        ' Only a second dot directly after the first is removed, so "3.." becomes "3.", while
        ' "3.5." is left as it is.
        Ncvp = txtgonderadet.Text.IndexOf(".")
        Sncvp = txtgonderadet.Text.IndexOf(".", Ncvp + 1)
        If Sncvp = Ncvp + 1 Then
            txtgonderadet.Text = txtgonderadet.Text.Remove(Sncvp, 1)
        End If
        uisktutar = txtgonderadet.Text
        ' Also sets birim and birimfiyat for the selected unit, which the unit-change handler
        ' stores on the row.
        BirimFiyatBul(stokatt)
        uisktutar = uisktutar * carpan
        If GelenForm = "Satis" Then
            ' The check runs only when the permissions row's StokKontrol is "E" and the invoice
            ' type is "Satış".
            If pvtt("StokKontrol") = "E" And My.Forms.Fatura.cmbturu.Text = "Satış" Then
                If stokatt("StokAdedi") - uisktutar < 0 Then
                    ' With StokKontrolGec "E" the user may go on (Yes keeps the quantity, No
                    ' resets it to 0). With "H" the line is refused and reset to 0. Any other
                    ' value leaves the quantity as typed.
                    If pvtt("StokKontrolGec") = "E" Then
                        Dim cvp As MsgBoxResult = MsgBox("Ürün Adedi 0'ın altına düşmektedir.Mevcut Stok Adedi : " & stokatt("StokAdedi") & " İstenilen Stok Adedi : " & Convert.ToString(uisktutar), MsgBoxStyle.YesNo)
                        If cvp = MsgBoxResult.Yes Then
                            ' Dividing by carpan gives back the quantity in the chosen unit: 24 /
                            ' 12 = 2.
                            txtgonderadet.Text = CStr(uisktutar / carpan)
                        Else
                            txtgonderadet.Text = "0"
                        End If
                    End If
                    If pvtt("StokKontrolGec") = "H" Then
                        MsgBox("Ürün Adedi 0'ın altına düşmektedir.Satışa devam edilemez! Mevcut Stok Adedi : " & stokatt("StokAdedi") & " İstenilen Stok Adedi : " & Convert.ToString(uisktutar), MsgBoxStyle.OkOnly)
                        txtgonderadet.Text = "0"
                    End If
                Else
                    ' The box keeps the quantity in the chosen unit; uisktutar is in main units.
                    txtgonderadet.Text = CStr(uisktutar / carpan)
                End If
            End If

            TBLSTOKKARTLARIBindingSource.EndEdit()
            ' Commits without the check flag, so this method is not entered again.
            KaydiTamamla(False)
        End If
    End Sub
    ''' <summary>
    ''' Prices the current card unless the caller is DepoVirman. Any exception, such as a missing or
    ''' null column, becomes a message box and leaves the fields as they were when it was thrown.
    ''' </summary>
    Public Sub Hesapla()
        Try
            If GelenForm <> "DepoVirman" Then
                TutarHesapla()
            End If
        Catch
            MsgBox("Hesaplama Yapılamadı. Lütfen Kontrol Ediniz!")
        End Try
    End Sub
    ''' <summary>
    ''' Maps the invoice type to a movement type and direction. Alış and Satış İade give F/G, Satış
    ''' and Alış İade give F/C, and Alınan and Verilen give S/B. Any other type gives S with gc left
    ''' unset. Then a new row is added to Fatura's movement list and filled from the current card
    ''' and the computed fields.
    ''' </summary>
    Private Sub Aktar()
        Dim gc As String
        Dim sfhareketturu As String
        If My.Forms.Fatura.cmbturu.Text = "Alış" Or My.Forms.Fatura.cmbturu.Text = "Satış" Or My.Forms.Fatura.cmbturu.Text = "Alış İade" Or My.Forms.Fatura.cmbturu.Text = "Satış İade" Then
            sfhareketturu = "F"
            If My.Forms.Fatura.cmbturu.Text = "Alış" Or My.Forms.Fatura.cmbturu.Text = "Satış İade" Then gc = "G"
            If My.Forms.Fatura.cmbturu.Text = "Satış" Or My.Forms.Fatura.cmbturu.Text = "Alış İade" Then gc = "C"
        Else
            If My.Forms.Fatura.cmbturu.Text = "Alınan" Or My.Forms.Fatura.cmbturu.Text = "Verilen" Then gc = "B"
            sfhareketturu = "S"
        End If
        Dim kdv As String
        ' "Kdv Hariç" marks the line H; every other VAT mode marks it D.
        If My.Forms.Fatura.cmbkdv.Text = "Kdv Hariç" Then
            kdv = "H"
        Else
            kdv = "D"
        End If
        Dim sbt As DataRowView = My.Forms.Sabitler.TBLSABITLERBindingSource.Current
        Dim Stokhar As DataRowView
        Stokhar = My.Forms.Fatura.TBLSTOKHARBindingSource.AddNew
        Dim stokatt As DataRowView = TBLSTOKKARTLARIBindingSource.Current
        ' Recomputed here so the copied fields belong to the current card even when Hesapla was
        ' skipped.
        TutarHesapla()
        Stokhar("FisNo") = My.Forms.Fatura.txtfisno.Text
        Stokhar("HareketTuru") = sfhareketturu
        Stokhar("CariNo") = My.Forms.Fatura.IslemCariNo
        Stokhar("CariKodu") = My.Forms.Fatura.txtcarikodu.Text
        Stokhar("CariAdi") = My.Forms.Fatura.txtcariadi.Text
        Stokhar("IslemTipi") = My.Forms.Fatura.cmbturu.Text
        Stokhar("StokNo") = 0
        Stokhar("StokKodu") = stokatt("StokKodu")
        Stokhar("StokAdi") = stokatt("StokAdi")
        ' Miktar is in main units, while FaturaMiktari is the quantity as typed in the chosen
        ' unit.
        Stokhar("Miktar") = miktari
        Stokhar("FaturaMiktari") = txtgonderadet.Text
        Stokhar("Birim") = stokatt("GonderBirim")
        Stokhar("KdvsizBirimFiyat") = kdvsizbirimfiyat
        Stokhar("KdvliBirimFiyat") = kdvlibirimfiyat
        Stokhar("Isk1") = isk1
        Stokhar("Isk2") = isk2
        Stokhar("Isk3") = isk3
        Stokhar("Isk4") = isk4
        Stokhar("EkIsk1") = ekisk1
        Stokhar("EkIsk2") = ekisk2
        Stokhar("EkIsk3") = ekisk3
        Stokhar("KdvOrani") = kdvorani
        Stokhar("IsksizTutar") = isksiztutar
        Stokhar("SatirIskTutar") = satirisktutari
        Stokhar("EkIskTutar") = ekisktutari
        Stokhar("IskTutar") = satirisktutari + ekisktutari
        Stokhar("KdvTutar") = kdvtutar
        Stokhar("GenelTutar") = geneltutar
        Stokhar("Depo") = sbt("VDepoAdi")
        Stokhar("GC") = gc
        Stokhar("KdvHD") = kdv
        Stokhar("IslemNo") = 0
        Stokhar("PocketIslemNo") = My.Forms.Fatura.FisIslemNo
        ' Ending the edit on both the row and the source commits the new row into Fatura's table.
        Stokhar.EndEdit()
        My.Forms.Fatura.TBLSTOKHARBindingSource.EndEdit()
    End Sub
    ''' <summary>
    ''' Builds a transfer line with zero prices and discounts. gc is C when the exit warehouse is
    ''' the default VDepoAdi, and G when the entry warehouse is. If both match, G wins because it is
    ''' assigned last, and if neither matches gc stays unset.
    ''' </summary>
    Private Sub AktarDepo()
        Dim gc As String
        Dim sbt As DataRowView = My.Forms.Sabitler.TBLSABITLERBindingSource.Current
        If My.Forms.DepoVirman.cmbcikisdepo.Text = sbt("VDepoAdi") Then gc = "C"
        If My.Forms.DepoVirman.cmbgirisdepo.Text = sbt("VDepoAdi") Then gc = "G"

        Dim Stokhar As DataRowView
        Stokhar = My.Forms.DepoVirman.TBLSTOKHARBindingSource.AddNew
        Dim stokatt As DataRowView = TBLSTOKKARTLARIBindingSource.Current
        Stokhar("FisNo") = My.Forms.DepoVirman.txtfisno.Text
        Stokhar("HareketTuru") = "V"
        Stokhar("CariNo") = 0
        Stokhar("CariKodu") = My.Forms.DepoVirman.cmbcikisdepo.Text
        Stokhar("CariAdi") = My.Forms.DepoVirman.cmbcikisdepo.Text
        Stokhar("IslemTipi") = "Depo Virman"
        Stokhar("StokNo") = 0
        Stokhar("StokKodu") = stokatt("StokKodu")
        Stokhar("StokAdi") = stokatt("StokAdi")
        ' Taken from the last TutarHesapla call for this card.
        Stokhar("Miktar") = miktari
        Stokhar("FaturaMiktari") = txtgonderadet.Text
        Stokhar("Birim") = stokatt("GonderBirim")
        Stokhar("KdvsizBirimFiyat") = 0
        Stokhar("KdvliBirimFiyat") = 0
        Stokhar("Isk1") = 0
        Stokhar("Isk2") = 0
        Stokhar("Isk3") = 0
        Stokhar("Isk4") = 0
        Stokhar("EkIsk1") = 0
        Stokhar("EkIsk2") = 0
        Stokhar("EkIsk3") = 0
        Stokhar("KdvOrani") = stokatt("SatisKdv")
        Stokhar("IsksizTutar") = 0
        Stokhar("SatirIskTutar") = 0
        Stokhar("EkIskTutar") = 0
        Stokhar("IskTutar") = 0
        Stokhar("KdvTutar") = 0
        Stokhar("GenelTutar") = 0
        Stokhar("Depo") = sbt("VDepoAdi")
        Stokhar("GC") = gc
        Stokhar("KdvHD") = "H"
        Stokhar("IslemNo") = 0
        Stokhar("PocketIslemNo") = My.Forms.DepoVirman.AktifIslemNo
        Stokhar.EndEdit()
        My.Forms.DepoVirman.TBLSTOKHARBindingSource.EndEdit()
    End Sub
    Private Sub ToplamAl()
        Hesapla()
        yenitoplam = eskitoplam + geneltutar
        lbltoplam.Text = Format(yenitoplam, "#0.00")
    End Sub
    Private Sub TBLSTOKKARTLARIDataGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBLSTOKKARTLARIDataGrid.CurrentCellChanged
        Hesapla()
        ' The label text is converted to a number and the current card's line is removed, which
        ' leaves the total of everything else.
        eskitoplam = lbltoplam.Text - geneltutar
        If GelenForm = "Satis" Then
            ' Each grid move resets Fatura's AcikKalmaSn to 0.
            My.Forms.Fatura.AcikKalmaSn = 0
        End If
    End Sub
    Private Sub chkanlasma_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkanlasma.CheckStateChanged

    End Sub
    Private Sub cmbsatirbirim_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsatirbirim.SelectedIndexChanged
        ' Reacts only after prices are applied and not while CurrentChanged is filling the combo.
        If FiyatUygulandi <> "" And BirimYukleniyor = False Then
            Me.txtGonderBirim.Text = cmbsatirbirim.Text
            Dim stokatt As DataRowView = TBLSTOKKARTLARIBindingSource.Current
            MiktarKontrol()
            ' birim and birimfiyat were just set by BirimFiyatBul inside MiktarKontrol for the
            ' newly selected unit.
            stokatt("GonderBirim") = birim
            stokatt("GonderFiyat") = birimfiyat
            KaydiTamamla(False)
            TBLSTOKKARTLARIDataGrid.Focus()
            ToplamAl()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the unit combo from the card's unit columns, skipping empty ones, and reselects the
    ''' row's stored unit. The Count check skips an empty list.
    ''' </summary>
    Private Sub TBLSTOKKARTLARIBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBLSTOKKARTLARIBindingSource.CurrentChanged
        Dim stokatt As DataRowView = TBLSTOKKARTLARIBindingSource.Current
        If TBLSTOKKARTLARIBindingSource.Count > 0 Then
            BirimYukleniyor = True
            cmbsatirbirim.Items.Clear()
            cmbsatirbirim.Items.Add(stokatt("AnaBirim"))
            If stokatt("IkinciBirim") <> "" Then cmbsatirbirim.Items.Add(stokatt("IkinciBirim"))
            If stokatt("UcuncuBirim") <> "" Then cmbsatirbirim.Items.Add(stokatt("UcuncuBirim"))
            If stokatt("DorduncuBirim") <> "" Then cmbsatirbirim.Items.Add(stokatt("DorduncuBirim"))
            ' The unit stored on the row is reselected. A card with no unit picked yet is in its
            ' main unit, the first in the list. A stored unit not in the list gives -1 and nothing
            ' is selected.
            If stokatt("GonderBirim").ToString = "" Then stokatt("GonderBirim") = stokatt("AnaBirim")
            cmbsatirbirim.SelectedIndex = cmbsatirbirim.Items.IndexOf(stokatt("GonderBirim").ToString)
            BirimYukleniyor = False
        End If
    End Sub
    Public Sub FiyatGrubuUygula()
        TBLSTOKKARTLARIDataGrid.Visible = False
        ' Cleared so TutarHesapla and the unit handler do nothing during the loop. Each MoveNext
        ' still fires CurrentChanged, which selects the card's unit so that BirimFiyatBul reads
        ' the right index.
        FiyatUygulandi = ""
        Dim sayac As Integer = 0
        TBLSTOKKARTLARIBindingSource.RemoveFilter()
        TBLSTOKKARTLARIBindingSource.MoveFirst()
        sayac = TBLSTOKKARTLARIBindingSource.Count
        For k As Integer = 1 To sayac
            Dim stokatt As DataRowView = TBLSTOKKARTLARIBindingSource.Current

            ' Only cards whose value in the column named by Fatura.FiyatGrup differs from
            ' GonderFiyat get a new price. The new price comes from BirimFiyatBul and is flagged
            ' for writing.
            If stokatt(My.Forms.Fatura.FiyatGrup) <> stokatt("GonderFiyat") Then
                BirimFiyatBul(stokatt)
                stokatt("GonderFiyat") = birimfiyat
                KaydiTamamla(False)
            End If
            TBLSTOKKARTLARIBindingSource.MoveNext()

        Next
        TBLSTOKKARTLARIBindingSource.MoveFirst()

        ' Setting this to the customer code turns pricing on for the rest of the form.
        FiyatUygulandi = My.Forms.Fatura.txtcarikodu.Text
        TBLSTOKKARTLARIDataGrid.Visible = True

    End Sub
    Private Sub BirimFiyatBul(ByVal satir As DataRowView)
        ' The index follows the order in which CurrentChanged adds units, which selects the main
        ' unit for a card with none picked. When nothing is selected (-1), carpan and birimfiyat
        ' keep their previous values.
        If cmbsatirbirim.SelectedIndex = 0 Then
            carpan = 1
            birimfiyat = satir(ListeFiyatAdi)
        End If
        If cmbsatirbirim.SelectedIndex = 1 Then
            carpan = satir("IkinciBirimMiktari")
            birimfiyat = satir(ListeFiyatAdi)
        End If
        If cmbsatirbirim.SelectedIndex = 2 Then
            carpan = satir("UcuncuBirimMiktari")
            birimfiyat = satir(ListeFiyatAdi)
        End If
        If cmbsatirbirim.SelectedIndex = 3 Then
            carpan = satir("DorduncuBirimMiktari")
            birimfiyat = satir(ListeFiyatAdi)
        End If
        birim = cmbsatirbirim.Text

        ' Sales pricing only. Alış, Verilen and Alış İade use the purchase VAT rate, and every
        ' other type uses the sales rate.
        If GelenForm = "Satis" Then
            If My.Forms.Fatura.cmbturu.Text = "Alış" Or My.Forms.Fatura.cmbturu.Text = "Verilen" Or My.Forms.Fatura.cmbturu.Text = "Alış İade" Then
                kdvorani = satir("AlisKdv")
            Else
                kdvorani = satir("SatisKdv")
            End If
            ' Example with rate 18. An "H" price of 100 gives 100 without VAT and 118 with it. Any
            ' other flag treats 100 as VAT-inclusive, giving 100 / 118 * 100 ≈ 84.75 without VAT.
            If satir(fiyatkdvgrup) = "H" Then
                kdvsizbirimfiyat = birimfiyat
                kdvlibirimfiyat = birimfiyat * (1 + kdvorani / 100)
            Else
                kdvsi = (100 + kdvorani)
                kdvsizbirimfiyat = birimfiyat / kdvsi * 100
                kdvlibirimfiyat = birimfiyat
            End If
            ' Reset so that a card without a campaign gets no line discounts left over from the
            ' previous card.
            isk1 = 0
            isk2 = 0
            isk3 = 0
            isk4 = 0
            ' Single quotes are doubled so a code containing ' stays a literal inside the filter
            ' expression. When several campaigns match, the binding source's current one is used.
            TBLKAMPANYABindingSource.Filter = "CariKodu='" & My.Forms.Fatura.txtcarikodu.Text.Replace("'", "''") & "' And StokKodu='" & satir("StokKodu").ToString.Replace("'", "''") & "'"
            Dim kampsayi As Integer = 0
            kampsayi = TBLKAMPANYABindingSource.Count
            If kampsayi > 0 Then
                Dim KampanyaRow As DataRowView = TBLKAMPANYABindingSource.Current
                kdvsizbirimfiyat = KampanyaRow("KdvHaricFiyat")
                kdvlibirimfiyat = KampanyaRow("KdvDahilFiyat")
                isk1 = KampanyaRow("Iskonto1")
                isk2 = KampanyaRow("Iskonto2")
                isk3 = KampanyaRow("Iskonto3")
                isk4 = KampanyaRow("Iskonto4")
                ' The base price switches to the campaign price on the same VAT basis as the
                ' invoice.
                If My.Forms.Fatura.cmbkdv.Text = "Kdv Hariç" Then
                    birimfiyat = kdvsizbirimfiyat
                Else
                    birimfiyat = kdvlibirimfiyat
                End If
            End If


        End If
        ' The unit prices are per main unit until here, and are multiplied once for the chosen unit.
        birimfiyat = birimfiyat * carpan
        kdvsizbirimfiyat = kdvsizbirimfiyat * carpan
        kdvlibirimfiyat = kdvlibirimfiyat * carpan
    End Sub
    ''' <summary>
    ''' Prices the current card's line once prices are applied. Quantity comes from GonderAdet in
    ''' the chosen unit, the base amount is the VAT-exclusive unit price times that quantity, four
    ''' line discounts and then three invoice-wide discounts are each taken from what remains, and
    ''' VAT is added last. Example: price 10, quantity 10 gives 100. A 10% discount leaves 90, 5%
    ''' leaves 85.5, an extra 2% leaves 83.79, and 18% VAT gives 98.8722 with kdvtutar 15.0822.
    ''' </summary>
    Private Sub TutarHesapla()
        If FiyatUygulandi <> "" Then
            Dim stokatt As DataRowView = TBLSTOKKARTLARIBindingSource.Current
            BirimFiyatBul(stokatt)
            faturamiktari = stokatt("GonderAdet")
            miktari = faturamiktari * carpan
            isksiztutar = kdvsizbirimfiyat * faturamiktari
            isk1t = isk1 / 100 * isksiztutar
            isk1litutar = isksiztutar - isk1t
            isk2t = isk2 / 100 * isk1litutar
            isk2litutar = isk1litutar - isk2t
            isk3t = isk3 / 100 * isk2litutar
            isk3lututar = isk2litutar - isk3t
            isk4t = isk4 / 100 * isk3lututar
            isk4lututar = isk3lututar - isk4t
            satirisktutari = isk1t + isk2t + isk3t + isk4t
            ' The three extra percentages come from Fatura's boxes through its EkIskDegeri, so a
            ' change there changes every line computed afterwards.
            ekisk1 = My.Forms.Fatura.EkIskDegeri(My.Forms.Fatura.txtekisk1.Text)
            ekisk2 = My.Forms.Fatura.EkIskDegeri(My.Forms.Fatura.txtekisk2.Text)
            ekisk3 = My.Forms.Fatura.EkIskDegeri(My.Forms.Fatura.txtekisk3.Text)

            hesaplanacaktutar = isksiztutar - satirisktutari
            ekisk1t = ekisk1 / 100 * hesaplanacaktutar
            ekisk1litutar = hesaplanacaktutar - ekisk1t
            ekisk2t = ekisk2 / 100 * ekisk1litutar
            ekisk2litutar = ekisk1litutar - ekisk2t
            ekisk3t = ekisk3 / 100 * ekisk2litutar
            ekisk3lututar = ekisk2litutar - ekisk3t
            ekisktutari = ekisk1t + ekisk2t + ekisk3t
            ' geneltutar includes VAT, and kdvtutar is the VAT part alone.
            geneltutar = (100 + kdvorani) / 100 * ekisk3lututar
            kdvtutar = geneltutar - ekisk3lututar

        End If
    End Sub

    Private Sub btnYenile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYenile.Click
        ' The button is only visible when the last listing returned no rows, and pressing it runs
        ' the listing again with the same filters.
        StokListele()
    End Sub
End Class
