' Runs a batch-entry screen for cheque and note records, where each batch is tied to one current
' account and one PocketIslemNo held in AktifIslemNo. The islem field switches the form between
' "yeni" (entering a batch) and "incele" (viewing saved batches), and the tab handler uses it to
' decide which tabs may open and how the cheque grid is filtered. Saving writes, in order, a
' credit movement, the account's recomputed balance, a visit row, the cheque rows and the batch
' header, all carrying the same PocketIslemNo. Deleting a batch removes the rows with that number
' from every table and recomputes the balance.
Imports M3PosDllNet
Partial Public Class CekSenet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form into entry mode: the date, type and account fields become editable, and only
    ''' the save, cancel and account search buttons stay reachable. DataGirisModuKapat restores the
    ''' opposite state.
    ''' </summary>
    Private Sub DataGirisModuAc()
        TarihDateTime.Enabled = True
        cmbturu.Enabled = True
        txtcariadi.ReadOnly = False
        txtcarikodu.ReadOnly = False
        btnyeni.Visible = False
        btntahsilat.Visible = False
        btnsil.Visible = False
        btnkaydet.Visible = True
        btniptal.Visible = True
        btngeri.Visible = False
        btnara.Visible = True
        usttuspanel.Visible = True
    End Sub

    ''' <summary>
    ''' Returns the form to viewing mode by reversing every visibility and editability switch made
    ''' in DataGirisModuAc.
    ''' </summary>
    Private Sub DataGirisModuKapat()
        TarihDateTime.Enabled = False
        cmbturu.Enabled = False
        txtcariadi.ReadOnly = True
        txtcarikodu.ReadOnly = True
        btnyeni.Visible = True
        btntahsilat.Visible = True
        btnsil.Visible = True
        btnkaydet.Visible = False
        btniptal.Visible = False
        btngeri.Visible = True
        btnara.Visible = False
        usttuspanel.Visible = False
    End Sub

    Private Sub btnyeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyeni.Click
        Dim Drv As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        ' islem must be "yeni" before the tab switch at the end, so that
        ' tabceksenet_SelectedIndexChanged filters the grid by the new AktifIslemNo instead of
        ' loading fields from the selected batch header.
        islem = "yeni"
        DataGirisModuAc()
        ' A DateTimePicker (Mono's) takes Text only in its own date format, so the date without a time.
        TarihDateTime.Text = Date.Today
        TarihDateTime.Value = Date.Now
        cmbturu.SelectedIndex = 1
        ' AktifIslemNo is set before the tab switch because the tab handler builds the grid filter
        ' from it; the new number then matches no saved cheque rows, so the grid starts empty.
        AktifIslemNo = Sabitler.IslemNoAl
        txtbordrono.Text = Sabitler.BordroNoAl
        txtcarikodu.Text = ""
        txtcariadi.Text = ""
        lbltoplam.Text = "0.00"
        tabceksenet.SelectedIndex = 1
    End Sub

    Private Sub btnara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnara.Click
        Dim Sayi As Integer = 0
        Sayi = TBLCEKSENETBindingSource.Count
        ' The account can only be changed while the current batch has no cheque rows, because each
        ' added row is already bound to the chosen account's name.
        If Sayi = 0 Then
            CariKartlar.txtadibul.Text = ""
            CariKartlar.txtkodbul.Text = ""
            ' The picker opens filtered to RutIci='E' cards; saving a batch sets the account's
            ' RutIci to "B", so that account drops out of this filter afterwards.
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
            CariKartlar.tabcarikartlar.SelectedIndex = 0
            CariKartlar.Show()
            CariKartlar.GelenForm = "Bordrolar"
        Else
            MsgBox("Girilmiş Evraklar Bulunmaktadır. Cari Değiştirme Yapılamaz!", MsgBoxStyle.ApplicationModal, Nothing)
        End If
    End Sub

    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        Dim cevap As MsgBoxResult = MsgBox("İşlem İptal Edilecek. Emin Misiniz?", MsgBoxStyle.ApplicationModal + MsgBoxStyle.YesNo, Nothing)
        If cevap = vbYes Then
            DataGirisModuKapat()
            ' RejectChanges undoes every uncommitted edit in this form's dataset, including cheque
            ' rows added or removed during entry, before the form returns to viewing mode.
            Me.PocketDataSet.RejectChanges()
            islem = "incele"
            tabceksenet.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkaydet.Click
        ' Saving needs an account code and at least one cheque row in the filtered grid; otherwise
        ' a message is shown and nothing is written.
        If txtcarikodu.Text = "" Then
            MsgBox("Lütfen Cari Seçiniz")
            Exit Sub
        End If
        Dim Sayi As Integer = TBLCEKSENETBindingSource.Count
        If Sayi < 1 Then
            MsgBox("Kayıt Edilecek Bilgi Bulunmamaktadır.")
            Exit Sub
        Else
            BordroKaydet()
        End If
    End Sub

    Private Sub BordroKaydet()
        Cursor.Current = Cursors.WaitCursor

        ' The order matters: CariIslemYaz saves the credit movement first, so the balance queries
        ' in CariSonBakiyeYaz already include it. CariSonBakiyeYaz only edits the card in memory;
        ' the Update inside CariRutDisiAl, which filters to the same card, then writes the balance
        ' and RutIci together.
        DataGirisModuKapat()
        CariIslemYaz()

        CariSonBakiyeYaz()
        CariRutDisiAl()
        ZiyaretYaz()

        CekSenetKaydet()

        islem = "incele"
        ' The header table is reloaded so that the list tab shows the batch just saved.
        TBLBORDROTableAdapter.Fill(Me.PocketDataSet.TBLBORDRO)
        tabceksenet.SelectedIndex = 0
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Adds one credit ("A") movement to the account, with the batch total as Alacak and zero Borc.
    ''' It is saved at once so that later balance queries see it, then the table is reloaded with
    ''' the filter PocketIslemNo&gt;0.
    ''' </summary>
    Private Sub CariIslemYaz()
        Dim Drv As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.AddNew
        Drv.Item("CariNo") = 0
        Drv.Item("CariKodu") = txtcarikodu.Text
        Drv.Item("CariAdi") = txtcariadi.Text
        Drv.Item("Tarih") = TarihDateTime.Text
        Drv.Item("IslemTipi") = cmbturu.Text
        Drv.Item("Aciklama") = txtbordrono.Text & " No'lu Bordro"
        Drv.Item("BA") = "A"
        Drv.Item("Borc") = 0
        ' lbltoplam holds text such as "150.00"; it is converted when it is stored in the numeric
        ' column.
        Drv.Item("Alacak") = lbltoplam.Text
        Drv.Item("MakbuzNo") = 0
        Drv.Item("FaturaNo") = 0
        Drv.Item("KasaTipi") = ""
        Drv.Item("KasaKodu") = ""
        Drv.Item("KasaAdi") = ""
        Drv.Item("IslemNo") = 0
        Drv.Item("PocketIslemNo") = AktifIslemNo
        Drv.EndEdit()
        CariIslemler.TBLCARIISLEMLERBindingSource.EndEdit()
        CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        CariIslemler.PocketDataSet.AcceptChanges()
        CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        CariIslemler.TBLCARIISLEMLERBindingSource.RemoveFilter()
        CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
    End Sub

    Private Sub CariSonBakiyeYaz()
        Dim SonBorc As Double
        Dim SonAlacak As Double
        Dim SonBakiye As Double
        Dim hareketsayisi As Integer = CariIslemler.TBLCARIISLEMLERTableAdapter.HareketSayisiAl(txtcarikodu.Text)
        If hareketsayisi > 0 Then
            SonBorc = CariIslemler.TBLCARIISLEMLERTableAdapter.SonBorcAl(txtcarikodu.Text)
            SonAlacak = CariIslemler.TBLCARIISLEMLERTableAdapter.SonAlacakAl(txtcarikodu.Text)
            ' The balance is debit minus credit. For example, SonBorc 500 and SonAlacak 200 give
            ' SonBakiye 300, stored as "300.00". An account with no movements gets zeros without
            ' running the sum queries.
            SonBakiye = SonBorc - SonAlacak
        Else
            SonBorc = 0
            SonAlacak = 0
            SonBakiye = 0
        End If
        ' Single quotes are doubled so that a name such as O'Neil stays a valid DataView filter
        ' literal. The card must match both code and name; if none matches, the method exits and
        ' no balance is written.
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & Replace(txtcarikodu.Text, "'", "''") & "' and CariAdi='" & Replace(txtcariadi.Text, "'", "''") & "'"
        Dim Drv As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
        If Drv Is Nothing Then Exit Sub
        Drv.Item("Borc") = SonBorc
        Drv.Item("Alacak") = SonAlacak
        Drv.Item("Bakiye") = Format(SonBakiye, "#0.00")
        ' EndEdit only commits to the in-memory table. The database write happens in
        ' CariRutDisiAl, which must run next.
        CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
    End Sub

    Private Sub CariRutDisiAl()
        ' Uses the same code-and-name filter as CariSonBakiyeYaz, so Current is the same card that
        ' already holds the new balance. Update then saves both edits.
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & Replace(txtcarikodu.Text, "'", "''") & "' and CariAdi='" & Replace(txtcariadi.Text, "'", "''") & "'"
        Dim Drv As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
        If Drv IsNot Nothing Then Drv.Item("RutIci") = "B"
        CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
        CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
        ' AcceptChanges applies to the whole CariKartlar dataset, so any other pending edits in it
        ' are also marked unchanged.
        CariKartlar.PocketDataSet.AcceptChanges()
    End Sub

    Private Sub CekSenetKaydet()
        ' Writes the added and removed cheque rows to the database. The table is then reloaded and
        ' re-filtered to this batch, so the grid shows the saved rows.
        TBLCEKSENETBindingSource.EndEdit()
        TBLCEKSENETTableAdapter.Update(Me.PocketDataSet.TBLCEKSENET)
        Me.PocketDataSet.AcceptChanges()
        TBLCEKSENETTableAdapter.Fill(Me.PocketDataSet.TBLCEKSENET)
        TBLCEKSENETBindingSource.Filter = "PocketIslemNo=" & AktifIslemNo

        ' The header row holds the batch number, account, type and total. Its PocketIslemNo is the
        ' key that btnsil_Click uses to find every related row.
        Dim Drv As DataRowView = TBLBORDROBindingSource.AddNew
        Drv.Item("BordroNo") = txtbordrono.Text
        Drv.Item("Tarih") = TarihDateTime.Text
        Drv.Item("CariKodu") = txtcarikodu.Text
        Drv.Item("CariAdi") = txtcariadi.Text
        Drv.Item("EvrakTuru") = cmbturu.Text
        ' Tutar is taken from lbltoplam, which btnsatirsil_Click keeps in step as rows are
        ' removed.
        Drv.Item("Tutar") = lbltoplam.Text
        Drv.Item("IslemNo") = 0
        Drv.Item("PocketIslemNo") = AktifIslemNo
        Drv.EndEdit()
        TBLBORDROBindingSource.EndEdit()
        TBLBORDROTableAdapter.Update(Me.PocketDataSet.TBLBORDRO)
        Me.PocketDataSet.AcceptChanges()
    End Sub

    Private Sub ZiyaretYaz()
        Dim Drv As DataRowView = Ziyaret.TBLZIYARETBindingSource.AddNew
        Drv.Item("CariKodu") = txtcarikodu.Text
        Drv.Item("CariAdi") = txtcariadi.Text
        Drv.Item("Tarih") = Date.Now
        Drv.Item("Aciklama") = cmbturu.Text & " İşlemi"
        ' Hour and minute are joined without zero padding, so 09:05 is stored as "9:5".
        Drv.Item("ZiyaretSaati") = Date.Now.Hour & ":" & Date.Now.Minute
        Drv.Item("PocketIslemNo") = AktifIslemNo
        Drv.EndEdit()
        Ziyaret.TBLZIYARETBindingSource.EndEdit()
        Ziyaret.TBLZIYARETTableAdapter.Update(Ziyaret.PocketDataSet.TBLZIYARET)
        Ziyaret.PocketDataSet.AcceptChanges()
    End Sub

    Private Sub tabceksenet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabceksenet.SelectedIndexChanged
        Try
            ' Outside viewing mode only the entry tab may be shown. Setting SelectedIndex here
            ' raises this event again, and that nested call handles tab 1.
            If islem <> "incele" And tabceksenet.SelectedIndex = 0 Then
                tabceksenet.SelectedIndex = 1
            End If
            If islem <> "incele" And tabceksenet.SelectedIndex = 2 Then
                tabceksenet.SelectedIndex = 1
            End If

            ' When viewing a saved batch, the header fields and AktifIslemNo are reloaded from the
            ' selected header row. If no row is selected, Drv is Nothing and the exception goes to
            ' the Catch block.
            If tabceksenet.SelectedIndex = 1 And islem <> "yeni" Then
                Dim Drv As DataRowView = TBLBORDROBindingSource.Current
                TarihDateTime.Text = Drv.Item("Tarih")
                cmbturu.Text = Drv.Item("EvrakTuru")
                txtbordrono.Text = Drv.Item("BordroNo")
                txtcarikodu.Text = Drv.Item("CariKodu")
                txtcariadi.Text = Drv.Item("CariAdi")
                AktifIslemNo = Drv.Item("PocketIslemNo")
                lbltoplam.Text = Drv.Item("Tutar").ToString
                TBLCEKSENETBindingSource.Filter = "PocketIslemNo=" & AktifIslemNo
            End If

            If tabceksenet.SelectedIndex = 1 And islem = "yeni" Then
                TBLCEKSENETBindingSource.Filter = "PocketIslemNo=" & AktifIslemNo
            End If

            ' The third tab lists cheque rows whose PocketIslemNo is 0.
            If tabceksenet.SelectedIndex = 2 And islem <> "yeni" Then
                TBLCEKSENETBindingSource.Filter = "PocketIslemNo=0"
            End If
        Catch ex As Exception
            ' The filter is replaced with a fixed number rather than left on the previous batch,
            ' and the user is told that no record was found.
            TBLCEKSENETBindingSource.Filter = "PocketIslemNo=9999999"
            MsgBox("İncelenecek Kayıt Bulunamadı")
        End Try

    End Sub

    Private Sub btnsatirekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsatirekle.Click
        ' Rows can only be added once an account is chosen, because the debtor name in the entry
        ' form is copied from it.
        If txtcarikodu.Text = "" Then
            MsgBox("Lütfen Cari Seçiniz")
            Exit Sub
        End If
        'evrak form taşıma alanı
        Dim Drv As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        ' EvrakAktar opens with defaults: the portfolio number comes from the current Sabitler
        ' row, the debtor is the batch account, and the amount is "0".
        EvrakAktar.txtportfoyno.Text = Drv.Item("PortfoyNo").ToString
        EvrakAktar.txtevrakno.Text = ""
        EvrakAktar.dtvadetarih.Text = Date.Today
        EvrakAktar.dtvadetarih.Value = Date.Now
        EvrakAktar.txttutar.Text = "0"
        EvrakAktar.cmbciro.SelectedIndex = 0
        EvrakAktar.txtborclu.Text = txtcariadi.Text
        EvrakAktar.txtodemeyeri.Text = ""
        EvrakAktar.txthesapno.Text = ""
        EvrakAktar.txtbanka.Text = ""
        EvrakAktar.txtsube.Text = ""
        EvrakAktar.Show()
        EvrakAktar.txtevrakno.Focus()
    End Sub

    Private Sub btnsatirsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsatirsil.Click
        Dim Sayi As Integer = TBLCEKSENETBindingSource.Count
        If Sayi < 1 Then
            MsgBox("Silinecek Kayıt Bulunamadı")
            Exit Sub
        End If
        Dim cevap As MsgBoxResult = MsgBox("Seçili Evrak Silinecektir. Emin Misiniz?", MsgBoxStyle.ApplicationModal + MsgBoxStyle.YesNo, Nothing)
        If cevap = vbYes Then
            Dim drv As DataRowView = TBLCEKSENETBindingSource.Current
            ' The row's amount is subtracted from the displayed total before the row is removed.
            ' For example, "150.00" minus 40 gives "110.00". The removal reaches the database only
            ' when CekSenetKaydet runs Update.
            Dim tutar As Double = lbltoplam.Text
            tutar = tutar - drv.Item("Tutar")
            lbltoplam.Text = Format(tutar, "#0.00")
            TBLCEKSENETBindingSource.RemoveCurrent()
        End If
    End Sub

    Private Sub btnsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsil.Click
        Dim cevap As MsgBoxResult = MsgBox("Bordroyu Silmek İstediğinize Emin Misiniz?", MsgBoxStyle.ApplicationModal + MsgBoxStyle.YesNo, "Uyarı")
        If cevap = vbYes Then
            Dim bordroDrv As DataRowView = TBLBORDROBindingSource.Current
            If bordroDrv Is Nothing Then
                MsgBox("Silinecek Kayıt Bulunamadı")
                Exit Sub
            End If
            ' The key, code and name are read before any deletion, because the header row is gone
            ' once the tables are refilled.
            Dim silinecekIslemNo As Integer = bordroDrv.Item("PocketIslemNo")
            Dim carikodu As String = bordroDrv.Item("CariKodu")
            Dim cariadi As String = bordroDrv.Item("CariAdi")
            ' Cheque rows, account movements, cash movements and the header are all deleted by the
            ' same PocketIslemNo, then reloaded so every bound view drops them.
            TBLCEKSENETTableAdapter.CekSenetSil(silinecekIslemNo)

            CariIslemler.TBLCARIISLEMLERTableAdapter.CariHareketleriniSil(silinecekIslemNo)
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Sil(silinecekIslemNo)
            TBLBORDROTableAdapter.BordroSil(silinecekIslemNo)
            TBLCEKSENETTableAdapter.Fill(Me.PocketDataSet.TBLCEKSENET)
            TBLBORDROTableAdapter.Fill(Me.PocketDataSet.TBLBORDRO)
            CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
            ' Recomputes the balance in the same way as CariSonBakiyeYaz, now without the deleted
            ' movements. It also sets RutIci to "B" and saves the card in the same step. If no
            ' card matches code and name, the method ends after the deletions.
            Dim hareketsayisi As Integer = CariIslemler.TBLCARIISLEMLERTableAdapter.HareketSayisiAl(carikodu)
            Dim SonBorc As Double
            Dim SonAlacak As Double
            Dim SonBakiye As Double
            If hareketsayisi > 0 Then
                SonBorc = CariIslemler.TBLCARIISLEMLERTableAdapter.SonBorcAl(carikodu)
                SonAlacak = CariIslemler.TBLCARIISLEMLERTableAdapter.SonAlacakAl(carikodu)
                SonBakiye = SonBorc - SonAlacak
            Else
                SonBorc = 0
                SonAlacak = 0
                SonBakiye = 0
            End If
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & Replace(carikodu, "'", "''") & "' and CariAdi='" & Replace(cariadi, "'", "''") & "'"
            Dim Drv As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
            If Drv Is Nothing Then Exit Sub
            Drv.Item("Borc") = SonBorc
            Drv.Item("Alacak") = SonAlacak
            Drv.Item("Bakiye") = Format(SonBakiye, "#0.00")
            Drv.Item("RutIci") = "B"
            CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
            CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
            CariKartlar.PocketDataSet.AcceptChanges()
        End If
    End Sub


    'tahsilat işlemleri

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        pnltahsilat.Visible = False
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Dim drv As DataRowView = TBLCEKSENETBindingSource.Current
        ' Only rows whose Durum is "SG" or "ST" open the collection panel. It is prefilled with
        ' the row's remaining ParcaliBakiye, which is shown both as the balance and as the default
        ' amount.
        If drv.Item("Durum") = "SG" Or drv.Item("Durum") = "ST" Then
            lblparcalibakiye.Text = drv.Item("ParcaliBakiye").ToString
            dttahsilattarihi.Value = Date.Now
            txttahsilattutar.Text = drv.Item("ParcaliBakiye").ToString
            pnltahsilat.Visible = True
        Else
            MsgBox("Sadece Senet Tahsilatı Yapılabilir")
        End If
    End Sub

    Private Sub txttahsilattutar_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttahsilattutar.GotFocus
        ' The keypad opens only while KlavyeAcilacakMi is "Evet". Setting it to "Hayır" makes
        ' later focus events on this box skip the keypad until the flag is set back to "Evet".
        If KlavyeAcilacakMi = "Evet" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            ' The keypad field is cleared and the form shown before the current amount is copied
            ' in. GelenForm and GelenBolum are set before FormAyarla is called.
            SayisalKlavye.sayi.Text = txttahsilattutar.Text
            SayisalKlavye.GelenForm = "ParcaliTahsilat"
            SayisalKlavye.GelenBolum = "txttahsilattutar"
            KlavyeAcilacakMi = "Hayır"
            SayisalKlavye.FormAyarla()
        End If
    End Sub

End Class
