' Copies one cari transaction from the form's local data into SQL Server tables over the form's
' sqlbaglanti connection. CariHareketYaz reads the current cari transaction row and the current
' constants row, then inserts a ledger row into ACARI. Depending on IslemTipi, it next writes a
' cash row into KASA through KasaHareketYaz and a payment-plan row into Odeme through
' CariOdemePlaniYaz. All three inserts share the form's ISLEMNO, DovizKuru and VardiyaNo values
' and the user selected on Login. None of them rethrows: a failure sets AktarimHatasi to True and
' shows a message. The two date helpers pass the current time to a constants-table query and then
' reload that table.
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient



Imports System.Security.Cryptography
Imports M3PosDllNet


Partial Public Class Fatura
    Inherits System.Windows.Forms.Form


#Region "SQL DataBase İşlemleri"

    ''' <summary>
    ''' The connection is never opened here, so sqlbaglanti must already be open, because
    ''' ExecuteNonQuery fails on a closed connection and that failure lands in the Catch. The order
    ''' is ACARI, then KASA, then Odeme. Both helpers catch their own errors, so a failed KASA
    ''' insert still lets the Odeme insert run, while a failed ACARI insert skips both.
    ''' </summary>
    Private Sub CariHareketYaz()
        Try
            ' BAKIYE, AcikKapali, the shift, department and station columns, and SiraNo are
            ' literals in the SQL text rather than parameters, so every row gets the same values
            ' for them. SqlClient binds parameters by name, so the order of the Add calls below
            ' need not follow the column list.
            Dim sqlkomut2000 As New SqlClient.SqlCommand("insert into ACARI (TESSIRNO,MUSNO,MUSADI,TARIH,ACIKLAMA,BORC,ALACAK,BA,BAACIKLA,BAKIYE,BORDRONO,ISLEMNO,TDATE,DOVIZTUT,DOVIZCINSI,MUSKOD,DOVIZKODU,BELGENO,KULNO,KULADI,SaticiKodu,SaticiAdi,CariOPlanGunu,GunAy,OpsiyonGunu,AcikKapali,DovizBorc,DovizAlacak,VardiyaKodu,VardiyaDurumu,Departman,IslemNo2,KayitDuzeyi,KayitDuzeyiNo,IslemNo3,OnOdeme,VadeTarihi,IsIstasyonKodu,IsIstasyonAdi,SiraNo,VardiyaNo)values(@TESSIRNO,@MUSNO,@MUSADI,@TARIH,@ACIKLAMA,@BORC,@ALACAK,@BA,@BAACIKLA,0,@BORDRONO,@ISLEMNO,@TDATE,@DOVIZTUT,@DOVIZCINSI,@MUSKOD,@DOVIZKODU,@BELGENO,@KULNO,@KULADI,@SaticiKodu,@SaticiAdi,@CariOPlanGunu,@GunAy,@OpsiyonGunu,'A',@DovizBorc,@DovizAlacak,'99','Bekliyor','01000000',0,0,0,0,'H',@VadeTarihi,'01','Merkez',1,@VardiyaNo)", sqlbaglanti)
            Dim dataview As DataRowView
            Dim dataview2000 As DataRowView
            ' Both rows come from Current, so the caller must position the cari binding source on
            ' the transaction to transfer before calling.
            dataview = CariIslemler.TBLCARIISLEMLERBindingSource.Current

            dataview2000 = TBLSABITLERBindingSource.Current  'SAbitler Tablasından Veri Alma

            sqlkomut2000.Parameters.Add("@TESSIRNO", SqlDbType.Int).Value = dataview("FaturaNo")
            sqlkomut2000.Parameters.Add("@MUSNO", SqlDbType.Int).Value = dataview("CariNo")
            sqlkomut2000.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = dataview("CariAdi")
            sqlkomut2000.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = dataview("Tarih")
            sqlkomut2000.Parameters.Add("@ACIKLAMA", SqlDbType.NVarChar).Value = dataview("Aciklama")
            sqlkomut2000.Parameters.Add("@BORC", SqlDbType.Float).Value = dataview("Borc")
            sqlkomut2000.Parameters.Add("@ALACAK", SqlDbType.Float).Value = dataview("Alacak")
            sqlkomut2000.Parameters.Add("@BA", SqlDbType.NVarChar).Value = dataview("BA")

            Dim BAAciklamaMevcut As String

            ' A Tahsilat row with KasaTipi V is labelled KK.Tahsilat; every other row keeps its
            ' IslemTipi text, so a Borç row is labelled Borç.
            If dataview("IslemTipi") = "Tahsilat" And dataview("KasaTipi") = "V" Then
                BAAciklamaMevcut = "KK.Tahsilat"
            Else
                BAAciklamaMevcut = dataview("IslemTipi")
            End If

            sqlkomut2000.Parameters.Add("@BAACIKLA", SqlDbType.NVarChar).Value = BAAciklamaMevcut
            sqlkomut2000.Parameters.Add("@BORDRONO", SqlDbType.Int).Value = 0
            ' ISLEMNO is a form-level value that the KASA and Odeme inserts also use, so all rows
            ' written for one transaction carry the same ISLEMNO.
            sqlkomut2000.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
            sqlkomut2000.Parameters.Add("@TDATE", SqlDbType.DateTime).Value = dataview("Tarih")

            Dim DovizCinsiTutar As Double
            Dim DovizBorc As Double : Dim DovizAlacak As Double

            ' The foreign amount is on the Borc side only when Borc is above zero. Zero or
            ' negative Borc uses Alacak. With Borc 150 and rate 30, DovizTut and DovizBorc are 5
            ' and DovizAlacak is 0. With no rate read (DovizKuru 0) the foreign amounts stay 0.
            If dataview("Borc") > 0 Then
                If DovizKuru <> 0 Then DovizCinsiTutar = dataview("Borc") / DovizKuru
                DovizBorc = DovizCinsiTutar
                DovizAlacak = 0
            Else
                If DovizKuru <> 0 Then DovizCinsiTutar = dataview("Alacak") / DovizKuru
                DovizAlacak = DovizCinsiTutar
                DovizBorc = 0
            End If

            sqlkomut2000.Parameters.Add("@DOVIZTUT", SqlDbType.Float).Value = DovizCinsiTutar
            ' DOVIZCINSI is always 1, and the currency code comes from the constants row rather
            ' than from the transaction.
            sqlkomut2000.Parameters.Add("@DOVIZCINSI", SqlDbType.Int).Value = 1
            sqlkomut2000.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = dataview("CariKodu")
            sqlkomut2000.Parameters.Add("@DOVIZKODU", SqlDbType.NVarChar).Value = dataview2000("VDovizKodu")
            sqlkomut2000.Parameters.Add("@BELGENO", SqlDbType.Int).Value = dataview("MakbuzNo")
            ' The user number is the login combo box's SelectedValue and the user name is its
            ' displayed text.
            sqlkomut2000.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            sqlkomut2000.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
            sqlkomut2000.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = dataview2000("VSaticiKodu")
            sqlkomut2000.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = dataview2000("VSaticiAdi")
            sqlkomut2000.Parameters.Add("@CariOPlanGunu", SqlDbType.Int).Value = 0
            sqlkomut2000.Parameters.Add("@GunAy", SqlDbType.NVarChar).Value = "Gün"
            sqlkomut2000.Parameters.Add("@OpsiyonGunu", SqlDbType.Int).Value = 0
            sqlkomut2000.Parameters.Add("@DovizBorc", SqlDbType.Float).Value = DovizBorc
            sqlkomut2000.Parameters.Add("@DovizAlacak", SqlDbType.Float).Value = DovizAlacak
            sqlkomut2000.Parameters.Add("@VadeTarihi", SqlDbType.DateTime).Value = dataview("Tarih")
            sqlkomut2000.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
            sqlkomut2000.ExecuteNonQuery()
            ' Only Tahsilat and Ödeme write a cash row. The kasa binding source is filtered to the
            ' row whose PocketIslemNo matches this cari row, so that KasaHareketYaz reads that
            ' cash row as Current. The filter is removed even when that insert fails, because
            ' KasaHareketYaz catches its own exceptions.
            If dataview("IslemTipi") = "Tahsilat" Or dataview("IslemTipi") = "Ödeme" Then
                KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Filter = "PocketIslemNo=" & dataview("PocketIslemNo")
                KasaHareketYaz()
                KasaIslemleri.TBLKASAHAREKETLERIBindingSource.RemoveFilter()
            End If

            ' Borç and Alacak get a payment-plan row but no cash row; any other IslemTipi writes
            ' only the ACARI row.
            If dataview("IslemTipi") = "Tahsilat" Or dataview("IslemTipi") = "Ödeme" Or dataview("IslemTipi") = "Borç" Or dataview("IslemTipi") = "Alacak" Then
                CariOdemePlaniYaz()

            End If

        Catch ex As Exception
            ' Errors are not rethrown, so besides the message box, AktarimHatasi being True is the
            ' only sign a caller gets that the transfer failed.
            AktarimHatasi = True
            MsgBox("Yeni Cari İşlem Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")

        End Try

    End Sub

    Private Sub CariOdemePlaniYaz()
        Try


            ' Bakiye, ValorB, ValorA and NoNo are zero literals, and Departman, KayitDuzeyi,
            ' SiraNo and Modul are fixed in the SQL text.
            Dim sqlkomut3000 As New SqlClient.SqlCommand("insert into Odeme (IslemNo,Tarih,Tutar,Aciklama,Durum,CariNo,CariKodu,CariAdi,Borc,Alacak,Bakiye,ValorB,ValorA,NoNo,KULNO,KULADI,BAAcikla,Departman,KayitDuzeyi,SiraNo,Modul)values (@IslemNo,@Tarih,@Tutar,@Aciklama,@Durum,@CariNo,@CariKodu,@CariAdi,@Borc,@Alacak,0,0,0,0,@KULNO,@KULADI,@BAAcikla,'01000000',0,1,'001')", sqlbaglanti)
            Dim dataview As DataRowView
            dataview = CariIslemler.TBLCARIISLEMLERBindingSource.Current

            sqlkomut3000.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            sqlkomut3000.Parameters.Add("@Tarih", SqlDbType.DateTime).Value = dataview("Tarih")
            ' The payment-plan description is always written as an empty string.
            sqlkomut3000.Parameters.Add("@Aciklama", SqlDbType.NVarChar).Value = ""
            sqlkomut3000.Parameters.Add("@CariNo", SqlDbType.Int).Value = dataview("CariNo")
            sqlkomut3000.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = dataview("CariKodu")
            sqlkomut3000.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = dataview("CariAdi")

            ' Only Tutar and Durum differ between the branches: Borç and Ödeme take Tutar from
            ' Borc, Alacak and Tahsilat take it from Alacak, and Durum gets one letter per type.
            ' For a Tahsilat with Alacak 200 and Borc 0, the row gets Tutar 200, Durum T, Borc 0
            ' and Alacak 200.
            If dataview("IslemTipi") = "Borç" Then
                sqlkomut3000.Parameters.Add("@Tutar", SqlDbType.Float).Value = dataview("Borc")
                sqlkomut3000.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "B"
                sqlkomut3000.Parameters.Add("@Borc", SqlDbType.Float).Value = dataview("Borc")
                sqlkomut3000.Parameters.Add("@Alacak", SqlDbType.Float).Value = dataview("Alacak")
            End If
            If dataview("IslemTipi") = "Alacak" Then
                sqlkomut3000.Parameters.Add("@Tutar", SqlDbType.Float).Value = dataview("Alacak")
                sqlkomut3000.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "A"
                sqlkomut3000.Parameters.Add("@Borc", SqlDbType.Float).Value = dataview("Borc")
                sqlkomut3000.Parameters.Add("@Alacak", SqlDbType.Float).Value = dataview("Alacak")
            End If

            If dataview("IslemTipi") = "Tahsilat" Then
                sqlkomut3000.Parameters.Add("@Tutar", SqlDbType.Float).Value = dataview("Alacak")
                sqlkomut3000.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "T"
                sqlkomut3000.Parameters.Add("@Borc", SqlDbType.Float).Value = dataview("Borc")
                sqlkomut3000.Parameters.Add("@Alacak", SqlDbType.Float).Value = dataview("Alacak")
            End If

            If dataview("IslemTipi") = "Ödeme" Then
                sqlkomut3000.Parameters.Add("@Tutar", SqlDbType.Float).Value = dataview("Borc")
                sqlkomut3000.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "Ö"
                sqlkomut3000.Parameters.Add("@Borc", SqlDbType.Float).Value = dataview("Borc")
                sqlkomut3000.Parameters.Add("@Alacak", SqlDbType.Float).Value = dataview("Alacak")
            End If
            sqlkomut3000.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            sqlkomut3000.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text

            Dim CikacakBAAciklamasi As String

            ' This is the same labelling rule as the ACARI insert, using the cari row's KasaTipi,
            ' so BAAcikla here matches BAACIKLA there.
            If dataview("IslemTipi") = "Tahsilat" And dataview("KasaTipi") = "V" Then
                CikacakBAAciklamasi = "KK.Tahsilat"
            Else
                CikacakBAAciklamasi = dataview("IslemTipi")
            End If
            sqlkomut3000.Parameters.Add("@BAAcikla", SqlDbType.NVarChar).Value = CikacakBAAciklamasi
            sqlkomut3000.ExecuteNonQuery()
        Catch ex As Exception
            AktarimHatasi = True
            MsgBox("Yeni Cari İşleme ait ödeme planı yazma işlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try

    End Sub

    ''' <summary>
    ''' Reads Current of the kasa binding source, so it is meant to run while CariHareketYaz has
    ''' that source filtered to the matching PocketIslemNo. MUSNO comes from the cari row; the other
    ''' customer, amount and date fields come from the cash row.
    ''' </summary>
    Private Sub KasaHareketYaz()
        Try


            Dim sqlkomut2010 As New SqlClient.SqlCommand("insert into KASA (BORC,ALACAK,ACIKLAMA,KASAKODU,KASAADI,MUSNO,MUSADI,TARIH,BA,BAACIKLA,ISLEMNO,MUSKOD,DovizTut,DovizCinsi,DovizKodu,AcikKapali,BelgeNo,KULNO,KULADI,NakitVisa,SaticiKodu,SaticiAdi,DovizBorc,DovizAlacak,VardiyaKodu,VardiyaDurumu,Departman,KayitDuzeyi,IsIstasyonKodu,IsIstasyonAdi, VardiyaNo)values (@BORC,@ALACAK,@ACIKLAMA,@KASAKODU,@KASAADI,@MUSNO,@MUSADI,@TARIH,@BA,@BAACIKLA,@ISLEMNO,@MUSKOD,@DovizTut,@DovizCinsi,@DovizKodu,'A',@BelgeNo,@KULNO,@KULADI,@NakitVisa,@SaticiKodu,@SaticiAdi,@DovizBorc,@DovizAlacak,'99','Bekliyor','01000000',0,'01','Merkez',@VardiyaNo)", sqlbaglanti)
            Dim dataview1 As DataRowView
            Dim dataview2 As DataRowView
            Dim datasabitlerview As DataRowView
            dataview1 = KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Current
            dataview2 = CariIslemler.TBLCARIISLEMLERBindingSource.Current
            datasabitlerview = TBLSABITLERBindingSource.Current  'SAbitler Tablasından Veri Alma
            sqlkomut2010.Parameters.Add("@BORC", SqlDbType.Float).Value = dataview1("Borc")
            sqlkomut2010.Parameters.Add("@ALACAK", SqlDbType.Float).Value = dataview1("Alacak")
            sqlkomut2010.Parameters.Add("@ACIKLAMA", SqlDbType.NVarChar).Value = dataview1("Aciklama")
            sqlkomut2010.Parameters.Add("@KASAKODU", SqlDbType.NVarChar).Value = dataview1("KasaKodu")
            sqlkomut2010.Parameters.Add("@KASAADI", SqlDbType.NVarChar).Value = dataview1("KasaAdi")
            sqlkomut2010.Parameters.Add("@MUSNO", SqlDbType.Int).Value = dataview2("CariNo")
            sqlkomut2010.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = dataview1("CariAdi")
            sqlkomut2010.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = dataview1("Tarih")
            sqlkomut2010.Parameters.Add("@BA", SqlDbType.NVarChar).Value = dataview1("BA")

            Dim BAAciklamaMevcut As String
            ' Unlike the ACARI insert, this KK.Tahsilat test uses the cash row's TahsilatTipi, the
            ' same field written to NakitVisa, rather than the cari row's KasaTipi.
            If dataview1("IslemTipi") = "Tahsilat" And dataview1("TahsilatTipi") = "V" Then
                BAAciklamaMevcut = "KK.Tahsilat"
            Else
                BAAciklamaMevcut = dataview1("IslemTipi")
            End If

            sqlkomut2010.Parameters.Add("@BAACIKLA", SqlDbType.NVarChar).Value = BAAciklamaMevcut
            sqlkomut2010.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
            sqlkomut2010.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = dataview1("CariKodu")
            Dim DovizCinsiTutar As Double
            Dim DovizBorc As Double : Dim DovizAlacak As Double

            ' The foreign amount lands on the opposite side from the ACARI row. With Borc 150 and
            ' rate 30, DovizTut and DovizAlacak are 5 and DovizBorc is 0. A zero or negative Borc
            ' puts Alacak divided by the rate into DovizBorc, and with DovizKuru 0 all three stay
            ' 0.
            If dataview1("Borc") > 0 Then
                If DovizKuru <> 0 Then DovizCinsiTutar = dataview1("Borc") / DovizKuru
                DovizBorc = 0
                DovizAlacak = DovizCinsiTutar
            Else
                If DovizKuru <> 0 Then DovizCinsiTutar = dataview1("Alacak") / DovizKuru
                DovizAlacak = 0
                DovizBorc = DovizCinsiTutar
            End If
            sqlkomut2010.Parameters.Add("@DovizTut", SqlDbType.Float).Value = DovizCinsiTutar
            sqlkomut2010.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
            sqlkomut2010.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = datasabitlerview("VDovizKodu")
            ' BelgeNo is fixed at 0 here, whereas the ACARI row takes MakbuzNo from the cari row.
            sqlkomut2010.Parameters.Add("@BelgeNo", SqlDbType.Int).Value = 0
            sqlkomut2010.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            sqlkomut2010.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
            sqlkomut2010.Parameters.Add("@NakitVisa", SqlDbType.NVarChar).Value = dataview1("TahsilatTipi")
            sqlkomut2010.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = datasabitlerview("VSaticiKodu")
            sqlkomut2010.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = datasabitlerview("VSaticiAdi")
            sqlkomut2010.Parameters.Add("@DovizBorc", SqlDbType.Float).Value = DovizBorc 'Cinsi üzerinden işlem yapmadığı için önemsiz
            sqlkomut2010.Parameters.Add("@DovizAlacak", SqlDbType.Float).Value = DovizAlacak
            sqlkomut2010.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
            sqlkomut2010.ExecuteNonQuery()
        Catch ex As Exception
            AktarimHatasi = True
            MsgBox("Yeni Kasa İşlemi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")

        End Try

    End Sub

    ''' <summary>
    ''' Passes Date.Now to the adapter's CariSonGuncelle query, then refills TBLSABITLER in
    ''' Sabitler's PocketDataSet so the in-memory constants table is reloaded after the query runs.
    ''' Nothing is caught here, so any database error goes to the caller.
    ''' </summary>
    Private Sub CariSonTarihGuncelle()
        Sabitler.TBLSABITLERTableAdapter.CariSonGuncelle(Date.Now)
        Sabitler.TBLSABITLERTableAdapter.Fill(Sabitler.PocketDataSet.TBLSABITLER)
    End Sub

    ''' <summary>
    ''' Follows the same two steps as CariSonTarihGuncelle but with the StokSonGuncelle query. The
    ''' refill comes after the query so the reloaded table reflects it.
    ''' </summary>
    Private Sub StokSonTarihGuncelle()
        Sabitler.TBLSABITLERTableAdapter.StokSonGuncelle(Date.Now)
        Sabitler.TBLSABITLERTableAdapter.Fill(Sabitler.PocketDataSet.TBLSABITLER)
    End Sub

#End Region


End Class
