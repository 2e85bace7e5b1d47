' Writes one current-account transaction from the form's current TBLCARIISLEMLER row into the SQL
' Server tables ACARI, KASA and Odeme. It also deletes transferred records, recalculates the
' matching customer card's totals, and holds small serial-printer helpers. SabitlerAl fills
' VardiyaNo and DovizKuru, and IslemNoAl fills ISLEMNO. CariHareketYaz reads all three, so both
' should run before it. CariHareketYaz inserts the ACARI row first, then calls KasaHareketYaz for
' Tahsilat or Ödeme and CariOdemePlaniYaz for the four posting types, all on the already opened
' sqlbaglanti.
Imports System.Data.SqlClient

Partial Public Class CariIslemler
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset to False each time IslemNoAl starts and set True only after the number has been read
    ''' and the counter incremented, so a caller can tell whether ISLEMNO is fresh.
    ''' </summary>
    Private IslemNoAlindi As Boolean

    ''' <summary>
    ''' Builds the ACARI insert from the current transaction row and the current Sabitler row, with
    ''' several columns fixed as literals in the SQL text. If the ACARI insert throws, control jumps
    ''' to the catch and neither the cash row nor the payment-plan row is written. The two nested
    ''' writers catch their own errors, so a failure in one does not stop the other.
    ''' </summary>
    Private Sub CariHareketYaz()

        Try
            Dim CMD As New SqlCommand("insert into ACARI (TESSIRNO,MUSNO,MUSADI,TARIH,ACIKLAMA,BORC,ALACAK,BA,BAACIKLA,BAKIYE,BORDRONO,ISLEMNO,TDATE,DOVIZTUT,DOVIZCINSI,MUSKOD,DOVIZKODU,BELGENO,KULNO,KULADI,SaticiKodu,SaticiAdi,CariOPlanGunu,GunAy,OpsiyonGunu,AcikKapali,DovizBorc,DovizAlacak,VardiyaKodu,VardiyaDurumu,Departman,IslemNo2,KayitDuzeyi,KayitDuzeyiNo,IslemNo3,OnOdeme,VadeTarihi,IsIstasyonKodu,IsIstasyonAdi,SiraNo,VardiyaNo)values(@TESSIRNO,@MUSNO,@MUSADI,@TARIH,@ACIKLAMA,@BORC,@ALACAK,@BA,@BAACIKLA,0,@BORDRONO,@ISLEMNO,@TDATE,@DOVIZTUT,@DOVIZCINSI,@MUSKOD,@DOVIZKODU,@BELGENO,@KULNO,@KULADI,@SaticiKodu,@SaticiAdi,@CariOPlanGunu,@GunAy,@OpsiyonGunu,'A',@DovizBorc,@DovizAlacak,'99','Bekliyor','01000000',0,0,0,0,'H',@VadeTarihi,'01','Merkez',1,@VardiyaNo)", sqlbaglanti)

            ' With no current row, HRow is Nothing and the first Item access throws, which the
            ' catch reports as a write failure.
            Dim HRow As DataRowView = TBLCARIISLEMLERBindingSource.Current
            Dim SRow As DataRowView = Sabitler.TBLSABITLERBindingSource.Current

            CMD.Parameters.Add("@TESSIRNO", SqlDbType.Int).Value = HRow.Item("FaturaNo")
            CMD.Parameters.Add("@MUSNO", SqlDbType.Int).Value = HRow.Item("CariNo")
            CMD.Parameters.Add("@MUSADI", SqlDbType.VarChar).Value = HRow.Item("CariAdi")
            CMD.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = HRow.Item("Tarih")
            CMD.Parameters.Add("@ACIKLAMA", SqlDbType.VarChar).Value = HRow.Item("Aciklama")
            CMD.Parameters.Add("@BORC", SqlDbType.Decimal).Value = HRow.Item("Borc")
            CMD.Parameters.Add("@ALACAK", SqlDbType.Decimal).Value = HRow.Item("Alacak")
            CMD.Parameters.Add("@BA", SqlDbType.VarChar).Value = HRow.Item("BA")
            Dim BAAciklama As String
            ' VB's And evaluates both comparisons. A Tahsilat with KasaTipi "V" is labelled
            ' "KK.Tahsilat", and every other row keeps its IslemTipi text, e.g. "Borç".
            If HRow.Item("IslemTipi") = "Tahsilat" And HRow.Item("KasaTipi") = "V" Then
                BAAciklama = "KK.Tahsilat"
            Else
                BAAciklama = HRow.Item("IslemTipi")
            End If
            CMD.Parameters.Add("@BAACIKLA", SqlDbType.VarChar).Value = BAAciklama
            CMD.Parameters.Add("@BORDRONO", SqlDbType.Int).Value = 0
            ' The same ISLEMNO goes into ACARI, KASA and Odeme, which ties the three rows of one
            ' transaction together.
            CMD.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
            CMD.Parameters.Add("@TDATE", SqlDbType.DateTime).Value = HRow.Item("Tarih")
            Dim DovTutar As Double
            Dim DovBorc As Double
            Dim DovAlacak As Double

            ' The foreign amount is the local amount divided by DovizKuru. For example, Borc 350
            ' at a rate of 35 gives 10. A row with Borc of zero or less is treated as a credit and
            ' uses Alacak. With no rate read (DovizKuru 0) the foreign amounts stay 0.
            If HRow.Item("Borc") > 0 Then
                If DovizKuru <> 0 Then DovTutar = HRow.Item("Borc") / DovizKuru
                ' In ACARI a positive Borc goes to DovizBorc and otherwise to DovizAlacak.
                ' KasaHareketYaz assigns the two sides the other way round.
                DovBorc = DovTutar
                DovAlacak = 0.0
            Else
                If DovizKuru <> 0 Then DovTutar = HRow.Item("Alacak") / DovizKuru
                DovAlacak = DovTutar
                DovBorc = 0.0
            End If
            CMD.Parameters.Add("@DOVIZTUT", SqlDbType.Decimal).Value = DovTutar
            CMD.Parameters.Add("@DOVIZCINSI", SqlDbType.Int).Value = 1
            CMD.Parameters.Add("@MUSKOD", SqlDbType.VarChar).Value = HRow.Item("CariKodu")
            CMD.Parameters.Add("@DOVIZKODU", SqlDbType.VarChar).Value = SRow.Item("VDovizKodu")
            CMD.Parameters.Add("@BELGENO", SqlDbType.Int).Value = HRow.Item("MakbuzNo")
            ' The user number comes from the login combo's SelectedValue and the user name from
            ' its displayed text.
            CMD.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            CMD.Parameters.Add("@KULADI", SqlDbType.VarChar).Value = Login.cmbkullanici.Text
            CMD.Parameters.Add("@SaticiKodu", SqlDbType.VarChar).Value = SRow.Item("VSaticiKodu")
            CMD.Parameters.Add("@SaticiAdi", SqlDbType.VarChar).Value = SRow.Item("VSaticiAdi")
            CMD.Parameters.Add("@CariOPlanGunu", SqlDbType.Int).Value = 0
            CMD.Parameters.Add("@GunAy", SqlDbType.VarChar).Value = "Gün"
            CMD.Parameters.Add("@OpsiyonGunu", SqlDbType.Int).Value = 0
            CMD.Parameters.Add("@DovizBorc", SqlDbType.Decimal).Value = DovBorc
            CMD.Parameters.Add("@DovizAlacak", SqlDbType.Decimal).Value = DovAlacak
            CMD.Parameters.Add("@VadeTarihi", SqlDbType.DateTime).Value = HRow.Item("Tarih")
            CMD.Parameters.Add("@VardiyaNo", SqlDbType.VarChar).Value = VardiyaNo
            CMD.ExecuteNonQuery()
            If HRow.Item("IslemTipi") = "Tahsilat" Or HRow.Item("IslemTipi") = "Ödeme" Then
                ' Filtering the cash binding source to this transaction's PocketIslemNo makes its
                ' Current row the cash row that KasaHareketYaz reads. KasaHareketYaz swallows its
                ' own exceptions, so the RemoveFilter below still runs.
                KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Filter = "PocketIslemNo=" & HRow.Item("PocketIslemNo")
                KasaHareketYaz()

                KasaIslemleri.TBLKASAHAREKETLERIBindingSource.RemoveFilter()
            End If
            ' Only these four types get an Odeme row, and any other IslemTipi is written to ACARI
            ' alone.
            If HRow.Item("IslemTipi") = "Tahsilat" Or HRow.Item("IslemTipi") = "Ödeme" Or HRow.Item("IslemTipi") = "Borç" Or HRow.Item("IslemTipi") = "Alacak" Then
                CariOdemePlaniYaz()
            End If
        Catch ex As Exception
            MsgBox("Yeni Cari İşlem Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the current transaction's account and cash rows by PocketIslemNo, then rebuilds the
    ''' customer card totals from what remains for that CariKodu. There is no Try block here, so
    ''' database errors reach the caller.
    ''' </summary>
    Private Sub AktarilanKayitSil()
        Dim Row As DataRowView = TBLCARIISLEMLERBindingSource.Current
        Dim CariKodu As String = Row.Item("CariKodu")
        Dim CariAdi As String = Row.Item("CariAdi")

        Dim PocketIslemNo As Integer = Row.Item("PocketIslemNo")
        TBLCARIISLEMLERTableAdapter.CariHareketleriniSil(PocketIslemNo)
        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Sil(PocketIslemNo)

        Dim HareketSayisi As Integer = TBLCARIISLEMLERTableAdapter.HareketSayisiAl(CariKodu)
        Dim SonBorc As Double
        Dim SonAlacak As Double
        Dim SonBakiye As Double
        ' The totals are queried only when movements remain; with none left the card is reset to
        ' zero. Bakiye is debit minus credit, e.g. SonBorc 500 and SonAlacak 200 give 300.
        If HareketSayisi > 0 Then
            SonBorc = TBLCARIISLEMLERTableAdapter.SonBorcAl(CariKodu)
            SonAlacak = TBLCARIISLEMLERTableAdapter.SonAlacakAl(CariKodu)
            SonBakiye = SonBorc - SonAlacak
        Else
            SonBorc = 0.0
            SonAlacak = 0.0
            SonBakiye = 0.0
        End If
        'Verilerin Güncellenmesi
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & Replace(CariKodu, "'", "''") & "' and CariAdi='" & Replace(CariAdi, "'", "''") & "'"
        ' The filter above matches the card on both code and name, with single quotes doubled so a
        ' name like O'Brien stays a valid filter literal. If nothing matches, Current is Nothing
        ' and the method removes the filter and returns without changing anything.
        Dim RW As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
        If RW Is Nothing Then
            CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
            Exit Sub
        End If
        RW.Item("Borc") = SonBorc
        RW.Item("Alacak") = SonAlacak
        ' Bakiye is stored as text with two decimals, e.g. 300 becomes "300.00" and -45.5 becomes
        ' "-45.50". The decimal separator follows the current culture.
        RW.Item("Bakiye") = Format(SonBakiye, "#0.00")
        RW.Item("RutIci") = "B"
        ' EndEdit moves the pending edit into the DataTable so Update sees it. Update must come
        ' before AcceptChanges, because AcceptChanges clears the row states that Update uses to
        ' find changes.
        CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
        CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
        CariKartlar.PocketDataSet.AcceptChanges()
        CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
    End Sub
    ''' <summary>
    ''' Reads the shift number from Parametre and the exchange rate from the first DOVIZT row into
    ''' the shared fields. When a query returns no row, the field keeps its previous value.
    ''' </summary>
    Private Sub SabitlerAl()
        Try
            Dim CMD As SqlCommand = sqlbaglanti.CreateCommand
            CMD.CommandText = "select Deger from Parametre where Param='Vardiya No'"
            Dim RDR As SqlDataReader = CMD.ExecuteReader
            While RDR.Read
                VardiyaNo = RDR.GetValue(0)
            End While
            ' The first reader must be closed before the command runs again, since the connection
            ' allows only one open reader here.
            RDR.Close()
            CMD.CommandText = "select Top(1) GunFiyati from DOVIZT"
            Dim RDRD As SqlDataReader = CMD.ExecuteReader
            While RDRD.Read
                DovizKuru = RDRD.GetValue(0)
            End While
            RDRD.Close()
        Catch ex As Exception
            MsgBox("Sabit Değerler Okunamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub
    ''' <summary>
    ''' Writes the KASA row from the filtered cash row (Current) and the current account row. The
    ''' customer number comes from the account row, while the name, code and amounts come from the
    ''' cash row. The card-payment label here depends on TahsilatTipi, whereas the other two writers
    ''' use KasaTipi.
    ''' </summary>
    Private Sub KasaHareketYaz()
        Try
            Dim CMD = New SqlCommand("insert into KASA (BORC,ALACAK,ACIKLAMA,KASAKODU,KASAADI,MUSNO,MUSADI,TARIH,BA,BAACIKLA,ISLEMNO,MUSKOD,DovizTut,DovizCinsi,DovizKodu,AcikKapali,BelgeNo,KULNO,KULADI,NakitVisa,SaticiKodu,SaticiAdi,DovizBorc,DovizAlacak,VardiyaKodu,VardiyaDurumu,Departman,KayitDuzeyi,IsIstasyonKodu,IsIstasyonAdi, VardiyaNo)values (@BORC,@ALACAK,@ACIKLAMA,@KASAKODU,@KASAADI,@MUSNO,@MUSADI,@TARIH,@BA,@BAACIKLA,@ISLEMNO,@MUSKOD,@DovizTut,@DovizCinsi,@DovizKodu,'A',@BelgeNo,@KULNO,@KULADI,@NakitVisa,@SaticiKodu,@SaticiAdi,@DovizBorc,@DovizAlacak,'99','Bekliyor','01000000',0,'01','Merkez',@VardiyaNo)", sqlbaglanti)

            Dim HRow As DataRowView = KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Current
            Dim CRW As DataRowView = TBLCARIISLEMLERBindingSource.Current
            Dim SRow As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
            CMD.Parameters.Add("@BORC", SqlDbType.Decimal).Value = HRow.Item("Borc")
            CMD.Parameters.Add("@ALACAK", SqlDbType.Decimal).Value = HRow.Item("Alacak")
            CMD.Parameters.Add("@ACIKLAMA", SqlDbType.VarChar).Value = HRow.Item("Aciklama")
            CMD.Parameters.Add("@KASAKODU", SqlDbType.VarChar).Value = HRow.Item("KasaKodu")
            CMD.Parameters.Add("@KASAADI", SqlDbType.VarChar).Value = HRow.Item("KasaAdi")
            CMD.Parameters.Add("@MUSNO", SqlDbType.Int).Value = CRW.Item("CariNo")
            CMD.Parameters.Add("@MUSADI", SqlDbType.VarChar).Value = HRow.Item("CariAdi")
            CMD.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = HRow.Item("Tarih")
            CMD.Parameters.Add("@BA", SqlDbType.VarChar).Value = HRow.Item("BA")
            Dim BAAcik As String
            If HRow.Item("IslemTipi") = "Tahsilat" And HRow.Item("TahsilatTipi") = "V" Then
                BAAcik = "KK.Tahsilat"
            Else
                BAAcik = HRow.Item("IslemTipi")
            End If
            CMD.Parameters.Add("@BAACIKLA", SqlDbType.VarChar).Value = BAAcik
            CMD.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
            CMD.Parameters.Add("@MUSKOD", SqlDbType.VarChar).Value = HRow.Item("CariKodu")
            Dim Tutar, DovBorc, DovAlacak As Double
            ' On the cash side a positive Borc goes to DovizAlacak. For example, Borc 350 at rate
            ' 35 gives DovAlacak 10 and DovBorc 0, and a row without a positive Borc puts
            ' Alacak/DovizKuru into DovBorc instead.
            If HRow.Item("Borc") > 0 Then
                If DovizKuru <> 0 Then Tutar = HRow.Item("Borc") / DovizKuru
                DovBorc = 0.0
                DovAlacak = Tutar
            Else
                If DovizKuru <> 0 Then Tutar = HRow.Item("Alacak") / DovizKuru
                DovAlacak = 0.0
                DovBorc = Tutar
            End If

            CMD.Parameters.Add("@DovizTut", SqlDbType.Decimal).Value = Tutar
            CMD.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
            CMD.Parameters.Add("@DovizKodu", SqlDbType.VarChar).Value = SRow.Item("VDovizKodu")
            ' The cash row always gets document number 0, while ACARI takes MakbuzNo.
            CMD.Parameters.Add("@BelgeNo", SqlDbType.Int).Value = 0
            CMD.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            CMD.Parameters.Add("@KULADI", SqlDbType.VarChar).Value = Login.cmbkullanici.Text
            CMD.Parameters.Add("@NakitVisa", SqlDbType.VarChar).Value = HRow.Item("TahsilatTipi")
            CMD.Parameters.Add("@SaticiKodu", SqlDbType.VarChar).Value = SRow.Item("VSaticiKodu")
            CMD.Parameters.Add("@SaticiAdi", SqlDbType.VarChar).Value = SRow.Item("VSaticiAdi")
            CMD.Parameters.Add("@DovizBorc", SqlDbType.Decimal).Value = DovBorc
            CMD.Parameters.Add("@DovizAlacak", SqlDbType.Decimal).Value = DovAlacak
            CMD.Parameters.Add("@VardiyaNo", SqlDbType.VarChar).Value = VardiyaNo

            CMD.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Yeni Kasa İşlemi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    Private Sub CariOdemePlaniYaz()
        Try
            Dim CMD As New SqlCommand("insert into Odeme (IslemNo,Tarih,Tutar,Aciklama,Durum,CariNo,CariKodu,CariAdi,Borc,Alacak,Bakiye,ValorB,ValorA,NoNo,KULNO,KULADI,BAAcikla,Departman,KayitDuzeyi,SiraNo,Modul)values (@IslemNo,@Tarih,@Tutar,@Aciklama,@Durum,@CariNo,@CariKodu,@CariAdi,@Borc,@Alacak,0,0,0,0,@KULNO,@KULADI,@BAAcikla,'01000000',0,1,'001')", sqlbaglanti)

            Dim HRow As DataRowView = TBLCARIISLEMLERBindingSource.Current
            CMD.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            CMD.Parameters.Add("@Tarih", SqlDbType.DateTime).Value = HRow.Item("Tarih")
            CMD.Parameters.Add("@Aciklama", SqlDbType.VarChar).Value = ""
            CMD.Parameters.Add("@CariNo", SqlDbType.Int).Value = HRow.Item("CariNo")
            CMD.Parameters.Add("@CariKodu", SqlDbType.VarChar).Value = HRow.Item("CariKodu")
            CMD.Parameters.Add("@CariAdi", SqlDbType.VarChar).Value = HRow.Item("CariAdi")
            ' For example, a Tahsilat row with Alacak 200 and Borc 0 hits only the third block and
            ' gets Tutar 200, Durum "T", Borc 0 and Alacak 200.
            If HRow.Item("IslemTipi") = "Borç" Then
                CMD.Parameters.Add("@Tutar", SqlDbType.Decimal).Value = HRow.Item("Borc")
                CMD.Parameters.Add("@Durum", SqlDbType.VarChar).Value = "B"
                CMD.Parameters.Add("@Borc", SqlDbType.Decimal).Value = HRow.Item("Borc")
                CMD.Parameters.Add("@Alacak", SqlDbType.Decimal).Value = HRow.Item("Alacak")
            End If
            If HRow.Item("IslemTipi") = "Alacak" Then
                CMD.Parameters.Add("@Tutar", SqlDbType.Decimal).Value = HRow.Item("Alacak")
                CMD.Parameters.Add("@Durum", SqlDbType.VarChar).Value = "A"
                CMD.Parameters.Add("@Borc", SqlDbType.Decimal).Value = HRow.Item("Borc")
                CMD.Parameters.Add("@Alacak", SqlDbType.Decimal).Value = HRow.Item("Alacak")
            End If
            If HRow.Item("IslemTipi") = "Tahsilat" Then
                CMD.Parameters.Add("@Tutar", SqlDbType.Decimal).Value = HRow.Item("Alacak")
                CMD.Parameters.Add("@Durum", SqlDbType.VarChar).Value = "T"
                CMD.Parameters.Add("@Borc", SqlDbType.Decimal).Value = HRow.Item("Borc")
                CMD.Parameters.Add("@Alacak", SqlDbType.Decimal).Value = HRow.Item("Alacak")
            End If
            If HRow.Item("IslemTipi") = "Ödeme" Then
                CMD.Parameters.Add("@Tutar", SqlDbType.Decimal).Value = HRow.Item("Borc")
                CMD.Parameters.Add("@Durum", SqlDbType.VarChar).Value = "Ö"
                CMD.Parameters.Add("@Borc", SqlDbType.Decimal).Value = HRow.Item("Borc")
                CMD.Parameters.Add("@Alacak", SqlDbType.Decimal).Value = HRow.Item("Alacak")
            End If

            CMD.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            CMD.Parameters.Add("@KULADI", SqlDbType.VarChar).Value = Login.cmbkullanici.Text
            Dim BAAcikla As String
            ' Uses the same labelling rule as CariHareketYaz, so the BAACIKLA text matches between
            ' ACARI and Odeme.
            If HRow.Item("IslemTipi") = "Tahsilat" And HRow.Item("KasaTipi") = "V" Then
                BAAcikla = "KK.Tahsilat"
            Else
                BAAcikla = HRow.Item("IslemTipi")
            End If
            CMD.Parameters.Add("@BAAcikla", SqlDbType.VarChar).Value = BAAcikla
            CMD.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Yeni Cari İşleme ait ödeme planı yazma işlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Takes the current counter from ADIGSABITLER as this record's ISLEMNO, then increments the
    ''' stored counter. For example, a stored 1000 gives ISLEMNO 1000 and leaves 1001 for the next
    ''' call. If several rows come back, the last one read wins.
    ''' </summary>
    Private Sub IslemNoAl()
        IslemNoAlindi = False
        Try
            Dim CMD4 As New SqlCommand("select ISLEMNO from ADIGSABITLER", sqlbaglanti)
            Dim RDR As SqlDataReader = CMD4.ExecuteReader
            While RDR.Read
                ISLEMNO = RDR.GetValue(0)
            End While
            RDR.Close()
            'Sonra Yeni İşlem No kayıtla işlemek için ADIGSABITLER ISLEMNO=ISLEMNO+1 yapılır.
            Dim CMD5 As New SqlCommand("UPDATE ADIGSABITLER SET ISLEMNO=ISLEMNO+1", sqlbaglanti)
            CMD5.ExecuteNonQuery()
            ' Reached only when both the read and the update succeed, so a failure in either
            ' leaves IslemNoAlindi False.
            IslemNoAlindi = True

        Catch ex As Exception
            MsgBox("Yeni kayıt için gerekli İşlem Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking toggles the panel between 90 and 8 pixels high, and any height other than 90
    ''' expands it to 90.
    ''' </summary>
    Private Sub pnlkasa_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlkasa.DoubleClick

        If pnlkasa.Height = 90 Then
            pnlkasa.Height = 8
        Else
            pnlkasa.Height = 90
        End If
    End Sub

    Private Sub btnyaz1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyaz1.Click
        ' Hides the print-choice panel, then passes 1 to Yazdir, while btyaz2 passes 2.
        pnlyaz.Visible = False
        Yazdir(1)

    End Sub

    Private Sub btyaz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btyaz2.Click
        pnlyaz.Visible = False
        Yazdir(2)
    End Sub
    Private Sub btnyaziptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyaziptal.Click
        ' Cancelling only hides the panel, without calling Yazdir.
        pnlyaz.Visible = False

    End Sub
    ''' <summary>
    ''' Returns the port name with a trailing colon. "COM7" starts with "COM" and is longer, so
    ''' String.Compare returns a positive value and the result is "COM7:". The "Native IR" branch is
    ''' not reached for this value.
    ''' </summary>
    Private Function GetPort() As String

        Dim sPortName As String = "COM7"


        If String.Compare(sPortName, "COM") > 0 Then

            sPortName = sPortName & ":"

        ElseIf String.Compare(sPortName, "Native IR") = 0 Then

            sPortName = sPortName & ":"

        End If

        Return sPortName

    End Function
    ''' <summary>
    ''' Strips the last four characters of the rate text and parses the rest. "115200 BPS" has
    ''' length 10, so Remove(6, 4) drops " BPS" and Convert.ToUInt32 returns 115200.
    ''' </summary>
    Private Function GetBaudRate() As UInt32

        Dim iBaudRate As UInt32

        Dim sBaud As String = "115200 BPS"

        Dim iPos As Integer

        Dim sRate As String


        iPos = sBaud.Length

        sRate = sBaud.Remove(iPos - 4, 4)

        iBaudRate = Convert.ToUInt32(sRate)

        Return iBaudRate

    End Function
    ''' <summary>
    ''' Shows the "Kapak Açık" message only when wParam is 4 and lParam is 1, and ignores every
    ''' other message. It returns 1 in every case.
    ''' </summary>
    Public Function OnPrinterMessage(ByVal wParam As Integer, ByVal lParam As Integer) As Long

        Select Case (wParam)
            Case 4
                If (lParam = 1) Then
                    MsgBox("Kapak Açık")
                End If
        End Select

        Return (1)
    End Function
End Class
