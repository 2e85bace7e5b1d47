' Writes the current invoice from the form's binding sources into SQL Server: one STOKHAR row per
' stock line, the linked current-account movements through CariHareketYaz, and one Odeme
' payment-plan row. Every routine reads the invoice header from
' TBLSTOKHARDETBAGBindingSource.Current and the settings row from TBLSABITLERBindingSource.Current
' where it needs them. They share the ISLEMNO, DovizKuru, VardiyaNo and MUSKOD fields and the
' sqlbaglanti connection, so ISLEMNO must be set and the connection usable before any of them
' runs. The two insert routines report failure by setting AktarimHatasi and showing a message
' instead of rethrowing.
Imports System.Data.SqlClient
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

#Region "Tüm Fatura Tiplerine Ait Tablo Yazma İşlemleri"
    ''' <summary>
    ''' Reuses one insert command for every stock line, walking TBLSTOKHARBindingSource from first
    ''' row to last. No transaction is used, so rows inserted before a failure stay in STOKHAR.
    ''' </summary>
    Private Sub FaturaDetayYaz()
        Try
            ' The count is captured before the walk and the loop calls MoveNext once per pass, so
            ' every row is visited exactly once. A count of 0 skips the loop entirely.
            Dim sayi As Integer = Me.TBLSTOKHARBindingSource.Count
            Me.TBLSTOKHARBindingSource.MoveFirst()
            ' Only the @-prefixed values vary per line. The other columns get fixed literals
            ' written into VALUES, for example '01000000' for Departman and '+ Ürün' for StokTipi.
            Dim sqlkmt6 As New SqlCommand("insert into STOKHAR (IslemNo,IslemTuru,CariNo,CariKodu,CariAdi,StokKodu,StokAdi,Miktar,Birim,BirimMiktar,BirimFiyat,Iskonto1,Iskonto2,Iskonto3,Iskonto4,Tutar,SiparisNo,SiparisTarihi,Kdv,KdvTutari,IndirimTutari,SatirIskTut,FisTuru,GC,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,FaturaNo,FaturaTarihi,Satici,TopTutar,KDVHD,DovizTut,DovizCinsi,DovizKodu,DovizTutB,Depo,AnaBirimFiyat,FaturaMiktari,IslemNo2,OTVOrani,OTVTutari,KULNO,KULADI,SaticiAdi,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,AcikKapali,DovizBorc,DovizAlacak,IslemNo3,IslemNo4,TankKodu,TankAdi,TP,VardiyaKodu,TahsilatEH,km,Departman,SonTutar,SonTutarDov,SatMasrafTutari,SatIskTut1,SatIskTut2,SatIskTut3,SatIskTut4,AnaBirim,OtvBirimTutari,IlkBirimFiyat,VadeFarkliBirimFiyat,LifoFiyat,FifoFiyat,NFiyat,NFiyatDovBr,StokTipi,VardiyaNo,Markasi)" & _
                                            "values (@IslemNo,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@StokKodu,@StokAdi,@Miktar,@Birim,@BirimMiktar,@BirimFiyat,@Iskonto1,@Iskonto2,@Iskonto3,@Iskonto4,@Tutar,0,@SiparisTarihi,@Kdv,@KdvTutari,0,@SatirIskTut,@FisTuru,@GC,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@FaturaNo,@FaturaTarihi,@Satici,@TopTutar,@KDVHD,@DovizTut,@DovizCinsi,@DovizKodu,@DovizTutB,@Depo,@AnaBirimFiyat,@FaturaMiktari,0,0,0,@KULNO,@KULADI,@SaticiAdi,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,@AcikKapali,@DovizBorc,@DovizAlacak,0,0,'','',@TP,'99','H',0,'01000000',@SonTutar,@SonTutarDov,0,@SatIskTut1,@SatIskTut2,@SatIskTut3,@SatIskTut4,@AnaBirim,0,@IlkBirimFiyat,0,0,0,@NFiyat,@NFiyatDovBr,'+ Ürün',@VardiyaNo,'Genel')", sqlbaglanti)

            For i As Integer = 1 To sayi
                ' The header and settings rows are not moved inside the loop, so they give the
                ' same values on every pass. Only the stock-line row advances.
                Dim drvhrkttbagcurrent As DataRowView = Me.TBLSTOKHARDETBAGBindingSource.Current
                Dim drvsthrcurrent As DataRowView = Me.TBLSTOKHARBindingSource.Current
                Dim drvsbtlrcurrent As DataRowView = Me.TBLSABITLERBindingSource.Current
                ' Reloads the stock card table for this line's StokKodu on each pass.
                StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetir(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, drvsthrcurrent("StokKodu"))
                Dim drvskcurrent As DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current

                ' Parameters are added fresh on every pass. The Clear after ExecuteNonQuery is
                ' what keeps the second pass from adding duplicate names.
                sqlkmt6.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
                ' When PetrolSistemi is "E", the same switch also forces FisTuru "V", GC "C",
                ' FaturaNo 0 and TP "VS". Otherwise the line's own IslemTipi, GC and FisNo are
                ' used, with FisTuru "F" and TP "TF".
                If drvsbtlrcurrent("PetrolSistemi") = "E" Then sqlkmt6.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = "Ver.Satış" Else sqlkmt6.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = drvsthrcurrent("IslemTipi")
                sqlkmt6.Parameters.Add("@CariNo", SqlDbType.Int).Value = drvsthrcurrent("CariNo")
                sqlkmt6.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvsthrcurrent("CariKodu")
                sqlkmt6.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drvsthrcurrent("CariAdi")
                sqlkmt6.Parameters.Add("@StokKodu", SqlDbType.NVarChar).Value = drvsthrcurrent("StokKodu")
                sqlkmt6.Parameters.Add("@StokAdi", SqlDbType.NVarChar).Value = drvsthrcurrent("StokAdi")
                sqlkmt6.Parameters.Add("@Miktar", SqlDbType.Float).Value = drvsthrcurrent("Miktar")
                sqlkmt6.Parameters.Add("@Birim", SqlDbType.NVarChar).Value = drvsthrcurrent("Birim")
                ' This is the quantity per invoice unit. For example, Miktar 24 with FaturaMiktari
                ' 2 gives 12.
                sqlkmt6.Parameters.Add("@BirimMiktar", SqlDbType.Float).Value = drvsthrcurrent("Miktar") / drvsthrcurrent("FaturaMiktari")
                ' This is the undiscounted price per base quantity. For example, IsksizTutar 120
                ' over Miktar 24 gives 5. The same value goes to AnaBirimFiyat and, divided by the
                ' rate, to DovizTutB.
                sqlkmt6.Parameters.Add("@BirimFiyat", SqlDbType.Float).Value = drvsthrcurrent("IsksizTutar") / drvsthrcurrent("Miktar")
                sqlkmt6.Parameters.Add("@Iskonto1", SqlDbType.Float).Value = drvsthrcurrent("Isk1")
                sqlkmt6.Parameters.Add("@Iskonto2", SqlDbType.Float).Value = drvsthrcurrent("Isk2")
                sqlkmt6.Parameters.Add("@Iskonto3", SqlDbType.Float).Value = drvsthrcurrent("Isk3")
                sqlkmt6.Parameters.Add("@Iskonto4", SqlDbType.Float).Value = drvsthrcurrent("Isk4")
                sqlkmt6.Parameters.Add("@Tutar", SqlDbType.Float).Value = drvsthrcurrent("IsksizTutar")
                ' Both the order date and the invoice date take the header's IslemTarihi.
                sqlkmt6.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = drvhrkttbagcurrent("IslemTarihi")
                sqlkmt6.Parameters.Add("@Kdv", SqlDbType.Float).Value = drvsthrcurrent("KdvOrani")
                sqlkmt6.Parameters.Add("@KdvTutari", SqlDbType.Float).Value = drvsthrcurrent("KdvTutar")
                sqlkmt6.Parameters.Add("@SatirIskTut", SqlDbType.Float).Value = drvsthrcurrent("SatirIskTutar")
                If drvsbtlrcurrent("PetrolSistemi") = "E" Then sqlkmt6.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = "V" Else sqlkmt6.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = "F"
                If drvsbtlrcurrent("PetrolSistemi") = "E" Then sqlkmt6.Parameters.Add("@GC", SqlDbType.NVarChar).Value = "C" Else sqlkmt6.Parameters.Add("@GC", SqlDbType.NVarChar).Value = drvsthrcurrent("GC")
                sqlkmt6.Parameters.Add("@EkIskTut1", SqlDbType.Float).Value = 0
                sqlkmt6.Parameters.Add("@EkIskTut2", SqlDbType.Float).Value = 0
                sqlkmt6.Parameters.Add("@EkIskTut3", SqlDbType.Float).Value = 0
                sqlkmt6.Parameters.Add("@EkIskTutTop", SqlDbType.Float).Value = drvsthrcurrent("EkIskTutar")
                If drvsbtlrcurrent("PetrolSistemi") = "E" Then sqlkmt6.Parameters.Add("@FaturaNo", SqlDbType.Int).Value = 0 Else sqlkmt6.Parameters.Add("@FaturaNo", SqlDbType.Int).Value = drvsthrcurrent("FisNo")
                sqlkmt6.Parameters.Add("@FaturaTarihi", SqlDbType.DateTime).Value = drvhrkttbagcurrent("IslemTarihi")
                sqlkmt6.Parameters.Add("@Satici", SqlDbType.NVarChar).Value = drvsbtlrcurrent("VSaticiKodu")
                sqlkmt6.Parameters.Add("@TopTutar", SqlDbType.Float).Value = drvsthrcurrent("GenelTutar")
                sqlkmt6.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = drvhrkttbagcurrent("KdvHD")
                ' Currency amounts divide the local amount by DovizKuru. For example, GenelTutar
                ' 300 at rate 30 gives 10. If() evaluates only the chosen branch, so a zero rate
                ' yields 0 without dividing.
                sqlkmt6.Parameters.Add("@DovizTut", SqlDbType.Float).Value = If(DovizKuru <> 0, drvsthrcurrent("GenelTutar") / DovizKuru, 0)
                sqlkmt6.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
                sqlkmt6.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = drvsbtlrcurrent("VDovizKodu")
                sqlkmt6.Parameters.Add("@DovizTutB", SqlDbType.Float).Value = If(DovizKuru <> 0, (drvsthrcurrent("IsksizTutar") / drvsthrcurrent("Miktar")) / DovizKuru, 0)
                sqlkmt6.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = drvsbtlrcurrent("VDepoAdi")
                sqlkmt6.Parameters.Add("@AnaBirimFiyat", SqlDbType.Float).Value = drvsthrcurrent("IsksizTutar") / drvsthrcurrent("Miktar")
                sqlkmt6.Parameters.Add("@FaturaMiktari", SqlDbType.Float).Value = drvsthrcurrent("FaturaMiktari")
                sqlkmt6.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
                sqlkmt6.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
                sqlkmt6.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = drvsbtlrcurrent("VSaticiAdi")
                sqlkmt6.Parameters.Add("@AltIskYuzde1", SqlDbType.Float).Value = drvsthrcurrent("EkIsk1")
                sqlkmt6.Parameters.Add("@AltIskYuzde2", SqlDbType.Float).Value = drvsthrcurrent("EkIsk2")
                sqlkmt6.Parameters.Add("@AltIskYuzde3", SqlDbType.Float).Value = drvsthrcurrent("EkIsk3")
                sqlkmt6.Parameters.Add("@AcikKapali", SqlDbType.NVarChar).Value = drvhrkttbagcurrent("AcikKapali")

                ' Satış and Alış İade put the currency total on the debit side; every other type
                ' puts it on the credit side. FaturaOdemePlaniYaz applies the same split to Borc
                ' and Alacak.
                If drvhrkttbagcurrent("IslemTipi") = "Satış" Or drvhrkttbagcurrent("IslemTipi") = "Alış İade" Then
                    sqlkmt6.Parameters.Add("@DovizBorc", SqlDbType.Float).Value = If(DovizKuru <> 0, drvsthrcurrent("GenelTutar") / DovizKuru, 0)
                    sqlkmt6.Parameters.Add("@DovizAlacak", SqlDbType.Float).Value = 0
                Else
                    sqlkmt6.Parameters.Add("@DovizBorc", SqlDbType.Float).Value = 0
                    sqlkmt6.Parameters.Add("@DovizAlacak", SqlDbType.Float).Value = If(DovizKuru <> 0, drvsthrcurrent("GenelTutar") / DovizKuru, 0)
                End If

                sqlkmt6.Parameters.Add("@SonTutar", SqlDbType.Float).Value = drvsthrcurrent("GenelTutar")
                sqlkmt6.Parameters.Add("@SonTutarDov", SqlDbType.Float).Value = If(DovizKuru <> 0, drvsthrcurrent("GenelTutar") / DovizKuru, 0)
                sqlkmt6.Parameters.Add("@SatIskTut1", SqlDbType.Float).Value = 0
                sqlkmt6.Parameters.Add("@SatIskTut2", SqlDbType.Float).Value = 0
                sqlkmt6.Parameters.Add("@SatIskTut3", SqlDbType.Float).Value = 0
                sqlkmt6.Parameters.Add("@SatIskTut4", SqlDbType.Float).Value = 0
                sqlkmt6.Parameters.Add("@AnaBirim", SqlDbType.NVarChar).Value = drvsthrcurrent("Birim")
                If drvsbtlrcurrent("PetrolSistemi") = "E" Then sqlkmt6.Parameters.Add("@TP", SqlDbType.NVarChar).Value = "VS" Else sqlkmt6.Parameters.Add("@TP", SqlDbType.NVarChar).Value = "TF"
                sqlkmt6.Parameters.Add("@IlkBirimFiyat", SqlDbType.Float).Value = drvsthrcurrent("KdvsizBirimFiyat")
                ' Unlike BirimFiyat, this price is per invoice unit. For example, 120 over
                ' FaturaMiktari 2 gives 60.
                sqlkmt6.Parameters.Add("@NFiyat", SqlDbType.Float).Value = drvsthrcurrent("IsksizTutar") / drvsthrcurrent("FaturaMiktari")
                sqlkmt6.Parameters.Add("@NFiyatDovBr", SqlDbType.Float).Value = If(DovizKuru <> 0, (drvsthrcurrent("IsksizTutar") / drvsthrcurrent("FaturaMiktari")) / DovizKuru, 0)
                sqlkmt6.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
                ' Each line is inserted immediately, one statement per row.
                sqlkmt6.ExecuteNonQuery()
                sqlkmt6.Parameters.Clear()
                Me.TBLSTOKHARBindingSource.MoveNext()
            Next
            ' This is reached only when every line was written. An exception jumps straight to
            ' Catch and leaves the stock card filter in place.
            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        Catch ex As Exception
            ' The error is swallowed here, so callers must check AktarimHatasi to learn that the
            ' detail write failed.
            AktarimHatasi = True
            MsgBox("Yeni Fatura Detay Kalemi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

    ''' <summary>
    ''' Selects the CariIslemler rows whose PocketIslemNo matches the header and calls
    ''' CariHareketYaz once for each. There is no exception handler in this routine, and the filter
    ''' is left applied afterwards.
    ''' </summary>
    Private Sub FaturaBagliCariHareketlerAktar()
        Dim drvstharbtcurrent As DataRowView = Me.TBLSTOKHARDETBAGBindingSource.Current
        ' The value is concatenated into the filter expression as is. For example, PocketIslemNo
        ' 57 yields "PocketIslemNo=57".
        CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo=" & drvstharbtcurrent("PocketIslemNo")
        Dim sayi As Integer = CariIslemler.TBLCARIISLEMLERBindingSource.Count
        ' With no matching rows, MoveFirst and the loop are both skipped.
        If sayi > 0 Then
            CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
            For i As Integer = 1 To sayi
                Dim drvccurrentrow As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.Current
                ' MUSKOD is a shared field, so it holds this row's CariKodu while CariHareketYaz
                ' runs for that row.
                MUSKOD = drvccurrentrow("CariKodu")
                CariHareketYaz()
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes a single payment-plan row for the whole invoice total, due VadeGun days after the
    ''' invoice date.
    ''' </summary>
    Private Sub FaturaOdemePlaniYaz()
        ' The picker only holds the computed date. Its Value rejects dates outside MinDate and
        ' MaxDate by throwing, and the Catch below handles that.
        Dim dtpodeme As New DateTimePicker
        Try
            Dim sqlkmt8 As New SqlCommand("insert into Odeme (IslemNo,Tarih,Tutar,Aciklama,Durum,CariNo,CariKodu,CariAdi,Borc,Alacak,Bakiye,ValorB,ValorA,NoNo,KULNO,KULADI,BAAcikla,Departman,KayitDuzeyi,SiraNo,Modul)" & _
                "values (@IslemNo,@Tarih,@Tutar,@Aciklama,@Durum,@CariNo,@CariKodu,@CariAdi,@Borc,@Alacak,0,0,0,0,@KULNO,@KULADI,@BAAcikla,'01000000',0,1,'001')", sqlbaglanti)
            Dim drvsthrttrcurrent As DataRowView = Me.TBLSTOKHARDETBAGBindingSource.Current
            sqlkmt8.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
            dtpodeme.Value = drvsthrttrcurrent("IslemTarihi")
            ' A VadeGun of 30 moves the due date 30 days past IslemTarihi. A VadeGun of 0 keeps
            ' the invoice date.
            dtpodeme.Value = dtpodeme.Value.AddDays(drvsthrttrcurrent("VadeGun"))
            sqlkmt8.Parameters.Add("@Tarih", SqlDbType.DateTime).Value = dtpodeme.Value
            sqlkmt8.Parameters.Add("@Tutar", SqlDbType.Float).Value = drvsthrttrcurrent("GenelTutar")
            sqlkmt8.Parameters.Add("@Aciklama", SqlDbType.NVarChar).Value = ""
            sqlkmt8.Parameters.Add("@CariNo", SqlDbType.Int).Value = drvsthrttrcurrent("CariNo")
            sqlkmt8.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drvsthrttrcurrent("CariKodu")
            sqlkmt8.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drvsthrttrcurrent("CariAdi")
            ' Sales and purchase returns become a debit entry with Durum "B"; all other types
            ' become a credit entry with Durum "A". In both cases the amount is the full
            ' GenelTutar.
            If drvsthrttrcurrent("IslemTipi") = "Satış" Or drvsthrttrcurrent("IslemTipi") = "Alış İade" Then
                sqlkmt8.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "B"
                sqlkmt8.Parameters.Add("@Borc", SqlDbType.Float).Value = drvsthrttrcurrent("GenelTutar")
                sqlkmt8.Parameters.Add("@Alacak", SqlDbType.Float).Value = 0
            Else
                sqlkmt8.Parameters.Add("@Durum", SqlDbType.NVarChar).Value = "A"
                sqlkmt8.Parameters.Add("@Borc", SqlDbType.Float).Value = 0
                sqlkmt8.Parameters.Add("@Alacak", SqlDbType.Float).Value = drvsthrttrcurrent("GenelTutar")
            End If
            sqlkmt8.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            sqlkmt8.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
            ' The transaction type text itself is stored as the debit/credit description.
            sqlkmt8.Parameters.Add("@BAAcikla", SqlDbType.NVarChar).Value = drvsthrttrcurrent("IslemTipi")
            sqlkmt8.ExecuteNonQuery()
        Catch ex As Exception
            ' Same failure convention as the detail write: set the flag, show the message, do not
            ' rethrow.
            AktarimHatasi = True
            MsgBox("Yeni Faturaya ait ödeme planı Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")
        End Try
    End Sub

#End Region

End Class
