''' <summary>
''' Lists the campaign stock rows for the customer value in Fatura.KampanyaCariAlanDegeri and makes
''' the user mark every row before leaving. FormAyarla fills the table and hides the form when it is
''' empty. Clicks on the grid mark the current row "OK" and step forward. The add-line button copies
''' the current row's stock into Fatura by barcode and opens SayisalKlavye for the quantity. Each
''' marking resets Fatura.AcikKalmaSn.
''' </summary>
Public Class KampanyaliStokListesi
    Private Sub KampanyaliStokListesi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the designed columns and widths show.
        TBLKAMPANYALISTOKTableStyle1.MappingName = CType(TBLKAMPANYALISTOKBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
    End Sub
    Public Sub FormAyarla()
        lblCariAlani.Text = Fatura.KampanyaCariAlanDegeri + " Ürün Fiyatları"
        Me.TBLKAMPANYALISTOKTableAdapter.Fill(Me.PocketDataSet.TBLKAMPANYALISTOK, Fatura.KampanyaCariAlanDegeri)
        ' An empty result hides the form straight away, so nothing is marked. Otherwise the table
        ' is filled again and the current row is marked.
        If TBLKAMPANYALISTOKBindingSource.Count = 0 Then
            Me.Hide()
        Else
            Me.TBLKAMPANYALISTOKTableAdapter.Fill(Me.PocketDataSet.TBLKAMPANYALISTOK, Fatura.KampanyaCariAlanDegeri)
            StokIsaretle()
        End If
    End Sub

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Dim kontrolkaydi As Boolean = False
        If TBLKAMPANYALISTOKBindingSource.Count > 0 Then
            ' The current row is marked before the check. For example, with three rows where only
            ' the current third one is unmarked, StokIsaretle marks it, the loop finds no empty
            ' SecilenCariKodu, and the form hides.
            StokIsaretle()
            Dim ToplamKayit As Integer = 0
            ToplamKayit = TBLKAMPANYALISTOKBindingSource.Count
            TBLKAMPANYALISTOKBindingSource.MoveFirst()
            ' The scan is counted by Count from the first row rather than by position checks. It
            ' stops at the first row with an empty SecilenCariKodu.
            For i As Integer = 1 To ToplamKayit
                Dim DrStokHar As DataRowView = TBLKAMPANYALISTOKBindingSource.Current
                If DrStokHar("SecilenCariKodu").ToString = "" Then
                    kontrolkaydi = True
                    Exit For
                End If
                TBLKAMPANYALISTOKBindingSource.MoveNext()
            Next
        End If
        If kontrolkaydi = False Then Me.Hide() Else MsgBox("Seçilmeyen Stoklar Var ! Listedeki tüm stokları okumadan geçemezsiniz !")
    End Sub

    Private Sub DataGrid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGrid1.Click
        StokIsaretle()
    End Sub

    Public Sub StokIsaretle()
        If TBLKAMPANYALISTOKBindingSource.Count > 0 Then
            Dim DrStokHar As DataRowView = TBLKAMPANYALISTOKBindingSource.Current
            ' Only an empty row is marked and committed before moving to the next, so repeated
            ' grid clicks walk down the list. A row that is already marked leaves the position
            ' unchanged.
            If DrStokHar("SecilenCariKodu").ToString = "" Then
                DrStokHar("SecilenCariKodu") = "OK"
                Me.TBLKAMPANYALISTOKBindingSource.EndEdit()
                TBLKAMPANYALISTOKBindingSource.MoveNext()
            End If
        End If
        ' This runs on every call, even when the list is empty.
        Fatura.AcikKalmaSn = 0
    End Sub

    Private Sub FaturayaStokAktar()
        If TBLKAMPANYALISTOKBindingSource.Count > 0 Then
            Dim DrCariHar As DataRowView = TBLKAMPANYALISTOKBindingSource.Current
            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetir(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, DrCariHar("StokKodu").ToString)
            If StokKartlari.TBLSTOKKARTLARIBindingSource.Count > 0 Then
                Dim DrAkStok As DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                Fatura.txtbarkodu.Text = DrAkStok("Barkodu").ToString
                Fatura.UrunAktar()
                ' After UrunAktar, the quantity is read from Fatura's current stock-movement row.
                Dim DrStokHar As DataRowView = Fatura.TBLSTOKHARBindingSource.Current
                Dim MiktarYuklendi As Boolean = False
                ' A quantity above one is lowered by one. For example, 3 becomes 2, which
                ' SayisalKlavye then shows, and its FormAyarla is skipped.
                If DrStokHar("FaturaMiktari") > 1 Then
                    DrStokHar("FaturaMiktari") = DrStokHar("FaturaMiktari") - 1
                    Fatura.TBLSTOKHARBindingSource.EndEdit()
                    MiktarYuklendi = True
                End If
                ' The keypad text is cleared before Show and then set to the quantity.
                SayisalKlavye.sayi.Text = ""
                SayisalKlavye.Show()
                SayisalKlavye.sayi.Text = DrStokHar("FaturaMiktari")
                SayisalKlavye.GelenForm = "Fatura"
                SayisalKlavye.GelenBolum = "FaturaMiktari"
                SayisalKlavye.GelenParametre = "KampanyaOku"
                If MiktarYuklendi = False Then SayisalKlavye.FormAyarla()
            End If
        End If
    End Sub

    Private Sub btnsatirekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsatirekle.Click
        FaturayaStokAktar()
    End Sub
End Class
