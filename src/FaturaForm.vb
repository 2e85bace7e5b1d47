' Copies the invoice currently selected on the form into the order tables on SQL Server.
' YeniSiparisYaz inserts one header row into SIPARISHARDETBAG, built from the current header
' record and the current settings record, and then calls YeniSiparisDetayYaz. YeniSiparisDetayYaz
' walks the line-item binding source from its first row and inserts one SIPARISHAR row per item.
' Both methods share the connection sqlbaglanti, the form-level ISLEMNO, VardiyaNo, AdresNo and
' DovizKuru values, and the user chosen in the Login form's combo box. Errors are caught inside
' each method, which sets AktarimHatasi and shows a message instead of throwing, so callers must
' check that flag.
Imports System.Data.SqlClient
Imports M3PosDllNet
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    ' Yeni Sipariş Kayıt Edilir
    Private Sub YeniSiparisYaz()
        ' Any failure in this block lands in the catch below, including a missing column, a value
        ' that cannot be converted to its parameter type, or a database error, and the detail
        ' writer is then never called.
        Try
            Dim Fisturu As String                                              ' Alınan-Verilen Fiş Türünün Belirlendiği Değişken
            Dim GcTuru As String                                               ' Gelen-Giden Fatura Türünün Belirlendiği Değişken
            ' The column list and the values list must stay in the same order and count. Each
            ' @name is bound by name below, so every placeholder needs a matching Parameters.Add
            ' before ExecuteNonQuery runs.
            Dim cmd As New SqlCommand("insert into SIPARISHARDETBAG (IslemNo,SiparisNo,SiparisNumarasi,IslemTuru,CariNo,CariKodu,CariAdi,KdvTutari,Tutar,SiparisTarihi,SiparisGecerlilikSuresi,TeslimTarihi,FisTuru,GC,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,MasrafToplami,KDVHD,SaticiKodu,SaticiAdi,DovizTut,DovizKodu,BelgeNo,OzelKod1,OzelKod2,OzelKod3,IslemTipi,Ack1,Ack2,Ack3,Ack4,FaturaOPlanGunu,Depo,GunAy,OpsiyonGunu,AcikKapali,FYaz,YaziciCount,SecimEH,IslemNo2,IslemNo3,IslemNo4,VardiyaNo,VardiyaKodu,VardiyaDurumu,Departman,IsIstasyonKodu,IsIstasyonAdi,OdemeBilgisi,FaturaAdresNo,SevkAdresNo,SiparisDurumu,Durumu,UstAlt,SiparisYazisi,Kalan,KULNO,KULADI)values (@IslemNo,@SiparisNo,@SiparisNumarasi,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@KdvTutari,@Tutar,@SiparisTarihi,@SiparisGecerlilikSuresi,@TeslimTarihi,@FisTuru,@GC,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,@MasrafToplami,@KDVHD,@SaticiKodu,@SaticiAdi,@DovizTut,@DovizKodu,@BelgeNo,@OzelKod1,@OzelKod2,@OzelKod3,@IslemTipi,@Ack1,@Ack2,@Ack3,@Ack4,@FaturaOPlanGunu,@Depo,@GunAy,@OpsiyonGunu,@AcikKapali,@FYaz,@YaziciCount,@SecimEH,@IslemNo2,@IslemNo3,@IslemNo4,@VardiyaNo,@VardiyaKodu,@VardiyaDurumu,@Departman,@IsIstasyonKodu,@IsIstasyonAdi,@OdemeBilgisi,@FaturaAdresNo,@SevkAdresNo,@SiparisDurumu,@Durumu,@UstAlt,@SiparisYazisi,@Kalan,@KULNO,@KULADI)", sqlbaglanti)
            ' Current is the row at the binding source's position, so the method writes whichever
            ' header record and settings record are selected at the moment it is called.
            Dim drview As DataRowView = TBLSTOKHARDETBAGBindingSource.Current      ' TBLSTOKHARDETBAGBindingSource.Current kısmındaki bilgiler drview değişkenine aktarılır
            Dim drviewsabit As DataRowView = TBLSABITLERBindingSource.Current      ' TBLSABITLERBindingSource.Current kısmındaki bilgiler drviewsabit değişkenine aktarılır

            ' The same ISLEMNO is written on every detail row as well, and that shared value is
            ' what ties the header to its lines.
            cmd.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO

            ' The header's FisNo fills both SiparisNo and SiparisNumarasi, and the detail rows
            ' copy the same FisNo into their own SiparisNo.
            cmd.Parameters.Add("@SiparisNo", SqlDbType.Int).Value = drview.Item("FisNo")
            cmd.Parameters.Add("@SiparisNumarasi", SqlDbType.Int).Value = drview.Item("FisNo")
            cmd.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = drview.Item("IslemTipi")
            cmd.Parameters.Add("@CariNo", SqlDbType.Int).Value = drview.Item("CariNo")
            cmd.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drview.Item("CariKodu")
            cmd.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drview.Item("CariAdi")
            cmd.Parameters.Add("@KdvTutari", SqlDbType.Money).Value = drview.Item("KdvTutar")
            cmd.Parameters.Add("@Tutar", SqlDbType.Money).Value = drview.Item("GenelTutar")
            cmd.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = drview.Item("IslemTarihi")
            ' The validity column receives the transaction date itself, so validity and order date
            ' are equal on every row written here.
            cmd.Parameters.Add("@SiparisGecerlilikSuresi", SqlDbType.DateTime).Value = drview.Item("IslemTarihi")
            ' The delivery date is taken from IrsaliyeTarihi rather than from the transaction
            ' date.
            cmd.Parameters.Add("@TeslimTarihi", SqlDbType.DateTime).Value = drview.Item("IrsaliyeTarihi")

            ' Only the exact text "Alınan" selects A and G. Every other value, including a
            ' differently spelled one, falls through to V and C.
            If drview.Item("IslemTipi") = "Alınan" Then
                Fisturu = "A"
                GcTuru = "G"
            Else
                Fisturu = "V"
                GcTuru = "C"
            End If

            cmd.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = Fisturu
            cmd.Parameters.Add("@GC", SqlDbType.NVarChar).Value = GcTuru
            ' Discount amounts go into the EkIskTut columns while the matching percentages EkIsk1
            ' to EkIsk3 go into the AltIskYuzde columns, so the header keeps both forms.
            cmd.Parameters.Add("@EkIskTut1", SqlDbType.Money).Value = drview.Item("EkIsk1Tutar")
            cmd.Parameters.Add("@EkIskTut2", SqlDbType.Money).Value = drview.Item("EkIsk2Tutar")
            cmd.Parameters.Add("@EkIskTut3", SqlDbType.Money).Value = drview.Item("EkIsk3Tutar")
            cmd.Parameters.Add("@EkIskTutTop", SqlDbType.Money).Value = drview.Item("EkIskTutar")
            cmd.Parameters.Add("@AltIskYuzde1", SqlDbType.Money).Value = drview.Item("EkIsk1")
            cmd.Parameters.Add("@AltIskYuzde2", SqlDbType.Money).Value = drview.Item("EkIsk2")
            cmd.Parameters.Add("@AltIskYuzde3", SqlDbType.Money).Value = drview.Item("EkIsk3")
            ' Expenses are always written as zero here.
            cmd.Parameters.Add("@MasrafToplami", SqlDbType.Money).Value = 0
            cmd.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = drview.Item("KdvHD")
            ' Seller, currency code and depot come from the settings record, not from the invoice.
            ' The same three sources are reused for every detail line.
            cmd.Parameters.Add("@SaticiKodu", SqlDbType.NVarChar).Value = drviewsabit.Item("VSaticiKodu")
            cmd.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = drviewsabit.Item("VSaticiAdi")
            ' The If operator evaluates only the chosen branch, so a zero rate yields 0 without
            ' dividing. For example, GenelTutar 1000 and DovizKuru 25 give 40.
            cmd.Parameters.Add("@DovizTut", SqlDbType.Money).Value = If(DovizKuru <> 0, drview.Item("GenelTutar") / DovizKuru, 0)
            cmd.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = drviewsabit.Item("VDovizKodu")
            ' The document number, special codes and transaction type are written as empty text.
            cmd.Parameters.Add("@BelgeNo", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@OzelKod1", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@OzelKod2", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@OzelKod3", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@IslemTipi", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@Ack1", SqlDbType.NVarChar).Value = drview.Item("Aciklama1")
            cmd.Parameters.Add("@Ack2", SqlDbType.NVarChar).Value = drview.Item("Aciklama2")
            cmd.Parameters.Add("@Ack3", SqlDbType.NVarChar).Value = drview.Item("Aciklama3")
            cmd.Parameters.Add("@Ack4", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@FaturaOPlanGunu", SqlDbType.Int).Value = drview.Item("VadeGun")
            cmd.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = drviewsabit.Item("VDepoAdi")
            ' These are fixed constants written on every header: "Gün", "A", "B", print count 0
            ' and "H".
            cmd.Parameters.Add("@GunAy", SqlDbType.NVarChar).Value = "Gün"
            cmd.Parameters.Add("@OpsiyonGunu", SqlDbType.Int).Value = 0
            cmd.Parameters.Add("@AcikKapali", SqlDbType.NVarChar).Value = "A"
            cmd.Parameters.Add("@FYaz", SqlDbType.NVarChar).Value = "B"
            cmd.Parameters.Add("@YaziciCount", SqlDbType.Int).Value = 0
            cmd.Parameters.Add("@SecimEH", SqlDbType.NVarChar).Value = "H"
            cmd.Parameters.Add("@IslemNo2", SqlDbType.Int).Value = 0
            cmd.Parameters.Add("@IslemNo3", SqlDbType.Int).Value = 0
            cmd.Parameters.Add("@IslemNo4", SqlDbType.Int).Value = 0
            ' VardiyaNo comes from the form, while the shift code "99", department "01000000" and
            ' station "01"/"Merkez" are hard-coded. The detail rows repeat the same shift code and
            ' department.
            cmd.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
            cmd.Parameters.Add("@VardiyaKodu", SqlDbType.NVarChar).Value = "99"
            cmd.Parameters.Add("@VardiyaDurumu", SqlDbType.NVarChar).Value = "Bekliyor"
            cmd.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = "01000000"
            cmd.Parameters.Add("@IsIstasyonKodu", SqlDbType.NVarChar).Value = "01"
            cmd.Parameters.Add("@IsIstasyonAdi", SqlDbType.NVarChar).Value = "Merkez"
            cmd.Parameters.Add("@OdemeBilgisi", SqlDbType.NVarChar).Value = ""
            ' The same AdresNo fills both the invoice address and the shipping address columns.
            cmd.Parameters.Add("@FaturaAdresNo", SqlDbType.Int).Value = AdresNo
            cmd.Parameters.Add("@SevkAdresNo", SqlDbType.Int).Value = AdresNo
            cmd.Parameters.Add("@SiparisDurumu", SqlDbType.NVarChar).Value = ""
            ' New headers always start with Durumu "Açık", UstAlt "U" and Kalan 100.
            cmd.Parameters.Add("@Durumu", SqlDbType.NVarChar).Value = "Açık"
            cmd.Parameters.Add("@UstAlt", SqlDbType.NVarChar).Value = ("U")
            cmd.Parameters.Add("@SiparisYazisi", SqlDbType.NVarChar).Value = ("Siparişimiz aşağıda sunulmuştur.   Çalışmalarınızda başarılar dileriz.  ")
            cmd.Parameters.Add("@Kalan", SqlDbType.Int).Value = (100)
            ' The user number and name are read live from the Login form's combo box, so that form
            ' must still hold the selected user. SelectedValue must also convert to an integer.
            cmd.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
            cmd.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
            ' The command runs on sqlbaglanti, which must already be open, because nothing here
            ' opens or closes it.
            cmd.ExecuteNonQuery()                                                  ' Yapılan Komutun Çalıştırılması
            ' Lines are written only after the header insert has succeeded. An exception above
            ' skips this call entirely.
            YeniSiparisDetayYaz()                                                  ' YeniSiparisDetayYaz Yazılır
        Catch ex As Exception
            ' The exception is discarded, and AktarimHatasi is the only signal a caller gets. The
            ' same connection message is shown whatever the actual cause was.
            AktarimHatasi = True
            MsgBox("Yeni Sipariş Modülü Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")   ' Hata Olursa Uyarı Verilir
        End Try
    End Sub

    ' Yeni Sipariş Detayı Kayıt Edilir
    Private Sub YeniSiparisDetayYaz()

        Try
            Dim cmd As SqlCommand                                     ' cmd kısmının SqlCommand olduğu tanımlanır
            Dim FisTuru As String                                     ' A veya V Fiş Türünün Belirlendiği Değer
            Dim GFisTuru As String                                    ' G veya C Gelen Giden Fatura Türünün Belirlendiği Değer
            ' The item count is captured before looping and fixes how many passes run. With zero
            ' items, no detail row is inserted.
            Dim Kayitsayisi As Integer = TBLSTOKHARBindingSource.Count   ' Kayıt Sayısı Stoklar SayısıKadar Olur
            Dim i As Integer                                          ' i=Integer Olarak Tanımlanır
            ' Resetting the position makes the walk start at the first item regardless of where
            ' the user left the grid. MoveNext at the end of each pass then advances it.
            TBLSTOKHARBindingSource.MoveFirst()                       ' TBLSTOKHARBindingSource.MoveFirst() Kısmı Kullanılır
            ' One command object is reused for every line. Parameters are re-added on each pass
            ' and cleared after each execute, so every pass starts with an empty collection rather
            ' than a second set of the same names.
            cmd = New SqlCommand("insert into SIPARISHAR (IslemNo,IslemTuru,CariNo,CariKodu,CariAdi,StokNo,StokKodu,StokAdi,Miktar,FaturaMiktari,Birim,BirimFiyat,BirimMiktar,AnaBirim,AnaBirimFiyat,Iskonto1,Iskonto2,Iskonto3,Iskonto4,SatIskTut1,SatIskTut2,SatIskTut3,SatIskTut4,SatirIskTut,IndirimTutari,AltIskYuzde1,AltIskYuzde2,AltIskYuzde3,EkIskTut1,EkIskTut2,EkIskTut3,EkIskTutTop,Tutar,SiparisNo,SiparisDetayNumarasi,SiparisTarihi,Kdv,KdvTutari,FisTuru,GC,Satici,SaticiAdi,TopTutar,KDVHD,DovizTut,DovizCinsi,DovizKodu,DovizTutB,Depo,OTVOrani,OTVTutari,IslemNo2,IslemNo3,IslemNo4,VardiyaNo,VardiyaKodu,Departman,SonTutar,SonTutarDov,SatMasrafTutari,OtvBirimTutari,LifoFiyat,FifoFiyat,NFiyat,NFiyatDovBr,StokTipi,Markasi,SiraNo,KalanMiktar,KULNO,KULADI,Durumu,UpdateKulNo,UpdateKulAdi)values (@IslemNo,@IslemTuru,@CariNo,@CariKodu,@CariAdi,@StokNo,@StokKodu,@StokAdi,@Miktar,@FaturaMiktari,@Birim,@BirimFiyat,@BirimMiktar,@AnaBirim,@AnaBirimFiyat,@Iskonto1,@Iskonto2,@Iskonto3,@Iskonto4,@SatIskTut1,@SatIskTut2,@SatIskTut3,@SatIskTut4,@SatirIskTut,@IndirimTutari,@AltIskYuzde1,@AltIskYuzde2,@AltIskYuzde3,@EkIskTut1,@EkIskTut2,@EkIskTut3,@EkIskTutTop,@Tutar,@SiparisNo,@SiparisDetayNumarasi,@SiparisTarihi,@Kdv,@KdvTutari,@FisTuru,@GC,@Satici,@SaticiAdi,@TopTutar,@KDVHD,@DovizTut,@DovizCinsi,@DovizKodu,@DovizTutB,@Depo,@OTVOrani,@OTVTutari,@IslemNo2,@IslemNo3,@IslemNo4,@VardiyaNo,@VardiyaKodu,@Departman,@SonTutar,@SonTutarDov,@SatMasrafTutari,@OtvBirimTutari,@LifoFiyat,@FifoFiyat,@NFiyat,@NFiyatDovBr,@StokTipi,@Markasi,@SiraNo,@KalanMiktar,@KULNO,@KULADI,@Durumu,@UpdateKulNo,@UpdateKulAdi)", sqlbaglanti)
            For i = 1 To Kayitsayisi                                   ' Kayıt Sayısı Kadar Döngüde Dön Yaz.
                ' The header and settings binding sources are never moved inside the loop, so
                ' every line receives the same header and settings values.
                Dim drview As DataRowView = TBLSTOKHARDETBAGBindingSource.Current            ' TBLSTOKHARDETBAGBindingSource.Current kısmındaki bilgiler drview değişkenine aktarılır
                Dim drview2 As DataRowView = TBLSTOKHARBindingSource.Current                 ' TBLSTOKHARBindingSource.Current kısmındaki bilgiler drview2 değişkenine aktarılır
                Dim drviewsabit As DataRowView = TBLSABITLERBindingSource.Current            ' TBLSABITLERBindingSource.Current kısmındaki bilgiler drviewsabit değişkenine aktarılır
                ' StokGetir fills the stock card table for this line's StokKodu on the
                ' StokKartlari form. The card is then read from that form's binding source
                ' Current, which must hold the matching card when AnaBirim is read below.
                StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetir(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, drview2.Item("StokKodu"))
                Dim drview3 As DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current ' StokKartlari.TBLSTOKKARTLARIBindingSource.Current diki Bilgiler drview3 e aktarılır
                cmd.Parameters.Add("@IslemNo", SqlDbType.Int).Value = ISLEMNO
                cmd.Parameters.Add("@IslemTuru", SqlDbType.NVarChar).Value = drview2.Item("IslemTipi")
                cmd.Parameters.Add("@CariNo", SqlDbType.Int).Value = drview.Item("CariNo")
                cmd.Parameters.Add("@CariKodu", SqlDbType.NVarChar).Value = drview2.Item("CariKodu")
                cmd.Parameters.Add("@CariAdi", SqlDbType.NVarChar).Value = drview2.Item("CariAdi")
                ' StokNo is always 0, so the line identifies its stock only by StokKodu and
                ' StokAdi.
                cmd.Parameters.Add("@StokNo", SqlDbType.Int).Value = 0
                cmd.Parameters.Add("@StokKodu", SqlDbType.NVarChar).Value = drview2.Item("StokKodu")
                cmd.Parameters.Add("@StokAdi", SqlDbType.NVarChar).Value = drview2.Item("StokAdi")
                cmd.Parameters.Add("@Miktar", SqlDbType.Money).Value = drview2.Item("Miktar")
                cmd.Parameters.Add("@FaturaMiktari", SqlDbType.Money).Value = drview2.Item("FaturaMiktari")
                cmd.Parameters.Add("@Birim", SqlDbType.NVarChar).Value = drview2.Item("Birim")
                ' The unit price is the pre-discount amount divided by quantity. For example,
                ' IsksizTutar 500 and Miktar 4 give 125.
                cmd.Parameters.Add("@BirimFiyat", SqlDbType.Money).Value = (drview2.Item("IsksizTutar") / drview2.Item("Miktar"))
                ' For example, Miktar 12 and FaturaMiktari 2 give 6.
                cmd.Parameters.Add("@BirimMiktar", SqlDbType.Money).Value = (drview2.Item("Miktar") / drview2.Item("FaturaMiktari"))
                ' BirimMiktar= Miktar/FaturaMiktarı olacak
                cmd.Parameters.Add("@AnaBirim", SqlDbType.NVarChar).Value = drview3.Item("AnaBirim")
                ' AnaBirimFiyat uses the same quotient as BirimFiyat, so the two columns always
                ' hold equal values.
                cmd.Parameters.Add("@AnaBirimFiyat", SqlDbType.Money).Value = (drview2.Item("IsksizTutar") / drview2.Item("Miktar"))
                ' The line discount rates Isk1 to Isk4 are copied, but their per-discount amount
                ' columns are fixed at 0. Only the combined SatirIskTutar amount is stored.
                cmd.Parameters.Add("@Iskonto1", SqlDbType.Money).Value = drview2.Item("Isk1")
                cmd.Parameters.Add("@Iskonto2", SqlDbType.Money).Value = drview2.Item("Isk2")
                cmd.Parameters.Add("@Iskonto3", SqlDbType.Money).Value = drview2.Item("Isk3")
                cmd.Parameters.Add("@Iskonto4", SqlDbType.Money).Value = drview2.Item("Isk4")
                cmd.Parameters.Add("@SatIskTut1", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@SatIskTut2", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@SatIskTut3", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@SatIskTut4", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@SatirIskTut", SqlDbType.Money).Value = drview2.Item("SatirIskTutar")
                cmd.Parameters.Add("@IndirimTutari", SqlDbType.Money).Value = 0
                ' As with line discounts, the extra-discount percentages are copied and the
                ' individual amounts are zero. Only the total EkIskTutar is kept.
                cmd.Parameters.Add("@AltIskYuzde1", SqlDbType.Money).Value = drview2.Item("EkIsk1")
                cmd.Parameters.Add("@AltIskYuzde2", SqlDbType.Money).Value = drview2.Item("EkIsk2")
                cmd.Parameters.Add("@AltIskYuzde3", SqlDbType.Money).Value = drview2.Item("EkIsk3")
                cmd.Parameters.Add("@EkIskTut1", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@EkIskTut2", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@EkIskTut3", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@EkIskTutTop", SqlDbType.Money).Value = drview2.Item("EkIskTutar")
                ' Tutar holds the pre-discount amount IsksizTutar, while TopTutar and SonTutar
                ' below both receive GenelTutar.
                cmd.Parameters.Add("@Tutar", SqlDbType.Money).Value = drview2.Item("IsksizTutar")
                cmd.Parameters.Add("@SiparisNo", SqlDbType.Int).Value = drview.Item("FisNo")
                ' SiparisDetayNumarasi is always the fixed text "BAK".
                cmd.Parameters.Add("@SiparisDetayNumarasi", SqlDbType.NVarChar).Value = "BAK"
                cmd.Parameters.Add("@SiparisTarihi", SqlDbType.DateTime).Value = drview.Item("IslemTarihi")
                cmd.Parameters.Add("@Kdv", SqlDbType.Money).Value = drview2.Item("KdvOrani")
                cmd.Parameters.Add("@KdvTutari", SqlDbType.Money).Value = drview2.Item("KdvTutar")
                ' The test reads the header row, not the line, so every line gets the header's A/G
                ' or V/C pair.
                If drview.Item("IslemTipi") = "Alınan" Then
                    FisTuru = "A"
                    GFisTuru = "G"
                Else
                    FisTuru = "V"
                    GFisTuru = "C"
                End If

                cmd.Parameters.Add("@FisTuru", SqlDbType.NVarChar).Value = FisTuru
                cmd.Parameters.Add("@GC", SqlDbType.NVarChar).Value = GFisTuru
                cmd.Parameters.Add("@Satici", SqlDbType.NVarChar).Value = drviewsabit.Item("VSaticiKodu")
                cmd.Parameters.Add("@SaticiAdi", SqlDbType.NVarChar).Value = drviewsabit.Item("VSaticiAdi")
                cmd.Parameters.Add("@TopTutar", SqlDbType.Money).Value = drview2.Item("GenelTutar")
                cmd.Parameters.Add("@KDVHD", SqlDbType.NVarChar).Value = drview.Item("KdvHD")
                ' Uses the same zero-rate guard as the header. GenelTutar 250 and DovizKuru 25
                ' give 10, and a zero rate gives 0.
                cmd.Parameters.Add("@DovizTut", SqlDbType.Money).Value = If(DovizKuru <> 0, drview2.Item("GenelTutar") / DovizKuru, 0)
                ' DovizCinsi is always 1.
                cmd.Parameters.Add("@DovizCinsi", SqlDbType.Int).Value = 1
                cmd.Parameters.Add("@DovizKodu", SqlDbType.NVarChar).Value = drviewsabit.Item("VDovizKodu")
                ' This is the unit price converted with the rate. With IsksizTutar 500, Miktar 4
                ' and DovizKuru 25, the unit price is 125 and the result is 5.
                cmd.Parameters.Add("@DovizTutB", SqlDbType.Money).Value = If(DovizKuru <> 0, (drview2.Item("IsksizTutar") / drview2.Item("Miktar")) / DovizKuru, 0)
                cmd.Parameters.Add("@Depo", SqlDbType.NVarChar).Value = drviewsabit.Item("VDepoAdi")
                cmd.Parameters.Add("@OTVOrani", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@OTVTutari", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@IslemNo2", SqlDbType.Int).Value = 0
                cmd.Parameters.Add("@IslemNo3", SqlDbType.Int).Value = 0
                ' The line's IslemNo4 receives ISLEMNO, whereas the header writes 0 into its own
                ' IslemNo4.
                cmd.Parameters.Add("@IslemNo4", SqlDbType.Int).Value = ISLEMNO
                cmd.Parameters.Add("@VardiyaNo", SqlDbType.NVarChar).Value = VardiyaNo
                cmd.Parameters.Add("@VardiyaKodu", SqlDbType.NVarChar).Value = "99"
                cmd.Parameters.Add("@VardiyaDurumu", SqlDbType.NVarChar).Value = "Beklemede"
                cmd.Parameters.Add("@Departman", SqlDbType.NVarChar).Value = "01000000"
                cmd.Parameters.Add("@SonTutar", SqlDbType.Money).Value = drview2.Item("GenelTutar")
                ' SonTutarDov repeats the DovizTut calculation, so both columns always hold the
                ' same value.
                cmd.Parameters.Add("@SonTutarDov", SqlDbType.Money).Value = If(DovizKuru <> 0, drview2.Item("GenelTutar") / DovizKuru, 0)
                cmd.Parameters.Add("@SatMasrafTutari", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@OtvBirimTutari", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@LifoFiyat", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@FifoFiyat", SqlDbType.Money).Value = 0
                cmd.Parameters.Add("@NFiyat", SqlDbType.Money).Value = drview2.Item("KdvsizBirimFiyat")
                ' For example, KdvsizBirimFiyat 50 and DovizKuru 25 give 2.
                cmd.Parameters.Add("@NFiyatDovBr", SqlDbType.Money).Value = If(DovizKuru <> 0, drview2.Item("KdvsizBirimFiyat") / DovizKuru, 0)
                cmd.Parameters.Add("@StokTipi", SqlDbType.NVarChar).Value = "+ Ürün"
                cmd.Parameters.Add("@Markasi", SqlDbType.NVarChar).Value = "Genel"
                ' SiraNo is the 1-based loop counter, so the first item gets 1 and the third gets
                ' 3, following the binding source's order.
                cmd.Parameters.Add("@SiraNo", SqlDbType.Int).Value = i
                ' KalanMiktar starts equal to FaturaMiktari.
                cmd.Parameters.Add("@KalanMiktar", SqlDbType.Money).Value = drview2.Item("FaturaMiktari")
                cmd.Parameters.Add("@KULNO", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
                cmd.Parameters.Add("@KULADI", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
                cmd.Parameters.Add("@Durumu", SqlDbType.NVarChar).Value = "Bekliyor"
                ' The update user is set to the same user as the creator, because both come from
                ' the same combo box.
                cmd.Parameters.Add("@UpdateKulNo", SqlDbType.Int).Value = Login.cmbkullanici.SelectedValue
                cmd.Parameters.Add("@UpdateKulAdi", SqlDbType.NVarChar).Value = Login.cmbkullanici.Text
                cmd.ExecuteNonQuery()                                  ' Yapılan Komutun Çalıştırılması
                cmd.Parameters.Clear()                                 ' Komut Parametrelerinin Temizlenmesi
                ' Clears any filter on the stock card binding source before the next pass runs its
                ' own StokGetir lookup.
                StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()   ' Stok Kartlarındaki Filtre Kaldırılır
                ' The loop ends by count, not by position, so the last MoveNext simply leaves the
                ' source at its final row.
                TBLSTOKHARBindingSource.MoveNext()                         ' MoveNext Kısmına Gidilir

            Next
        Catch ex As Exception
            ' Lines inserted before the failure stay in the database together with the header.
            ' Only the flag and the message report that the detail write stopped.
            AktarimHatasi = True
            MsgBox("Yeni Sipariş Modülü Detay Kalemi Yazma İşlemi Başarısız. SQL Server ile bağlantı kesilmediğinden emin olunuz.")   ' Hata Olursa Uyarı Verilir
        End Try

    End Sub

End Class
