' Runs the warehouse transfer slip screen. Tab 0 lists slip headers from TBLDEPOHARDETBAG, and tab
' 1 shows the TBLSTOKHAR lines that share the chosen header's PocketIslemNo. The string islem
' ("incele", "yeni" or "düzelt") and AktifIslemNo are the shared state that nearly every handler
' checks. btnyeni and btnduzelt enter entry mode, barcode scans add lines or grow them, and
' btnkaydet writes the lines, rewrites each touched stock card's balance and then writes the
' header. A scan runs UrunBul (with StokKoduAl), then BarkodHesapla and SatirYaz for a new line or
' SatirDuzelt for an existing one, passing values through form fields rather than parameters.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.IO.Ports

Public Class DepoVirman
    ''' <summary>
    ''' Mode of the form: "incele" is browsing, "yeni" is a new slip and "düzelt" is editing the
    ''' chosen slip. Entry-only handlers (scanning, grid editing, the keypad, depot locking) do
    ''' nothing while it is "incele", and the tab handler keys its reload and bounce-back rules on
    ''' it.
    ''' </summary>
    Dim islem As String = "incele"
    ''' <summary>
    ''' True while the tab handler switches back to the detail tab, so that the pass it raises
    ''' loads nothing over the slip being entered.
    ''' </summary>
    Dim SekmeGeriAliniyor As Boolean = False
    ''' <summary>
    ''' Pocket transaction number that ties a slip's lines to its header; every line gets it in
    ''' PocketIslemNo, and each reload of TBLSTOKHAR filters by it. It comes from Sabitler.IslemNoAl
    ''' for a new slip and from the list row for an existing one.
    ''' </summary>
    Public AktifIslemNo As Integer = 0
    ''' <summary>
    ''' Read when the slip number box gets focus, where only "Evet" opens the numeric keypad; losing
    ''' focus sets it back to "Evet".
    ''' </summary>
    Public KlavyeAcilacakMi As String = "Evet"
    ''' <summary>
    ''' "E" when UrunBul finds that the scanned item and unit already have a line on this slip,
    ''' otherwise "H"; UrunAktar resets it to "H" before every lookup.
    ''' </summary>
    Dim ListedeVarmi As String
    Dim UrunBarkodu As String
    Dim UrunTipi As String
    Dim UrunKodu As String
    Dim UrunBarkodMiktariANA As String
    Dim UrunBarkodMiktariKUSURAT As String
    Dim barkodbirimi As String
    Dim GC As String
    ''' <summary>
    ''' Grid row highlighted by the last scan, so that the next scan can unselect it before
    ''' selecting its own row.
    ''' </summary>
    Dim Sonsecilen As Integer = 0
    ''' <summary>
    ''' Carries different things at different steps: a match count in StokKoduAl and in UrunBul's
    ''' card queries, a line index or -1 in UrunBul's line check, and the row UrunAktar moves to
    ''' before SatirDuzelt runs.
    ''' </summary>
    Dim sonuc As Integer
    ''' <summary>
    ''' Stock code of the scanned item as StokKoduAl found it, or the raw code itself when no card
    ''' matched; SatirDuzelt uses it to find the line again.
    ''' </summary>
    Dim StokKodu As String
    ''' <summary>
    ''' Scratch text that turkcesuzgeci rewrites in place; each printed value is copied in, filtered
    ''' and read back.
    ''' </summary>
    Dim sozcuk As String
    ''' <summary>
    ''' Unit name of the barcode that StokKoduAl matched; together with StokKodu it decides whether
    ''' a scan grows an existing line or adds a new one.
    ''' </summary>
    Dim BulunanBirimAdi As String = ""
    ''' <summary>
    ''' Serial printer port, opened and closed anew by each print run.
    ''' </summary>
    Shared yaziciportu As System.IO.Ports.SerialPort 'Seri baglanti portu tanimlaniyor.

    'YAZICI SABLONU TANIMLAMALARI
    Dim B1Baslik As String
    ''' <summary>
    ''' The B caption/value pairs are the header cells of the printout, each cut or padded to its
    ''' design width by UstBantSablonu; btnyazdir_Click prints them three cells to a line.
    ''' </summary>
    Dim B2Baslik As String
    Dim B3Baslik As String
    Dim B4Baslik As String
    Dim B5Baslik As String
    Dim B6Baslik As String
    Dim B7Baslik As String
    Dim B8Baslik As String
    Dim B9Baslik As String
    Dim B10Baslik As String
    Dim B11Baslik As String
    Dim B12Baslik As String
    Dim B13Baslik As String
    Dim B14Baslik As String
    Dim B15Baslik As String
    Dim B16Baslik As String
    Dim B17Baslik As String
    Dim B18Baslik As String
    Dim B19Baslik As String
    Dim B20Baslik As String
    Dim B21Baslik As String
    Dim B22Baslik As String
    Dim B23Baslik As String
    Dim B24Baslik As String
    Dim B25Baslik As String
    Dim B26Baslik As String
    Dim B27Baslik As String
    Dim B28Baslik As String
    Dim B29Baslik As String
    Dim B30Baslik As String
    Dim B1Veri As String
    Dim B2Veri As String
    Dim B3Veri As String
    Dim B4Veri As String
    Dim B5Veri As String
    Dim B6Veri As String
    Dim B7Veri As String
    Dim B8Veri As String
    Dim B9Veri As String
    Dim B10Veri As String
    Dim B11Veri As String
    Dim B12Veri As String
    Dim B13Veri As String
    Dim B14Veri As String
    Dim B15Veri As String
    Dim B16Veri As String
    Dim B17Veri As String
    Dim B18Veri As String
    Dim B19Veri As String
    Dim B20Veri As String
    Dim B21Veri As String
    Dim B22Veri As String
    Dim B23Veri As String
    Dim B24Veri As String
    Dim B25Veri As String
    Dim B26Veri As String
    Dim B27Veri As String
    Dim B28Veri As String
    Dim B29Veri As String
    Dim B30Veri As String
    ''' <summary>
    ''' Detail cells of one printed slip line; DetayBantSablonu refills them from the current
    ''' TBLSTOKHAR row before each line is written.
    ''' </summary>
    Dim S1Baslik As String
    Dim S2Baslik As String
    Dim S3Baslik As String
    Dim S4Baslik As String
    Dim S5Baslik As String
    Dim S6Baslik As String
    Dim S7Baslik As String
    Dim S8Baslik As String
    Dim S9Baslik As String
    Dim S10Baslik As String
    Dim S11Baslik As String
    Dim S1Veri As String
    Dim S2Veri As String
    Dim S3Veri As String
    Dim S4Veri As String
    Dim S5Veri As String
    Dim S6Veri As String
    Dim S7Veri As String
    Dim S8Veri As String
    Dim S9Veri As String
    Dim S10Veri As String
    Dim S11Veri As String
    Dim A1Baslik As String
    Dim A2Baslik As String
    Dim A3Baslik As String
    Dim A4Baslik As String
    Dim A5Baslik As String
    Dim A6Baslik As String
    Dim A7Baslik As String
    Dim A8Baslik As String
    Dim A9Baslik As String
    Dim A10Baslik As String
    Dim A11Baslik As String
    Dim A12Baslik As String
    Dim A13Baslik As String
    Dim A14Baslik As String
    Dim A15Baslik As String
    Dim A16Baslik As String
    Dim A17Baslik As String
    Dim A18Baslik As String
    Dim A19Baslik As String
    Dim A20Baslik As String
    Dim A21Baslik As String
    Dim A22Baslik As String
    Dim A23Baslik As String
    Dim A24BAslik As String
    Dim A25Baslik As String
    Dim A1Veri As String
    Dim A2Veri As String
    Dim A3Veri As String
    Dim A4Veri As String
    Dim A5Veri As String
    Dim A6Veri As String
    Dim A7Veri As String
    Dim A8Veri As String
    Dim A9Veri As String
    Dim A10Veri As String
    Dim A11Veri As String
    Dim A12Veri As String
    Dim A13Veri As String
    Dim A14Veri As String
    Dim A15Veri As String
    Dim A16Veri As String
    Dim A17Veri As String
    Dim A18Veri As String
    Dim A19Veri As String
    Dim A20Veri As String
    Dim A21Veri As String
    Dim A22Veri As String
    Dim A23Veri As String
    Dim A24Veri As String
    Dim A25Veri As String
    'YAZICI SABLONU TANIMLAMALARI BİTTİ

    'HESAPLAMA AYARLAMARI İÇİN YENİ EKLENEN TANIMLAMALAR
    Dim anabirimmiktar As Double
    ''' <summary>
    ''' Price and amount results that BarkodHesapla sets and SatirYaz copies into a new line.
    ''' BarkodHesapla sets every discount rate to zero, so each discount amount comes out as zero
    ''' and the net amount equals the undiscounted one.
    ''' </summary>
    Dim satirisktutari As Double
    Dim ekisktutari As Double
    Dim miktari As Double
    Dim carpan As Double
    Dim faturamiktari As Double
    Dim birimfiyat As Double
    Dim kdvsi As Double
    Dim kdvorani As Double
    Dim isk1 As Double
    Dim isk1t As Double
    Dim isk1litutar As Double
    Dim isk2 As Double
    Dim isk2t As Double
    Dim isk2litutar As Double
    Dim isk3 As Double
    Dim isk3t As Double
    Dim isk3lututar As Double
    Dim isk4 As Double
    Dim isk4t As Double
    Dim isk4lututar As Double
    Dim ekisk1 As Double
    Dim ekisk1t As Double
    Dim ekisk2 As Double
    Dim ekisk2t As Double
    Dim ekisk3 As Double
    Dim ekisk3t As Double
    Dim ekisk1litutar As Double
    Dim ekisk2litutar As Double
    Dim ekisk3lututar As Double
    Dim hesaplanacaktutar As Double
    Dim kdvsizbirimfiyat As Double
    Dim kdvlibirimfiyat As Double
    Dim isksiztutar As Double
    Dim stkdvtutar As Double
    Dim stgeneltutar As Double
    'HESAPLAMA AYARLAMARI İÇİN YENİ EKLENEN TANIMLAMALAR BİTTİ
    Dim birimadi As String = ""

#Region "Form Ayarlamalari"
    ''' <summary>
    ''' Unlocks the header fields, swaps the browse buttons for save and cancel, shows the barcode
    ''' button and panel, and reloads the lines stored under AktifIslemNo, so callers must set
    ''' AktifIslemNo first.
    ''' </summary>
    Public Sub DataGirisModuAc()
        Me.TarihDateTime.Enabled = True
        Me.cmbcikisdepo.Enabled = True
        Me.cmbgirisdepo.Enabled = True
        Me.txtfisno.ReadOnly = False
        Me.btnyeni.Visible = False
        Me.btnduzelt.Visible = False
        Me.btnsil.Visible = False
        Me.btnkaydet.Visible = True
        Me.btniptal.Visible = True
        Me.btnyazdir.Visible = False
        Me.btngeri.Visible = False
        Me.btnbarkod.Visible = True
        Me.usttuspanel.Visible = True
        Me.TBLSTOKHARTableAdapter.GetPocketIslemNo(Me.PocketDataSet.TBLSTOKHAR, AktifIslemNo)
    End Sub

    ''' <summary>
    ''' Returns the form to browse mode: header fields locked, browse and print buttons shown, save,
    ''' cancel and barcode controls hidden, and the barcode panel closed.
    ''' </summary>
    Private Sub DataGirisModuKapat()
        Me.TarihDateTime.Enabled = False
        Me.cmbcikisdepo.Enabled = False
        Me.cmbgirisdepo.Enabled = False
        Me.txtfisno.ReadOnly = True
        Me.btnyeni.Visible = True
        Me.btnduzelt.Visible = True
        Me.btnsil.Visible = True
        Me.btnkaydet.Visible = False
        Me.btniptal.Visible = False
        Me.btnyazdir.Visible = True
        Me.btngeri.Visible = True
        Me.btnbarkod.Visible = False
        Me.usttuspanel.Visible = False
        Me.pnlustmain.Visible = True
        Me.pnlbarkod.Visible = False
    End Sub
#End Region

#Region "Form Acilis, Geri, Aktarim, Yenile Islemleri"
    Private Sub DepoVirman_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's DataGrid refuses a change of position until its window is made, and the line grid
        ' of the detail tab has none while the list is shown (printing walks its lines); made here.
        Dim pencere As IntPtr = TBLSTOKHARDataGrid.Handle
        ' Loads the groups, then the lines of AktifIslemNo (0 at first) and the slip headers only
        ' at run time, so the designer does not query the database.
        Me.TBLGRUPTableAdapter.Fill(Me.PocketDataSet.TBLGRUP)
        If PocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.TBLSTOKHARTableAdapter.GetPocketIslemNo(Me.PocketDataSet.TBLSTOKHAR, AktifIslemNo)
        End If

        If PocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.TBLDEPOHARDETBAGTableAdapter.Fill(Me.PocketDataSet.TBLDEPOHARDETBAG)
        End If
        ' Each grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the designed columns and widths show.
        TBLDEPOHARDETBAGTableStyleDataGridTableStyle.MappingName = CType(TBLDEPOHARDETBAGBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        TBLSTOKHARTableStyleDataGridTableStyle.MappingName = CType(TBLSTOKHARBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
    End Sub

    ''' <summary>
    ''' Hides this form instead of closing it, so its data and state are kept for the next time the
    ''' main menu shows it.
    ''' </summary>
    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        AnaMenu.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Opens the ListeSatis picker for adding items from a list. It applies the same checks as a
    ''' barcode scan: both depots chosen, not the same, and one of them is the device's own depot
    ''' (VDepoAdi).
    ''' </summary>
    Private Sub btnlistesatis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlistesatis.Click
        Dim drv As DataRowView

        drv = Sabitler.TBLSABITLERBindingSource.Current

        Dim vdeponame As String = drv.Item("VDepoAdi")
        If cmbgirisdepo.Text = "" Or cmbcikisdepo.Text = "" Then
            MsgBox("Lütfen Depo Seçiniz!")
            Exit Sub
        End If

        If cmbgirisdepo.Text = cmbcikisdepo.Text Then
            MsgBox("Giriş ve Çıkış Deposu Aynı Olamaz!")
            Exit Sub
        End If

        If cmbcikisdepo.Text = vdeponame Or cmbgirisdepo.Text = vdeponame Then
            Cursor.Current = Cursors.WaitCursor
            ListeSatis.KampanyaCariKodu = ""
            ListeSatis.GonderimSifrla()
            ' The picker's third column is bound to F4Fiyat, the price field that BarkodHesapla
            ' also reads for scanned items.
            ListeSatis.TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(2).MappingName = "F4Fiyat"
            ListeSatis.ListeFiyatAdi = ListeSatis.TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(2).MappingName

            ListeSatis.Show()
            ListeSatis.FiyatUygulandi = "DEPO"
            ListeSatis.GelenForm = "DepoVirman"
            ' Only the first non-empty search box among name, code and stock state is cleared;
            ' StokListele is called directly only when all three are already empty.
            If ListeSatis.txtadibul.Text <> "" Then
                ListeSatis.txtadibul.Text = ""
            Else
                If ListeSatis.txtkodbul.Text <> "" Then
                    ListeSatis.txtkodbul.Text = ""
                Else
                    If ListeSatis.cmbstokdurum.Text <> "" Then
                        ListeSatis.cmbstokdurum.Text = ""
                    Else
                        ListeSatis.StokListele()
                    End If
                End If
            End If
            ' The picker's running total starts at zero, with its old and new totals equal.
            ListeSatis.lbltoplam.Text = "0.00"
            ListeSatis.eskitoplam = ListeSatis.lbltoplam.Text
            ListeSatis.yenitoplam = ListeSatis.lbltoplam.Text
            Cursor.Current = Cursors.Default
        Else
            MsgBox("Giriş ve Çıkış Deposundan en az biri sizin deponuz olmalıdır!")
        End If
    End Sub

    ''' <summary>
    ''' Starts a new slip: a fresh pocket number and a proposed slip number from Sabitler, entry
    ''' mode on, and today's date shown. Because islem is already "yeni" when tab 1 is selected, the
    ''' tab handler loads no header fields and only the (new) lines.
    ''' </summary>
    Private Sub btnyeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyeni.Click
        Dim drv As DataRowView
        drv = Sabitler.TBLSABITLERBindingSource.Current
        islem = "yeni"
        ' DataGirisModuAc reloads lines by this number, so it must be set before that call.
        AktifIslemNo = Sabitler.IslemNoAl
        Me.txtfisno.Text = Sabitler.SiparisNoAl
        DataGirisModuAc()
        Me.TarihDateTime.Text = Date.Today
        Me.TarihDateTime.Value = Date.Now
        Me.tabdepo.SelectedIndex = 1
        Sonsecilen = 0
    End Sub

    ''' <summary>
    ''' With no slip in the list there is no current row, and nothing changes.
    ''' </summary>
    Private Sub btnduzelt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnduzelt.Click
        Dim drv As DataRowView
        drv = Me.TBLDEPOHARDETBAGBindingSource.Current
        If drv Is Nothing Then Exit Sub
        islem = "düzelt"
        AktifIslemNo = drv.Item("PocketIslemNo")
        DataGirisModuAc()
        ' islem is already "düzelt", so moving from the list to tab 1 makes the tab handler load
        ' the header fields and lines of the chosen slip.
        Me.tabdepo.SelectedIndex = 1
    End Sub

    Private Sub tabdepo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabdepo.SelectedIndexChanged
        Try
            ' While a slip is being created or edited, the list tab cannot stay open. The handler
            ' switches straight back to the detail tab, which raises this handler again; neither
            ' pass reloads the header or the lines, so what was entered is kept.
            If SekmeGeriAliniyor Then Exit Sub
            If islem <> "incele" And Me.tabdepo.SelectedIndex = 0 Then
                SekmeGeriAliniyor = True
                Me.tabdepo.SelectedIndex = 1
                SekmeGeriAliniyor = False
                Exit Sub
            End If
            ' On the detail tab in browse or edit mode, the header fields and AktifIslemNo are
            ' copied from the current list row; with an empty list the row is Nothing, the read
            ' throws, and the catch shows the message.
            If tabdepo.SelectedIndex > 0 And islem <> "yeni" Then
                Dim Drv As DataRowView = Me.TBLDEPOHARDETBAGBindingSource.Current
                Me.TarihDateTime.Value = Drv.Item("Tarih")
                Me.cmbcikisdepo.Text = Drv.Item("CikisDepo")
                Me.cmbgirisdepo.Text = Drv.Item("GirisDepo")
                Me.txtfisno.Text = Drv.Item("FisNo")
                AktifIslemNo = Drv.Item("PocketIslemNo")
            End If
            ' Runs on every tab change, including the return to the list, so the line grid always
            ' holds the lines of AktifIslemNo.
            Me.TBLSTOKHARTableAdapter.GetPocketIslemNo(Me.PocketDataSet.TBLSTOKHAR, AktifIslemNo)
            ' Setting the count label raises lblsatirsayisi_TextChanged, which locks or unlocks
            ' the depot boxes during entry.
            Me.lblsatirsayisi.Text = Me.TBLSTOKHARBindingSource.Count
        Catch ex As Exception
            ' Reached when no list row is current, for example when the detail tab is opened with
            ' an empty list.
            MsgBox("İncelenecek Kayıt Bulunamadı")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current slip's lines and header, then rewrites the balances of the stock cards
    ''' those lines used.
    ''' </summary>
    Private Sub btnsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsil.Click
        Dim yaniti As MsgBoxResult = MsgBox("Depo Virman İşlemi Silmek İstediğinize Emin Misiniz?", MsgBoxStyle.YesNo, "Uyarı")
        ' 6 is MsgBoxResult.Yes.
        If yaniti = 6 Then
            Dim drv As DataRowView
            drv = Me.TBLDEPOHARDETBAGBindingSource.Current
            If drv Is Nothing Then Exit Sub
            Dim deletedID As Integer = drv.Item("PocketIslemNo")
            ' The slip's lines are read before they go, so that StokSonBakiyeYaz can write their
            ' cards' balances without them (as Fatura's delete does).
            Me.TBLSTOKHARTableAdapter.GetPocketIslemNo(Me.PocketDataSet.TBLSTOKHAR, deletedID)
            Me.TBLSTOKHARTableAdapter.StokHareketleriniSil(deletedID)
            Me.TBLDEPOHARDETBAGTableAdapter.DepoHarDetBagSil(deletedID)
            StokSonBakiyeYaz()
            ' Reloads by the deleted number, which leaves the line grid empty, and refreshes the
            ' header list without the slip.
            Me.TBLSTOKHARTableAdapter.GetPocketIslemNo(Me.PocketDataSet.TBLSTOKHAR, deletedID)
            Me.TBLDEPOHARDETBAGTableAdapter.Fill(Me.PocketDataSet.TBLDEPOHARDETBAG)
        End If
    End Sub

    ''' <summary>
    ''' Saves only a slip whose two depots differ and that has at least one line. Order matters:
    ''' lines are written first, card balances are recomputed next, then the header is written, and
    ''' islem goes back to "incele" before the switch to tab 0.
    ''' </summary>
    Private Sub btnkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkaydet.Click
        If cmbcikisdepo.Text <> cmbgirisdepo.Text Then
            If Me.TBLSTOKHARBindingSource.Count > 0 Then
                Cursor.Current = Cursors.WaitCursor
                DataGirisModuKapat()
                ' For a new slip the slip counter in Sabitler is moved on from the entered number;
                ' for an edit, AktifIslemNo is taken again from the list row so the header update
                ' and the lines match.
                If islem = "yeni" Then
                    Sabitler.SiparisNoArtir(CInt(txtfisno.Text))
                Else
                    Dim drv As DataRowView
                    drv = Me.TBLDEPOHARDETBAGBindingSource.Current
                    AktifIslemNo = drv.Item("PocketIslemNo")
                End If
                StokHareketleriniYaz()
                StokSonBakiyeYaz()
                DepoFisiKaydet()
                ' Must come before the tab change below: while islem is "yeni" or "düzelt",
                ' selecting tab 0 makes the tab handler switch straight back to tab 1.
                islem = "incele"
                Me.TBLDEPOHARDETBAGTableAdapter.Fill(Me.PocketDataSet.TBLDEPOHARDETBAG)
                Me.tabdepo.SelectedIndex = 0
                Cursor.Current = Cursors.Default
            Else
                MsgBox("Boş Fiş Kayıt Edilemez!")
            End If
        Else
            MsgBox("Giriş ve Çıkış Deposu Aynı Olamaz!")
        End If
    End Sub

    ''' <summary>
    ''' For each line of the loaded slip, sets the stock card's StokAdedi to total in minus total
    ''' out for that stock code, as GirenToplamAl and CikanToplamAl return them. For example, 50 in
    ''' and 20 out give 30. A code on several lines is computed and written once per line with the
    ''' same result; with no lines, no card is touched.
    ''' </summary>
    Private Sub StokSonBakiyeYaz()
        'Depoda olan toplam miktarları stok kartlarına yaz
        Dim STOKADEDI As Double
        Dim CIKANTOPLAM As Double
        Dim GIRENTOPLAM As Double
        Dim row As Integer = 0
        ' The count is taken once before the walk; the position moves from the first line to the
        ' last with MoveNext.
        row = Me.TBLSTOKHARBindingSource.Count
        Dim Drvstokkartlari As DataRowView

        Me.TBLSTOKHARBindingSource.MoveFirst()
        For j As Integer = 1 To row 'Çıkışları Eksiltip Girişleri Arttırıyorum

            Dim dtlsatirstok As DataRowView = Me.TBLSTOKHARBindingSource.Current
            Dim satirstokkodu As String = dtlsatirstok.Item("StokKodu")

            GIRENTOPLAM = Me.TBLSTOKHARTableAdapter.GirenToplamAl(satirstokkodu)
            CIKANTOPLAM = Me.TBLSTOKHARTableAdapter.CikanToplamAl(satirstokkodu)

            STOKADEDI = GIRENTOPLAM - CIKANTOPLAM
            ' Loads the one card for this code into StokKartlari's table, so the current row there
            ' is the card whose balance is written.
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetir(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, satirstokkodu)
            Drvstokkartlari = StokKartlari.TBLSTOKKARTLARIBindingSource.Current()
            Drvstokkartlari.Item("StokAdedi") = STOKADEDI
            StokKartlari.TBLSTOKKARTLARIBindingSource.EndEdit()
            StokKartlari.TBLSTOKKARTLARITableAdapter.Update(StokKartlari.PocketDataSet.TBLSTOKKARTLARI)
            Me.TBLSTOKHARBindingSource.MoveNext()
        Next
        ' Clears change flags after each card was written by its own Update; the card filter is
        ' removed so later scans see the whole table.
        StokKartlari.PocketDataSet.AcceptChanges()
        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
    End Sub

    ''' <summary>
    ''' Commits pending line edits, writes added, changed and removed lines through the adapter,
    ''' then reloads the lines of AktifIslemNo so the grid shows what is stored.
    ''' </summary>
    Private Sub StokHareketleriniYaz()
        Me.TBLSTOKHARBindingSource.EndEdit()
        Me.TBLSTOKHARTableAdapter.Update(Me.PocketDataSet.TBLSTOKHAR)
        ' AcceptChanges on the whole data set also clears pending changes in the other tables of
        ' PocketDataSet.
        Me.PocketDataSet.AcceptChanges()
        Me.TBLSTOKHARTableAdapter.GetPocketIslemNo(Me.PocketDataSet.TBLSTOKHAR, AktifIslemNo)
    End Sub

    ''' <summary>
    ''' Writes the slip header: a new row for "yeni", otherwise the current list row is overwritten.
    ''' Both paths set the same fields, with IslemNo 0 and the header's PocketIslemNo tied to the
    ''' lines through AktifIslemNo.
    ''' </summary>
    Private Sub DepoFisiKaydet()
        Dim Drv As DataRowView
        Dim DrvSabite As DataRowView
        Dim DrvYetkilerim As DataRowView
        ' DrvSabite and DrvYetkilerim are read in both paths but no header field is taken from
        ' them.
        If islem = "yeni" Then
            DrvSabite = Sabitler.TBLSABITLERBindingSource.Current
            DrvYetkilerim = Sabitler.TBLYETKILERBindingSource.Current
            'Tarihe göre depo fisi alanlarini doldurmaliyiz..
            Drv = Me.TBLDEPOHARDETBAGBindingSource.AddNew
            Drv.Item("Tarih") = Me.TarihDateTime.Text
            Drv.Item("CikisDepo") = Me.cmbcikisdepo.Text
            Drv.Item("GirisDepo") = Me.cmbgirisdepo.Text
            Drv.Item("IslemTipi") = "Depo Virman"
            Drv.Item("FisNo") = Me.txtfisno.Text
            Drv.Item("IslemNo") = 0
            Drv.Item("PocketIslemNo") = AktifIslemNo
        Else
            DrvSabite = Sabitler.TBLSABITLERBindingSource.Current
            DrvYetkilerim = Sabitler.TBLYETKILERBindingSource.Current
            'Tarihe göre depo fisi alanlarini doldurmaliyiz..
            Drv = Me.TBLDEPOHARDETBAGBindingSource.Current
            Drv.Item("Tarih") = Me.TarihDateTime.Text
            Drv.Item("CikisDepo") = Me.cmbcikisdepo.Text
            Drv.Item("GirisDepo") = Me.cmbgirisdepo.Text
            Drv.Item("IslemTipi") = "Depo Virman"
            Drv.Item("FisNo") = Me.txtfisno.Text
            Drv.Item("IslemNo") = 0
            Drv.Item("PocketIslemNo") = AktifIslemNo
        End If
        Drv.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        Me.TBLDEPOHARDETBAGBindingSource.EndEdit()
        Me.TBLDEPOHARDETBAGTableAdapter.Update(Me.PocketDataSet.TBLDEPOHARDETBAG)
        Me.PocketDataSet.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Cancelling throws away every unsaved change in PocketDataSet, including scanned lines and
    ''' edits to the header row, and leaves entry mode.
    ''' </summary>
    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        Dim yaniti As MsgBoxResult = MsgBox("İşlem İptal Edilecek. Emin Misiniz?", MsgBoxStyle.YesNo)
        If yaniti = 6 Then
            DataGirisModuKapat()
            Me.PocketDataSet.RejectChanges()
            ' Set before the tab change, since in any other mode the tab handler would bounce back
            ' to the detail tab.
            islem = "incele"
            Me.tabdepo.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' During entry the depot boxes stay locked while the slip has lines, because SatirYaz copied
    ''' the depot names and the in/out flag into each line when it was scanned.
    ''' </summary>
    Private Sub lblsatirsayisi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblsatirsayisi.TextChanged
        If islem <> "incele" Then
            If Me.lblsatirsayisi.Text <> "0" Then
                Me.cmbcikisdepo.Enabled = False
                Me.cmbgirisdepo.Enabled = False
            Else
                Me.cmbcikisdepo.Enabled = True
                Me.cmbgirisdepo.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected line from the binding source only; the store changes at save, and
    ''' cancel restores it through RejectChanges.
    ''' </summary>
    Private Sub btnsatirsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsatirsil.Click
        Dim yaniti As MsgBoxResult = MsgBox("Satırı Silmek İstediğinize Emin Misiniz?", MsgBoxStyle.YesNo, "Uyarı")
        If yaniti = 6 Then
            If Me.TBLSTOKHARBindingSource.Count > 0 Then Me.TBLSTOKHARBindingSource.RemoveCurrent()
            ' Updating the label unlocks the depot boxes once the last line is gone.
            Me.lblsatirsayisi.Text = TBLSTOKHARBindingSource.Count
            Sonsecilen = 0
        End If

    End Sub
#End Region

#Region "Fis No Ayarları"
    ''' <summary>
    ''' The numeric keypad is filled after Show and told which form and field to return its value to
    ''' through GelenForm and GelenBolum.
    ''' </summary>
    Private Sub txtfisno_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfisno.GotFocus
        If KlavyeAcilacakMi = "Evet" And islem <> "incele" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = txtfisno.Text
            SayisalKlavye.GelenForm = "DepoVirman"
            SayisalKlavye.GelenBolum = "txtfisno"
            SayisalKlavye.FormAyarla()
        End If
    End Sub

    Private Sub txtfisno_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfisno.LostFocus
        KlavyeAcilacakMi = "Evet"
    End Sub
#End Region

#Region "STOKHAR DataGrid İşlemleri Miktar Değişimi Satır Silme"
    ''' <summary>
    ''' During entry, a double click on column 3 opens the keypad on the line's FaturaMiktari; every
    ''' other column is refused.
    ''' </summary>
    Private Sub TBLSTOKHARDataGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBLSTOKHARDataGrid.DoubleClick
        If islem <> "incele" Then
            Dim column As Integer
            Dim bolum As String = ""
            column = TBLSTOKHARDataGrid.CurrentCell.ColumnNumber
            bolum = ""
            If column = 3 Then
                bolum = "FaturaMiktari"
                Dim drskok As DataRowView
                drskok = TBLSTOKHARBindingSource.Current
                SayisalKlavye.sayi.Text = ""
                SayisalKlavye.Show()
                SayisalKlavye.sayi.Text = drskok.Item(bolum)
                SayisalKlavye.GelenForm = "DepoVirman"
                SayisalKlavye.GelenBolum = bolum
                SayisalKlavye.FormAyarla()
            Else
                MsgBox("Seçili Alanda Değişiklik Yapılamaz!")
            End If
        End If
    End Sub
#End Region

#Region "BARKOD AYARLARI"
    ''' <summary>
    ''' Opens the barcode panel. StokKartlari is shown and hidden at once so that its load has run
    ''' before scans query its adapter and binding source.
    ''' </summary>
    Private Sub btnbarkod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbarkod.Click
        Cursor.Current = Cursors.WaitCursor
        StokKartlari.Show()
        StokKartlari.Hide()

        ' With online mode checked, every card row then loaded in StokKartlari is removed from its
        ' binding source; the loop bound is read once, and each pass removes the current row.
        If Login.chkonlineaktif.Checked = True Then
            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
            StokKartlari.TBLSTOKKARTLARIBindingSource.MoveFirst()
            For i As Integer = 1 To StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveCurrent()
            Next
        End If

        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        Me.pnlbarkod.Visible = True
        Me.txtbarkodu.Focus()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btnbarkodkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbarkodkapat.Click
        Me.pnlustmain.Visible = True
        Me.pnlbarkod.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the keypad on the last scanned quantity shown in lblsonmiktar; with nothing scanned
    ''' yet it only warns.
    ''' </summary>
    Private Sub btnsonduzelt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsonduzelt.Click
        If lblsonmiktar.Text = "" Then
            MsgBox("Lütfen Önce Barkod Okutunuz")
            Exit Sub
        Else
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = lblsonmiktar.Text
            SayisalKlavye.GelenForm = "DepoVirman"
            SayisalKlavye.GelenBolum = "lblsonmiktar"
            SayisalKlavye.FormAyarla()
        End If
    End Sub

    ''' <summary>
    ''' The multiplier box is emptied on entry so a new count can be typed without deleting the old
    ''' one.
    ''' </summary>
    Private Sub txtcarpan_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcarpan.GotFocus
        txtcarpan.Text = ""
    End Sub

    ''' <summary>
    ''' An empty or "0" multiplier becomes 1 on leaving, so a scan never writes a zero quantity from
    ''' this box.
    ''' </summary>
    Private Sub txtcarpan_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcarpan.LostFocus
        If txtcarpan.Text = "" Or txtcarpan.Text = "0" Then
            txtcarpan.Text = "1"
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Right arrow (39) or Enter (13) moves on to the barcode box.
    ''' </summary>
    Private Sub txtcarpan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcarpan.KeyDown
        If e.KeyCode = 39 Or e.KeyCode = 13 Then
            Me.txtbarkodu.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter runs a scan only during entry with a barcode typed and both depots chosen, one of
    ''' which must be the device's own depot; Left arrow (37) goes back to the multiplier box.
    ''' </summary>
    Private Sub txtbarkodu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbarkodu.KeyDown
        If e.KeyCode = 13 Then
            If islem <> "incele" Then
                If txtbarkodu.Text = "" Then
                    MsgBox("Lütfen Barkod Giriniz!")
                    Exit Sub
                End If
                If cmbgirisdepo.Text = "" Or cmbcikisdepo.Text = "" Then
                    MsgBox("Lütfen Öncelikle Giriş ve Çıkış Depolarını Seçiniz")
                    Exit Sub
                End If
                Dim drv As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
                If cmbcikisdepo.Text <> drv.Item("VDepoAdi") And cmbgirisdepo.Text <> drv.Item("VDepoAdi") Then
                    MsgBox("Giriş ve Çıkış Deposundan en az biri sizin deponuz olmalıdır!")
                    Exit Sub
                End If
                ' The card filter is cleared after each scan so later lookups are not limited by
                ' it.
                UrunAktar()
                StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
            End If
        End If
        If e.KeyCode = 37 Then
            Me.txtcarpan.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Handles one scan: UrunBul finds the card, unit and any existing line, then either
    ''' BarkodHesapla and SatirYaz add a line, or SatirDuzelt adds the quantity to the matched line.
    ''' Any exception shows a message, resets the multiplier to 1 and clears the barcode box.
    ''' </summary>
    Private Sub UrunAktar()
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim row As Integer = 0
            ' Reset before each lookup, so a match from the previous scan never carries over.
            ListedeVarmi = "H"
            UrunBul()
            ' After UrunBul the card binding source holds the card that was matched; zero rows
            ' means no card has this barcode.
            row = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
            If row > 0 Then
                ' For a new line, BarkodHesapla must run before SatirYaz, which copies its
                ' results; both read the current card row, so nothing may reload the card table
                ' between them.
                If ListedeVarmi = "H" Then
                    BarkodHesapla()
                    SatirYaz()
                    Dim row2 As Integer = 0
                    row2 = TBLSTOKHARBindingSource.Count
                    Me.lblsatirsayisi.Text = row2.ToString
                    Me.TBLSTOKHARBindingSource.MoveLast()
                    ' Grid highlighting errors are swallowed so that a failed highlight does not
                    ' report an already written line as failed.
                    Try
                        Me.TBLSTOKHARDataGrid.UnSelect(Sonsecilen)
                        Me.TBLSTOKHARDataGrid.Select(row2 - 1)
                        Sonsecilen = row2 - 1
                    Catch ex As Exception
                    End Try
                Else
                    ' The grid is moved to the matched row before SatirDuzelt, and the binding
                    ' position is set to it again afterwards, since SatirDuzelt filters and
                    ' unfilters the lines.
                    Me.TBLSTOKHARDataGrid.CurrentRowIndex = sonuc
                    SatirDuzelt()
                    Me.TBLSTOKHARBindingSource.Position = sonuc
                    Try
                        Me.TBLSTOKHARDataGrid.UnSelect(Sonsecilen)
                        Me.TBLSTOKHARDataGrid.Select(sonuc)
                        Sonsecilen = sonuc
                    Catch ex As Exception
                    End Try
                End If
                Me.lblsonmiktar.Text = UrunBarkodMiktariANA + "." + UrunBarkodMiktariKUSURAT
                Me.lblsonbarkod.Text = Me.txtbarkodu.Text
                Me.txtbarkodu.Text = ""
            Else
                MsgBox("Aradığınız Barkodlu Ürün Bulunamadı", MsgBoxStyle.Exclamation)
                Me.txtcarpan.Text = "1"
                Me.txtbarkodu.Text = ""
                Me.txtbarkodu.Focus()
            End If
            ' Runs on both the found and the not-found path.
            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ' UrunAktar catches errors thrown by UrunBul, BarkodHesapla (which shows its own
            ' message first), SatirYaz and SatirDuzelt.
            Cursor.Current = Cursors.Default
            MsgBox("Ürün Aktarılamadı.Kontrol Ediniz. " + ex.Message)
            Me.txtcarpan.Text = "1"
            Me.txtbarkodu.Text = ""
            Me.txtbarkodu.Focus()
        End Try
    End Sub

    ''' <summary>
    ''' Decides what a scanned code is. Codes starting with 24, 27, 28 or 29 carry an item code and
    ''' a quantity inside them; any other code is matched whole against the four unit barcodes of
    ''' the cards. It leaves StokKodu, BulunanBirimAdi, birimadi, anabirimmiktar, ListedeVarmi and
    ''' sonuc set for UrunAktar and the steps after it.
    ''' </summary>
    Private Sub UrunBul()
        Dim drv As DataRowView
        Dim Drv2 As DataRowView
        Dim Drv3 As DataRowView
        Dim Drv4 As DataRowView
        Dim Drv5 As DataRowView
        Dim row As Integer = 0
        Dim rowno As Integer = -1 'EGER STOKHARDA BARKODLU URUN BULUNURSA SATIR ISARET INDEKSI
        UrunBarkodu = Me.txtbarkodu.Text

        'ESKI BARKOD TİPLERİNİ İLGİLENDİREN ALANDAN GİRİŞ YAPILDI
        UrunTipi = Microsoft.VisualBasic.Left(UrunBarkodu, 2)
        ' Example: "2812345012500" gives item code "2812345" (first 7); the last 6 characters
        ' "012500" start with "01", the last 4 "2500" start with "250", so the quantity text
        ' becomes "01.250", read later as 1.25.
        If UrunTipi = "24" Or UrunTipi = "27" Or UrunTipi = "28" Or UrunTipi = "29" Then
            UrunBarkodu = Microsoft.VisualBasic.Left(Me.txtbarkodu.Text, 13)
            UrunKodu = Microsoft.VisualBasic.Left(UrunBarkodu, 7)
            StokKoduAl(UrunKodu)
            UrunBarkodMiktariANA = Microsoft.VisualBasic.Right(UrunBarkodu, 6)
            UrunBarkodMiktariKUSURAT = Microsoft.VisualBasic.Right(UrunBarkodu, 4)
            UrunBarkodMiktariANA = Microsoft.VisualBasic.Left(UrunBarkodMiktariANA, 2)
            UrunBarkodMiktariKUSURAT = Microsoft.VisualBasic.Left(UrunBarkodMiktariKUSURAT, 3)
            ' With lines present, sonuc becomes the index Find returns for this stock code when
            ' the current line's unit equals the found unit, otherwise -1; with no lines it is -1.
            If TBLSTOKHARBindingSource.Count > 0 Then
                rowno = Me.TBLSTOKHARBindingSource.Find("StokKodu", StokKodu)
                Drv = TBLSTOKHARBindingSource.Current
                If Drv.Item("Birim") = BulunanBirimAdi Then
                    sonuc = rowno
                Else
                    sonuc = -1
                End If
            Else
                sonuc = -1
            End If
            If sonuc > -1 Then
                ListedeVarmi = "E"
            Else
                'Barkoda göre stok kartı bulup satıra aktaracağız.
                ListedeVarmi = "H"
                ' For a new line the card is fetched by its item code through the first barcode
                ' query, and its main unit is used with a multiplier of 1.
                StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod1(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, UrunKodu)
                sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
            End If
            Drv = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
            anabirimmiktar = 1
            barkodbirimi = "AnaBirim"
            birimadi = Drv.Item("AnaBirim")

        Else
            ' Codes outside the four prefixes go through StokKoduAl, which tries each unit barcode
            ' and sets StokKodu and BulunanBirimAdi from the first match.
            StokKoduAl(Me.txtbarkodu.Text)
            If TBLSTOKHARBindingSource.Count > 0 Then
                TBLSTOKHARBindingSource.RemoveFilter()
                ' A temporary filter on slip, stock code and unit decides whether this item has a
                ' line already; quotes in the stock code are doubled for the filter expression,
                ' and the filter is removed again before leaving.
                TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & AktifIslemNo & " And StokKodu like '" & StokKodu.Replace("'", "''") & "' And Birim like'" & BulunanBirimAdi & "'"
                Drv = TBLSTOKHARBindingSource.Current
                ' sonuc 0 marks a match, and UrunAktar then works on the matched line.
                If TBLSTOKHARBindingSource.Count > 0 Then
                    sonuc = 0
                Else
                    sonuc = -1
                End If
                TBLSTOKHARBindingSource.RemoveFilter()
            Else
                sonuc = -1
            End If
            ' Otherwise the barcode queries run in order, main unit first; the first one that
            ' returns a card sets the line's unit name and its multiplier to the main unit. If
            ' none does, the card binding source is left empty and UrunAktar reports that nothing
            ' was found.
            If sonuc > -1 Then
                ListedeVarmi = "E"
            Else
                sonuc = 0
                'BARKODLA STOK KARTINI BULUP SATIRA AKTAR
                If sonuc = 0 Then 'ANA BİRİMİ DENE
                    StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod1(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, Me.txtbarkodu.Text)
                    sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                    If sonuc > 0 Then
                        Drv2 = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                        anabirimmiktar = 1
                        barkodbirimi = "AnaBirim"
                        birimadi = Drv2.Item("AnaBirim")
                    End If
                End If ' if sayısını kapatıyoruz
                ' Example: a barcode found only as a second unit with IkinciBirimMiktari 12 makes
                ' the unit IkinciBirim and anabirimmiktar 12, so one scan later counts as 12 main
                ' units in Miktar.
                If sonuc = 0 Then 'İKİNCİ BİRİMİ DENE
                    StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod2(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, Me.txtbarkodu.Text)
                    sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                    If sonuc > 0 Then
                        Drv3 = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                        anabirimmiktar = Drv3.Item("IkinciBirimMiktari")
                        barkodbirimi = "IkinciBirim"
                        birimadi = Drv3.Item("IkinciBirim")
                    End If
                End If ' if sayısını kapatıyoruz
                If sonuc = 0 Then 'ÜÇÜNCÜ BİRİMİ DENE
                    StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod3(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, Me.txtbarkodu.Text)
                    sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                    If sonuc > 0 Then
                        Drv4 = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                        anabirimmiktar = Drv4.Item("UcuncuBirimMiktari")
                        barkodbirimi = "UcuncuBirim"
                        birimadi = Drv4.Item("UcuncuBirim")
                    End If
                End If ' if sayısını kapatıyoruz
                If sonuc = 0 Then 'DÖRDÜNCÜ BİRİMİ DENE
                    StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod4(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, Me.txtbarkodu.Text)
                    sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                    If sonuc > 0 Then
                        Drv5 = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                        anabirimmiktar = Drv5.Item("DorduncuBirimMiktari")
                        barkodbirimi = "DorduncuBirim"
                        birimadi = Drv5.Item("DorduncuBirim")
                    End If
                End If ' if sayısını kapatıyoruz
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tries the four barcode queries in order with the given code and takes StokKodu, the unit
    ''' name and the multiplier from the first card found. The card table is reloaded by each query
    ''' that runs, so afterwards it holds either that card or nothing.
    ''' </summary>
    Private Sub StokKoduAl(ByVal UrunKodu As String)
        sonuc = 0
        StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
        ' The main unit always has a multiplier of 1; the other units take theirs from the card.
        StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod1(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, UrunKodu)
        sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
        If sonuc > 0 Then
            Dim Drv As DataRowView
            Drv = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
            StokKodu = Drv.Item("StokKodu").ToString
            BulunanBirimAdi = Drv.Item("AnaBirim").ToString
            anabirimmiktar = 1
            barkodbirimi = "AnaBirim"
            birimadi = Drv.Item("AnaBirim")
        End If
        If sonuc = 0 Then
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod2(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, UrunKodu)
            sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
            If sonuc > 0 Then
                Dim Drv As DataRowView
                Drv = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                StokKodu = Drv.Item("StokKodu").ToString
                BulunanBirimAdi = Drv.Item("IkinciBirim").ToString
                anabirimmiktar = Drv.Item("IkinciBirimMiktari")
                barkodbirimi = "IkinciBirim"
                birimadi = Drv.Item("IkinciBirim")
            End If
        End If
        If sonuc = 0 Then
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod3(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, UrunKodu)
            sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
            If sonuc > 0 Then
                Dim Drv As DataRowView
                Drv = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                StokKodu = Drv.Item("StokKodu").ToString
                BulunanBirimAdi = Drv.Item("UcuncuBirim").ToString
                anabirimmiktar = Drv.Item("UcuncuBirimMiktari")
                barkodbirimi = "UcuncuBirim"
                birimadi = Drv.Item("UcuncuBirim")
            End If
        End If
        If sonuc = 0 Then
            StokKartlari.TBLSTOKKARTLARITableAdapter.StokGetirBarkod4(StokKartlari.PocketDataSet.TBLSTOKKARTLARI, UrunKodu)
            sonuc = StokKartlari.TBLSTOKKARTLARIBindingSource.Count
            If sonuc > 0 Then
                Dim Drv As DataRowView
                Drv = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
                StokKodu = Drv.Item("StokKodu").ToString
                BulunanBirimAdi = Drv.Item("DorduncuBirim").ToString
                anabirimmiktar = Drv.Item("DorduncuBirimMiktari")
                barkodbirimi = "DorduncuBirim"
                birimadi = Drv.Item("DorduncuBirim")
            End If
        End If
        ' With no card found, the code itself is kept as the stock code, so the line filter in
        ' UrunBul can still run and finds no line.
        If sonuc = 0 Then 'STOKKODU
            StokKodu = UrunKodu
        End If
    End Sub

    ''' <summary>
    ''' Prices one scanned line from the current card row. F4Fiyat times the unit multiplier gives
    ''' the unit price; F1Kdv "H" means that price has no VAT in it, otherwise VAT is taken out of
    ''' it. With F4Fiyat 10, multiplier 12 and VAT 18: under "H" the net price is 120 and the gross
    ''' 141.6, otherwise the gross is 120 and the net is 120 / 118 * 100 ≈ 101.69.
    ''' </summary>
    Sub BarkodHesapla() 'Yeni Fonksiyona göre hazırlandı
        Try
            Dim Drvstokkartlari As DataRowView = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
            carpan = anabirimmiktar
            kdvorani = Drvstokkartlari.Item("SatisKdv")
            If Drvstokkartlari.Item("F1Kdv") = "H" Then  'fiyatın kdv durumu
                birimfiyat = Drvstokkartlari.Item("F4Fiyat") * carpan
                kdvsizbirimfiyat = birimfiyat
                kdvlibirimfiyat = birimfiyat * (1 + kdvorani / 100)
            Else
                kdvsi = 100 + kdvorani
                birimfiyat = Drvstokkartlari.Item("F4Fiyat") * carpan
                kdvsizbirimfiyat = birimfiyat / kdvsi * 100
                kdvlibirimfiyat = birimfiyat
            End If
            isk1 = 0
            isk2 = 0
            isk3 = 0
            isk4 = 0
            ' For prefixed codes the quantity comes from the barcode digits, otherwise from the
            ' multiplier box; miktari is that quantity times the unit multiplier, so 3 boxes of 12
            ' give 36.
            If UrunTipi = "24" Or UrunTipi = "27" Or UrunTipi = "28" Or UrunTipi = "29" Then
                faturamiktari = UrunBarkodMiktariANA + "." + UrunBarkodMiktariKUSURAT
                miktari = faturamiktari * carpan
            Else
                faturamiktari = Me.txtcarpan.Text
                miktari = faturamiktari * carpan
            End If
            ' The net amount uses the quantity in the scanned unit, because the unit price already
            ' includes the multiplier: 120 × 3 = 360.
            isksiztutar = kdvsizbirimfiyat * faturamiktari 'satir iskonto hesaplamasi
            isk1t = (isk1 / 100) * isksiztutar
            isk1litutar = isksiztutar - isk1t
            isk2t = (isk2 / 100) * isk1litutar
            isk2litutar = isk1litutar - isk2t
            isk3t = (isk3 / 100) * isk2litutar
            isk3lututar = isk2litutar - isk3t
            isk4t = (isk4 / 100) * isk3lututar
            isk4lututar = isk3lututar - isk4t
            satirisktutari = isk1t + isk2t + isk3t + isk4t
            ekisk1 = 0
            ekisk2 = 0
            ekisk3 = 0
            ' Each line discount and each extra discount applies to what the previous one left, so
            ' 10% then 10% on 100 gives 81, not 80; with every rate at zero the amount stays
            ' unchanged.
            hesaplanacaktutar = isksiztutar - satirisktutari 'asil iskonto hesaplamasi
            ekisk1t = (ekisk1 / 100) * hesaplanacaktutar
            ekisk1litutar = hesaplanacaktutar - ekisk1t
            ekisk2t = (ekisk2 / 100) * ekisk1litutar
            ekisk2litutar = ekisk1litutar - ekisk2t
            ekisk3t = (ekisk3 / 100) * ekisk2litutar
            ekisk3lututar = ekisk2litutar - ekisk3t
            ekisktutari = ekisk1t + ekisk2t + ekisk3t
            ' Example: 240 net at 18% VAT gives a total of 283.2, of which 43.2 is VAT.
            stgeneltutar = ((100 + kdvorani) / 100) * ekisk3lututar
            stkdvtutar = stgeneltutar - ekisk3lututar
        Catch ex As Exception
            ' After this message UrunAktar's catch ends the scan, so no line is written with the
            ' values these fields held before.
            MsgBox("Hesaplama Yapılamadı. Lütfen Kontrol Edininiz!")
            Throw
        End Try
    End Sub
#End Region

#Region "STOKTAN STOKHAR'A AKTARIM YERI"
    ''' <summary>
    ''' Appends one line to the slip from the current card row, the BarkodHesapla results and the
    ''' header fields. GC is "C" when the device's own depot is the source and "G" when it is the
    ''' destination; the line's Depo is always the device's own depot, and CariKodu and CariAdi hold
    ''' the source depot name.
    ''' </summary>
    Private Sub SatirYaz()
        Dim SatirGC As String
        Dim StokHDvrm As DataRowView
        Dim StokKartDrvrm As DataRowView
        Dim SabitDvrm As DataRowView
        StokKartDrvrm = StokKartlari.TBLSTOKKARTLARIBindingSource.Current
        SabitDvrm = Sabitler.TBLSABITLERBindingSource.Current
        ' The scan checks allow at most one of the two depots to be the device's own, so only one
        ' of these branches sets the flag.
        If cmbcikisdepo.Text = SabitDvrm.Item("VDepoAdi") Then
            SatirGC = "C"
        End If
        If cmbgirisdepo.Text = SabitDvrm.Item("VDepoAdi") Then
            SatirGC = "G"
        End If
        StokHDvrm = TBLSTOKHARBindingSource.AddNew()
        StokHDvrm.Item("FisNo") = txtfisno.Text
        StokHDvrm.Item("HareketTuru") = "V"
        StokHDvrm.Item("CariNo") = 0
        StokHDvrm.Item("CariKodu") = cmbcikisdepo.Text
        StokHDvrm.Item("CariAdi") = cmbcikisdepo.Text
        StokHDvrm.Item("IslemTipi") = "Depo Virman"
        StokHDvrm.Item("StokNo") = 0
        StokHDvrm.Item("StokKodu") = StokKartDrvrm.Item("StokKodu")
        StokHDvrm.Item("StokAdi") = StokKartDrvrm.Item("StokAdi")
        ' For prefixed codes both quantities are the weight taken from the barcode; otherwise
        ' FaturaMiktari is the count in the scanned unit and Miktar is in the main unit, for
        ' example 3 and 36 for boxes of 12.
        If UrunTipi = "24" Or UrunTipi = "27" Or UrunTipi = "28" Or UrunTipi = "29" Then
            StokHDvrm.Item("Miktar") = UrunBarkodMiktariANA + "." + UrunBarkodMiktariKUSURAT
            StokHDvrm.Item("FaturaMiktari") = UrunBarkodMiktariANA + "." + UrunBarkodMiktariKUSURAT
        Else
            StokHDvrm.Item("Miktar") = Me.txtcarpan.Text * anabirimmiktar   'ANA BİRİM
            StokHDvrm.Item("FaturaMiktari") = Me.txtcarpan.Text        'BULUNAN BİRİM
        End If
        StokHDvrm.Item("Birim") = birimadi
        StokHDvrm.Item("KdvsizBirimFiyat") = kdvsizbirimfiyat
        StokHDvrm.Item("KdvliBirimFiyat") = kdvlibirimfiyat
        StokHDvrm.Item("Isk1") = isk1
        StokHDvrm.Item("Isk2") = isk2
        StokHDvrm.Item("Isk3") = isk3
        StokHDvrm.Item("Isk4") = isk4
        StokHDvrm.Item("EkIsk1") = ekisk1
        StokHDvrm.Item("EkIsk2") = ekisk2
        StokHDvrm.Item("EkIsk3") = ekisk3
        StokHDvrm.Item("KdvOrani") = kdvorani
        StokHDvrm.Item("IsksizTutar") = isksiztutar
        StokHDvrm.Item("SatirIskTutar") = satirisktutari
        StokHDvrm.Item("EkIskTutar") = ekisktutari
        StokHDvrm.Item("IskTutar") = satirisktutari + ekisktutari
        StokHDvrm.Item("KdvTutar") = stkdvtutar
        StokHDvrm.Item("GenelTutar") = stgeneltutar
        ' ToplamOkutma starts at 1 and SatirDuzelt raises it by one on each later scan of the same
        ' line.
        StokHDvrm.Item("Depo") = SabitDvrm.Item("VDepoAdi")
        StokHDvrm.Item("GC") = SatirGC
        StokHDvrm.Item("KdvHD") = "H"
        StokHDvrm.Item("IslemNo") = 0
        StokHDvrm.Item("PocketIslemNo") = AktifIslemNo
        StokHDvrm.Item("ToplamOkutma") = 1
        StokHDvrm.Item("StokAgirlik") = 1
        StokHDvrm.Item("Tevkifat") = 0
        StokHDvrm.Item("TevkifatTutar") = 0
        StokHDvrm.Item("IstasyonKodu") = ""
        StokHDvrm.Item("Tarih") = Me.TarihDateTime.Text
        ' The barcode the line was first scanned with.
        StokHDvrm.Item("Barkod") = Me.txtbarkodu.Text
        StokHDvrm.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        Me.TBLSTOKHARBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Adds a repeat scan to the matched line: FaturaMiktari grows by the scanned count and Miktar
    ''' by that count times the unit multiplier. For example, a line at 2 boxes (24 units) scanned
    ''' with a multiplier of 1 becomes 3 boxes and 36 units, with ToplamOkutma going up by one.
    ''' </summary>
    Private Sub SatirDuzelt()
        'H ise okutulan barkodun miktarına göre miktar artılacak
        'toplamOkutma +1 olacak.
        ' The line is found again by what UrunBul matched it on (slip, stock code and unit): a weighed
        ' item's barcode carries its weight, so a second scan of it has another barcode.
        If txtbarkodu.Text <> "" Then
            TBLSTOKHARBindingSource.Filter = "PocketIslemNo=" & AktifIslemNo & " And StokKodu like '" & StokKodu.Replace("'", "''") & "' And Birim like'" & BulunanBirimAdi & "'"
        End If
        Dim Drvprm As DataRowView = Me.TBLSTOKHARBindingSource.Current
        ' The line's current values are read after filtering, so the filter's first match is the
        ' line that gets updated.
        Dim eskimiktar As Double = Drvprm.Item("FaturaMiktari")
        Dim yenimiktar As Double = Drvprm.Item("Miktar")
        Dim eklenecekmiktar As Double
        If UrunTipi = "24" Or UrunTipi = "27" Or UrunTipi = "28" Or UrunTipi = "29" Then
            eklenecekmiktar = UrunBarkodMiktariANA + "." + UrunBarkodMiktariKUSURAT
        Else
            eklenecekmiktar = Me.txtcarpan.Text
        End If
        Dim faturaakmiktar As Double = eskimiktar + eklenecekmiktar
        Dim akmiktara As Double
        akmiktara = yenimiktar + eklenecekmiktar
        Dim eskitoplamokutma As Integer = Drvprm.Item("ToplamOkutma")
        eskitoplamokutma += 1
        ' The filter is removed after the edit is committed, so the grid shows every line of the
        ' slip again.
        Drvprm.Item("Miktar") = yenimiktar + eklenecekmiktar * anabirimmiktar
        Drvprm.Item("FaturaMiktari") = faturaakmiktar
        Drvprm.Item("ToplamOkutma") = eskitoplamokutma
        Me.TBLSTOKHARBindingSource.EndEdit()
        Me.TBLSTOKHARBindingSource.RemoveFilter()
    End Sub

#End Region

#Region "SATIS FİŞİ YAZDIRMA SAYFASI"
    ''' <summary>
    ''' Prints the slip of the current list row through the serial port named in Sabitler, at 9600
    ''' baud, 8 data bits, no parity, one stop bit and no handshake. It writes the top margin, five
    ''' header lines, a gap, one line per slip line, the bottom margin and a signature line. All
    ''' three template tables are filtered to design 4 first.
    ''' </summary>
    Private Sub btnyazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyazdir.Click
        Cursor.Current = Cursors.WaitCursor
        Sabitler.TBLYAZICIUSTTASARIMBindingSource.Filter = "TasarimNo=" & 4
        Sabitler.TBLYAZICIDETAYTASARIMBindingSource.Filter = "TasarimNo=" & 4
        Sabitler.TBLYAZICIALTTASARIMBindingSource.Filter = "TasarimNo=" & 4
        Dim karsilastirici As System.StringComparer = System.StringComparer.OrdinalIgnoreCase
        Dim yazicisabitrow As DataRowView = Sabitler.TBLSABITLERBindingSource.Current()
        Dim ustrow As DataRowView = Sabitler.TBLYAZICIUSTTASARIMBindingSource.Current()
        Dim detayrow As DataRowView = Sabitler.TBLYAZICIDETAYTASARIMBindingSource.Current()
        Dim altrow As DataRowView = Sabitler.TBLYAZICIALTTASARIMBindingSource.Current()
        Dim stokdepofisibaglrow As DataRowView = Me.TBLDEPOHARDETBAGBindingSource.Current()

        Try
            ' A new port object is made for each run and closed on both the success and the error
            ' path.
            yaziciportu = New System.IO.Ports.SerialPort
            yaziciportu.PortName = yazicisabitrow.Item("YaziciPortu")
            yaziciportu.BaudRate = 9600
            yaziciportu.Parity = Parity.None
            yaziciportu.DataBits = 8
            yaziciportu.StopBits = IO.Ports.StopBits.One
            yaziciportu.Handshake = Handshake.None
            yaziciportu.ReadTimeout = 500
            yaziciportu.WriteTimeout = 500
            yaziciportu.Open()

            ' Margin and gap sizes come from the design rows as counts of blank lines.
            For x As Object = 1 To ustrow.Item("SayfaUstBosluk")                                        'SAYFANIN ÜST BOŞLUĞU ALINIYOR.
                yaziciportu.WriteLine(" ")
            Next

            UstBantSablonu()
            ' Each header line joins three cells, each led by its design spacing and made of a
            ' padded caption and a padded value from UstBantSablonu.
            yaziciportu.WriteLine(Space(ustrow.Item("B1Bosluk")) & B1Baslik & B1Veri & Space(ustrow.Item("B2Bosluk")) & B2Baslik & B2Veri & Space(ustrow.Item("B3Bosluk")) & B3Baslik & B3Veri)
            yaziciportu.WriteLine(Space(ustrow.Item("B4Bosluk")) & B4Baslik & B4Veri & Space(ustrow.Item("B5Bosluk")) & B5Baslik & B5Veri & Space(ustrow.Item("B6Bosluk")) & B6Baslik & B6Veri)
            yaziciportu.WriteLine(Space(ustrow.Item("B7Bosluk")) & B7Baslik & B7Veri & Space(ustrow.Item("B8Bosluk")) & B8Baslik & B8Veri & Space(ustrow.Item("B9Bosluk")) & B9Baslik & B9Veri)
            yaziciportu.WriteLine(Space(ustrow.Item("B10Bosluk")) & B10Baslik & B10Veri & Space(ustrow.Item("B11Bosluk")) & B11Baslik & B11Veri & Space(ustrow.Item("B12Bosluk")) & B12Baslik & B12Veri)
            yaziciportu.WriteLine(Space(ustrow.Item("B13Bosluk")) & B13Baslik & B13Veri & Space(ustrow.Item("B14Bosluk")) & B14Baslik & B14Veri & Space(ustrow.Item("B15Bosluk")) & B15Baslik & B15Veri)

            For x As Object = 1 To ustrow.Item("BlokArasi")                                          'FIŞ BAŞLIĞI VE ALTTAKİ KALEM LİSTESİNİN ARALIĞI
                yaziciportu.WriteLine(" ")
            Next

            'DETAY BANT
            Dim index1, index2 As Integer
            index1 = 0
            index2 = 0

            'DEPO_HARDETBAG IÇERISINDEKI STOK_HAREKETLERI BULUNACAK
            Me.TBLSTOKHARTableAdapter.GetPocketIslemNo(Me.PocketDataSet.TBLSTOKHAR, stokdepofisibaglrow.Item("PocketIslemNo"))
            index1 = Me.TBLSTOKHARBindingSource.Count                                  'Döngü İçin Satır sayısı Alınıyor
            Me.TBLSTOKHARBindingSource.MoveFirst()                                     'Liste Başına Gidiyoruz.
            ' DetayBantSablonu reads the current line, so the position must move after each
            ' WriteLine.
            For i As Integer = 1 To index1
                index2 += 1
                DetayBantSablonu()
                yaziciportu.WriteLine(Space(detayrow.Item("S1Bosluk")) & S1Veri & Space(detayrow.Item("S2Bosluk")) & S2Veri & Space(detayrow.Item("S3Bosluk")) & S3Veri & Space(detayrow.Item("S4Bosluk")) & S4Veri & Space(detayrow.Item("S5Bosluk")) & S5Veri & Space(detayrow.Item("S6Bosluk")) & S6Veri & Space(detayrow.Item("S7Bosluk")) & S7Veri & Space(detayrow.Item("S8Bosluk")) & S8Veri & Space(detayrow.Item("S9Bosluk")) & S9Veri & Space(detayrow.Item("S10Bosluk")) & S10Veri & Space(detayrow.Item("S11Bosluk")) & S11Veri)
                Me.TBLSTOKHARBindingSource.MoveNext()
            Next

            For x As Object = 1 To altrow.Item("SayfaAltBosluk")                        'ARTAN BOŞLUKLAR İLE ALT BANT SABİT OLUYOR.
                yaziciportu.WriteLine(" ")
            Next

            ' Fixed signature line for who hands over and who receives the goods.
            yaziciportu.WriteLine(Space(20) & "TESLIM EDEN" & Space(10) & "TESLIM ALAN")
            yaziciportu.Close()          'elimizin kaza ile birşeye basmasını engellemek için port ilk etapta kapatıyoruz

            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ' Any failure, including an unknown port name or a write timeout, closes the port and
            ' shows the error text.
            yaziciportu.Close()          'elimizin kaza ile birşeye basmasını engellemek için port ilk etapta kapatıyoruz
            Cursor.Current = Cursors.Default
            MsgBox("Yazıcı Bağlantısı Yok" + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the fifteen header cells from the current design row. Every caption and value is cut
    ''' to its design width or padded on the right with spaces. Only the date (B3), destination
    ''' depot (B4), slip number (B6) and source depot (B7) carry slip data; the other values are
    ''' empty and print as blanks of their width. Errors show a message and leave the cells already
    ''' built in place.
    ''' </summary>
    Private Sub UstBantSablonu()
        Try
            Dim stk As Integer
            Dim ustrow As DataRowView = Sabitler.TBLYAZICIUSTTASARIMBindingSource.Current()
            Dim stokdepofisibaglrow As DataRowView = Me.TBLDEPOHARDETBAGBindingSource.Current()
            Dim bosluk As Integer
            Dim uzunluk As Integer

            '1. BASLIK
            B1Baslik = ustrow.Item("B1Baslik")
            ' Example: "Fis No" at width 10 becomes "Fis No    ", and at width 4 becomes "Fis ".
            stk = Len(B1Baslik)
            uzunluk = ustrow.Item("B1BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B1Baslik = Microsoft.VisualBasic.Left(B1Baslik, uzunluk)
            Else
                B1Baslik = B1Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '1. VERİ
            B1Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            ' Values pass through turkcesuzgeci before measuring, because the printer gets only
            ' ASCII letters; captions are printed as stored.
            sozcuk = B1Veri
            turkcesuzgeci()
            B1Veri = sozcuk
            stk = Len(B1Veri)
            uzunluk = ustrow.Item("B1VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B1Veri = Microsoft.VisualBasic.Left(B1Veri, uzunluk)
            Else
                B1Veri = B1Veri + Space(bosluk)
            End If

            '2. BASLIK
            B2Baslik = ustrow.Item("B2Baslik")
            stk = Len(B2Baslik)
            uzunluk = ustrow.Item("B2BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B2Baslik = Microsoft.VisualBasic.Left(B2Baslik, uzunluk)
            Else
                B2Baslik = B2Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '2. VERİ
            B2Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B2Veri
            turkcesuzgeci()
            B2Veri = sozcuk
            stk = Len(B2Veri)
            uzunluk = ustrow.Item("B2VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B2Veri = Microsoft.VisualBasic.Left(B2Veri, uzunluk)
            Else
                B2Veri = B2Veri + Space(bosluk)
            End If

            '3. BASLIK
            B3Baslik = ustrow.Item("B3Baslik")
            stk = Len(B3Baslik)
            uzunluk = ustrow.Item("B3BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B3Baslik = Microsoft.VisualBasic.Left(B3Baslik, uzunluk)
            Else
                B3Baslik = B3Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '3. VERİ
            B3Veri = stokdepofisibaglrow.Item("Tarih") 'BOŞLUKLARI DOLDURUYORUM
            ' The header date is formatted as the data row gives it, then cut to the design width.
            sozcuk = B3Veri
            turkcesuzgeci()
            B3Veri = sozcuk
            stk = Len(B3Veri)
            uzunluk = ustrow.Item("B3VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B3Veri = Microsoft.VisualBasic.Left(B3Veri, uzunluk)
            Else
                B3Veri = B3Veri + Space(bosluk)
            End If

            '4. BASLIK
            B4Baslik = ustrow.Item("B4Baslik")
            stk = Len(B4Baslik)
            uzunluk = ustrow.Item("B4BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B4Baslik = Microsoft.VisualBasic.Left(B4Baslik, uzunluk)
            Else
                B4Baslik = B4Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '4. VERİ
            B4Veri = stokdepofisibaglrow.Item("GirisDepo") 'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B4Veri
            turkcesuzgeci()
            B4Veri = sozcuk
            stk = Len(B4Veri)
            uzunluk = ustrow.Item("B4VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B4Veri = Microsoft.VisualBasic.Left(B4Veri, uzunluk)
            Else
                B4Veri = B4Veri + Space(bosluk)
            End If

            '5. BASLIK
            B5Baslik = ustrow.Item("B5Baslik")
            stk = Len(B5Baslik)
            uzunluk = ustrow.Item("B5BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B5Baslik = Microsoft.VisualBasic.Left(B5Baslik, uzunluk)
            Else
                B5Baslik = B5Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '5. VERİ
            B5Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B5Veri
            turkcesuzgeci()
            B5Veri = sozcuk
            stk = Len(B5Veri)
            uzunluk = ustrow.Item("B5VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B5Veri = Microsoft.VisualBasic.Left(B5Veri, uzunluk)
            Else
                B5Veri = B5Veri + Space(bosluk)
            End If

            '6. BASLIK
            B6Baslik = ustrow.Item("B6Baslik")
            stk = Len(B6Baslik)
            uzunluk = ustrow.Item("B6BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B6Baslik = Microsoft.VisualBasic.Left(B6Baslik, uzunluk)
            Else
                B6Baslik = B6Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '6. VERİ
            B6Veri = stokdepofisibaglrow.Item("FisNo") 'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B6Veri
            turkcesuzgeci()
            B6Veri = sozcuk
            stk = Len(B6Veri)
            uzunluk = ustrow.Item("B6VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B6Veri = Microsoft.VisualBasic.Left(B6Veri, uzunluk)
            Else
                B6Veri = B6Veri + Space(bosluk)
            End If

            '7. BASLIK
            B7Baslik = ustrow.Item("B7Baslik")
            stk = Len(B7Baslik)
            uzunluk = ustrow.Item("B7BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B7Baslik = Microsoft.VisualBasic.Left(B7Baslik, uzunluk)
            Else
                B7Baslik = B7Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '7. VERİ
            B7Veri = stokdepofisibaglrow.Item("CikisDepo") 'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B7Veri
            turkcesuzgeci()
            B7Veri = sozcuk
            stk = Len(B7Veri)
            uzunluk = ustrow.Item("B7VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B7Veri = Microsoft.VisualBasic.Left(B7Veri, uzunluk)
            Else
                B7Veri = B7Veri + Space(bosluk)
            End If

            '8. BASLIK
            B8Baslik = ustrow.Item("B8Baslik")
            stk = Len(B8Baslik)
            uzunluk = ustrow.Item("B8BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B8Baslik = Microsoft.VisualBasic.Left(B8Baslik, uzunluk)
            Else
                B8Baslik = B8Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '8. VERİ
            B8Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B8Veri
            turkcesuzgeci()
            B8Veri = sozcuk
            stk = Len(B8Veri)
            uzunluk = ustrow.Item("B8VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B8Veri = Microsoft.VisualBasic.Left(B8Veri, uzunluk)
            Else
                B8Veri = B8Veri + Space(bosluk)
            End If

            '9. BASLIK
            B9Baslik = ustrow.Item("B9Baslik")
            stk = Len(B9Baslik)
            uzunluk = ustrow.Item("B9BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B9Baslik = Microsoft.VisualBasic.Left(B9Baslik, uzunluk)
            Else
                B9Baslik = B9Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '9. VERİ
            B9Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B9Veri
            turkcesuzgeci()
            B9Veri = sozcuk
            stk = Len(B9Veri)
            uzunluk = ustrow.Item("B9VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B9Veri = Microsoft.VisualBasic.Left(B9Veri, uzunluk)
            Else
                B9Veri = B9Veri + Space(bosluk)
            End If

            '10. BASLIK
            B10Baslik = ustrow.Item("B10Baslik")
            stk = Len(B10Baslik)
            uzunluk = ustrow.Item("B10BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B10Baslik = Microsoft.VisualBasic.Left(B10Baslik, uzunluk)
            Else
                B10Baslik = B10Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '10. VERİ
            B10Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B10Veri
            turkcesuzgeci()
            B10Veri = sozcuk
            stk = Len(B10Veri)
            uzunluk = ustrow.Item("B10VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B10Veri = Microsoft.VisualBasic.Left(B10Veri, uzunluk)
            Else
                B10Veri = B10Veri + Space(bosluk)
            End If

            '11. BASLIK
            B11Baslik = ustrow.Item("B11Baslik")
            stk = Len(B11Baslik)
            uzunluk = ustrow.Item("B11BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B11Baslik = Microsoft.VisualBasic.Left(B11Baslik, uzunluk)
            Else
                B11Baslik = B11Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '11. VERİ
            B11Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B11Veri
            turkcesuzgeci()
            B11Veri = sozcuk
            stk = Len(B11Veri)
            uzunluk = ustrow.Item("B11VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B11Veri = Microsoft.VisualBasic.Left(B11Veri, uzunluk)
            Else
                B11Veri = B11Veri + Space(bosluk)
            End If

            '12. BASLIK
            B12Baslik = ustrow.Item("B12Baslik")
            stk = Len(B12Baslik)
            uzunluk = ustrow.Item("B12BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B12Baslik = Microsoft.VisualBasic.Left(B12Baslik, uzunluk)
            Else
                B12Baslik = B12Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '12. VERİ
            B12Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B12Veri
            turkcesuzgeci()
            B12Veri = sozcuk
            stk = Len(B12Veri)
            uzunluk = ustrow.Item("B12VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B12Veri = Microsoft.VisualBasic.Left(B12Veri, uzunluk)
            Else
                B12Veri = B12Veri + Space(bosluk)
            End If

            '13. BASLIK
            B13Baslik = ustrow.Item("B13Baslik")
            stk = Len(B13Baslik)
            uzunluk = ustrow.Item("B13BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B13Baslik = Microsoft.VisualBasic.Left(B13Baslik, uzunluk)
            Else
                B13Baslik = B13Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '13. VERİ
            B13Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B13Veri
            turkcesuzgeci()
            B13Veri = sozcuk
            stk = Len(B13Veri)
            uzunluk = ustrow.Item("B13VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B13Veri = Microsoft.VisualBasic.Left(B13Veri, uzunluk)
            Else
                B13Veri = B13Veri + Space(bosluk)
            End If

            '14. BASLIK
            B14Baslik = ustrow.Item("B14Baslik")
            stk = Len(B14Baslik)
            uzunluk = ustrow.Item("B14BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B14Baslik = Microsoft.VisualBasic.Left(B14Baslik, uzunluk)
            Else
                B14Baslik = B14Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '14. VERİ
            B14Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B14Veri
            turkcesuzgeci()
            B14Veri = sozcuk
            stk = Len(B14Veri)
            uzunluk = ustrow.Item("B14VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B14Veri = Microsoft.VisualBasic.Left(B14Veri, uzunluk)
            Else
                B14Veri = B14Veri + Space(bosluk)
            End If

            '15. BASLIK
            B15Baslik = ustrow.Item("B15Baslik")
            stk = Len(B15Baslik)
            uzunluk = ustrow.Item("B15BaslikUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B15Baslik = Microsoft.VisualBasic.Left(B15Baslik, uzunluk)
            Else
                B15Baslik = B15Baslik + Space(bosluk)
            End If
            'BOŞLUKLARI DOLDURUYORUM

            '15. VERİ
            B15Veri = ""            'BOŞLUKLARI DOLDURUYORUM
            sozcuk = B15Veri
            turkcesuzgeci()
            B15Veri = sozcuk
            stk = Len(B15Veri)
            uzunluk = ustrow.Item("B15VeriUzunluk")
            bosluk = uzunluk - stk
            If stk > uzunluk Then
                B15Veri = Microsoft.VisualBasic.Left(B15Veri, uzunluk)
            Else
                B15Veri = B15Veri + Space(bosluk)
            End If
        Catch ex As Exception
            MessageBox.Show("Tasarim Dosyası Üst Sablonu Bulunamadı")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the eleven cells of one printed line from the current TBLSTOKHAR row. Each design
    ''' cell names the line column to print, so the layout is chosen entirely in the design table.
    ''' S1, S2 and S4 are padded on the right, and the others on the left so numbers line up.
    ''' </summary>
    Private Sub DetayBantSablonu()
        Try
            Dim stk As Integer
            Dim detayrow As DataRowView = Sabitler.TBLYAZICIDETAYTASARIMBindingSource.Current()
            Dim tasarimveri As String
            Dim stokrow As DataRowView = Me.TBLSTOKHARBindingSource.Current()
            Dim bosluk As Integer
            Dim uzunluktasarim As Integer

            ' The design value is a column name, and the line value is read through it; an unknown
            ' name throws, and the catch shows the message.
            tasarimveri = detayrow.Item("S1Veri")
            S1Veri = stokrow.Item(tasarimveri)
            sozcuk = S1Veri
            turkcesuzgeci()
            S1Veri = sozcuk
            stk = Len(S1Veri)
            uzunluktasarim = detayrow.Item("S1Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S1Veri = Microsoft.VisualBasic.Left(S1Veri, uzunluktasarim)
            Else
                S1Veri = S1Veri + Space(bosluk)
            End If

            tasarimveri = detayrow.Item("S2Veri")
            S2Veri = stokrow.Item(tasarimveri)
            sozcuk = S2Veri
            turkcesuzgeci()
            S2Veri = sozcuk
            stk = Len(S2Veri)
            uzunluktasarim = detayrow.Item("S2Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S2Veri = Microsoft.VisualBasic.Left(S2Veri, uzunluktasarim)
            Else
                S2Veri = S2Veri + Space(bosluk)
            End If

            tasarimveri = detayrow.Item("S3Veri")
            S3Veri = stokrow.Item(tasarimveri)
            sozcuk = S3Veri
            turkcesuzgeci()
            S3Veri = sozcuk
            stk = Len(S3Veri)
            uzunluktasarim = detayrow.Item("S3Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S3Veri = Microsoft.VisualBasic.Left(S3Veri, uzunluktasarim)
            Else
                ' Right-aligned cells are still cut from the left when too long: "1234.50" at
                ' width 5 becomes "1234.".
                S3Veri = Space(bosluk) + S3Veri
            End If

            tasarimveri = detayrow.Item("S4Veri")
            S4Veri = stokrow.Item(tasarimveri)
            sozcuk = S4Veri
            turkcesuzgeci()
            S4Veri = sozcuk
            stk = Len(S4Veri)
            uzunluktasarim = detayrow.Item("S4Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S4Veri = Microsoft.VisualBasic.Left(S4Veri, uzunluktasarim)
            Else
                S4Veri = S4Veri + Space(bosluk)
            End If

            ' From here on the cells skip the letter filter, so only S1 to S4 are mapped to ASCII.
            tasarimveri = detayrow.Item("S5Veri")
            S5Veri = stokrow.Item(tasarimveri)
            stk = Len(S5Veri)
            uzunluktasarim = detayrow.Item("S5Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S5Veri = Microsoft.VisualBasic.Left(S5Veri, uzunluktasarim)
            Else
                S5Veri = Space(bosluk) + S5Veri
            End If

            tasarimveri = detayrow.Item("S6Veri")
            S6Veri = stokrow.Item(tasarimveri)
            stk = Len(S6Veri)
            uzunluktasarim = detayrow.Item("S6Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S6Veri = Microsoft.VisualBasic.Left(S6Veri, uzunluktasarim)
            Else
                S6Veri = Space(bosluk) + S6Veri
            End If

            tasarimveri = detayrow.Item("S7Veri")
            S7Veri = stokrow.Item(tasarimveri)
            stk = Len(S7Veri)
            uzunluktasarim = detayrow.Item("S7Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S7Veri = Microsoft.VisualBasic.Left(S7Veri, uzunluktasarim)
            Else
                S7Veri = Space(bosluk) + S7Veri
            End If

            tasarimveri = detayrow.Item("S8Veri")
            S8Veri = stokrow.Item(tasarimveri)
            stk = Len(S8Veri)
            uzunluktasarim = detayrow.Item("S8Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S8Veri = Microsoft.VisualBasic.Left(S8Veri, uzunluktasarim)
            Else
                S8Veri = Space(bosluk) + S8Veri
            End If

            tasarimveri = detayrow.Item("S9Veri")
            S9Veri = stokrow.Item(tasarimveri)
            stk = Len(S9Veri)
            uzunluktasarim = detayrow.Item("S9Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S9Veri = Microsoft.VisualBasic.Left(S9Veri, uzunluktasarim)
            Else
                S9Veri = Space(bosluk) + S9Veri
            End If

            tasarimveri = detayrow.Item("S10Veri")
            ' The last two cells are printed with two decimals, for example 5 as "5.00", before
            ' padding.
            S10Veri = Format(stokrow.Item(tasarimveri), "#0.00")
            stk = Len(S10Veri)
            uzunluktasarim = detayrow.Item("S10Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S10Veri = Microsoft.VisualBasic.Left(S10Veri, uzunluktasarim)
            Else
                S10Veri = Space(bosluk) + S10Veri
            End If

            tasarimveri = detayrow.Item("S11Veri")
            S11Veri = Format(stokrow.Item(tasarimveri), "#0.00")
            stk = Len(S11Veri)
            uzunluktasarim = detayrow.Item("S11Uzunluk")
            bosluk = uzunluktasarim - stk
            If stk > uzunluktasarim Then
                S11Veri = Microsoft.VisualBasic.Left(S11Veri, uzunluktasarim)
            Else
                S11Veri = Space(bosluk) + S11Veri
            End If
        Catch ex As Exception
            MessageBox.Show("Tasarim Dosyasi Detay Sablonu Bulunamadi")
        End Try
    End Sub

    ''' <summary>
    ''' Works in place on the field sozcuk, so callers copy into sozcuk and read it back. It maps
    ''' Turkish letters to ASCII for the printer, and dotted capital İ becomes I.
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

#End Region

#Region "Tarih Ayarlari"
    ''' <summary>
    ''' When the user may not enter past dates (GecmisTarih "H"), a date before the server date is
    ''' refused and the picker is set back to the server date.
    ''' </summary>
    Private Sub TarihDateTime_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TarihDateTime.LostFocus
        Dim drv As DataRowView
        drv = Sabitler.TBLYETKILERBindingSource.Current
        ' The comparison includes the time of day, since both the picker value and the server
        ' value are compared as full date-times.
        If drv.Item("GecmisTarih").ToString = "H" And TarihDateTime.Value < Convert.ToDateTime(drv.Item("ServerTarih")) Then
            MsgBox("Eski tarihli giriş yapamazsınız !")
            Me.TarihDateTime.Text = Convert.ToDateTime(drv.Item("ServerTarih")).Date
            Me.TarihDateTime.Value = Convert.ToDateTime(drv.Item("ServerTarih"))
            Exit Sub
        End If
    End Sub
#End Region

End Class
