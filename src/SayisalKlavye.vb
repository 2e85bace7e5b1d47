''' <summary>
''' Number pad opened by a form's number field. The caller fills sayi, GelenForm and GelenBolum;
''' Tamam writes sayi to that field (or line) and hides, İptal hides without writing.
''' </summary>
Public Class SayisalKlavye
    ''' <summary>
    ''' Form the number goes back to: "CariIslemler", "ParcaliTahsilat" (CekSenet), "EvrakAktar",
    ''' "GelirGider", "DepoVirman", "Fatura", "PetrolSatis" or "SatirAktar".
    ''' </summary>
    Public GelenForm As String = ""
    ''' <summary>
    ''' Field on that form: a box name, or for Fatura and DepoVirman a column of the current line.
    ''' </summary>
    Public GelenBolum As String = ""
    ''' <summary>
    ''' "KampanyaOku" when KampanyaliStokListesi opened the pad; cleared when the pad closes.
    ''' </summary>
    Public GelenParametre As String = ""
    ' The first key replaces the value the caller showed; later keys append to it.
    Private IlkTus As Boolean = True

    ''' <summary>
    ''' Called after GelenForm and GelenBolum are set. Document numbers are whole numbers, so
    ''' the point key is off for them.
    ''' </summary>
    Public Sub FormAyarla()
        btnnokta.Enabled = Not (GelenBolum = "txtfisno" Or GelenBolum = "BelgeNo")
        IlkTus = True
        sayi.Focus()
    End Sub

    Private Sub SayisalKlavye_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            IlkTus = True
        Else
            btnnokta.Enabled = True
        End If
    End Sub

    Private Sub RakamEkle(ByVal Rakam As String)
        If IlkTus Then
            sayi.Text = ""
            IlkTus = False
        End If
        sayi.Text = sayi.Text + Rakam
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        RakamEkle("1")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        RakamEkle("2")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        RakamEkle("3")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        RakamEkle("4")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        RakamEkle("5")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        RakamEkle("6")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        RakamEkle("7")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        RakamEkle("8")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        RakamEkle("9")
    End Sub

    Private Sub Button0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click
        RakamEkle("0")
    End Sub

    Private Sub btnnokta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnokta.Click
        ' One point only; a leading point is written as "0.".
        If IlkTus Or sayi.Text = "" Then
            RakamEkle("0.")
        ElseIf InStr(sayi.Text, ".") = 0 Then
            RakamEkle(".")
        End If
    End Sub

    Private Sub btnsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsil.Click
        sayi.Text = ""
        IlkTus = False
    End Sub

    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        KlavyeBayragiKapat()
        GelenParametre = ""
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Confirm key. The caller's KlavyeAcilacakMi goes to "Hayır" before the value is written, so
    ''' the field taking focus back does not open the pad again; its LostFocus sets "Evet" and
    ''' recalculates where the caller does so.
    ''' </summary>
    Private Sub btntamam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntamam.Click
        If sayi.Text = "" Or sayi.Text = "." Then sayi.Text = "0"
        KlavyeBayragiKapat()
        If GelenForm = "CariIslemler" Then
            CariIslemlereAktar()
        End If
        If GelenForm = "ParcaliTahsilat" And GelenBolum = "txttahsilattutar" Then
            CekSenet.txttahsilattutar.Text = sayi.Text
        End If
        If GelenForm = "EvrakAktar" And GelenBolum = "txttutar" Then
            EvrakAktar.txttutar.Text = sayi.Text
        End If
        If GelenForm = "GelirGider" And GelenBolum = "Tutar" Then
            GelirGider.TutarTextBox.Text = sayi.Text
        End If
        If GelenForm = "DepoVirman" Then
            DepoVirmanaAktar()
        End If
        If GelenForm = "Fatura" Then
            FaturayaAktar()
        End If
        If GelenForm = "PetrolSatis" Then
            PetrolSatisaAktar()
        End If
        If GelenForm = "SatirAktar" Then
            SatirAktaraAktar()
        End If
        GelenParametre = ""
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Only fields that open the pad on GotFocus get "Hayır"; grid cells and buttons (line
    ''' columns, lblsonmiktar) leave the flag alone, since no field takes focus back after them.
    ''' </summary>
    Private Sub KlavyeBayragiKapat()
        If GelenForm = "CariIslemler" Then CariIslemler.KlavyeAcilacakMi = "Hayır"
        If GelenForm = "ParcaliTahsilat" Then CekSenet.KlavyeAcilacakMi = "Hayır"
        If GelenForm = "EvrakAktar" Then EvrakAktar.KlavyeAcilacakMi = "Hayır"
        If GelenForm = "GelirGider" Then GelirGider.KlavyeAcilacakMi = "Hayır"
        If GelenForm = "DepoVirman" And GelenBolum = "txtfisno" Then DepoVirman.KlavyeAcilacakMi = "Hayır"
        If GelenForm = "Fatura" And GelenBolum.StartsWith("txt") Then Fatura.KlavyeAcilacakMi = "Hayır"
        If GelenForm = "PetrolSatis" Then PetrolSatis.KlavyeAcilacakMi = "Hayır"
        If GelenForm = "SatirAktar" Then SatirAktar.KlavyeAcilacakMi = "Hayır"
    End Sub

    Private Sub CariIslemlereAktar()
        If GelenBolum = "Tutar" Then
            CariIslemler.TutarTextBox.Text = sayi.Text
        End If
        If GelenBolum = "BelgeNo" Then
            CariIslemler.BelgeNoTextBox.Text = sayi.Text
        End If
    End Sub

    Private Sub DepoVirmanaAktar()
        If GelenBolum = "txtfisno" Then
            DepoVirman.txtfisno.Text = sayi.Text
        End If
        If DepoVirman.TBLSTOKHARBindingSource.Count > 0 Then
            Dim Satir As DataRowView = DepoVirman.TBLSTOKHARBindingSource.Current
            If GelenBolum = "FaturaMiktari" Then
                DepoSatirMiktarYaz(Satir, Val(sayi.Text))
            End If
            ' The last scan's quantity is swapped for the typed one on the line it went to.
            If GelenBolum = "lblsonmiktar" Then
                DepoSatirMiktarYaz(Satir, Satir("FaturaMiktari") - Val(DepoVirman.lblsonmiktar.Text) + Val(sayi.Text))
                DepoVirman.lblsonmiktar.Text = sayi.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Miktar keeps the line's ratio to FaturaMiktari (its unit multiplier). Transfer lines carry
    ''' no discounts, so the amounts are net price times quantity plus VAT, as BarkodHesapla has it.
    ''' </summary>
    Private Sub DepoSatirMiktarYaz(ByVal Satir As DataRowView, ByVal YeniMiktar As Double)
        Dim BirimCarpani As Double = 1
        If Satir("FaturaMiktari") <> 0 Then BirimCarpani = Satir("Miktar") / Satir("FaturaMiktari")
        Satir("FaturaMiktari") = YeniMiktar
        Satir("Miktar") = YeniMiktar * BirimCarpani
        Satir("IsksizTutar") = Satir("KdvsizBirimFiyat") * YeniMiktar
        Satir("GenelTutar") = (100 + Satir("KdvOrani")) / 100 * Satir("IsksizTutar")
        Satir("KdvTutar") = Satir("GenelTutar") - Satir("IsksizTutar")
        DepoVirman.TBLSTOKHARBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Boxes of the invoice are written as typed; their LostFocus recalculates. Line columns are
    ''' written to the current line and Fatura.Hesapla recalculates that line.
    ''' </summary>
    Private Sub FaturayaAktar()
        If GelenBolum = "txtfisno" Then Fatura.txtfisno.Text = sayi.Text
        If GelenBolum = "txtekisk1" Then Fatura.txtekisk1.Text = sayi.Text
        If GelenBolum = "txtekisk2" Then Fatura.txtekisk2.Text = sayi.Text
        If GelenBolum = "txtekisk3" Then Fatura.txtekisk3.Text = sayi.Text
        If GelenBolum = "txtekisktutar1" Then Fatura.txtekisktutar1.Text = sayi.Text
        If GelenBolum = "txtekisktutar2" Then Fatura.txtekisktutar2.Text = sayi.Text
        If GelenBolum = "txtekisktutar3" Then Fatura.txtekisktutar3.Text = sayi.Text
        If Fatura.TBLSTOKHARBindingSource.Count > 0 Then
            Dim Satir As DataRowView = Fatura.TBLSTOKHARBindingSource.Current
            If GelenBolum = "FaturaMiktari" Or GelenBolum = "KdvsizBirimFiyat" Or GelenBolum = "KdvliBirimFiyat" Or GelenBolum = "Isk1" Or GelenBolum = "Isk2" Or GelenBolum = "Isk3" Or GelenBolum = "Isk4" Or GelenBolum = "KdvOrani" Then
                Satir(GelenBolum) = Val(sayi.Text)
                Fatura.TBLSTOKHARBindingSource.EndEdit()
                Fatura.Hesapla()
                ' The campaign list's row counts as read once its quantity is entered.
                If GelenParametre = "KampanyaOku" Then KampanyaliStokListesi.StokIsaretle()
            End If
            ' The last scan's quantity is swapped for the typed one on the line it went to.
            If GelenBolum = "lblsonmiktar" Then
                Satir("FaturaMiktari") = Satir("FaturaMiktari") - Val(Fatura.lblsonmiktar.Text) + Val(sayi.Text)
                Fatura.TBLSTOKHARBindingSource.EndEdit()
                Fatura.lblsonmiktar.Text = sayi.Text
                Fatura.Hesapla()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both boxes recalculate on LostFocus. An amount becomes litres through TutardanHesapla.
    ''' </summary>
    Private Sub PetrolSatisaAktar()
        If GelenBolum = "lblmiktar" Then
            PetrolSatis.lblmiktar.Text = sayi.Text
        End If
        If GelenBolum = "lbltutar" Then
            PetrolSatis.lbltutar.Text = sayi.Text
            PetrolSatis.yenitutar = Val(sayi.Text)
            PetrolSatis.TutardanHesapla()
        End If
    End Sub

    ''' <summary>
    ''' SatirAktar's number boxes recalculate the line on LostFocus.
    ''' </summary>
    Private Sub SatirAktaraAktar()
        If GelenBolum = "txtsatirfaturamiktari" Then SatirAktar.txtsatirfaturamiktari.Text = sayi.Text
        If GelenBolum = "txtsatirbirimfiyati" Then SatirAktar.txtsatirbirimfiyati.Text = sayi.Text
        If GelenBolum = "txtsatirisk1" Then SatirAktar.txtsatirisk1.Text = sayi.Text
        If GelenBolum = "txtsatirisk2" Then SatirAktar.txtsatirisk2.Text = sayi.Text
        If GelenBolum = "txtsatirisk3" Then SatirAktar.txtsatirisk3.Text = sayi.Text
        If GelenBolum = "txtsatirisk4" Then SatirAktar.txtsatirisk4.Text = sayi.Text
        If GelenBolum = "txtsatirkdvorani" Then SatirAktar.txtsatirkdvorani.Text = sayi.Text
    End Sub

End Class
