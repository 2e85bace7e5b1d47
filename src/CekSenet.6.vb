' Reads numbering and rate constants from the company database and writes account (ACARI) and cash
' (KASA) movement rows from the current rows of the form's binding sources. Each method builds its
' own connection from the server and company typed on Login, targeting the database named "Ent_"
' plus the company text, and reports any failure in a message box instead of rethrowing.
' SabitlerAl fills class-level fields such as the exchange rate and shift number, and
' CariHareketYaz and KasaHareketYaz write whatever those fields last held into the new rows.
' CariHareketYaz inserts the current account row and then, for collections and payments, narrows
' the cash binding source to the matching row and calls KasaHareketYaz.
Imports System.Data.SqlClient
Partial Public Class CekSenet
    Inherits Form

    ''' <summary>
    ''' Loads the shift number and the exchange rate into class fields and sets fixed department
    ''' values; CariHareketYaz divides amounts by DovizKuru and both writers store VardiyaNo.
    ''' </summary>
    Private Sub SabitlerAl()
        Try
            Using SQLCONN As New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)

                SQLCONN.Open()

                Dim SqlCommand As SqlCommand = SQLCONN.CreateCommand
                ' The loop below keeps the value of the last row read, so if no row matches,
                ' VardiyaNo keeps its previous value.
                SqlCommand.CommandText = "select Deger from Parametre where Param='Vardiya No'"
                Dim myReader2 As SqlDataReader = SqlCommand.ExecuteReader()
                While myReader2.Read()
                    VardiyaNo = myReader2.GetValue(0)
                End While

                myReader2.Close()
                SQLCONN.Close()

                ' Reopening the same connection object lets the existing SqlCommand be reused for
                ' the second query, since the command stays bound to SQLCONN.
                SQLCONN.Open()

                SqlCommand.CommandText = "select TOP 1 GunFiyati from DOVIZT"
                Dim myReader As SqlDataReader = SqlCommand.ExecuteReader()
                While myReader.Read()
                    DovizKuru = myReader.GetValue(0)
                End While

                myReader.Close()
                SQLCONN.Close()

                ' These fixed values are set only after both queries succeed; if either query
                ' throws, the catch runs and they are left as they were.
                DepartmanKodu = "01"
                DepartmanAdi = "Merkez"
                DepartmanDuzeyi = "01000000"
            End Using

        Catch ex As Exception
            MsgBox("Sabit Değerler Okunamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Takes the stored slip number into BORDRONO and then increments the stored counter, so the
    ''' value taken is the one before the increment, e.g. stored 41 gives BORDRONO = 41 and leaves
    ''' 42 for the next call.
    ''' </summary>
    Private Sub BordroNoAl()
        Try
            Using SQLCONN As New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)

                SQLCONN.Open()

                Dim SqlCommand As SqlCommand = SQLCONN.CreateCommand
                SqlCommand.CommandText = "select BORDRONO from ADIGSABITLER"
                Dim myReader As SqlDataReader = SqlCommand.ExecuteReader()
                While myReader.Read()
                    BORDRONO = myReader.GetValue(0)
                End While

                ' Closing the connection also ends the open reader, which must happen before the
                ' same pool is used for the update below.
                SQLCONN.Close()

                Dim Connect As New SqlConnection
                Connect.ConnectionString = (New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString
                Dim Selection As New SqlDataAdapter("select BORDRONO from ADIGSABITLER", Connect)
                Dim numaraGuncelle As New SqlCommand("UPDATE ADIGSABITLER SET BORDRONO=BORDRONO+1", Connect)
                Connect.Open()
                ' The increment runs only if the read above succeeded, because a read failure
                ' jumps straight to the catch.
                numaraGuncelle.ExecuteNonQuery()
                Connect.Close()
            End Using

        Catch ex As Exception
            MsgBox("Yeni bordro için gerekli Bordro Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the customer number for the code in MUSKOD and stores it in MUSNO.
    ''' </summary>
    Private Sub CariBilgiAl()
        Try
            Dim selSqlStatement As String = "SELECT MUSNO FROM AMUSTERI Where MUSKOD=@MUSKOD"
            Dim table As New DataTable

            Dim Connect As New SqlConnection()
            Connect.ConnectionString = (New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString
            Dim Selection As New SqlDataAdapter(selSqlStatement, Connect)
            ' A null MUSKOD is sent as an empty string, so the query returns no row rather than
            ' failing on a missing parameter value.
            Selection.SelectCommand.Parameters.AddWithValue("@MUSKOD", If(MUSKOD, ""))

            Dim MyDataset As New DataSet()
            Selection.Fill(MyDataset, "AMUSTERI")
            Dim BindSource As New BindingSource(MyDataset, "AMUSTERI")
            table = MyDataset.Tables("AMUSTERI")
            ' The binding source count equals the number of rows filled; with zero rows MUSNO is
            ' not touched, and with several only the first row is used.
            Dim totrows As Integer = BindSource.Count

            If totrows > 0 Then
                Dim aCustomerRow As DataRow = table.Rows(0)
                MUSNO = aCustomerRow.Item("MUSNO")
            End If
        Catch ex As Exception
            MsgBox("Cari Karta ait MUSNO alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Same read-then-increment pattern as BordroNoAl, applied to the portfolio counter: PORTFOYNO
    ''' receives the stored value and the table keeps that value plus one.
    ''' </summary>
    Private Sub PortfoyNoAl()
        Try
            Using SQLCONN As New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)

                SQLCONN.Open()

                Dim SqlCommand As SqlCommand = SQLCONN.CreateCommand
                SqlCommand.CommandText = "select PORTFOYNO from ADIGSABITLER"
                Dim myReader As SqlDataReader = SqlCommand.ExecuteReader()
                While myReader.Read()
                    PORTFOYNO = myReader.GetValue(0)
                End While

                SQLCONN.Close()

                Dim Connect As New SqlConnection
                Connect.ConnectionString = (New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString
                Dim Selection As New SqlDataAdapter("select PORTFOYNO from ADIGSABITLER", Connect)
                Dim numaraGuncelle As New SqlCommand("UPDATE ADIGSABITLER SET PORTFOYNO=PORTFOYNO+1", Connect)
                Connect.Open()
                numaraGuncelle.ExecuteNonQuery()
                Connect.Close()
            End Using

        Catch ex As Exception
            MsgBox("Yeni bordro hareket kaydı için gerekli Portföy Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the account binding source's current row into ACARI, then writes dependent records
    ''' depending on its transaction type.
    ''' </summary>
    Private Sub CariHareketYaz()
        Try
            Dim Connect As New SqlConnection
            Connect.ConnectionString = (New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString

            ' Several columns are fixed in the SQL itself: BAKIYE 0, AcikKapali 'A', shift code
            ' '99' with status 'Bekliyor', department '01000000' (the same text SabitlerAl puts in
            ' DepartmanDuzeyi), OnOdeme 'H', work station '01'/'Merkez' and SiraNo 1.
            Dim DormanizeHareket As New SqlCommand("insert into ACARI (TESSIRNO,MUSNO,MUSADI,TARIH,ACIKLAMA,BORC,ALACAK,BA,BAACIKLA,BAKIYE,BORDRONO,ISLEMNO,TDATE,DOVIZTUT,DOVIZCINSI,MUSKOD,DOVIZKODU,BELGENO,KULNO,KULADI,SaticiKodu,SaticiAdi,CariOPlanGunu,GunAy,OpsiyonGunu,AcikKapali,DovizBorc,DovizAlacak,VardiyaKodu,VardiyaDurumu,Departman,IslemNo2,KayitDuzeyi,KayitDuzeyiNo,IslemNo3,OnOdeme,VadeTarihi,IsIstasyonKodu,IsIstasyonAdi,SiraNo,VardiyaNo)" & _
                                                   "values(@TESSIRNO,@MUSNO,@MUSADI,@TARIH,@ACIKLAMA,@BORC,@ALACAK,@BA,@BAACIKLA,0,@BORDRONO,@ISLEMNO,@TDATE,@DOVIZTUT,@DOVIZCINSI,@MUSKOD,@DOVIZKODU,@BELGENO,@KULNO,@KULADI,@SaticiKodu,@SaticiAdi,@CariOPlanGunu,@GunAy,@OpsiyonGunu,'A',@DovizBorc,@DovizAlacak,'99','Bekliyor','01000000',0,0,0,0,'H',@VadeTarihi,'01','Merkez',1,@VardiyaNo)", Connect)

            Dim CariKayitDR As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.Current
            Dim SabitlerDR As DataRowView = Sabitler.TBLSABITLERBindingSource.Current

            DormanizeHareket.Parameters.Add("@TESSIRNO", SqlDbType.Int).Value = CariKayitDR.Item("FaturaNo")
            DormanizeHareket.Parameters.Add("@MUSNO", SqlDbType.Int).Value = CariKayitDR.Item("CariNo")
            DormanizeHareket.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = CariKayitDR.Item("CariAdi")
            DormanizeHareket.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = CariKayitDR.Item("Tarih")
            DormanizeHareket.Parameters.Add("@ACIKLAMA", SqlDbType.NVarChar).Value = CariKayitDR.Item("Aciklama")
            DormanizeHareket.Parameters.Add("@BORC", SqlDbType.Float).Value = CariKayitDR.Item("Borc")
            DormanizeHareket.Parameters.Add("@ALACAK", SqlDbType.Float).Value = CariKayitDR.Item("Alacak")
            DormanizeHareket.Parameters.Add("@BA", SqlDbType.NVarChar).Value = CariKayitDR.Item("BA")
            Dim BaAciklaStr As String
            ' A collection whose KasaTipi is "V" is labelled "KK.Tahsilat"; every other row uses
            ' its IslemTipi text as the label.
            If CariKayitDR.Item("IslemTipi") = "Tahsilat" And CariKayitDR.Item("KasaTipi") = "V" Then
                BaAciklaStr = "KK.Tahsilat"
            Else
                BaAciklaStr = CariKayitDR.Item("IslemTipi")
            End If
            DormanizeHareket.Parameters.Add("@BAACIKLA", SqlDbType.NVarChar).Value = BaAciklaStr
            ' The slip number column receives 0 here, not the BORDRONO field filled by BordroNoAl.
            DormanizeHareket.Parameters.Add("@BORDRONO", SqlDbType.Int).Value = 0
            DormanizeHareket.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
            DormanizeHareket.Parameters.Add("@TDATE", SqlDbType.DateTime).Value = CariKayitDR.Item("Tarih")
            Dim DovizBorc, DovizAlacak, DovizTutar As Double
            ' Only one side carries the foreign amount: with Borc 150 and DovizKuru 30, DovizTutar
            ' and DovizBorc become 5 and DovizAlacak 0; when Borc is not positive the Alacak
            ' amount is converted into DovizAlacak instead.
            If CariKayitDR.Item("Borc") > 0 Then
                DovizTutar = CariKayitDR.Item("Borc") / DovizKuru
                DovizBorc = DovizTutar
                DovizAlacak = 0
            Else
                DovizTutar = CariKayitDR.Item("Alacak") / DovizKuru
                DovizAlacak = DovizTutar
                DovizBorc = 0
            End If
            DormanizeHareket.Parameters.Add("@DOVIZTUT", SqlDbType.Float).Value = DovizTutar
            DormanizeHareket.Parameters.Add("@DOVIZCINSI", SqlDbType.Int).Value = 1
            DormanizeHareket.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = CariKayitDR.Item("CariKodu")
            DormanizeHareket.Parameters.Add("@DOVIZKODU", SqlDbType.NVarChar).Value = SabitlerDR.Item("VDovizKodu")
            DormanizeHareket.Parameters.Add("@BELGENO", SqlDbType.Int).Value = CariKayitDR.Item("MakbuzNo")
            DormanizeHareket.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            DormanizeHareket.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
            DormanizeHareket.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = SabitlerDR.Item("VSaticiKodu")
            DormanizeHareket.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = SabitlerDR.Item("VSaticiAdi")
            DormanizeHareket.Parameters.Add("@CariOPlanGunu", SqlDbType.Int).Value = 0
            DormanizeHareket.Parameters.Add("@GunAy", SqlDbType.NVarChar).Value = "Gün"
            DormanizeHareket.Parameters.Add("@OpsiyonGunu", SqlDbType.Int).Value = 0
            DormanizeHareket.Parameters.Add("@DovizBorc", SqlDbType.Float).Value = DovizBorc
            DormanizeHareket.Parameters.Add("@DovizAlacak", SqlDbType.Float).Value = DovizAlacak
            ' The due date and TDATE both reuse the transaction date, matching the zero option and
            ' payment-plan days set above.
            DormanizeHareket.Parameters.Add("@VadeTarihi", SqlDbType.DateTime).Value = CariKayitDR.Item("Tarih")
            DormanizeHareket.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo

            Connect.Open()
            ' The inner Finally closes the connection even when the insert fails, before the outer
            ' catch shows its message and skips the dependent writes.
            Try
                DormanizeHareket.ExecuteNonQuery()
            Finally
                Connect.Close()
            End Try

            If CariKayitDR.Item("IslemTipi") = "Tahsilat" Or CariKayitDR.Item("IslemTipi") = "Ödeme" Then
                ' Filtering on the row's PocketIslemNo, e.g. "PocketIslemNo=17", makes the cash
                ' binding source's Current the matching cash row that KasaHareketYaz reads. If
                ' nothing matches, Current is Nothing and KasaHareketYaz reports its own error.
                KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Filter = "PocketIslemNo=" & CariKayitDR.Item("PocketIslemNo")
                KasaHareketYaz()
                ' KasaHareketYaz catches its own exceptions, so the filter is removed and the
                ' payment-plan step below still runs even when the cash insert fails.
                KasaIslemleri.TBLKASAHAREKETLERIBindingSource.RemoveFilter()
            End If

            If CariKayitDR.Item("IslemTipi") = "Tahsilat" Or CariKayitDR.Item("IslemTipi") = "Ödeme" Or CariKayitDR.Item("IslemTipi") = "Borç" Or CariKayitDR.Item("IslemTipi") = "Alacak" Then
                CariOdemePlaniYaz()
            End If

        Catch ex As Exception
            MsgBox("Yeni Cari İşlem Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the cash binding source's current row into KASA. It expects that source to be
    ''' filtered to the row linked to the account record, as CariHareketYaz arranges.
    ''' </summary>
    Private Sub KasaHareketYaz()
        Try
            Dim Connect As New SqlConnection
            Connect.ConnectionString = (New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=<password>") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString

            Dim myselection As New SqlDataAdapter("select * from KASA", Connect)

            Dim DormanizeHareket As New SqlCommand("insert into KASA (BORC,ALACAK,ACIKLAMA,KASAKODU,KASAADI,MUSNO,MUSADI,TARIH,BA,BAACIKLA,ISLEMNO,MUSKOD,DovizTut,DovizCinsi,DovizKodu,AcikKapali,BelgeNo,KULNO,KULADI,NakitVisa,SaticiKodu,SaticiAdi,DovizBorc,DovizAlacak,VardiyaKodu,VardiyaDurumu,Departman,KayitDuzeyi,IsIstasyonKodu,IsIstasyonAdi, VardiyaNo)" & _
                                                   "values (@BORC,@ALACAK,@ACIKLAMA,@KASAKODU,@KASAADI,@MUSNO,@MUSADI,@TARIH,@BA,@BAACIKLA,@ISLEMNO,@MUSKOD,@DovizTut,@DovizCinsi,@DovizKodu,'A',@BelgeNo,@KULNO,@KULADI,@NakitVisa,@SaticiKodu,@SaticiAdi,@DovizBorc,@DovizAlacak,'99','Bekliyor','01000000',0,'01','Merkez',@VardiyaNo)", Connect)

            ' Amounts, texts and codes come from the cash row, while the customer number comes
            ' from the current account row and the currency and salesperson from the current
            ' settings row.
            Dim KasaHareketDR As DataRowView = KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Current
            Dim CariKayitDR As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.Current
            Dim SabitlerDR As DataRowView = Sabitler.TBLSABITLERBindingSource.Current

            DormanizeHareket.Parameters.Add("@BORC", SqlDbType.Float).Value = KasaHareketDR.Item("Borc")
            DormanizeHareket.Parameters.Add("@ALACAK", SqlDbType.Float).Value = KasaHareketDR.Item("Alacak")
            DormanizeHareket.Parameters.Add("@ACIKLAMA", SqlDbType.NVarChar).Value = KasaHareketDR.Item("Aciklama")
            DormanizeHareket.Parameters.Add("@KASAKODU", SqlDbType.NVarChar).Value = KasaHareketDR.Item("KasaKodu")
            DormanizeHareket.Parameters.Add("@KASAADI", SqlDbType.NVarChar).Value = KasaHareketDR.Item("KasaAdi")
            DormanizeHareket.Parameters.Add("@MUSNO", SqlDbType.Int).Value = CariKayitDR.Item("CariNo")
            DormanizeHareket.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = KasaHareketDR.Item("CariAdi")
            DormanizeHareket.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = KasaHareketDR.Item("Tarih")
            DormanizeHareket.Parameters.Add("@BA", SqlDbType.NVarChar).Value = KasaHareketDR.Item("BA")
            Dim BaAciklaStr As String
            ' Same labelling rule as the account entry, but here the card test reads the cash
            ' row's TahsilatTipi.
            If KasaHareketDR.Item("IslemTipi") = "Tahsilat" And KasaHareketDR.Item("TahsilatTipi") = "V" Then
                BaAciklaStr = "KK.Tahsilat"
            Else
                BaAciklaStr = KasaHareketDR.Item("IslemTipi")
            End If
            DormanizeHareket.Parameters.Add("@BAACIKLA", SqlDbType.NVarChar).Value = BaAciklaStr
            DormanizeHareket.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
            DormanizeHareket.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = KasaHareketDR.Item("CariKodu")

            Dim DovizTutar, DovizBorc, DovizAlacak As Double
            If KasaHareketDR.Item("Borc") > 0 Then
                ' When DovizKuru is 0 the division is skipped and DovizTutar stays at its default
                ' of 0, so both foreign-currency sides are written as 0.
                If DovizKuru <> 0 Then DovizTutar = KasaHareketDR.Item("Borc") / DovizKuru
                DovizBorc = 0
                DovizAlacak = DovizTutar
            Else
                If DovizKuru <> 0 Then DovizTutar = KasaHareketDR.Item("Alacak") / DovizKuru
                DovizAlacak = 0
                DovizBorc = DovizTutar
            End If
            DormanizeHareket.Parameters.Add("@DovizTut", SqlDbType.Float).Value = DovizTutar
            DormanizeHareket.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
            DormanizeHareket.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = SabitlerDR.Item("VDovizKodu")
            DormanizeHareket.Parameters.Add("@BelgeNo", SqlDbType.Int).Value = 0
            DormanizeHareket.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            DormanizeHareket.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
            ' The cash row's TahsilatTipi, the same field tested for "V" above, is stored as the
            ' cash/card marker.
            DormanizeHareket.Parameters.Add("@NakitVisa", SqlDbType.NVarChar).Value = KasaHareketDR.Item("TahsilatTipi")
            DormanizeHareket.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = SabitlerDR.Item("VSaticiKodu")
            DormanizeHareket.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = SabitlerDR.Item("VSaticiAdi")
            DormanizeHareket.Parameters.Add("@DovizBorc", SqlDbType.Float).Value = DovizBorc
            DormanizeHareket.Parameters.Add("@DovizAlacak", SqlDbType.Float).Value = DovizAlacak
            DormanizeHareket.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo

            ' The connection is closed in Finally so a failed insert does not leave it open when
            ' the outer catch shows its message.
            Connect.Open()
            Try
                DormanizeHareket.ExecuteNonQuery()
            Finally
                Connect.Close()
            End Try

        Catch ex As Exception
            MsgBox("Yeni Kasa İşlemi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

End Class
