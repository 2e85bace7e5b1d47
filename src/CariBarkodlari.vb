''' <summary>
''' Records, for one customer account, either a scanned barcode or a written reason for not scanning
''' it. CariBarkodGetir must be called first: it clears the saved flag, loads that customer's and
''' address's rows into the data set and fills the customer code box. Saving appends a row through
''' the binding source, writes it with the table adapter and accepts the changes. KayitYapildi is
''' shared by saving and the back button, which asks for confirmation only while nothing has been
''' saved.
''' </summary>
Public Class CariBarkodlari
    ''' <summary>
    ''' Written as AdresNo on every new row. CariBarkodGetir's AdresNo argument only filters the
    ''' loaded rows and never changes this field.
    ''' </summary>
    Public PckCariAdresNo As Integer = 1
    Private KayitYapildi As Boolean = False
    Public Sub CariBarkodGetir(ByVal CariKodu As String, ByVal AdresNo As Integer)
        KayitYapildi = False
        ' Setting index 0 needs the combo box to hold at least one item.
        ComboBox1.SelectedIndex = 0
        btnara.Visible = True
        CariAdiTextBox.Visible = True
        TBLCARIBARKODLARITableAdapter.BarkodGetir(Me.PocketDataSet.TBLCARIBARKODLARI, CariKodu, AdresNo)
        CariKoduTextBox.Text = CariKodu
    End Sub
    Private Sub btnekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnekle.Click
        AciklamaTextBox.Text = ComboBox1.Text
    End Sub

    Private Sub btnkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkaydet.Click
        If CariKoduTextBox.Text = "" Then
            MsgBox("Cari seçmelisiniz !")
            CariKoduTextBox.Focus()
        ElseIf txtbarkodu.Text = "" And AciklamaTextBox.Text = "" Then
            MsgBox("Barkodu okutunuz veya Okutamama sebebinizi Açıklama kısmına giriniz seçmelisiniz !")
            txtbarkodu.Focus()
        Else
            Dim sss As MsgBoxResult = MsgBoxResult.Yes
            If AciklamaTextBox.Text = "" Then
                sss = MsgBox("Açıklama Girmediniz ! Devam etmek istiyormusunuz ? ", MsgBoxStyle.YesNo)
            End If
            If sss = MsgBoxResult.Yes Then
                KayitYapildi = True
                Dim drv As DataRowView = Me.TBLCARIBARKODLARIBindingSource.AddNew
                drv.Item("CariKodu") = CariKoduTextBox.Text
                drv.Item("AdresNo") = PckCariAdresNo
                drv.Item("Barkodu") = txtbarkodu.Text
                drv.Item("Aciklama") = AciklamaTextBox.Text
                drv.Item("KontrolTarihi") = Date.Now
                drv.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
                ' Update sends the added row to the database. AcceptChanges then marks all rows
                ' unchanged, so a later Update does not send the row again.
                Me.TBLCARIBARKODLARITableAdapter.Update(Me.PocketDataSet.TBLCARIBARKODLARI)
                Me.PocketDataSet.AcceptChanges()
                txtbarkodu.Text = ""
                AciklamaTextBox.Text = ""
                MsgBox("Kayıt İşlemi Tamamlandı.")
            End If
        End If
    End Sub

    Private Sub btnara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnara.Click
        ' CariSec "H" on the current permission row blocks choosing a customer by hand.
        Dim drvc As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        If drvc.Item("CariSec") = "H" Then
            MsgBox("Cari Seçme Yetkiniz Bulunmamaktadır!Müşteri Kartını Okutunuz")
            Exit Sub
        End If
        CariKartlar.txtadibul.Text = ""
        CariKartlar.txtkodbul.Text = ""
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
        CariKartlar.Show()
        CariKartlar.GelenForm = "CariBarkodlari"

    End Sub

    Private Sub txtbarkodu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarkodu.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the explanation box; it does not save.
            AciklamaTextBox.Focus()
        End If
    End Sub

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Dim sss As MsgBoxResult = MsgBoxResult.Yes
        If KayitYapildi = False Then sss = MsgBox("Barkod okutmadınız ! Devam etmek istiyormusunuz ? ", MsgBoxStyle.YesNo)
        If sss = MsgBoxResult.Yes Then
            ' Hide keeps the form instance, so the next CariBarkodGetir call reuses it.
            Me.Hide()
        End If
    End Sub
End Class
