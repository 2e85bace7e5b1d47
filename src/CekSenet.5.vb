' Writes the bordro currently selected on the form, and the records linked to it, into the SQL
' Server database named "Ent_" plus the firm code, on the server typed in Login. The records are
' its CEK detail rows, its linked ACARI account entries with their cash movements and payment
' plans, and an Odeme row for the bordro itself. IslemNoAl reserves a transaction number and
' reports success through IslemNoAlindi. Each writer builds its own connection, opens it for a
' single INSERT and closes it in a Finally. Rows are chosen by filtering binding sources to the
' current bordro's PocketIslemNo and walking the cursor with MoveNext. The writers also read
' shared fields such as ISLEMNO, MUSNO, BORDRONO, DovizKuru and VardiyaNo, so those must be set
' before the writers run.
Imports System.Data.SqlClient

Partial Public Class CekSenet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set False when IslemNoAl starts and True only once both the ISLEMNO read and the counter
    ''' increment succeed, so callers can check it before trusting ISLEMNO.
    ''' </summary>
    Private IslemNoAlindi As Boolean

    ''' <summary>
    ''' Inserts one CEK row for each detail record whose PocketIslemNo matches the current bordro,
    ''' walking TBLCEKSENETBindingSource from the first match. With no matches SAT is 0 and nothing
    ''' is written.
    ''' </summary>
    Private Sub CekSenetDetayYaz()
        Try
            Dim objConnection As New SqlConnection
            objConnection = New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=YOUR_DB_PASSWORD") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)


            Dim drv As DataRowView = TBLBORDROBindingSource.Current
            ' The filter narrows the detail source to this bordro. The bordro cursor itself is
            ' never moved here, so every row gets the same bordro-level values.
            TBLCEKSENETBindingSource.Filter = "PocketIslemNo=" & drv.Item("PocketIslemNo")
            ' SAT is captured once after filtering, so the loop runs exactly that many times, one
            ' insert per filtered row.
            Dim SAT As Integer = TBLCEKSENETBindingSource.Count
            TBLCEKSENETBindingSource.MoveFirst()

            ' One command is reused for every row. Its parameters are added again on each pass and
            ' cleared after executing, so the parameter names never pile up.
            Dim commandCekSenedi As New SqlCommand("INSERT INTO CEK(BORDRONO, CEKNO, PORTFOYNO, EVRAKTUR, CEKDURUM, TARIH, OZELKOD, MUSKODU, MUSADI, TAKIPNO, VADETARIH, TUTAR, CIRO, BORCLU, ODEMEYERI,ODVERDA, ODNERNO, THESAPNO, HESAPNO, BANKA, TBANKA, BANKASUBE, TBANKASUBE, ACIKLAMA1, ACIKLAMA2, KEFIL, TANZIMTARIH, DURUM, BANKAHAVALE,ISLEMNO, MUSNO, SECIM, ISLEMNO2, DovizTut, DovizCinsi, DovizKodu, KULNO, KULADI, Parcali, Status, AcikKapali, DovizBorc, DovizAlacak, Departman,ParcaliBakiye, BelgeNo, CSSiraNo, VardiyaNo)VALUES(@BORDRONO, @CEKNO, @PORTFOYNO, @EVRAKTUR, @CEKDURUM, @TARIH, @OZELKOD, @MUSKODU, @MUSADI, @TAKIPNO, @VADETARIH, @TUTAR, @CIRO, @BORCLU, @ODEMEYERI,@ODVERDA, @ODNERNO, @THESAPNO, @HESAPNO, @BANKA, @TBANKA, @BANKASUBE, @TBANKASUBE, @ACIKLAMA1, @ACIKLAMA2, @KEFIL, @TANZIMTARIH, @DURUM, @BANKAHAVALE,@ISLEMNO, @MUSNO, @SECIM, @ISLEMNO2, @DovizTut, @DovizCinsi, @DovizKodu, @KULNO, @KULADI, @Parcali, @Status, @AcikKapali, @DovizBorc, @DovizAlacak, @Departman,@ParcaliBakiye, @BelgeNo, @CSSiraNo, @VardiyaNo)", objConnection)
            For i As Integer = 1 To SAT
                ' PortfoyNoAl runs before each insert and PORTFOYNO is read right after it, so
                ' each row takes whatever value that call leaves.
                PortfoyNoAl()
                Dim drvBordro As DataRowView = TBLBORDROBindingSource.Current
                Dim drv2 As DataRowView = TBLCEKSENETBindingSource.Current
                Dim drSab As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
                ' BORDRONO comes from shared state, not from the detail row.
                commandCekSenedi.Parameters.Add("@BORDRONO", SqlDbType.Int).Value = BORDRONO
                commandCekSenedi.Parameters.Add("@CEKNO", SqlDbType.Int).Value = drv2.Item("EvrakNo")
                commandCekSenedi.Parameters.Add("@PORTFOYNO", SqlDbType.Int).Value = PORTFOYNO
                commandCekSenedi.Parameters.Add("@EVRAKTUR", SqlDbType.NVarChar).Value = drv2.Item("EvrakTuru")
                commandCekSenedi.Parameters.Add("@CEKDURUM", SqlDbType.NVarChar).Value = drv2.Item("EvrakDurum")
                commandCekSenedi.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = drv2.Item("Tarih")
                commandCekSenedi.Parameters.Add("@OZELKOD", SqlDbType.NVarChar).Value = ""
                commandCekSenedi.Parameters.Add("@MUSKODU", SqlDbType.NVarChar).Value = drv2.Item("CariKodu")
                commandCekSenedi.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = drv2.Item("CariAdi")
                ' The tracking number, ISLEMNO2, CSSiraNo, DovizBorc and DovizAlacak are written
                ' as 0, and several text columns as empty strings, whatever the detail row holds.
                commandCekSenedi.Parameters.Add("@TAKIPNO", SqlDbType.Int).Value = 0
                commandCekSenedi.Parameters.Add("@VADETARIH", SqlDbType.DateTime).Value = drv2.Item("VadeTarihi")
                commandCekSenedi.Parameters.Add("@TUTAR", SqlDbType.Float).Value = drv2.Item("Tutar")
                commandCekSenedi.Parameters.Add("@CIRO", SqlDbType.NVarChar).Value = drv2.Item("Ciro")
                commandCekSenedi.Parameters.Add("@BORCLU", SqlDbType.NVarChar).Value = drv2.Item("Borclu")
                commandCekSenedi.Parameters.Add("@ODEMEYERI", SqlDbType.NVarChar).Value = drv2.Item("OdemeYeri")
                commandCekSenedi.Parameters.Add("@ODVERDA", SqlDbType.NVarChar).Value = drv2.Item("VergiDairesi")
                commandCekSenedi.Parameters.Add("@ODNERNO", SqlDbType.NVarChar).Value = drv2.Item("VergiNo") 'ODNERNO, 
                commandCekSenedi.Parameters.Add("@THESAPNO", SqlDbType.NVarChar).Value = ""
                commandCekSenedi.Parameters.Add("@HESAPNO", SqlDbType.NVarChar).Value = drv2.Item("HesapNo")
                commandCekSenedi.Parameters.Add("@BANKA", SqlDbType.NVarChar).Value = drv2.Item("Banka")
                commandCekSenedi.Parameters.Add("@TBANKA", SqlDbType.NVarChar).Value = ""
                commandCekSenedi.Parameters.Add("@BANKASUBE", SqlDbType.NVarChar).Value = drv2.Item("Sube")
                commandCekSenedi.Parameters.Add("@TBANKASUBE", SqlDbType.NVarChar).Value = ""
                commandCekSenedi.Parameters.Add("@ACIKLAMA1", SqlDbType.NVarChar).Value = ""
                commandCekSenedi.Parameters.Add("@ACIKLAMA2", SqlDbType.NVarChar).Value = ""
                commandCekSenedi.Parameters.Add("@KEFIL", SqlDbType.NVarChar).Value = ""
                ' TANZIMTARIH reuses the detail row's Tarih, the same value as TARIH.
                commandCekSenedi.Parameters.Add("@TANZIMTARIH", SqlDbType.DateTime).Value = drv2.Item("Tarih") 'TANZIMTARIH, 
                commandCekSenedi.Parameters.Add("@DURUM", SqlDbType.NVarChar).Value = drv2.Item("Durum")
                commandCekSenedi.Parameters.Add("@BANKAHAVALE", SqlDbType.NVarChar).Value = ""
                ' ISLEMNO and MUSNO are shared fields, so every row inserted in one run carries
                ' the same transaction and account numbers.
                commandCekSenedi.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
                commandCekSenedi.Parameters.Add("@MUSNO", SqlDbType.Int).Value = MUSNO
                commandCekSenedi.Parameters.Add("@SECIM", SqlDbType.NVarChar).Value = "" 'SECIM, 
                commandCekSenedi.Parameters.Add("@ISLEMNO2", SqlDbType.Int).Value = 0 'ISLEMNO2, 
                ' The foreign amount is the local amount divided by DovizKuru, so Tutar 1500 at
                ' rate 30 gives 50. With no rate read (DovizKuru 0) the foreign amount is 0.
                commandCekSenedi.Parameters.Add("@DovizTut", SqlDbType.Float).Value = If(DovizKuru <> 0, drv2.Item("Tutar") / DovizKuru, 0)
                ' The currency type and code are fixed at 1 and "$" here, unlike the ACARI insert,
                ' which reads the code from Sabitler.
                commandCekSenedi.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
                commandCekSenedi.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = "$"

                ' The user number is the login combo's SelectedValue and the user name is its
                ' displayed text.
                commandCekSenedi.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
                commandCekSenedi.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
                commandCekSenedi.Parameters.Add("@Parcali", SqlDbType.NVarChar).Value = ""
                commandCekSenedi.Parameters.Add("@Status", SqlDbType.NVarChar).Value = "1"
                commandCekSenedi.Parameters.Add("@AcikKapali", SqlDbType.NVarChar).Value = ""
                commandCekSenedi.Parameters.Add("@DovizBorc", SqlDbType.Float).Value = 0
                commandCekSenedi.Parameters.Add("@DovizAlacak", SqlDbType.Float).Value = 0
                commandCekSenedi.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = "01000000"
                commandCekSenedi.Parameters.Add("@ParcaliBakiye", SqlDbType.Float).Value = drv2.Item("ParcaliBakiye")
                commandCekSenedi.Parameters.Add("@BelgeNo", SqlDbType.NVarChar).Value = "" 'BELGENO, 
                commandCekSenedi.Parameters.Add("@CSSiraNo", SqlDbType.Int).Value = 0 'CSSIRANO, 
                commandCekSenedi.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo 'VARDIYANO, 
                ' The connection is opened and closed around each single insert. No transaction
                ' spans the loop, so rows already written stay in the table if a later one fails.
                objConnection.Open()
                Try
                    commandCekSenedi.ExecuteNonQuery()
                Finally
                    objConnection.Close()
                End Try
                ' Clearing the parameters lets the next pass Add the same names again.
                commandCekSenedi.Parameters.Clear()
                ' Advancing only after the insert keeps the cursor in step with the loop counter.
                TBLCEKSENETBindingSource.MoveNext()
            Next
        Catch exm As Exception
            ' After the message the exception is rethrown, so the caller's flow stops as well.
            MsgBox("Yeni Bordro Detay Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Writes each account entry linked to the current bordro: it filters CariIslemler to the
    ''' bordro's PocketIslemNo and hands every matching row to BordroBagliCariHareketYaz.
    ''' </summary>
    Private Sub BordroBagliCariHareketlerAktar()
        Dim drv As DataRowView = TBLBORDROBindingSource.Current
        CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo=" & drv.Item("PocketIslemNo")
        Dim iSAT As Integer = CariIslemler.TBLCARIISLEMLERBindingSource.Count
        ' With no matching entries nothing is written, and MoveFirst only runs when at least one
        ' row exists.
        If iSAT > 0 Then
            Dim drCari As DataRowView
            CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
            For i As Integer = 1 To iSAT
                drCari = CariIslemler.TBLCARIISLEMLERBindingSource.Current
                ' MUSKOD is set from the current entry before CariBilgiAl runs, and
                ' BordroBagliCariHareketYaz reads the same cursor, so the lookup and the insert
                ' stay on one entry. Swapping the order would run the lookup on the previous
                ' MUSKOD.
                MUSKOD = drCari.Item("CariKodu")
                CariBilgiAl()
                BordroBagliCariHareketYaz()
                ' The cursor is advanced only after both calls have used the current entry.
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Inserts one ACARI row for the entry under the CariIslemler cursor. It then writes cash
    ''' movements for collections and payments, and a payment plan for the four listed entry types.
    ''' </summary>
    Private Sub BordroBagliCariHareketYaz()

        Try
            ' SabitlerAl runs before the Sabitler cursor is read, and that cursor supplies the
            ' currency code and seller fields below.
            SabitlerAl()
            Dim objConnection As New SqlConnection
            objConnection = New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=YOUR_DB_PASSWORD") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)
            ' Several columns are literals in the SQL itself: BAKIYE 0, AcikKapali 'A',
            ' VardiyaKodu '99', VardiyaDurumu 'Bekliyor', OnOdeme 'H', station '01'/'Merkez' and
            ' SiraNo 1.
            Dim commandARI As New SqlCommand("insert into ACARI (TESSIRNO,MUSNO,MUSADI,TARIH,ACIKLAMA,BORC,ALACAK,BA,BAACIKLA,BAKIYE,BORDRONO,ISLEMNO,TDATE,DOVIZTUT,DOVIZCINSI,MUSKOD,DOVIZKODU,BELGENO,KULNO,KULADI,SaticiKodu,SaticiAdi,CariOPlanGunu,GunAy,OpsiyonGunu,AcikKapali,DovizBorc,DovizAlacak,VardiyaKodu,VardiyaDurumu,Departman,IslemNo2,KayitDuzeyi,KayitDuzeyiNo,IslemNo3,OnOdeme,VadeTarihi,IsIstasyonKodu,IsIstasyonAdi,SiraNo,VardiyaNo)" & _
            "values(@TESSIRNO,@MUSNO,@MUSADI,@TARIH,@ACIKLAMA,@BORC,@ALACAK,@BA,@BAACIKLA,0,@BORDRONO,@ISLEMNO,@TDATE,@DOVIZTUT,@DOVIZCINSI,@MUSKOD,@DOVIZKODU,@BELGENO,@KULNO,@KULADI,@SaticiKodu,@SaticiAdi,@CariOPlanGunu,@GunAy,@OpsiyonGunu,'A',@DovizBorc,@DovizAlacak,'99','Bekliyor',@Departman,0,0,0,0,'H',@VadeTarihi,'01','Merkez',1,@VardiyaNo)", objConnection)

            Dim drvCari As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.Current
            Dim drSab As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
            commandARI.Parameters.Add("@TESSIRNO", SqlDbType.Int).Value = drvCari.Item("FaturaNo")
            commandARI.Parameters.Add("@MUSNO", SqlDbType.Int).Value = MUSNO
            commandARI.Parameters.Add("@MUSADI", SqlDbType.NVarChar).Value = drvCari.Item("CariAdi")
            commandARI.Parameters.Add("@TARIH", SqlDbType.DateTime).Value = drvCari.Item("Tarih")
            commandARI.Parameters.Add("@ACIKLAMA", SqlDbType.NVarChar).Value = drvCari.Item("Aciklama")
            commandARI.Parameters.Add("@BORC", SqlDbType.Float).Value = drvCari.Item("Borc")
            commandARI.Parameters.Add("@ALACAK", SqlDbType.Float).Value = drvCari.Item("Alacak")
            commandARI.Parameters.Add("@BA", SqlDbType.NVarChar).Value = drvCari.Item("BA")
            Dim BaAcikla As String
            ' VB's And does not short-circuit, so both conditions are evaluated. A Tahsilat with
            ' KasaTipi "V" is labelled "KK.Tahsilat"; any other entry uses its IslemTipi as is,
            ' for example "Ödeme".
            If drvCari.Item("IslemTipi") = "Tahsilat" And drvCari.Item("KasaTipi") = "V" Then
                BaAcikla = "KK.Tahsilat"
            Else
                BaAcikla = drvCari.Item("IslemTipi")
            End If
            commandARI.Parameters.Add("@BAACIKLA", SqlDbType.NVarChar).Value = BaAcikla
            ' BORDRONO is written as 0 here, whereas the CEK rows use the shared BORDRONO.
            commandARI.Parameters.Add("@BORDRONO", SqlDbType.Int).Value = 0
            commandARI.Parameters.Add("@ISLEMNO", SqlDbType.Int).Value = ISLEMNO
            commandARI.Parameters.Add("@TDATE", SqlDbType.DateTime).Value = drvCari.Item("Tarih")
            Dim DovizTut As Double
            Dim DovzBorc As Double
            Dim DovzAlacak As Double
            ' The foreign amount goes to one side only. With Borc 600 and DovizKuru 20, DovizTut
            ' is 30, DovizBorc 30 and DovizAlacak 0. With Borc 0 and Alacak 400 at the same rate,
            ' DovizAlacak is 20. If DovizKuru is 0, DovizTut stays 0 and both sides are 0.
            If drvCari.Item("Borc") > 0 Then
                If DovizKuru <> 0 Then DovizTut = drvCari.Item("Borc") / DovizKuru
                DovzBorc = DovizTut
                DovzAlacak = 0
            Else
                If DovizKuru <> 0 Then DovizTut = drvCari.Item("Alacak") / DovizKuru
                DovzAlacak = DovizTut
                DovzBorc = 0
            End If
            commandARI.Parameters.Add("@DOVIZTUT", SqlDbType.Float).Value = DovizTut
            commandARI.Parameters.Add("@DOVIZCINSI", SqlDbType.Int).Value = 1
            commandARI.Parameters.Add("@MUSKOD", SqlDbType.NVarChar).Value = drvCari.Item("CariKodu")
            commandARI.Parameters.Add("@DOVIZKODU", SqlDbType.NVarChar).Value = drSab.Item("VDovizKodu")
            commandARI.Parameters.Add("@BELGENO", SqlDbType.Int).Value = drvCari.Item("MakbuzNo")
            commandARI.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = "01000000"
            commandARI.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            commandARI.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
            commandARI.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = drSab.Item("VSaticiKodu")
            commandARI.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = drSab.Item("VSaticiAdi")
            commandARI.Parameters.Add("@CariOPlanGunu", SqlDbType.Int).Value = 0
            commandARI.Parameters.Add("@GunAy", SqlDbType.NVarChar).Value = "Gün"
            commandARI.Parameters.Add("@OpsiyonGunu", SqlDbType.Int).Value = 0
            commandARI.Parameters.Add("@DovizBorc", SqlDbType.Float).Value = DovzBorc
            commandARI.Parameters.Add("@DovizAlacak", SqlDbType.Float).Value = DovzAlacak
            ' The due date is the entry date itself.
            commandARI.Parameters.Add("@VadeTarihi", SqlDbType.DateTime).Value = drvCari.Item("Tarih")
            commandARI.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
            objConnection.Open()
            Try
                commandARI.ExecuteNonQuery()
            Finally
                objConnection.Close()
            End Try
            ' Only collections and payments produce cash movements. The cash source is first
            ' filtered to this entry's PocketIslemNo, so KasaHareketYaz sees just that entry's
            ' rows.
            If drvCari.Item("IslemTipi") = "Tahsilat" Or drvCari.Item("IslemTipi") = "Ödeme" Then
                KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Filter = "PocketIslemNo=" & drvCari.Item("PocketIslemNo")
                KasaHareketYaz()
            End If
            ' Plain Borç and Alacak entries also get a payment plan, so all four types listed here
            ' go through CariOdemePlaniYaz.
            If drvCari.Item("IslemTipi") = "Tahsilat" Or drvCari.Item("IslemTipi") = "Ödeme" Or drvCari.Item("IslemTipi") = "Borç" Or drvCari.Item("IslemTipi") = "Alacak" Then
                CariOdemePlaniYaz()
            End If
        Catch exm As Exception
            MsgBox("Bordro Bağlı Cari İşlem Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
            ' The rethrow stops BordroBagliCariHareketlerAktar's loop at the failing entry;
            ' earlier entries stay written.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Adds one Odeme row for the current bordro, with its Tutar on the Alacak side, Borc 0 and
    ''' status "A". The bordro's EvrakTuru becomes BAAcikla.
    ''' </summary>
    Private Sub BordroOdemePlaniYaz()

        Try
            Dim objConnection As New SqlConnection
            objConnection = New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=YOUR_DB_PASSWORD") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)
            Dim commandODE As New SqlCommand("insert into Odeme (IslemNo,Tarih,Tutar,Aciklama,Durum,CariNo,CariKodu,CariAdi,Borc,Alacak,Bakiye,ValorB,ValorA,NoNo,KULNO,KULADI,BAAcikla,Departman,KayitDuzeyi,SiraNo,Modul)" & _
           "values (@IslemNo,@Tarih,@Tutar,@Aciklama,@Durum,@CariNo,@CariKodu,@CariAdi,@Borc,@Alacak,0,0,0,0,@KULNO,@KULADI,@BAAcikla,@Departman,0,1,'001')", objConnection)

            Dim drv As DataRowView = TBLBORDROBindingSource.Current
            commandODE.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            commandODE.Parameters.Add("@Tarih", SqlDbType.DateTime).Value = drv.Item("Tarih")
            commandODE.Parameters.Add("@Tutar", SqlDbType.Float).Value = drv.Item("Tutar")
            commandODE.Parameters.Add("@Aciklama", SqlDbType.NVarChar).Value = ""
            commandODE.Parameters.Add("@CariNo", SqlDbType.Int).Value = MUSNO
            commandODE.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drv.Item("CariKodu")
            commandODE.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drv.Item("CariAdi")
            commandODE.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "A"
            commandODE.Parameters.Add("@Borc", SqlDbType.Float).Value = 0
            commandODE.Parameters.Add("@Alacak", SqlDbType.Float).Value = drv.Item("Tutar")
            commandODE.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            commandODE.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
            commandODE.Parameters.Add("@BAAcikla", SqlDbType.NVarChar).Value = drv.Item("EvrakTuru")
            ' Departman comes from DepartmanDuzeyi here, not the fixed "01000000" used by the
            ' other inserts.
            commandODE.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = DepartmanDuzeyi
            objConnection.Open()
            Try
                commandODE.ExecuteNonQuery()
            Finally
                objConnection.Close()
            End Try
        Catch exm As Exception
            ' Unlike the other writers this one does not rethrow, so a failure here only shows the
            ' message and the caller carries on.
            MsgBox("Yeni Bordroya ait ödeme planı Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the current ISLEMNO from ADIGSABITLER, then increments the stored counter, so this
    ''' record uses the value read and the next call gets the following number.
    ''' </summary>
    Private Sub IslemNoAl()
        Dim conn As New SqlConnection
        IslemNoAlindi = False
        Try
            conn = New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=YOUR_DB_PASSWORD") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)
            conn.Open()
            Dim cmd As New SqlCommand("select ISLEMNO from ADIGSABITLER", conn)
            Dim drIslem As SqlDataReader = cmd.ExecuteReader
            ' If the table has several rows, the last one read wins. With no rows ISLEMNO keeps
            ' its earlier value, yet the update still runs.
            While drIslem.Read
                ISLEMNO = drIslem.GetValue(0)
            End While
            drIslem.Close()
            conn.Close()

            Dim con As New SqlConnection
            Dim sqlcmd As String
            con.ConnectionString = (New SqlConnectionStringBuilder("persist security info=True;uid=ENTEGRE;password=YOUR_DB_PASSWORD") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString
            sqlcmd = "select ISLEMNO from ADIGSABITLER"
            Dim da As New SqlDataAdapter(sqlcmd, con)
            ' The increment runs on a second connection, opened after the first has been closed.
            Dim comm As New SqlCommand("UPDATE ADIGSABITLER SET ISLEMNO=ISLEMNO+1", con)
            con.Open()
            ' The counter is raised only after a successful read, because any exception during the
            ' read jumps straight to the Catch.
            comm.ExecuteNonQuery()
            con.Close()
            ' Reached only when both the read and the increment have succeeded.
            IslemNoAlindi = True
        Catch exm As Exception
            ' Only the first connection is disposed here. IslemNoAlindi stays False, so callers
            ' can tell that no number was obtained.
            conn.Dispose()
            MsgBox("Yeni kayıt için gerekli İşlem Numarası alınamadı. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

End Class
