' Event handlers of the CariKartlar form that show, search, delete and locate cards held in
' PocketDataSet.TBLCARIKARTLAR through TBLCARIKARTLARBindingSource. The shared value islem sets
' the mode: "incele" allows the first tab and keeps klavye off in the edit boxes, and "yeni" skips
' filling the detail tab and turns on the duplicate-code check. Login.chkonlineaktif switches
' between local and server data. Offline, searches filter or reload the local table; online,
' OnlineCariGetir copies up to 15 server cards into it and BakiyeAl reads balances live. Deletion,
' the detail tab and GPS recording all act on the binding source's current row, so a card must be
' selected first.
Imports System.Data.SqlClient
Partial Public Class CariKartlar
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the detail boxes from the current row whenever a tab other than the first is shown,
    ''' except in "yeni" mode, where the boxes are left for a new entry. With no current row, drv is
    ''' Nothing. A DBNull in a column copied straight into Text fails the string conversion. Both
    ''' cases land in the outer catch, which resets the cursor and shows the message.
    ''' </summary>
    Private Sub tabcarikartlar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabcarikartlar.SelectedIndexChanged
        Try
            ' Outside "incele" mode the first tab cannot stay selected. Setting SelectedIndex to 1
            ' raises this event again, so the nested call fills the boxes, and the outer call then
            ' goes on with index 1 as well.
            If islem <> "incele" And tabcarikartlar.SelectedIndex = 0 Then

                tabcarikartlar.SelectedIndex = 1
            End If

            If tabcarikartlar.SelectedIndex > 0 And islem <> "yeni" Then
                Cursor.Current = Cursors.WaitCursor
                Dim drv As DataRowView = TBLCARIKARTLARBindingSource.Current

                CariKoduTextBox.Text = drv.Item("CariKodu")
                CariAdiTextBox.Text = drv.Item("CariAdi")
                YetkiliTextBox.Text = drv.Item("Yetkili")
                Adres1TextBox.Text = drv.Item("Adres1")
                Adres2TextBox.Text = drv.Item("Adres2")
                Tel1TextBox.Text = drv.Item("Tel1")
                Tel2TextBox.Text = drv.Item("Tel2")
                CepTextBox.Text = drv.Item("Cep")
                IlTextBox.Text = drv.Item("Il")
                IlceTextBox.Text = drv.Item("Ilce")
                ' In online mode the balances are read live from the server; if that read fails the
                ' balance boxes are emptied and the rest is still filled. Otherwise they come from
                ' the stored columns.
                If Login.chkonlineaktif.Checked Then
                    Try
                        BakiyeAl(drv.Item("CariKodu"))
                    Catch ex As Exception
                        BorcTextBox.Text = ""
                        AlacakTextBox.Text = ""
                        BakiyeTextBox.Text = ""
                        MsgBox("Bakiye Okunamadı. Sunucuyla Bağlantıyı Kontrol Ediniz")
                    End Try
                Else
                    ' Stored balances are shown with two decimals and the current culture's
                    ' separator, e.g. 1234.5 shows as 1234.50.
                    BorcTextBox.Text = Format(drv.Item("Borc"), "#0.00")
                    AlacakTextBox.Text = Format(drv.Item("Alacak"), "#0.00")
                    BakiyeTextBox.Text = Format(drv.Item("Bakiye"), "#0.00")
                End If
                RiskLimitiTextBox.Text = drv.Item("RiskLimiti")
                ' Only FiyatGrup goes through ToString, so a DBNull there gives an empty box
                ' instead of an error.
                FiyatGrupComboBox.Text = drv.Item("FiyatGrup").ToString()
                CariTipiComboBox.Text = drv.Item("CariTipi")
                VergiDairesiTextBox.Text = drv.Item("VergiDairesi")
                VergiNoTextBox.Text = drv.Item("VergiNo")
                Aciklama1TextBox.Text = drv.Item("Aciklama1")
                Aciklama2TextBox.Text = drv.Item("Aciklama2")
                Aciklama3TextBox.Text = drv.Item("Aciklama3")
                Iskonto1TextBox.Text = drv.Item("Iskonto1")
                Iskonto2TextBox.Text = drv.Item("Iskonto2")
                Iskonto3TextBox.Text = drv.Item("Iskonto3")
                VadeGunTextBox.Text = drv.Item("VadeGun")
                GunAyTextBox.Text = drv.Item("GunAy")
                Cursor.Current = Cursors.Default
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox("İncelenecek Kayıt Bulunamadı")
        End Try
    End Sub

    ''' <summary>
    ''' Reads MUSBORC, MUSALACAK and MUSBAKIYE for one code from AMUSTERI on the server named in
    ''' Login.txtsunucu, in the database "Ent_" plus Login.txtfirma, and writes them into the three
    ''' balance boxes. Errors are not caught here; the caller's try handles them. If no row matches,
    ''' the boxes keep what they showed before; if several match, the last one read wins.
    ''' </summary>
    Private Sub BakiyeAl(ByVal CariKodu As String)
        Dim BAKIYE As Double
        Dim SBakiye As String
        Dim BCN As New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" + Login.txtfirma.Text}).ConnectionString)
        BCN.Open()
        Dim CMD As SqlCommand = BCN.CreateCommand()
        CMD.CommandText = "select MUSBORC,MUSALACAK,MUSBAKIYE from AMUSTERI where MUSKOD=@MUSKOD"
        CMD.Parameters.AddWithValue("@MUSKOD", CariKodu)
        Dim DR As SqlDataReader = CMD.ExecuteReader()
        While DR.Read()
            Dim SBORC As String
            Dim BORC As Double
            SBORC = ""
            SBORC = DR("MUSBORC").ToString
            ' A NULL column gives an empty string through ToString, so it is treated as 0 instead
            ' of failing the Double conversion.
            If SBORC = "" Then
                BORC = 0
            Else
                BORC = DR("MUSBORC")

            End If
            ' Formatting and assigning back to the Double rounds to two decimals, but the box then
            ' shows the Double's own text. For example, 7.5 becomes "7.50", turns back into 7.5,
            ' and is shown as 7.5, while 3.14159 ends as 3.14. The other two values work the same
            ' way.
            BORC = Format(BORC, "#0.00")
            BorcTextBox.Text = BORC
            SBakiye = ""
            SBakiye = DR("MUSALACAK").ToString
            If SBakiye = "" Then
                BAKIYE = 0
            Else
                BAKIYE = DR("MUSALACAK")
            End If
            BAKIYE = Format(BAKIYE, "#0.00")
            AlacakTextBox.Text = BAKIYE

            Dim STOTAL As String
            Dim TOTAL As Double
            STOTAL = ""
            STOTAL = DR("MUSBAKIYE").ToString
            If STOTAL = "" Then
                TOTAL = 0
            Else
                TOTAL = DR("MUSBAKIYE")
            End If
            TOTAL = Format(TOTAL, "#0.00")
            BakiyeTextBox.Text = TOTAL
        End While
        DR.Close()
        BCN.Close()
    End Sub


    ''' <summary>
    ''' On focus, klavye is enabled. If KlavyeAcilacakMi is "Evet", HarfKlavye is shown with the
    ''' box's current text, and this form's and box's names are set in GelenForm and GelenTextBox.
    ''' </summary>
    Private Sub txtkodbul_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkodbul.GotFocus
        klavye.Enabled = True
        If KlavyeAcilacakMi = "Evet" Then
            HarfKlavye.lblyazi.Text = txtkodbul.Text
            HarfKlavye.GelenForm = "CariKartlar"
            HarfKlavye.GelenTextBox = "txtkodbul"
            HarfKlavye.Show()
        End If

    End Sub

    ''' <summary>
    ''' Same as the code search box, with only the GelenTextBox value differing.
    ''' </summary>
    Private Sub txtadibul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.GotFocus
        klavye.Enabled = True
        If KlavyeAcilacakMi = "Evet" Then
            HarfKlavye.lblyazi.Text = txtadibul.Text
            HarfKlavye.GelenForm = "CariKartlar"
            HarfKlavye.GelenTextBox = "txtadibul"
            HarfKlavye.Show()
        End If
    End Sub

    ''' <summary>
    ''' Leaving either search box turns klavye off and sets KlavyeAcilacakMi back to "Evet", so the
    ''' next GotFocus opens HarfKlavye again whatever value it held.
    ''' </summary>
    Private Sub txtkodbul_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkodbul.LostFocus
        klavye.Enabled = False
        KlavyeAcilacakMi = "Evet"
    End Sub

    Private Sub txtadibul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.LostFocus
        klavye.Enabled = False
        KlavyeAcilacakMi = "Evet"
    End Sub

    ''' <summary>
    ''' In "yeni" mode, checks the typed code against the local cards by filtering on it exactly and
    ''' counting the matches. A duplicate only brings a message; the code stays in the box and the
    ''' entry is not stopped.
    ''' </summary>
    Private Sub CariKoduTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CariKoduTextBox.LostFocus

        If islem = "yeni" Then
            Dim SAY As Integer = 0
            If CariKoduTextBox.Text <> "" Then
                ' Quotes are doubled so the filter stays valid, e.g. code AB'1 gives
                ' CariKodu='AB''1'.
                TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & CariKoduTextBox.Text.Replace("'", "''") & "'"
                SAY = TBLCARIKARTLARBindingSource.Count
                If SAY > 0 Then
                    MsgBox("Girdiğiniz Koda Ait Cari Kart Bulunmaktadır.Lütfen Farklı Kod Giriniz!")

                End If
                ' The filter becomes RutIci='E' whether or not a match was found, replacing any
                ' search filter set before.
                TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' This and the edit-box handlers below all enable klavye on focus unless islem is "incele".
    ''' Unlike the search boxes, they never open HarfKlavye.
    ''' </summary>
    Private Sub CariKoduTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CariKoduTextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True

        End If
    End Sub

    Private Sub CariAdiTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CariAdiTextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub Adres1TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Adres1TextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub YetkiliTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles YetkiliTextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub Tel1TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tel1TextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub Tel2TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tel2TextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub CepTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CepTextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub Adres2TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Adres2TextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub VergiNoTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VergiNoTextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub VergiDairesiTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VergiDairesiTextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub Aciklama1TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aciklama1TextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub Aciklama2TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aciklama2TextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub Aciklama3TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aciklama3TextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub Iskonto1TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Iskonto1TextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub Iskonto2TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Iskonto2TextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    Private Sub Iskonto3TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Iskonto3TextBox.GotFocus
        If islem <> "incele" Then
            klavye.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes the current card only when both conditions hold, counted in SIL1: PckCari is "E",
    ''' and CariHareketler reports no movements for its code.
    ''' </summary>
    Private Sub btnsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsil.Click

        Dim SIL1 As Integer

        SIL1 = 0
        Dim HARSAY As Integer
        HARSAY = 0
        Dim drv As DataRowView

        drv = TBLCARIKARTLARBindingSource.Current

        Dim Kod As String = drv.Item("CariKodu")
        If drv.Item("PckCari") = "E" Then
            SIL1 = SIL1 + 1
        Else
            SIL1 = 0
        End If
        ' Any movement resets the counter to 0. PckCari "E" with 3 movements ends at 0, PckCari
        ' "H" with none ends at 1, and only "E" with none reaches 2.
        HARSAY = CariHareketler.TBLCARIISLEMLERTableAdapter.HareketSayisiAl(Kod)
        If HARSAY > 0 Then
            SIL1 = 0
        Else
            SIL1 = SIL1 + 1
        End If

        If SIL1 = 2 Then
            ' After the delete the whole table is reloaded with "%" and the RutIci filter is
            ' applied again, so the list matches the local database.
            TBLCARIKARTLARTableAdapter.CariSil(Kod)
            TBLCARIKARTLARTableAdapter.TumunuGetir(Me.PocketDataSet.TBLCARIKARTLAR, "%")
            TBLCARIKARTLARBindingSource.Filter = "RutIci='" + RutIci + "'"
        Else
            MsgBox("Seçili Cari Kart Silinemez!")
        End If

    End Sub

    ''' <summary>
    ''' Writes the GPS position into the TBLCARICLUBKART row matching the current card's CariKodu
    ''' and AdresNo. Only cards with RutIci "E" and PckCari "H" qualify, which includes every card
    ''' added by OnlineCariGetir. Any exception, including one from the GPS calls, ends in the
    ''' catch, which shows the full exception text.
    ''' </summary>
    Private Sub GpsKoordinatAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GpsKoordinatAl.Click
        Try

            Dim drv As DataRowView = TBLCARIKARTLARBindingSource.Current
            If drv.Item("RutIci") = "E" And drv.Item("PckCari") = "H" Then
                TBLCARICLUBKARTBindingSource.Filter = "CariKodu='" & drv.Item("CariKodu").ToString().Replace("'", "''") & "' and AdresNo=" & drv.Item("AdresNo")
                Dim GPSSAY As Integer = 0
                GPSSAY = TBLCARICLUBKARTBindingSource.Count()
                If GPSSAY > 0 Then
                    Dim TblCariRow As DataRowView
                    TblCariRow = TBLCARICLUBKARTBindingSource.Current()
                    ' A card that already has an Enlem value can get a new one only when
                    ' Login.cmbkullanici shows "Admin".
                    If TblCariRow("Enlem").ToString() <> "" And Login.cmbkullanici.Text <> "Admin" Then
                        MsgBox("Belirtilen cariye koordinat ataması daha önce yapılmış tekrar yapamazsınız !")

                    Else

                        ' If Open does not leave Opened True, nothing further happens and no
                        ' message is shown.
                        If GPS.Opened = False Then
                            GPS.Open()
                        End If

                        If GPS.Opened = True Then

                            Dim Enlemfaz As Integer = 0
                            Dim Boylamfaz As Integer = 0
                            ' Each coordinate keeps the text before the first "." of its
                            ' degrees-minutes-seconds string, then drops apostrophes. With no "."
                            ' present, IndexOf returns -1 and Strings.Left throws, which ends in
                            ' the catch. The results also stay in Login.Enlem and Login.Boylam.
                            Enlemfaz = GPS.GetPosition().LatitudeInDegreesMinutesSeconds.ToString().IndexOf(".")
                            Boylamfaz = GPS.GetPosition().LongitudeInDegreesMinutesSeconds.ToString().IndexOf(".")
                            Login.Enlem = Strings.Left(GPS.GetPosition().LatitudeInDegreesMinutesSeconds.ToString(), Enlemfaz)
                            Login.Boylam = Strings.Left(GPS.GetPosition().LongitudeInDegreesMinutesSeconds.ToString(), Boylamfaz)
                            Login.Enlem = Replace(Login.Enlem, "'", String.Empty)
                            Login.Boylam = Replace(Login.Boylam, "'", String.Empty)


                            TblCariRow("Enlem") = Login.Enlem
                            TblCariRow("Boylam") = Login.Boylam
                            TBLCARICLUBKARTBindingSource.EndEdit()
                            MsgBox("GPS Pozisyon Kayıt Edildi.Cari Kodu : " & TblCariRow("CariKodu") & " Enlem : " & Login.Enlem & " / Boylam : " & Login.Boylam)

                            ' Update must run before AcceptChanges, because AcceptChanges clears
                            ' the row's modified state and Update would then find nothing to save.
                            ' The refill afterwards reloads the table from the database.
                            TBLCARICLUBKARTTableAdapter.Update(Me.PocketDataSet.TBLCARICLUBKART)
                            Me.PocketDataSet.AcceptChanges()
                            Me.TBLCARICLUBKARTTableAdapter.Fill(Me.PocketDataSet.TBLCARICLUBKART)
                        End If
                    End If
                Else
                    MsgBox("Cariye Ait Kart Bilgisi Bulunamadı. Pozisyon Takibi İçin Kart Tanımlamalısınız.")
                End If


            Else
                MsgBox("Yalnızca Rut İçindeki Kartlara Pozisyon Kayıt Edilebilir.")
            End If
        Catch ex As Exception
            MsgBox("HATA : GPS Pozisyon Alınamadı." + ex.ToString())

        End Try

    End Sub

    ''' <summary>
    ''' Offline, reloads the local table with prefix patterns, passing the name pattern first and
    ''' then the code pattern, plus the current RutIci. For example, code "AB" and an empty name
    ''' give "%" and "AB%". Online, the server search runs instead.
    ''' </summary>
    Private Sub btnKayitGetir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKayitGetir.Click
        Cursor.Current = Cursors.WaitCursor
        If Login.chkonlineaktif.Checked = False Then
            TBLCARIKARTLARTableAdapter.KayitlariGetir(PocketDataSet.TBLCARIKARTLAR, txtadibul.Text & "%", txtkodbul.Text & "%", RutIci)


        Else
            Call OnlineCariGetir()
        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each keystroke in either search box rebuilds the same prefix filter from both boxes. For
    ''' example, code "AB" with an empty name gives CariKodu like 'AB%' and CariAdi like '%'. Online
    ''' nothing is filtered, and the search waits for btnKayitGetir.
    ''' </summary>
    Private Sub txtadibul_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadibul.TextChanged
        Try
            If Login.chkonlineaktif.Checked = False Then
                ' RutIci is used with like and no wildcard, so it acts as an exact match. Quotes
                ' are doubled; another special character makes the expression invalid, which ends
                ' in the catch.
                TBLCARIKARTLARBindingSource.Filter = String.Format("CariKodu like '{0}%' and CariAdi like '{1}%' and RutIci like '{2}'", txtkodbul.Text.Replace("'", "''"), txtadibul.Text.Replace("'", "''"), RutIci)
            End If

        Catch ex As Exception
            MsgBox("Lütfen Geçerli Bir Karakter Giriniz!")
        End Try

    End Sub

    ''' <summary>
    ''' Same filter as txtadibul_TextChanged, so both boxes always narrow the list together.
    ''' </summary>
    Private Sub txtkodbul_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkodbul.TextChanged
        Try
            If Login.chkonlineaktif.Checked = False Then
                TBLCARIKARTLARBindingSource.Filter = String.Format("CariKodu like '{0}%' and CariAdi like '{1}%' and RutIci like '{2}'", txtkodbul.Text.Replace("'", "''"), txtadibul.Text.Replace("'", "''"), RutIci)

            End If
        Catch ex As Exception
            MsgBox("Lütfen Geçerli Bir Karakter Giriniz!")
        End Try

    End Sub
    ''' <summary>
    ''' Replaces the local card table with up to 15 server cards whose code and name start with the
    ''' search box texts, then saves them locally and reloads. Only SqlException is caught. Finally
    ''' closes the shared Login.sunucubaglantisi in every case.
    ''' </summary>
    Friend Sub OnlineCariGetir()
        Try


            ' The grid stays unbound while rows are removed and added, and is bound again at the
            ' end.
            TBLCARIKARTLARDataGrid.DataSource = Nothing

            ' Without removing the filter, only the rows it shows would be removed below.
            TBLCARIKARTLARBindingSource.RemoveFilter()

            TBLCARIKARTLARBindingSource.MoveFirst()

            ' Count is read once when the loop starts, and each RemoveCurrent removes the row at
            ' the current position; 3 rows give 3 removals and leave the list empty. Removed rows
            ' are marked deleted in the DataTable, so the later Update sends their deletions
            ' together with the new rows.
            For j As Integer = 1 To Me.TBLCARIKARTLARBindingSource.Count
                TBLCARIKARTLARBindingSource.RemoveCurrent()


            Next

            ' The LEFT OUTER JOIN keeps cards with no row in VCr_CariKartlarBABTR; their balance
            ' columns come back NULL and are stored as DBNull. ISNULL turns a missing
            ' FaturaOPlanGunu into 0 and a missing GunAy into "Gün".
            Dim CARICMD As New SqlCommand("select TOP(15) MUSNO,MUSKOD,MUSADI,YETKILI,MUSADRES1,MUSADRES2,MUSTEL,MUSTEL2,MUSCEP,MUSIL,MUSILCE,RISK,FiyatGrupAdi,Tipi,MUSVERGI,MUSVERNO,MUSACIKLA1,MUSACIKLA2,MUSACIKLA3,Iskonto1,Iskonto2,Iskonto3,ISNULL(FaturaOPlanGunu,0) as FaturaOPlanGunu,ISNULL(GunAy,'Gün') as GunAy,FatKes,Kilitli, VCr_CariKartlarBABTR.BorcToplami, VCr_CariKartlarBABTR.AlacakToplami, VCr_CariKartlarBABTR.Bakiye,VCr_CariKartlarBABTR.TaksitTutari FROM AMUSTERI LEFT OUTER JOIN VCr_CariKartlarBABTR ON AMUSTERI.MUSNO = VCr_CariKartlarBABTR.CariNo where MUSKOD like @MUSKOD and MUSADI like @MUSADI", Login.sunucubaglantisi)
            CARICMD.Parameters.AddWithValue("@MUSKOD", txtkodbul.Text & "%")
            CARICMD.Parameters.AddWithValue("@MUSADI", txtadibul.Text & "%")
            Login.sunucubaglantisi.Open()
            Dim CARIdr As SqlDataReader = CARICMD.ExecuteReader
            While CARIdr.Read

                ' Each reader row becomes a new row added through the binding source. Text columns
                ' go through ToString, so NULLs become empty strings, while RISK, the Iskonto
                ' columns and the balances are copied as they are.
                Dim cek As DataRowView = TBLCARIKARTLARBindingSource.AddNew()
                cek.Item("CariNo") = CARIdr("MUSNO")

                cek.Item("CariKodu") = CARIdr("MUSKOD").ToString
                cek.Item("CariAdi") = CARIdr("MUSADI").ToString
                cek.Item("Yetkili") = CARIdr("YETKILI").ToString
                cek.Item("Adres1") = CARIdr("MUSADRES1").ToString
                cek.Item("Adres2") = CARIdr("MUSADRES2").ToString
                cek.Item("Tel1") = CARIdr("MUSTEL").ToString
                cek.Item("Tel2") = CARIdr("MUSTEL2").ToString
                cek.Item("Cep") = CARIdr("MUSCEP").ToString
                cek.Item("Il") = CARIdr("MUSIL").ToString
                cek.Item("Ilce") = CARIdr("MUSILCE").ToString
                cek.Item("RiskLimiti") = CARIdr("RISK")
                cek.Item("FiyatGrup") = CARIdr("FiyatGrupAdi").ToString
                cek.Item("CariTipi") = CARIdr("Tipi").ToString
                cek.Item("VergiDairesi") = CARIdr("MUSVERGI").ToString
                cek.Item("VergiNo") = CARIdr("MUSVERNO").ToString
                cek.Item("Aciklama1") = CARIdr("MUSACIKLA1").ToString
                cek.Item("Aciklama2") = CARIdr("MUSACIKLA2").ToString
                cek.Item("Aciklama3") = CARIdr("MUSACIKLA3").ToString
                cek.Item("Iskonto1") = CARIdr("Iskonto1")
                cek.Item("Iskonto2") = CARIdr("Iskonto2")
                cek.Item("Iskonto3") = CARIdr("Iskonto3")
                cek.Item("VadeGun") = CARIdr("FaturaOPlanGunu")
                cek.Item("GunAy") = CARIdr("GunAy").ToString
                cek.Item("FaturaKes") = CARIdr("FatKes").ToString
                cek.Item("Kilitli") = CARIdr("Kilitli").ToString
                ' Every copied card gets RutIci "E", RutSira 0, PckCari "H" and AdresNo 1, so
                ' btnsil refuses to delete it and GpsKoordinatAl accepts it.
                cek.Item("RutIci") = "E"
                cek.Item("RutSira") = 0
                cek.Item("Borc") = CARIdr("BorcToplami")
                cek.Item("Alacak") = CARIdr("AlacakToplami")
                cek.Item("Bakiye") = CARIdr("Bakiye")
                cek.Item("TaksitBakiye") = CARIdr("TaksitTutari")
                cek.Item("PckCari") = "H"
                cek.Item("AdresNo") = 1
                TBLCARIKARTLARBindingSource.EndEdit()
                cek.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current

            End While
            CARIdr.Close()
            Login.sunucubaglantisi.Close()
            ' Saved and read back at once, so each card holds the Noid the local database gives it,
            ' which the updates of its balance, route or visit look for.
            TBLCARIKARTLARTableAdapter.Update(PocketDataSet.TBLCARIKARTLAR)
            TBLCARIKARTLARTableAdapter.TumunuGetir(PocketDataSet.TBLCARIKARTLAR, "%")
            TBLCARIKARTLARDataGrid.DataSource = TBLCARIKARTLARBindingSource


        Catch ex As SqlException
            ' Other exception types are not caught here and reach the caller after Finally has
            ' closed the connection.
            MsgBox("Sunucu ile bağlantı hatası oluştu!:" + ex.ToString())


        Finally
            Login.sunucubaglantisi.Close()
        End Try
    End Sub
End Class
