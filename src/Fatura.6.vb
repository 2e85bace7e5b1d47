' Closes invoices and guards the customer field on the invoice form. Each closing command turns
' the current open invoice ("A") into a closed one ("K"). It adds one current-account transaction
' row on CariIslemler and one cash-movement row on KasaIslemleri, taking the box code and name
' from the current Sabitler row, then recomputes the customer's debit, credit and balance on the
' CariKartlar card. MenuItem2 books to the cash-box fields with type "N" and MenuItem3 to the Visa
' fields with type "V"; they share the same sign rules but save and total in a different order.
' The customer code can be edited only while the invoice has no lines, and leaving the field looks
' the customer up unless the permission row forbids it.
Imports M3PosDllNet
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports Microsoft.WindowsCE.Forms

Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the current invoice against the cash box. It saves and reloads the new rows first, so
    ''' the totals that follow are summed from what the adapters return rather than from the
    ''' in-memory edits.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim TBLSTOKHARDETBAGRowView As DataRowView = CType(Me.TBLSTOKHARDETBAGBindingSource.Current, DataRowView)


        ' Only open invoices ("A") can be closed; any other value, including the "K" set below,
        ' falls to the message at the end.
        If TBLSTOKHARDETBAGRowView.Item("AcikKapali") = "A" Then

            ' Style 4 is Yes/No, so any answer except Yes skips the whole booking but still
            ' refreshes the balance display below.
            Dim Cevap As MsgBoxResult = MsgBox("Fatura Kapatılacaktır. Emin Misiniz?", 4, "Uyarı")
            If Cevap = MsgBoxResult.Yes Then

                ' AddNew places the new transaction row into the bound lists of the other forms.
                ' It is finished with EndEdit before saving.
                Dim TBLCARIISLEMLERRowView As DataRowView = CType(CariIslemler.TBLCARIISLEMLERBindingSource.AddNew, DataRowView)
                Dim TBLSABITLERRowView As DataRowView = CType(Sabitler.TBLSABITLERBindingSource.Current, DataRowView)
                Dim TBLKASAHAREKETLERIRowView As DataRowView = CType(KasaIslemleri.TBLKASAHAREKETLERIBindingSource.AddNew, DataRowView)

                TBLCARIISLEMLERRowView.Item("CariNo") = TBLSTOKHARDETBAGRowView.Item("CariNo")
                TBLCARIISLEMLERRowView.Item("CariKodu") = TBLSTOKHARDETBAGRowView.Item("CariKodu")
                TBLCARIISLEMLERRowView.Item("CariAdi") = TBLSTOKHARDETBAGRowView.Item("CariAdi")
                TBLCARIISLEMLERRowView.Item("Tarih") = Date.Now

                ' Purchases and sales returns are payments: the customer account gets a debit
                ' ("B") and the cash box a credit ("A") of the invoice total. If IslemTipi matches
                ' neither this branch nor the next, the type and amount columns of both new rows
                ' stay unset.
                If TBLSTOKHARDETBAGRowView.Item("IslemTipi") = "Alış" Or TBLSTOKHARDETBAGRowView.Item("IslemTipi") = "Satış İade" Then
                    TBLCARIISLEMLERRowView.Item("IslemTipi") = "Ödeme"
                    TBLCARIISLEMLERRowView.Item("Aciklama") = TBLSTOKHARDETBAGRowView.Item("FisNo") & " No.lu Fatura Ödemesi"
                    TBLCARIISLEMLERRowView.Item("BA") = "B"
                    TBLCARIISLEMLERRowView.Item("Borc") = TBLSTOKHARDETBAGRowView.Item("GenelTutar")
                    TBLCARIISLEMLERRowView.Item("Alacak") = 0


                    TBLKASAHAREKETLERIRowView.Item("IslemTipi") = "Ödeme"
                    TBLKASAHAREKETLERIRowView.Item("Aciklama") = TBLSTOKHARDETBAGRowView.Item("FisNo") & " No.lu Fatura Ödemesi"
                    TBLKASAHAREKETLERIRowView.Item("BA") = "A"
                    TBLKASAHAREKETLERIRowView.Item("Borc") = 0
                    TBLKASAHAREKETLERIRowView.Item("Alacak") = TBLSTOKHARDETBAGRowView.Item("GenelTutar")

                End If

                ' Sales and purchase returns are collections, with the sides mirrored. Example: a
                ' 150 sale gives the account row BA="A", Alacak=150 and the cash row BA="B",
                ' Borc=150.
                If TBLSTOKHARDETBAGRowView.Item("IslemTipi") = "Satış" Or TBLSTOKHARDETBAGRowView.Item("IslemTipi") = "Alış İade" Then
                    TBLCARIISLEMLERRowView.Item("IslemTipi") = "Tahsilat"
                    TBLCARIISLEMLERRowView.Item("Aciklama") = TBLSTOKHARDETBAGRowView.Item("FisNo") & " No.lu Fatura Tahsilatı"
                    TBLCARIISLEMLERRowView.Item("BA") = "A"
                    TBLCARIISLEMLERRowView.Item("Borc") = 0
                    TBLCARIISLEMLERRowView.Item("Alacak") = TBLSTOKHARDETBAGRowView.Item("GenelTutar")

                    TBLKASAHAREKETLERIRowView.Item("IslemTipi") = "Tahsilat"
                    TBLKASAHAREKETLERIRowView.Item("Aciklama") = TBLSTOKHARDETBAGRowView.Item("FisNo") & " No.lu Fatura Tahsilatı"
                    TBLKASAHAREKETLERIRowView.Item("BA") = "B"
                    TBLKASAHAREKETLERIRowView.Item("Borc") = TBLSTOKHARDETBAGRowView.Item("GenelTutar")
                    TBLKASAHAREKETLERIRowView.Item("Alacak") = 0

                End If

                TBLCARIISLEMLERRowView.Item("MakbuzNo") = 0
                TBLCARIISLEMLERRowView.Item("FaturaNo") = TBLSTOKHARDETBAGRowView.Item("FisNo")
                TBLCARIISLEMLERRowView.Item("KasaTipi") = "N"
                ' The cash path takes the box from the VKasa columns of the settings row; the Visa
                ' path uses the VVisa columns instead.
                TBLCARIISLEMLERRowView.Item("KasaKodu") = TBLSABITLERRowView.Item("VKasaKodu")
                TBLCARIISLEMLERRowView.Item("KasaAdi") = TBLSABITLERRowView.Item("VKasaAdi")
                TBLCARIISLEMLERRowView.Item("IslemNo") = 0
                TBLCARIISLEMLERRowView.Item("PocketIslemNo") = TBLSTOKHARDETBAGRowView.Item("PocketIslemNo")

                ' The invoice is marked closed in memory here, but it reaches the database only
                ' through the adapter update at the end of this branch.
                TBLSTOKHARDETBAGRowView.Item("AcikKapali") = "K"

                TBLKASAHAREKETLERIRowView.Item("KasaKodu") = TBLSABITLERRowView.Item("VKasaKodu")
                TBLKASAHAREKETLERIRowView.Item("KasaAdi") = TBLSABITLERRowView.Item("VKasaAdi")
                TBLKASAHAREKETLERIRowView.Item("Tarih") = Date.Now
                TBLKASAHAREKETLERIRowView.Item("CariKodu") = TBLSTOKHARDETBAGRowView.Item("CariKodu")
                TBLKASAHAREKETLERIRowView.Item("CariAdi") = TBLSTOKHARDETBAGRowView.Item("CariAdi")
                TBLKASAHAREKETLERIRowView.Item("TahsilatTipi") = "N"
                TBLKASAHAREKETLERIRowView.Item("PortfoyNo") = 0
                TBLKASAHAREKETLERIRowView.Item("FaturaNo") = TBLSTOKHARDETBAGRowView.Item("FisNo")
                TBLKASAHAREKETLERIRowView.Item("IslemNo") = 0
                TBLKASAHAREKETLERIRowView.Item("PocketIslemNo") = TBLSTOKHARDETBAGRowView.Item("PocketIslemNo")

                TBLCARIISLEMLERRowView.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
                TBLKASAHAREKETLERIRowView.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current

                Me.TBLSTOKHARDETBAGBindingSource.EndEdit()

                ' Each table is saved, accepted and refilled in turn, so the summing loops below
                ' see the stored rows, including the two just added.
                CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
                CariIslemler.PocketDataSet.AcceptChanges()
                CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
                KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
                KasaIslemleri.PocketDataSet.AcceptChanges()
                KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)

                Dim GenelToplamBorc As Double = 0
                ' Apostrophes in the code are doubled so that the filter expression stays valid; a
                ' code AB'C becomes 'AB''C'.
                CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "BA='B' and CariKodu='" & Replace(TBLSTOKHARDETBAGRowView.Item("CariKodu").ToString(), "'", "''") & "'"
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
                ' The loop variable is not used. Each pass reads Current and then advances it, so
                ' the number of passes equals the filtered count and every row is visited once
                ' from MoveFirst.
                For Each objItem As Object In CariIslemler.TBLCARIISLEMLERBindingSource
                    Dim TBLCARIISLEMLERRowView1 As DataRowView = CType(CariIslemler.TBLCARIISLEMLERBindingSource.Current, DataRowView)
                    ' Only debit-side rows are summed here, and only their Borc column;
                    ' credit-side rows are summed separately into GenelToplamAlacak.
                    GenelToplamBorc = GenelToplamBorc + TBLCARIISLEMLERRowView1.Item("Borc")
                    CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
                Next


                Dim GenelToplamAlacak As Double = 0
                CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "BA='A' and CariKodu='" & Replace(TBLSTOKHARDETBAGRowView.Item("CariKodu").ToString(), "'", "''") & "'"
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
                For Each objItem As Object In CariIslemler.TBLCARIISLEMLERBindingSource
                    Dim TBLCARIISLEMLERRowView1 As DataRowView = CType(CariIslemler.TBLCARIISLEMLERBindingSource.Current, DataRowView)
                    GenelToplamAlacak = GenelToplamAlacak + TBLCARIISLEMLERRowView1.Item("Alacak")
                    CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
                Next

                ' The list is returned to its usual filter, which hides rows without a positive
                ' PocketIslemNo. Leaving the BA filter in place would leave the other form showing
                ' a single side.
                CariIslemler.TBLCARIISLEMLERBindingSource.RemoveFilter()
                CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"

                ' The balance is debit minus credit. For example, totals of 500 and 320 give 180,
                ' which is stored below as "180.00".
                Dim Bakiye As Double = GenelToplamBorc - GenelToplamAlacak

                ' The card is matched on both code and name. If none matches, Current is Nothing
                ' and no card is updated. If several match, only the first is updated.
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & Replace(TBLSTOKHARDETBAGRowView.Item("CariKodu").ToString(), "'", "''") & "' and CariAdi='" & Replace(TBLSTOKHARDETBAGRowView.Item("CariAdi").ToString(), "'", "''") & "'"

                Dim TBLCARIKARTLARRowView As DataRowView = CType(CariKartlar.TBLCARIKARTLARBindingSource.Current, DataRowView)

                If TBLCARIKARTLARRowView IsNot Nothing Then
                    TBLCARIKARTLARRowView.Item("Borc") = GenelToplamBorc
                    TBLCARIKARTLARRowView.Item("Alacak") = GenelToplamAlacak
                    ' Bakiye is written as text with at least one integer digit and two decimals,
                    ' so 0.5 becomes "0.50". The decimal separator follows the current culture.
                    TBLCARIKARTLARRowView.Item("Bakiye") = Format(Bakiye, "#0.00")
                End If

                ' The card edit is committed to its DataTable here. No adapter update for the card
                ' table is called in this method.
                CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()

                ' The invoice row carrying the "K" flag is saved last, after both ledger tables.
                TBLSTOKHARDETBAGTableAdapter.Update(Me.PocketDataSet.TBLSTOKHARDETBAG)
                Me.PocketDataSet.AcceptChanges()

            End If

            ' Runs whether the user confirmed or not, so the displayed balance is refreshed either
            ' way.
            CariSonBakiyeYaz()
        Else
            MsgBox("Fatura Kapatılmıştır.Tekrar Kapatılamaz!")
        End If
    End Sub

    ''' <summary>
    ''' Closes the current invoice against the Visa box. Unlike MenuItem2, it sums the totals from
    ''' the in-memory rows before saving anything, and it does not refill the tables afterwards.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim TBLSTOKHARDETBAGRowView As DataRowView = CType(Me.TBLSTOKHARDETBAGBindingSource.Current, DataRowView)


        If TBLSTOKHARDETBAGRowView.Item("AcikKapali") = "A" Then

            Dim Cevap As MsgBoxResult = MsgBox("Fatura Kapatılacaktır. Emin Misiniz?", 4, "Uyarı")
            If Cevap = MsgBoxResult.Yes Then

                Dim TBLCARIISLEMLERRowView As DataRowView = CType(CariIslemler.TBLCARIISLEMLERBindingSource.AddNew, DataRowView)
                Dim TBLSABITLERRowView As DataRowView = CType(Sabitler.TBLSABITLERBindingSource.Current, DataRowView)
                Dim TBLKASAHAREKETLERIRowView As DataRowView = CType(KasaIslemleri.TBLKASAHAREKETLERIBindingSource.AddNew, DataRowView)

                TBLCARIISLEMLERRowView.Item("CariNo") = TBLSTOKHARDETBAGRowView.Item("CariNo")
                TBLCARIISLEMLERRowView.Item("CariKodu") = TBLSTOKHARDETBAGRowView.Item("CariKodu")
                TBLCARIISLEMLERRowView.Item("CariAdi") = TBLSTOKHARDETBAGRowView.Item("CariAdi")
                TBLCARIISLEMLERRowView.Item("Tarih") = Date.Now

                If TBLSTOKHARDETBAGRowView.Item("IslemTipi") = "Alış" Or TBLSTOKHARDETBAGRowView.Item("IslemTipi") = "Satış İade" Then
                    TBLCARIISLEMLERRowView.Item("IslemTipi") = "Ödeme"
                    TBLCARIISLEMLERRowView.Item("Aciklama") = TBLSTOKHARDETBAGRowView.Item("FisNo") & " No.lu Fatura Ödemesi"
                    TBLCARIISLEMLERRowView.Item("BA") = "B"
                    TBLCARIISLEMLERRowView.Item("Borc") = TBLSTOKHARDETBAGRowView.Item("GenelTutar")
                    TBLCARIISLEMLERRowView.Item("Alacak") = 0


                    TBLKASAHAREKETLERIRowView.Item("IslemTipi") = "Ödeme"
                    TBLKASAHAREKETLERIRowView.Item("Aciklama") = TBLSTOKHARDETBAGRowView.Item("FisNo") & " No.lu Fatura Ödemesi"
                    TBLKASAHAREKETLERIRowView.Item("BA") = "A"
                    TBLKASAHAREKETLERIRowView.Item("Borc") = 0
                    TBLKASAHAREKETLERIRowView.Item("Alacak") = TBLSTOKHARDETBAGRowView.Item("GenelTutar")

                End If

                If TBLSTOKHARDETBAGRowView.Item("IslemTipi") = "Satış" Or TBLSTOKHARDETBAGRowView.Item("IslemTipi") = "Alış İade" Then
                    TBLCARIISLEMLERRowView.Item("IslemTipi") = "Tahsilat"
                    TBLCARIISLEMLERRowView.Item("Aciklama") = TBLSTOKHARDETBAGRowView.Item("FisNo") & " No.lu Fatura Tahsilatı"
                    TBLCARIISLEMLERRowView.Item("BA") = "A"
                    TBLCARIISLEMLERRowView.Item("Borc") = 0
                    TBLCARIISLEMLERRowView.Item("Alacak") = TBLSTOKHARDETBAGRowView.Item("GenelTutar")

                    TBLKASAHAREKETLERIRowView.Item("IslemTipi") = "Tahsilat"
                    TBLKASAHAREKETLERIRowView.Item("Aciklama") = TBLSTOKHARDETBAGRowView.Item("FisNo") & " No.lu Fatura Tahsilatı"
                    TBLKASAHAREKETLERIRowView.Item("BA") = "B"
                    TBLKASAHAREKETLERIRowView.Item("Borc") = TBLSTOKHARDETBAGRowView.Item("GenelTutar")
                    TBLKASAHAREKETLERIRowView.Item("Alacak") = 0

                End If

                TBLCARIISLEMLERRowView.Item("MakbuzNo") = 0
                TBLCARIISLEMLERRowView.Item("FaturaNo") = TBLSTOKHARDETBAGRowView.Item("FisNo")
                ' The "V" kasa type and the VVisa columns are the only booking differences from
                ' the cash path; the sign rules above are identical.
                TBLCARIISLEMLERRowView.Item("KasaTipi") = "V"
                TBLCARIISLEMLERRowView.Item("KasaKodu") = TBLSABITLERRowView.Item("VVisaKodu")
                TBLCARIISLEMLERRowView.Item("KasaAdi") = TBLSABITLERRowView.Item("VVisaAdi")
                TBLCARIISLEMLERRowView.Item("IslemNo") = 0
                TBLCARIISLEMLERRowView.Item("PocketIslemNo") = TBLSTOKHARDETBAGRowView.Item("PocketIslemNo")

                TBLSTOKHARDETBAGRowView.Item("AcikKapali") = "K"

                TBLKASAHAREKETLERIRowView.Item("KasaKodu") = TBLSABITLERRowView.Item("VVisaKodu")
                TBLKASAHAREKETLERIRowView.Item("KasaAdi") = TBLSABITLERRowView.Item("VVisaAdi")
                TBLKASAHAREKETLERIRowView.Item("Tarih") = Date.Now
                TBLKASAHAREKETLERIRowView.Item("CariKodu") = TBLSTOKHARDETBAGRowView.Item("CariKodu")
                TBLKASAHAREKETLERIRowView.Item("CariAdi") = TBLSTOKHARDETBAGRowView.Item("CariAdi")
                ' TahsilatTipi "V" marks the movement as a Visa collection or payment, matching
                ' KasaTipi on the account row.
                TBLKASAHAREKETLERIRowView.Item("TahsilatTipi") = "V"
                TBLKASAHAREKETLERIRowView.Item("PortfoyNo") = 0
                TBLKASAHAREKETLERIRowView.Item("FaturaNo") = TBLSTOKHARDETBAGRowView.Item("FisNo")
                TBLKASAHAREKETLERIRowView.Item("IslemNo") = 0
                TBLKASAHAREKETLERIRowView.Item("PocketIslemNo") = TBLSTOKHARDETBAGRowView.Item("PocketIslemNo")

                TBLCARIISLEMLERRowView.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
                TBLKASAHAREKETLERIRowView.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current

                Me.TBLSTOKHARDETBAGBindingSource.EndEdit()

                ' These totals come from the DataTable before any update. The new account row
                ' counts because its EndEdit has already committed it to the table.
                Dim GenelToplamBorc As Double = 0
                CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "BA='B' and CariKodu='" & Replace(TBLSTOKHARDETBAGRowView.Item("CariKodu").ToString(), "'", "''") & "'"
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
                For Each objItem As Object In CariIslemler.TBLCARIISLEMLERBindingSource
                    Dim TBLCARIISLEMLERRowView1 As DataRowView = CType(CariIslemler.TBLCARIISLEMLERBindingSource.Current, DataRowView)
                    GenelToplamBorc = GenelToplamBorc + TBLCARIISLEMLERRowView1.Item("Borc")
                    CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
                Next


                Dim GenelToplamAlacak As Double = 0
                CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "BA='A' and CariKodu='" & Replace(TBLSTOKHARDETBAGRowView.Item("CariKodu").ToString(), "'", "''") & "'"
                CariIslemler.TBLCARIISLEMLERBindingSource.MoveFirst()
                For Each objItem As Object In CariIslemler.TBLCARIISLEMLERBindingSource
                    Dim TBLCARIISLEMLERRowView1 As DataRowView = CType(CariIslemler.TBLCARIISLEMLERBindingSource.Current, DataRowView)
                    GenelToplamAlacak = GenelToplamAlacak + TBLCARIISLEMLERRowView1.Item("Alacak")
                    CariIslemler.TBLCARIISLEMLERBindingSource.MoveNext()
                Next

                CariIslemler.TBLCARIISLEMLERBindingSource.RemoveFilter()
                ' The default filter is restored before the card lookup, as in the cash path.
                CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"

                Dim Bakiye As Double = GenelToplamBorc - GenelToplamAlacak

                ' The card is found by code and name together, the same lookup as in MenuItem2.
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & Replace(TBLSTOKHARDETBAGRowView.Item("CariKodu").ToString(), "'", "''") & "' and CariAdi='" & Replace(TBLSTOKHARDETBAGRowView.Item("CariAdi").ToString(), "'", "''") & "'"

                Dim TBLCARIKARTLARRowView As DataRowView = CType(CariKartlar.TBLCARIKARTLARBindingSource.Current, DataRowView)

                If TBLCARIKARTLARRowView IsNot Nothing Then
                    TBLCARIKARTLARRowView.Item("Borc") = GenelToplamBorc
                    TBLCARIKARTLARRowView.Item("Alacak") = GenelToplamAlacak
                    TBLCARIKARTLARRowView.Item("Bakiye") = Format(Bakiye, "#0.00")
                End If

                CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()

                ' Both ledger tables are saved and accepted only after the card totals are set.
                ' Neither table is refilled, so the rows in memory are the ones just written.
                CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
                CariIslemler.PocketDataSet.AcceptChanges()
                KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
                KasaIslemleri.PocketDataSet.AcceptChanges()

                ' The closed invoice row is saved after the ledger rows, in the same order as the
                ' cash path.
                TBLSTOKHARDETBAGTableAdapter.Update(Me.PocketDataSet.TBLSTOKHARDETBAG)
                Me.PocketDataSet.AcceptChanges()

            End If

            ' As in the cash path, this runs even when the confirmation was declined.
            CariSonBakiyeYaz()
        Else
            MsgBox("Fatura Kapatılmıştır.Tekrar Kapatılamaz!")
        End If
    End Sub
    ''' <summary>
    ''' Decides on entry whether the customer may be changed, based on whether the invoice already
    ''' has item lines.
    ''' </summary>
    Private Sub txtcarikodu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcarikodu.GotFocus
        Dim ToplamitemKayit As Integer = 0

        ToplamitemKayit = TBLSTOKHARBindingSource.Count

        ' With no lines yet, the code and name become editable and klavye is enabled. The wait
        ' cursor is set and cleared again within this block.
        If ToplamitemKayit = 0 Then
            Cursor.Current = Cursors.WaitCursor
            txtcarikodu.ReadOnly = False
            txtcariadi.ReadOnly = False
            klavye.Enabled = True
            Cursor.Current = Cursors.Default

        Else
            ' Once lines exist, focus moves to the add-line button and both fields are locked.
            ' This keeps the customer from being changed under existing lines.
            btnsatirekle.Focus()
            txtcarikodu.ReadOnly = True
            txtcariadi.ReadOnly = True
            MsgBox("Fatura Kalemleri Mevcuttur.Cari Değiştirme Yapılamaz!")

        End If

    End Sub

    ''' <summary>
    ''' On leaving the code field, the current permission row decides whether a customer may be
    ''' picked by code.
    ''' </summary>
    Private Sub txtcarikodu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcarikodu.LostFocus
        Dim TBLYETKILERRowView As DataRowView = CType(Sabitler.TBLYETKILERBindingSource.Current, DataRowView)

        ' "H" means no selection right; the user is told to scan the customer card instead, and no
        ' lookup runs.
        If TBLYETKILERRowView.Item("CariSec") = "H" Then
            MsgBox("Cari Seçme Yetkiniz Bulunmamaktadır!Müşteri Kartını Okutunuz")
        Else
            ' With any other value, including an empty one, CariKodBul looks the customer up from
            ' the entered code.
            CariKodBul()
        End If

    End Sub
End Class
