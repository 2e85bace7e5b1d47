' Fills the invoice form's customer fields from a typed customer code, chooses the price column
' for the invoice type, and records how an invoice is closed in cash, by card or by cheque.
' CariKodBul and CariFiyatGrupAl both filter the shared CariKartlar binding source by code,
' refreshing from the server first when Login's online box is checked. They map the card's
' FiyatGrup through Sabitler's price-group list and end by resetting the customer filter to
' RutIci='E'. cmbturu_SelectedIndexChanged rewrites the stock lines when the invoice type changes
' and then recomputes the price column. The three closing routines add rows to other forms' tables
' and save them through their table adapters, using form state such as IslemCariNo and FisIslemNo.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports M3PosDllNet.M3POS
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resolves txtcarikodu to a customer card. On success it copies the card into the form, sets
    ''' CariKilitli, IslemCariNo, PckCariAdresNo and FiyatGrup, then passes the row to CariKontrolu.
    ''' On failure it clears the code and opens the CariKartlar list so a card can be picked.
    ''' </summary>
    Private Sub CariKodBul()

        ' drv1 is the current permission row; its RutDisi flag decides whether cards outside the
        ' route may be matched.
        Dim drv1 As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        Dim bulunan As Integer = 0
        Dim uzunluk As Integer = 0
        klavye.Enabled = False
        ' An empty code does nothing beyond disabling klavye.
        If txtcarikodu.Text = "" Then
        Else

            uzunluk = Len(txtcarikodu.Text)
            ' An 8-character code is cut to its first 7 characters, e.g. "12345678" becomes
            ' "1234567", before it is used in the filter.
            If uzunluk = 8 Then
                Dim metin As String
                metin = Microsoft.VisualBasic.Strings.Left(txtcarikodu.Text, 7)
                txtcarikodu.Text = metin
            End If

            ' Online the card comes from the server first, as CariFiyatGrupAl has it.
            If Login.chkonlineaktif.Checked = True Then
                OnlineCariKodGetir(txtcarikodu.Text)
            End If

            ' With RutDisi "E", any card with this code matches; otherwise only cards whose RutIci
            ' is E or B. AdresSart is appended as an extra condition, and quotes in the code are
            ' doubled so the filter expression stays valid.
            If drv1("RutDisi") = "E" Then
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & txtcarikodu.Text.Replace("'", "''") & "' " & AdresSart
            Else
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & txtcarikodu.Text.Replace("'", "''") & "' and (RutIci='E' or RutIci='B') " & AdresSart
            End If

            ' AdresSart is used only once; clearing it keeps the next lookup from inheriting the
            ' extra condition.
            AdresSart = ""

            ' The filtered count decides the path. Zero matches open the picker; otherwise the
            ' current row of the filtered view is taken, which is the first row when several cards
            ' match.
            bulunan = CariKartlar.TBLCARIKARTLARBindingSource.Count
            If bulunan = 0 Then
                MsgBox("Girdiğiniz Koda Uygun Cari Kart Bulunamadı")
                txtcarikodu.Text = ""

                CariKartlar.txtadibul.Text = ""
                CariKartlar.txtkodbul.Text = ""
                ' The picker opens on on-route cards, with both search boxes empty and the first
                ' tab selected.
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = ("RutIci='E'")
                CariKartlar.tabcarikartlar.SelectedIndex = 0
                CariKartlar.Show()
                CariKartlar.GelenForm = "Fatura"
            Else
                Dim drv As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
                Dim FiyatGrup1 As String
                ' Only the exact value "Açık" counts as unlocked; any other value sets CariKilitli
                ' to "E".
                If drv("Kilitli") = "Açık" Then
                    CariKilitli = "H"
                Else
                    CariKilitli = "E"
                End If
                IslemCariNo = drv("CariNo")
                txtcarikodu.Text = drv("CariKodu")
                txtcariadi.Text = drv("CariAdi")
                PckCariAdresNo = drv("AdresNo")
                lblsonbarkod.Text = drv("CariAdi")
                txtekisk1.Text = drv("Iskonto1")
                txtekisk2.Text = drv("Iskonto2")
                txtekisk3.Text = drv("Iskonto3")
                txtrisklimiti.Text = drv("RiskLimiti")
                txtvadegun.Text = drv("VadeGun")
                ' A card with no price group uses F1Fiyat for Alış, Alış İade and Verilen, and
                ' F2Fiyat for Satış, Satış İade and Alınan. A named group supplies its AlisFiyat
                ' or SatisFiyat column name instead, and a name missing from the list falls back
                ' to F1Fiyat/F2Fiyat. For example, a Satış for a card in a listed group reads that
                ' group's SatisFiyat.
                If drv("FiyatGrup").ToString() = "" Then

                    If cmbturu.Text = "Alış" Or cmbturu.Text = "Alış İade" Or cmbturu.Text = "Verilen" Then
                        FiyatGrup1 = "F1Fiyat"
                    End If
                    If cmbturu.Text = "Satış" Or cmbturu.Text = "Satış İade" Or cmbturu.Text = "Alınan" Then
                        FiyatGrup1 = "F2Fiyat"
                    End If
                Else
                    ' The price-group filter stays set on Sabitler's binding source after this
                    ' lookup.
                    Sabitler.TBLFIYATGRUPBindingSource.Filter = "FiyatGrupAdi='" & drv("FiyatGrup").ToString().Replace("'", "''") & "'"
                    Dim bulunan1 As Integer
                    bulunan1 = Sabitler.TBLFIYATGRUPBindingSource.Count
                    If bulunan1 > 0 Then
                        Dim drv11 As DataRowView = Sabitler.TBLFIYATGRUPBindingSource.Current
                        If cmbturu.Text = "Alış" Or cmbturu.Text = "Alış İade" Or cmbturu.Text = "Verilen" Then
                            FiyatGrup1 = drv11("AlisFiyat")
                        End If
                        If cmbturu.Text = "Satış" Or cmbturu.Text = "Satış İade" Or cmbturu.Text = "Alınan" Then
                            FiyatGrup1 = drv11("SatisFiyat")
                        End If
                    Else
                        If cmbturu.Text = "Alış" Or cmbturu.Text = "Alış İade" Or cmbturu.Text = "Verilen" Then
                            FiyatGrup1 = "F1Fiyat"
                        End If
                        If cmbturu.Text = "Satış" Or cmbturu.Text = "Satış İade" Or cmbturu.Text = "Alınan" Then
                            FiyatGrup1 = "F2Fiyat"
                        End If
                    End If
                End If
                ' FiyatGrup is assigned before CariKontrolu runs, so that call already sees the
                ' new price column.
                FiyatGrup = FiyatGrup1
                CariKontrolu(drv)
            End If
            ' Runs on both the found and not-found paths, so the customer list always ends
            ' filtered to on-route cards.
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = ("RutIci='E'")
        End If
    End Sub

    ''' <summary>
    ''' Acts only on an editable invoice (FormTuru "Fatura", islem not "incele"). It walks every
    ''' stock line from the first, rewrites GC and IslemTipi to match the new type, and recomputes
    ''' the price column if a customer code is present.
    ''' </summary>
    Private Sub cmbturu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbturu.SelectedIndexChanged
        If FormTuru = "Fatura" Then
            If islem <> "incele" Then
                Dim Kacadet As Integer, GC1 As String
                Dim i As Integer
                Kacadet = 0
                Kacadet = Me.TBLSTOKHARBindingSource.Count
                Me.TBLSTOKHARBindingSource.MoveFirst()

                ' Loops Count times using MoveNext, so the binding source is left positioned on
                ' the last line.
                For i = 1 To Kacadet
                    Dim drv As DataRowView = Me.TBLSTOKHARBindingSource.Current
                    ' Alış and Satış İade are incoming goods (G), while Satış and Alış İade are
                    ' outgoing (C).
                    If cmbturu.Text = "Alış" Or cmbturu.Text = "Satış İade" Then
                        GC1 = "G"
                    End If
                    If cmbturu.Text = "Satış" Or cmbturu.Text = "Alış İade" Then
                        GC1 = "C"
                    End If
                    drv("GC") = GC1
                    drv("IslemTipi") = cmbturu.Text
                    ' EndEdit commits each line's changes before the cursor moves on.
                    Me.TBLSTOKHARBindingSource.EndEdit()
                    Me.TBLSTOKHARBindingSource.MoveNext()
                Next
                If txtcarikodu.Text <> "" Then
                    CariFiyatGrupAl()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same price-column rule as CariKodBul to the customer already on the form. It
    ''' filters by code alone, without the route or AdresSart conditions, and reads the current row
    ''' of that view directly.
    ''' </summary>
    Private Sub CariFiyatGrupAl()

        If Login.chkonlineaktif.Checked = True Then
            OnlineCariKodGetir(txtcarikodu.Text)
        End If
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu ='" + txtcarikodu.Text.Replace("'", "''") + "'"
        Dim drv As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
        If drv("FiyatGrup").ToString() = "" Then

            If cmbturu.Text = "Alış" Or cmbturu.Text = "Alış İade" Or cmbturu.Text = "Verilen" Then
                FiyatGrup = "F1Fiyat"
            End If
            If cmbturu.Text = "Satış" Or cmbturu.Text = "Satış İade" Or cmbturu.Text = "Alınan" Then
                FiyatGrup = "F2Fiyat"
            End If

        Else
            Sabitler.TBLFIYATGRUPBindingSource.Filter = "FiyatGrupAdi='" & drv("FiyatGrup").ToString().Replace("'", "''") & "'"

            Dim bulunan3 As Integer
            bulunan3 = Sabitler.TBLFIYATGRUPBindingSource.Count


            If bulunan3 > 0 Then
                Dim drv1 As DataRowView = Sabitler.TBLFIYATGRUPBindingSource.Current
                If cmbturu.Text = "Alış" Or cmbturu.Text = "Alış İade" Or cmbturu.Text = "Verilen" Then
                    FiyatGrup = drv1("AlisFiyat")
                End If
                If cmbturu.Text = "Satış" Or cmbturu.Text = "Satış İade" Or cmbturu.Text = "Alınan" Then
                    FiyatGrup = drv1("SatisFiyat")
                End If
            Else
                If cmbturu.Text = "Alış" Or cmbturu.Text = "Alış İade" Or cmbturu.Text = "Verilen" Then
                    FiyatGrup = "F1Fiyat"
                End If
                If cmbturu.Text = "Satış" Or cmbturu.Text = "Satış İade" Or cmbturu.Text = "Alınan" Then
                    FiyatGrup = "F2Fiyat"
                End If
            End If

        End If
        ' Returns the customer list to the on-route filter used elsewhere in the form.
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = ("RutIci='E'")
    End Sub

    ''' <summary>
    ''' FaturaKapatilacak is "E" only while FaturaKaydetBaslat runs and is then put back to "H", so
    ''' saves started any other way see "H".
    ''' </summary>
    Private Sub btnfatkapattamam_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnfatkapattamam.Click
        pnlfaturakapat.Visible = False
        FaturaKapatilacak = "E"
        FaturaKaydetBaslat()
        FaturaKapatilacak = "H"
    End Sub

    ''' <summary>
    ''' Records a cash settlement of the invoice total as a pair of rows on opposite sides. For Alış
    ''' and Satış İade, the customer row is a payment on B and the cash row is on A; for Satış and
    ''' Alış İade, it is a collection with the sides swapped. For example, a Satış of 100 gives the
    ''' customer row Alacak 100 and the cash row Borc 100.
    ''' </summary>
    Private Sub FaturaNakitKapat()
        Dim drv As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.AddNew
        ' drv55 is the settings row that supplies the cash register code and name.
        Dim drv55 As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        Dim drv5 As DataRowView = KasaIslemleri.TBLKASAHAREKETLERIBindingSource.AddNew

        drv("CariNo") = IslemCariNo
        drv("CariKodu") = txtcarikodu.Text
        drv("CariAdi") = txtcariadi.Text
        drv("Tarih") = Date.Now
        If cmbturu.Text = "Alış" Or cmbturu.Text = "Satış İade" Then
            drv("IslemTipi") = "Ödeme"
            drv("Aciklama") = txtfisno.Text & " No.lu Fatura Ödemesi"
            drv("BA") = "B"
            ' The amount is the text of txtgeneltutar, converted by the data column on assignment.
            drv("Borc") = txtgeneltutar.Text
            drv("Alacak") = 0

            drv5("IslemTipi") = "Ödeme"
            drv5("Aciklama") = txtfisno.Text & " No.lu Fatura Ödemesi"
            drv5("BA") = "A"
            drv5("Borc") = 0
            drv5("Alacak") = txtgeneltutar.Text
        End If
        If cmbturu.Text = "Satış" Or cmbturu.Text = "Alış İade" Then
            drv("IslemTipi") = "Tahsilat"
            drv("Aciklama") = txtfisno.Text & " No.lu Fatura Tahsilatı"
            drv("BA") = "A"
            drv("Borc") = 0
            drv("Alacak") = txtgeneltutar.Text

            drv5("IslemTipi") = "Tahsilat"
            drv5("Aciklama") = txtfisno.Text & " No.lu Fatura Tahsilatı"
            drv5("BA") = "B"
            drv5("Borc") = txtgeneltutar.Text
            drv5("Alacak") = 0
        End If
        drv("MakbuzNo") = 0
        drv("FaturaNo") = txtfisno.Text
        drv("KasaTipi") = "N"
        drv("KasaKodu") = drv55("VKasaKodu")
        drv("KasaAdi") = drv55("VKasaAdi")
        drv("IslemNo") = 0
        ' FisIslemNo ties both rows to this invoice's transaction number.
        drv("PocketIslemNo") = FisIslemNo


        drv5("KasaKodu") = drv55("VKasaKodu")
        drv5("KasaAdi") = drv55("VKasaAdi")
        drv5("Tarih") = Date.Now
        drv5("CariKodu") = txtcarikodu.Text
        drv5("CariAdi") = txtcariadi.Text
        drv5("TahsilatTipi") = "N"
        drv5("PortfoyNo") = 0
        drv5("FaturaNo") = txtfisno.Text
        drv5("IslemNo") = 0
        drv5("PocketIslemNo") = FisIslemNo

        drv.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        drv5.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current

        ' Only the cash-movement table is saved through its adapter in this method. AcceptChanges
        ' afterwards marks the dataset's pending rows as saved.
        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
        KasaIslemleri.PocketDataSet.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Uses the same pairing and sides as the cash close, but records a card settlement: KasaTipi
    ''' and TahsilatTipi are "V", and the register comes from VVisaKodu/VVisaAdi.
    ''' </summary>
    Private Sub FaturaVisaKapat()
        Dim drv As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.AddNew
        Dim drv55 As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        Dim drv5 As DataRowView = KasaIslemleri.TBLKASAHAREKETLERIBindingSource.AddNew


        drv("CariNo") = IslemCariNo
        drv("CariKodu") = txtcarikodu.Text
        drv("CariAdi") = txtcariadi.Text
        drv("Tarih") = Date.Now
        If cmbturu.Text = "Alış" Or cmbturu.Text = "Satış İade" Then
            drv("IslemTipi") = "Ödeme"
            drv("Aciklama") = txtfisno.Text & " No.lu Fatura Ödemesi"
            drv("BA") = "B"
            drv("Borc") = txtgeneltutar.Text
            drv("Alacak") = 0

            drv5("IslemTipi") = "Ödeme"
            drv5("Aciklama") = txtfisno.Text & " No.lu Fatura Ödemesi"
            drv5("BA") = "A"
            drv5("Borc") = 0
            drv5("Alacak") = txtgeneltutar.Text
        End If
        If cmbturu.Text = "Satış" Or cmbturu.Text = "Alış İade" Then
            drv("IslemTipi") = "Tahsilat"
            drv("Aciklama") = txtfisno.Text & " No.lu Fatura Tahsilatı"
            drv("BA") = "A"
            drv("Borc") = 0
            drv("Alacak") = txtgeneltutar.Text

            drv5("IslemTipi") = "Tahsilat"
            drv5("Aciklama") = txtfisno.Text & " No.lu Fatura Tahsilatı"
            drv5("BA") = "B"
            drv5("Borc") = txtgeneltutar.Text
            drv5("Alacak") = 0
        End If
        drv("MakbuzNo") = 0
        drv("FaturaNo") = txtfisno.Text
        drv("KasaTipi") = "V"
        drv("KasaKodu") = drv55("VVisaKodu")
        drv("KasaAdi") = drv55("VVisaAdi")
        drv("IslemNo") = 0
        drv("PocketIslemNo") = FisIslemNo


        drv5("KasaKodu") = drv55("VVisaKodu")
        drv5("KasaAdi") = drv55("VVisaAdi")
        drv5("Tarih") = Date.Now
        drv5("CariKodu") = txtcarikodu.Text
        drv5("CariAdi") = txtcariadi.Text
        drv5("TahsilatTipi") = "V"
        drv5("PortfoyNo") = 0
        drv5("FaturaNo") = txtfisno.Text
        drv5("IslemNo") = 0
        drv5("PocketIslemNo") = FisIslemNo

        drv.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        drv5.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current

        ' As in the cash close, only the cash-movement table is pushed through an adapter here.
        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
        KasaIslemleri.PocketDataSet.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Records the invoice total as one cheque taken into the portfolio. It reserves numbers from
    ''' the settings row, writes a bordro header, a cheque row and a customer row on A, then saves
    ''' all three tables.
    ''' </summary>
    Private Sub FaturaCekKapat()
        ' Show followed by Hide loads the CekSenet form, so its binding sources and adapters can
        ' be used without leaving it on screen.
        CekSenet.Show()
        CekSenet.Hide()
        Dim drv44 As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        Dim NewNo, NewIslemNo, NewPortfoy As Integer
        ' The current BordroNo, PortfoyNo and PocketIslemNo are used for the new records, while
        ' each stored value is raised by one and saved first. For example, BordroNo 41 goes on
        ' this cheque and 42 is kept for the next.
        NewNo = drv44("BordroNo")
        NewPortfoy = drv44("PortfoyNo")
        NewIslemNo = drv44("PocketIslemNo")

        drv44("BordroNo") = NewNo + 1
        drv44("PortfoyNo") = NewPortfoy + 1
        drv44("PocketIslemNo") = NewIslemNo + 1

        Sabitler.TBLSABITLERBindingSource.EndEdit()
        Sabitler.TBLSABITLERTableAdapter.Update(Sabitler.PocketDataSet.TBLSABITLER)
        Sabitler.PocketDataSet.AcceptChanges()

        Dim drv As DataRowView = CekSenet.TBLBORDROBindingSource.AddNew
        drv("BordroNo") = NewNo
        ' The dates come from the TarihDateTime and dtvade controls, whereas the cash and card
        ' closes stamp Date.Now.
        drv("Tarih") = TarihDateTime.Text
        drv("CariKodu") = txtcarikodu.Text
        drv("CariAdi") = txtcariadi.Text
        drv("EvrakTuru") = "Çek Girişi"
        drv("Tutar") = txtgeneltutar.Text
        drv("IslemNo") = 0
        drv("PocketIslemNo") = NewIslemNo

        drv.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current

        Dim drv1 As DataRowView = CekSenet.TBLCEKSENETBindingSource.AddNew
        drv1("BordroNo") = NewNo
        ' The single cheque is document 1 of its bordro, marked not partial, with the full amount
        ' as ParcaliBakiye.
        drv1("EvrakNo") = "1"
        drv1("PortfoyNo") = NewPortfoy
        drv1("EvrakTuru") = "Çek Girişi"
        drv1("EvrakDurum") = "Portföyde"
        drv1("Tarih") = TarihDateTime.Text
        drv1("CariKodu") = txtcarikodu.Text
        drv1("CariAdi") = txtcariadi.Text
        drv1("VadeTarihi") = dtvade.Text
        drv1("Tutar") = txtgeneltutar.Text
        drv1("Ciro") = "Hayır"
        drv1("Borclu") = txtcariadi.Text
        drv1("OdemeYeri") = ""
        drv1("VergiDairesi") = ""
        drv1("VergiNo") = ""
        drv1("HesapNo") = ""
        drv1("Banka") = ""
        drv1("Sube") = ""
        drv1("Durum") = "CG"
        drv1("Parcali") = "Hayır"
        drv1("ParcaliBakiye") = txtgeneltutar.Text
        drv1("IslemNo") = 0
        drv1("PocketIslemNo") = NewIslemNo
        drv1.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current


        ' The bordro and cheque tables are saved in that order; both new rows share NewNo.
        CekSenet.TBLBORDROTableAdapter.Update(CekSenet.PocketDataSet.TBLBORDRO)
        CekSenet.TBLCEKSENETTableAdapter.Update(CekSenet.PocketDataSet.TBLCEKSENET)
        CekSenet.PocketDataSet.AcceptChanges()


        Dim drv46 As DataRowView = CariIslemler.TBLCARIISLEMLERBindingSource.AddNew
        drv46("CariNo") = IslemCariNo
        drv46("CariKodu") = txtcarikodu.Text
        drv46("CariAdi") = txtcariadi.Text
        drv46("Tarih") = TarihDateTime.Text
        drv46("IslemTipi") = "Çek Girişi"
        ' The customer row refers to the bordro number rather than the invoice, and its FaturaNo
        ' is 0.
        drv46("Aciklama") = NewNo & " No.lu Bordro"
        drv46("BA") = "A"
        drv46("Borc") = 0
        drv46("Alacak") = txtgeneltutar.Text
        drv46("MakbuzNo") = 0
        drv46("FaturaNo") = 0
        drv46("KasaTipi") = ""
        drv46("KasaKodu") = ""
        drv46("KasaAdi") = ""
        drv46("IslemNo") = 0
        drv46("PocketIslemNo") = NewIslemNo
        drv46.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current

        ' After saving, the customer transactions are reloaded from the database and shown
        ' filtered to PocketIslemNo>0.
        CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        CariIslemler.PocketDataSet.AcceptChanges()
        CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        CariIslemler.TBLCARIISLEMLERBindingSource.RemoveFilter()
        CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
    End Sub
End Class
