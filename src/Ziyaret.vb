''' <summary>
''' Keeps visit notes (TBLZIYARET) for customer cards, with a grid tab of saved visits that can be
''' searched by code or name prefix, and a detail tab for viewing or entering one visit. The islem
''' field sets the mode: "incele" while viewing and "yeni" while entering. btnyeni starts entry.
''' btnkaydet checks the input, takes an operation number, sets the customer card's RutIci to "B"
''' through CariKartlar and writes the visit through the table adapter. btniptal returns to viewing.
''' btnara opens CariKartlar to pick a customer, and when GelenForm is "Fatura", saving or
''' cancelling hides this form.
''' </summary>
Public Class Ziyaret
    ''' <summary>
    ''' Filled from Sabitler.IslemNoAl at save time and written into the new row's PocketIslemNo
    ''' column.
    ''' </summary>
    Dim AktifIslemNo As Integer = 0
    Public islem As String = "incele"
    Public GelenForm As String = ""
    ''' <summary>
    ''' Address number of the chosen customer. btnyeni resets it to 1, viewing a row loads it from
    ''' AdresNo, and saving uses it both in the card filter and as the visit's AdresNo.
    ''' </summary>
    Public PckCariAdresNo As Integer = 1
    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Me.Hide()
    End Sub

    Private Sub Ziyaret_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If PocketDataSetUtil.DesignerUtil.IsRunTime() Then
            Me.TBLZIYARETTableAdapter.Fill(Me.PocketDataSet.TBLZIYARET)
        End If
        ' The grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the designed columns and widths show.
        TBLZIYARETTableStyleDataGridTableStyle.MappingName = CType(TBLZIYARETBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
    End Sub
    ''' <summary>
    ''' DataGirisModuAc and DataGirisModuKapat set the same controls to opposite states, so a
    ''' control added to one must also be added to the other.
    ''' </summary>
    Sub DataGirisModuAc()
        CariKoduTextBox.ReadOnly = False
        CariAdiTextBox.ReadOnly = False
        AciklamaTextBox.ReadOnly = False
        btnyeni.Visible = False
        btnara.Visible = True
        btnkaydet.Visible = True
        btniptal.Visible = True
        btngeri.Visible = False
        btnekle.Enabled = True

    End Sub
    Private Sub DataGirisModuKapat()
        CariKoduTextBox.ReadOnly = True
        CariAdiTextBox.ReadOnly = True
        AciklamaTextBox.ReadOnly = True
        btnyeni.Visible = True
        btnara.Visible = False
        btnkaydet.Visible = False
        btniptal.Visible = False
        btngeri.Visible = True
        btnekle.Enabled = False

    End Sub
    ''' <summary>
    ''' The on-screen keyboard is enabled only while one of the text fields has focus.
    ''' </summary>
    Private Sub txtkodbul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.GotFocus
        klavye.Enabled = True
    End Sub
    Private Sub txtkodbul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.LostFocus
        klavye.Enabled = False
    End Sub
    Private Sub txtadibul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.GotFocus
        klavye.Enabled = True
    End Sub
    Private Sub txtadibul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.LostFocus
        klavye.Enabled = False
    End Sub
    Private Sub txtkodbul_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkodbul.TextChanged
        ' Emptying the other search box leaves only one search filter in force at a time.
        txtadibul.Text = ""
        If txtkodbul.Text = "" Then
            TBLZIYARETBindingSource.RemoveFilter()
        Else
            ' Single quotes are doubled for the filter expression, and the trailing % makes a
            ' prefix match: typing O'K gives CariKodu like 'O''K%'.
            TBLZIYARETBindingSource.Filter = "CariKodu like '" & txtkodbul.Text.Replace("'", "''") & "%'"
        End If
    End Sub

    Private Sub txtadibul_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadibul.TextChanged
        txtkodbul.Text = ""
        If txtadibul.Text = "" Then
            TBLZIYARETBindingSource.RemoveFilter()
        Else
            TBLZIYARETBindingSource.Filter = "CariAdi like '" & txtadibul.Text.Replace("'", "''") & "%'"
        End If
    End Sub

    Private Sub btnyeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyeni.Click
        DataGirisModuAc()
        CariKoduTextBox.Focus()
        CariKoduTextBox.Text = ""
        CariAdiTextBox.Text = ""
        PckCariAdresNo = 1
        TarihDateTimePicker.Text = Date.Today
        ' TimeOfDay prints as hh:mm:ss plus fractions, so taking the first five characters turns
        ' 14:05:33.12 into 14:05.
        SaatiTextBox.Text = Microsoft.VisualBasic.Left(Date.Now.TimeOfDay().ToString, 5)
        AciklamaTextBox.Text = ""
        ' islem becomes "yeni" before the tab switch, so the tab handler does not copy the
        ' selected grid row over the cleared fields.
        islem = "yeni"
        tabziyaretler.SelectedIndex = 1

    End Sub

    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        DataGirisModuKapat()
        islem = "incele"
        tabziyaretler.SelectedIndex = 0
        If GelenForm = "Fatura" Then
            Me.Hide()
        End If
    End Sub

    Private Sub btnkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkaydet.Click
        ' Only the code is required; the name is not checked.
        If CariKoduTextBox.Text = "" Then
            MsgBox("Lütfen Bir Cari Kart Seçiniz!")
            Exit Sub
        End If
        ' Any existing visit for this code blocks the save, so this form adds at most one visit
        ' per customer code.
        Dim ZiyaretSayisi As Integer = TBLZIYARETTableAdapter.ZiyaretSayisiAl(CariKoduTextBox.Text)
        If ZiyaretSayisi > 0 Then
            MsgBox("Bu cari kart için daha önce ziyaret notur girilmiştir. Tekrar Girilemez.")

            Exit Sub
        End If
        AktifIslemNo = Sabitler.IslemNoAl
        DataGirisModuKapat()
        ' The customer card is changed and saved before the visit row is added.
        RutDisinaAl()
        Dim yeniDr As DataRowView
        yeniDr = TBLZIYARETBindingSource.AddNew  'Yeni Kayıt géçilir.
        yeniDr("CariKodu") = CariKoduTextBox.Text
        yeniDr("CariAdi") = CariAdiTextBox.Text
        yeniDr("Tarih") = TarihDateTimePicker.Text

        yeniDr("Aciklama") = AciklamaTextBox.Text
        yeniDr("ZiyaretSaati") = SaatiTextBox.Text
        yeniDr("PocketIslemNo") = AktifIslemNo
        yeniDr("AdresNo") = PckCariAdresNo
        CariKoduTextBox.Focus()
        ' The binding source's pending edit and the row's own edit are both ended before Update,
        ' so the new row is in the table when it is written.
        TBLZIYARETBindingSource.EndEdit()
        yeniDr.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current


        TBLZIYARETTableAdapter.Update(PocketDataSet.TBLZIYARET)
        ' AcceptChanges marks every row in the dataset as unchanged after Update has written the
        ' changes.
        PocketDataSet.AcceptChanges()
        islem = "incele"
        tabziyaretler.SelectedIndex = 0
        If GelenForm = "Fatura" Then
            Me.Hide()
        End If
    End Sub
    Private Sub RutDisinaAl()       ' Cari Rut Dan Almak icin kullanılır
        ' Matches code, name and address number exactly, with quotes doubled. The filter stays on
        ' CariKartlar's list afterwards until btnara replaces it with RutIci='E'.
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & CariKoduTextBox.Text.Replace("'", "''") & "'" & _
        "and CariAdi='" & CariAdiTextBox.Text.Replace("'", "''") & "'" & " And AdresNo=" & PckCariAdresNo.ToString



        Dim CurDrv As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current

        ' "B" takes the customer off the route. The picker opened by btnara lists only RutIci='E'
        ' rows, so a customer saved here no longer appears there. A code and name typed by hand
        ' that no card has leave the list empty, and no card changes.
        If CurDrv IsNot Nothing Then CurDrv("RutIci") = "B"
        CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
        ' The card change is written at once through CariKartlar's own adapter and dataset.
        CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
        CariKartlar.PocketDataSet.AcceptChanges()
    End Sub

    
    Private Sub btnara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnara.Click
        ' CariSec "H" in the current permission row blocks picking a customer from the list.
        Dim Curdrv As DataRowView = Sabitler.TBLYETKILERBindingSource.Current

        If Curdrv.Item("CariSec") = "H" Then
            MsgBox("Cari Seçme Yetkiniz Bulunmamaktadır!Müşteri Kartını Okutunuz")
        Else

            CariKartlar.txtadibul.Text = ""
            CariKartlar.txtkodbul.Text = ""
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
            CariKartlar.Show()
            CariKartlar.GelenForm = "Ziyaret"
        End If
    End Sub

    Private Sub AciklamaTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AciklamaTextBox.GotFocus
        klavye.Enabled = True
    End Sub

    Private Sub AciklamaTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AciklamaTextBox.LostFocus
        klavye.Enabled = False
    End Sub

    Private Sub tabziyaretler_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabziyaretler.SelectedIndexChanged
        ' Unless islem is "incele", a move back to the list tab is turned back to the detail tab.
        ' That nested change runs this handler again, and with islem "yeni" it loads nothing.
        If islem <> "incele" And tabziyaretler.SelectedIndex = 0 Then
            tabziyaretler.SelectedIndex = 1
        End If
        ' In view mode the detail fields are loaded from the row currently selected in the grid;
        ' with no row in the list (none saved, or none the search matches) they are left as they are.
        If tabziyaretler.SelectedIndex = 1 And islem <> "yeni" Then 'Detay Sekmesiyse ve yeni girilmiyorsa bilgileri form üzerine taşı
            Dim dr As DataRowView = TBLZIYARETBindingSource.Current
            If dr Is Nothing Then Exit Sub
            CariKoduTextBox.Text = dr("CariKodu")
            CariAdiTextBox.Text = dr("CariAdi")
            ' The picker is set through Value from the stored date, while btnyeni sets it through
            ' Text.
            TarihDateTimePicker.Value = dr("Tarih")
            AciklamaTextBox.Text = dr("Aciklama")
            SaatiTextBox.Text = dr("ZiyaretSaati")
            PckCariAdresNo = dr("AdresNo")
        End If
    End Sub

    Private Sub btnekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnekle.Click
        ' Replaces the description with the chosen preset text rather than appending to it. The
        ' button is enabled only in entry mode.
        AciklamaTextBox.Text = ComboBox1.Text
    End Sub

End Class
