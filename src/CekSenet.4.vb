' Records collections against promissory notes, optionally prints a receipt on a serial printer,
' filters the note list by customer, and sends the selected slip to SQL Server. btntahsilat_Click
' opens the collection panel preset to the note's remaining balance. Button1_Click validates the
' amount, adds a cash-register movement, updates the note row and saves both tables. If the user
' wants a receipt, it then calls AltBilgiAl, whose shared altbilgitamam flag and balance figures
' decide whether and what is printed. btnsunucuyaz_Click runs BordroAktar, which gathers numbers
' through helper calls before CekSenetBordroYaz inserts the BORDRO row and its follow-up records.
Imports System.Data.SqlClient
Imports System.IO.Ports
Partial Public Class CekSenet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set False at the start of AltBilgiAl and True only after the card balance has been read, so
    ''' Button1_Click prints nothing when that lookup fails.
    ''' </summary>
    Private altbilgitamam As Boolean

    ''' <summary>
    ''' Posts a partial or full collection against the current note in this order: validate, build
    ''' the register row, change the note row, save the register table, save the note table, offer
    ''' the receipt, then reload the notes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Used only for the balance check; the stored amounts are taken from the text box again.
        Dim Tutar As Double = 0

        ' An empty box, the exact text "0" or text that does not convert to a number is rejected
        ' here.
        If txttahsilattutar.Text = "" Or txttahsilattutar.Text = "0" Or Not IsNumeric(txttahsilattutar.Text) Then
            MsgBox("Lütfen Geçerli Bir Tutar Giriniz.")
            Exit Sub
        Else
            Tutar = txttahsilattutar.Text
        End If

        ' The label holds the ParcaliBakiye that btntahsilat_Click copied there, converted to a
        ' number for the comparison. With a balance of 150, an entry of 200 is rejected and an
        ' entry of 150 is accepted.
        If Tutar > lblparcalibakiye.Text Then
            MsgBox("Tahsilat Tutarı Kalan Bakiyeden Büyük Olamaz")
            Exit Sub
        End If

        Dim drv, drv1 As DataRowView

        ' drv is the note being collected; drv1 is the current settings row, which supplies the
        ' register codes and the printer port.
        drv = TBLCEKSENETBindingSource.Current
        drv1 = Sabitler.TBLSABITLERBindingSource.Current

        Dim kasadrv As DataRowView
        ' The new row stays pending in the KasaIslemleri binding source until EndEdit commits it
        ' below.
        kasadrv = KasaIslemleri.TBLKASAHAREKETLERIBindingSource.AddNew
        kasadrv("IslemTipi") = "Senet Tahsil"
        kasadrv("Aciklama") = "Portföy No : " & drv("PortfoyNo") & " Senet Tahsilatı"
        ' The collected amount goes on the Borc side with BA "B", and Alacak is zero.
        kasadrv("BA") = "B"
        kasadrv("Borc") = txttahsilattutar.Text
        kasadrv("Alacak") = 0
        ' rdnakit drives both this choice and TahsilatTipi below: the V-prefixed cash codes pair
        ' with "N", and the VVisa codes pair with "V".
        If rdnakit.Checked = True Then
            kasadrv("KasaKodu") = drv1("VKasaKodu")
            kasadrv("KasaAdi") = drv1("VKasaAdi")
        Else
            kasadrv("KasaKodu") = drv1("VVisaKodu")
            kasadrv("KasaAdi") = drv1("VVisaAdi")
        End If
        kasadrv("Tarih") = Date.Now
        kasadrv("CariKodu") = drv("CariKodu")
        kasadrv("CariAdi") = drv("CariAdi")
        If rdnakit.Checked = True Then
            kasadrv("TahsilatTipi") = "N"
        Else
            kasadrv("TahsilatTipi") = "V"
        End If
        kasadrv("PortfoyNo") = drv("PortfoyNo")
        kasadrv("FaturaNo") = 0
        ' IslemNo and PocketIslemNo are copied from the note so the movement can be matched to it.
        kasadrv("IslemNo") = drv("IslemNo")
        kasadrv("PocketIslemNo") = drv("PocketIslemNo")

        ' The note is marked collected even when a balance remains. For example, 500 minus 200
        ' leaves ParcaliBakiye at 300, and because Durum "ST" is accepted by btntahsilat_Click,
        ' the next opening proposes 300.
        drv("EvrakDurum") = "Tahsil Edildi"
        drv("Parcali") = "Evet"
        drv("ParcaliBakiye") = drv("ParcaliBakiye") - txttahsilattutar.Text
        drv("Durum") = "ST"

        ' The register table is written and reloaded first. If its Update throws, the method
        ' leaves before the note table is written.
        kasadrv.EndEdit()
        KasaIslemleri.TBLKASAHAREKETLERIBindingSource.EndEdit()
        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
        KasaIslemleri.PocketDataSet.AcceptChanges()
        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)

        TBLCEKSENETBindingSource.EndEdit()
        TBLCEKSENETTableAdapter.Update(Me.PocketDataSet.TBLCEKSENET)
        Me.PocketDataSet.AcceptChanges()

        Dim cevap As MsgBoxResult = MsgBox("Makbuz Yazdırılsın Mı?", MsgBoxStyle.YesNo)
        If cevap = MsgBoxResult.Yes Then

            Try

                ' This must run before printing because it fills oncekibakiye and bakiye, which
                ' the receipt lines below print. Without them no receipt is printed.
                AltBilgiAl(drv("CariKodu"), drv("CariAdi"), txttahsilattutar.Text)
                If Not altbilgitamam Then Exit Try
                ' The port name comes from the settings row, with 9600 baud, 8 data bits, no
                ' parity, one stop bit, no handshake and 500 ms timeouts.
                yaziciportu1 = New IO.Ports.SerialPort

                yaziciportu1.PortName = drv1("YaziciPortu")
                yaziciportu1.BaudRate = 9600
                yaziciportu1.Parity = IO.Ports.Parity.None
                yaziciportu1.DataBits = 8
                yaziciportu1.StopBits = IO.Ports.StopBits.One
                yaziciportu1.Handshake = IO.Ports.Handshake.None
                yaziciportu1.ReadTimeout = 500
                yaziciportu1.WriteTimeout = 500

                yaziciportu1.Open()
                ' Each line is preceded by a 500 ms pause; the seventeen pauses hold the calling
                ' thread for about 8.5 seconds.
                Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine(" ")
                Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine(" ")
                Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine(" ")


                Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine(" ")
                Threading.Thread.Sleep(500)
                ' Keeps the first ten characters of the current culture's date-time text, which is
                ' the date alone when it is written as dd.MM.yyyy.
                yaziciportu1.WriteLine("Tarih      : " & Strings.Left(Date.Now.ToString, 10))
                Threading.Thread.Sleep(500)


                ' sozcuk is shared state that turkcesuzgeci rewrites in place, so it must be
                ' assigned before the call. The Aciklama line below does not pass through the
                ' filter and is sent with its Turkish letters.
                sozcuk = drv("CariKodu").ToString
                Threading.Thread.Sleep(500)
                turkcesuzgeci()
                yaziciportu1.WriteLine("Cari Kodu  : " & sozcuk)
                Threading.Thread.Sleep(500)

                sozcuk = drv("CariAdi").ToString
                Threading.Thread.Sleep(500)
                turkcesuzgeci()
                yaziciportu1.WriteLine("Cari Adi   : " & sozcuk)
                Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("Aciklama   : Portföy No : " & drv("PortfoyNo") & " Senet Tahsilatı")
                Threading.Thread.Sleep(500)
                ' Both values were set by AltBilgiAl just before printing.
                yaziciportu1.WriteLine("Eski Bakiye: " & oncekibakiye.ToString)
                Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("Tahsilat T.: " & txttahsilattutar.Text)
                Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("Son Bakiye : " & bakiye.ToString)
                yaziciportu1.WriteLine(" ")


                Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("Yukarida yazili olan hesabiniza " & txttahsilattutar.Text & " TL tahsilat islemi olarak kaydedilmistir.")
                Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine("    Parayi Alan                       Parayi Veren ")
                Threading.Thread.Sleep(500)
                yaziciportu1.WriteLine(" ")
                Threading.Thread.Sleep(500)

                yaziciportu1.Close()
            Catch ex As Exception
                yaziciportu1.Close()
                Cursor.Current = Cursors.Default
                MsgBox("Yazıcı Bağlantısı Yok")
            End Try

        End If

        ' The notes are read again only now: the receipt above reads the note row, which a refill
        ' takes out of the table. The panel closes whether or not the receipt was printed.
        TBLCEKSENETTableAdapter.Fill(Me.PocketDataSet.TBLCEKSENET)
        pnltahsilat.Visible = False
    End Sub
    ''' <summary>
    ''' Loads customer cards through KayitlariGetir, narrows them to an exact code and name match,
    ''' and derives the receipt figures. The previous balance is the card balance plus this
    ''' collection: a balance of 1,200 and a collection of 300 give 1,500. Each figure passes
    ''' through Format with two decimals.
    ''' </summary>
    Private Sub AltBilgiAl(ByVal CariKodu As String, ByVal CariAdi As String, ByVal TahsilatTutari As Double)
        altbilgitamam = False
        Try
            CariKartlar.TBLCARIKARTLARTableAdapter.KayitlariGetir(CariKartlar.PocketDataSet.TBLCARIKARTLAR, CariAdi, CariKodu, "%")
            ' Doubling single quotes keeps names such as O'Neil from breaking the filter
            ' expression.
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & Replace(CariKodu, "'", "''") & "' and CariAdi='" & Replace(CariAdi, "'", "''") & "'"

            ' When no card matches, Current is Nothing, so reading Bakiye throws. The catch then
            ' leaves altbilgitamam False.
            Dim drv As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current

            ' These are reset so that a failure while reading the card row leaves no trace of the
            ' previous receipt's figures.
            tahsilat = 0
            oncekibakiye = 0
            bakiye = 0

            bakiye = drv("Bakiye")
            bakiye = Format(bakiye, "#,##0.00")
            tahsilat = TahsilatTutari
            tahsilat = Format(tahsilat, "#,##0.00")
            oncekibakiye = bakiye + tahsilat
            oncekibakiye = Format(oncekibakiye, "#,##0.00")

            ' The filter is removed on both the success and failure paths, so the card list is
            ' left unfiltered.
            CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
            altbilgitamam = True

        Catch ex As Exception
            MessageBox.Show("AltBilgiAl : " & ex.ToString)
            CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
        End Try


    End Sub
    ''' <summary>
    ''' Replaces the six Turkish-specific letters, in both cases, with ASCII letters in the shared
    ''' sozcuk before it goes to the printer; for example "Şükrü Çağ" becomes "Sukru Cag".
    ''' </summary>
    Private Sub turkcesuzgeci()
        sozcuk = sozcuk.Replace("ı", "i")
        sozcuk = sozcuk.Replace("ğ", "g")
        sozcuk = sozcuk.Replace("ü", "u")
        sozcuk = sozcuk.Replace("ş", "s")
        sozcuk = sozcuk.Replace("ö", "o")
        sozcuk = sozcuk.Replace("ç", "c")
        sozcuk = sozcuk.Replace("İ", "I")
        sozcuk = sozcuk.Replace("Ğ", "G")
        sozcuk = sozcuk.Replace("Ü", "U")
        sozcuk = sozcuk.Replace("Ş", "S")
        sozcuk = sozcuk.Replace("Ö", "O")
        sozcuk = sozcuk.Replace("Ç", "C")

    End Sub

    Private Sub txttahsilattutar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttahsilattutar.LostFocus
        KlavyeAcilacakMi = "Evet"
    End Sub

    ''' <summary>
    ''' Only notes with Durum "SG" or "ST" and PocketIslemNo 0 can be collected. The amount box is
    ''' prefilled with the whole remaining balance, and with no current row the message is shown.
    ''' </summary>
    Private Sub btntahsilat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntahsilat.Click
        Dim drv As DataRowView = TBLCEKSENETBindingSource.Current
        If drv IsNot Nothing AndAlso ((drv("Durum") = "SG" Or drv("Durum") = "ST") And drv("PocketIslemNo") = 0) Then
            lblparcalibakiye.Text = drv("ParcaliBakiye").ToString
            dttahsilattarihi.Value = Date.Now
            txttahsilattutar.Text = drv("ParcaliBakiye").ToString
            pnltahsilat.Visible = True
        Else
            MsgBox("Sadece Ana Sistemde Mevcut Olan Senetlerin Tahsilatı Yapılabilir.")
        End If
    End Sub

    Private Sub txtkodbul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.GotFocus
        ' The klavye component is enabled only while one of the two search boxes has focus.
        klavye.Enabled = True
    End Sub
    Private Sub txtkodbul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.LostFocus
        klavye.Enabled = False
    End Sub
    ''' <summary>
    ''' Typing a code clears the name search and applies a prefix LIKE filter on CariKodu; an empty
    ''' box removes the filter.
    ''' </summary>
    Private Sub txtkodbul_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.TextChanged
        txtadibul.Text = ""
        If txtkodbul.Text = "" Then
            TBLCEKSENETBindingSource.RemoveFilter()

        Else
            TBLCEKSENETBindingSource.Filter = "CariKodu like '" & txtkodbul.Text.Replace("'", "''") & "%'"
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the code search, matching CariAdi by prefix.
    ''' </summary>
    Private Sub txtadibul_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.TextChanged
        txtkodbul.Text = ""
        If txtadibul.Text = "" Then
            TBLCEKSENETBindingSource.RemoveFilter()
        Else
            TBLCEKSENETBindingSource.Filter = "CariAdi like '" & txtadibul.Text.Replace("'", "''") & "%'"
        End If
    End Sub
    Private Sub txtadibul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.GotFocus
        klavye.Enabled = True
    End Sub
    Private Sub txtadibul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.LostFocus
        klavye.Enabled = False
    End Sub
    ''' <summary>
    ''' The wait cursor covers the whole transfer, and any exception escaping BordroAktar is
    ''' reported as a connection problem.
    ''' </summary>
    Private Sub btnsunucuyaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsunucuyaz.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            BordroAktar()
            CariIslemler.TBLCARIISLEMLERBindingSource.RemoveFilter()
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox("Bordro Yazılamadı. Sunucuyla Bağlantıyı Kontrol Ediniz")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Does nothing when the slip list is empty. The BORDRO insert is reached only if IslemNoAlindi
    ''' is True after IslemNoAl. An empty customer code skips CariBilgiAl and sends MUSNO as 0.
    ''' </summary>
    Private Sub BordroAktar()
        Dim BordroSayisi As Integer = TBLBORDROBindingSource.Count
        If BordroSayisi > 0 Then
            ' Only the selected slip (the current row of the slip list) is sent. CekSenetBordroYaz
            ' catches its own errors and shows a message.
            Dim drv As DataRowView
            drv = TBLBORDROBindingSource.Current
            MUSKOD = drv("CariKodu")
            IslemNoAl()
            If Not IslemNoAlindi Then Exit Sub
            SabitlerAl()
            BordroNoAl()
            If MUSKOD <> "" Then
                CariBilgiAl()
            Else
                MUSNO = 0
            End If
            CekSenetBordroYaz()
        End If
    End Sub
    ''' <summary>
    ''' Builds the connection from the login form's server text and "Ent_" plus the company text, so
    ''' company "ABC" uses database Ent_ABC. It then inserts one BORDRO row, and only after that
    ''' succeeds writes the detail, linked movements and payment plan, in that order. Any exception
    ''' shows a single message.
    ''' </summary>
    Private Sub CekSenetBordroYaz()
        Try
            Dim SQLbaglan As New SqlConnection
            SQLbaglan = New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=<DB_USER>;password=<DB_PASSWORD>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)
            Dim sqlcmd As New SqlCommand("INSERT INTO BORDRO (BORDRONO, EVRAKTUR, TARIH, MUSKODU, MUSADI, TUTAR, DURUM, ISLEMNO, MUSNO, DovizTut, DovizCinsi, DovizKodu, KULNO, KULADI,SaticiKodu,SaticiAdi,AcikKapali, Departman, KayitDuzeyi) VALUES (@BORDRONO, @EVRAKTUR, @TARIH, @MUSKODU, @MUSADI, @TUTAR, @DURUM, @ISLEMNO, @MUSNO, @DovizTut, @DovizCinsi, @DovizKodu, @KULNO, @KULADI,@SaticiKodu,@SaticiAdi,@AcikKapali, @Departman, @KayitDuzeyi)", SQLbaglan)
            Dim drv, drv1 As DataRowView
            drv = TBLBORDROBindingSource.Current
            drv1 = Sabitler.TBLSABITLERBindingSource.Current
            Dim Durum As String
            ' Only the exact text "Senet Girişi" yields "SG", the status btntahsilat_Click
            ' accepts; every other type is sent as "CG".
            If drv("EvrakTuru") = "Senet Girişi" Then
                Durum = "SG"
            Else
                Durum = "CG"
            End If

            sqlcmd.Parameters.Add("@BORDRONO", SqlDbType.Int).Value = BORDRONO
            sqlcmd.Parameters.Add("@EVRAKTUR", SqlDbType.NVarChar).Value = drv("EvrakTuru")
            sqlcmd.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = drv("Tarih")
            sqlcmd.Parameters.Add("@MUSKODU", SqlDbType.NVarChar).Value = drv("CariKodu")
            sqlcmd.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = drv("CariAdi")
            sqlcmd.Parameters.Add("@TUTAR", SqlDbType.Float).Value = drv("Tutar")
            sqlcmd.Parameters.Add("@DURUM", SqlDbType.NVarChar).Value = Durum
            sqlcmd.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
            sqlcmd.Parameters.Add("@MUSNO", SqlDbType.Int).Value = MUSNO
            ' The foreign amount is Tutar divided by DovizKuru, so 3,000 at a rate of 30 sends
            ' 100; a zero rate sends 0 instead of dividing.
            sqlcmd.Parameters.Add("@DovizTut", SqlDbType.Float).Value = If(DovizKuru <> 0, drv("Tutar") / DovizKuru, 0)
            sqlcmd.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
            sqlcmd.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = "$"
            sqlcmd.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            sqlcmd.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
            sqlcmd.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = drv1("VSaticiKodu")
            sqlcmd.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = drv1("VSaticiAdi")
            sqlcmd.Parameters.Add("@AcikKapali", SqlDbType.NVarChar).Value = "A"
            sqlcmd.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = "01000000"
            sqlcmd.Parameters.Add("@KayitDuzeyi", SqlDbType.Int).Value = 0
            ' The connection is opened only for the insert and closed in Finally even when the
            ' insert throws. The exception still reaches the outer catch, so the follow-up writes
            ' are skipped.
            SQLbaglan.Open()
            Try
                sqlcmd.ExecuteNonQuery()
            Finally
                SQLbaglan.Close()
            End Try

            CekSenetDetayYaz()

            BordroBagliCariHareketlerAktar()

            BordroOdemePlaniYaz()

        Catch ex As Exception
            MsgBox("Yeni Bordro Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
            Exit Sub

        End Try

    End Sub
End Class
