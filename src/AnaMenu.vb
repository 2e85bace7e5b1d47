' Main menu of the program. Activating an entry in lstAna stores its text in a hidden TextBox, and
' that TextBox's change handler shows one of nine sub-lists filling the form while hiding the
' rest. Activating an item in a sub-list configures and shows another form through its default
' instance and usually hides this one. Those forms share state through their public controls and
' fields, through Login.chkonlineaktif, which separates online from offline work, and through the
' current row of Sabitler.TBLYETKILERBindingSource, which gates some actions. Leaving the program
' takes one of three paths: exit directly when online, hand over to a kilometre entry on Sabitler,
' or write five tables back through their adapters and then exit.
Imports System.Data
Imports System.Data.SqlClient
Public Class AnaMenu
    ''' <summary>
    ''' Never added to the form, so it is never seen. It only holds the selected module name, and
    ''' its TextChanged event is the single place where module panels are switched.
    ''' </summary>
    Dim SeciliModul As New TextBox
    ''' <summary>
    ''' The handler is attached here and not with Handles, because the TextBox is created in code.
    ''' Cari is the panel shown at start, and the label starts the clock that tmrsaat_Tick keeps
    ''' updating.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler SeciliModul.TextChanged, AddressOf SeciliModul_TextChanged
        lstCari.Visible = True
        lstCari.Dock = DockStyle.Fill
        lstStok.Visible = False
        lstSiparis.Visible = False
        lstFatura.Visible = False
        lstKasa.Visible = False
        lstBordrolar.Visible = False
        lstGelirGider.Visible = False
        lstSiparis.Visible = False
        lstRapor.Visible = False
        lblbilgi.Text = Date.Now
        tmrsaat.Enabled = True
    End Sub
    ''' <summary>
    ''' Because the switch runs on TextChanged, activating the module that is already selected
    ''' raises no event and changes nothing.
    ''' </summary>
    Private Sub lstAna_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAna.ItemActivate
        ' yapılacak işlemleri seç
        SeciliModul.Text = lstAna.FocusedItem.Text
    End Sub
    ''' <summary>
    ''' Has no parameters and is still accepted as a TextChanged handler through VB's relaxed
    ''' delegate conversion. Each branch shows and docks one list and hides the other eight, so
    ''' exactly one sub-list is visible after any recognised name. Text that matches no branch
    ''' leaves the panels as they are.
    ''' </summary>
    Private Sub SeciliModul_TextChanged()
        If SeciliModul.Text = "Cari" Then
            lstCari.Visible = True
            lstCari.Dock = DockStyle.Fill
            lstStok.Visible = False
            lstSiparis.Visible = False
            lstFatura.Visible = False
            lstKasa.Visible = False
            lstBordrolar.Visible = False
            lstGelirGider.Visible = False
            lstSistem.Visible = False
            lstRapor.Visible = False
        ElseIf SeciliModul.Text = "Stok" Then
            lstStok.Visible = True
            lstStok.Dock = DockStyle.Fill
            lstCari.Visible = False
            lstSiparis.Visible = False
            lstFatura.Visible = False
            lstKasa.Visible = False
            lstBordrolar.Visible = False
            lstGelirGider.Visible = False
            lstSistem.Visible = False
            lstRapor.Visible = False
        ElseIf SeciliModul.Text = "Sipariş" Then
            lstSiparis.Visible = True
            lstSiparis.Dock = DockStyle.Fill
            lstStok.Visible = False
            lstCari.Visible = False
            lstFatura.Visible = False
            lstKasa.Visible = False
            lstBordrolar.Visible = False
            lstGelirGider.Visible = False
            lstSistem.Visible = False
            lstRapor.Visible = False
        ElseIf SeciliModul.Text = "Fatura" Then
            lstFatura.Visible = True
            lstFatura.Dock = DockStyle.Fill
            lstStok.Visible = False
            lstSiparis.Visible = False
            lstCari.Visible = False
            lstKasa.Visible = False
            lstBordrolar.Visible = False
            lstGelirGider.Visible = False
            lstSistem.Visible = False
            lstRapor.Visible = False
        ElseIf SeciliModul.Text = "Kasa" Then
            lstKasa.Visible = True
            lstKasa.Dock = DockStyle.Fill
            lstStok.Visible = False
            lstSiparis.Visible = False
            lstFatura.Visible = False
            lstCari.Visible = False
            lstBordrolar.Visible = False
            lstGelirGider.Visible = False
            lstSistem.Visible = False
            lstRapor.Visible = False
        ElseIf SeciliModul.Text = "Çek-Senet" Then
            lstBordrolar.Visible = True
            lstBordrolar.Dock = DockStyle.Fill
            lstStok.Visible = False
            lstSiparis.Visible = False
            lstFatura.Visible = False
            lstKasa.Visible = False
            lstCari.Visible = False
            lstGelirGider.Visible = False
            lstSistem.Visible = False
            lstRapor.Visible = False
        ElseIf SeciliModul.Text = "Gelir-Gider" Then
            lstGelirGider.Visible = True
            lstGelirGider.Dock = DockStyle.Fill
            lstStok.Visible = False
            lstSiparis.Visible = False
            lstFatura.Visible = False
            lstKasa.Visible = False
            lstBordrolar.Visible = False
            lstCari.Visible = False
            lstSistem.Visible = False
            lstRapor.Visible = False
        ElseIf SeciliModul.Text = "Genel" Then
            lstSistem.Visible = True
            lstSistem.Dock = DockStyle.Fill
            lstStok.Visible = False
            lstSiparis.Visible = False
            lstFatura.Visible = False
            lstKasa.Visible = False
            lstBordrolar.Visible = False
            lstGelirGider.Visible = False
            lstCari.Visible = False
            lstRapor.Visible = False
        ElseIf SeciliModul.Text = "Raporlar" Then
            lstRapor.Visible = True
            lstRapor.Dock = DockStyle.Fill
            lstStok.Visible = False
            lstSiparis.Visible = False
            lstFatura.Visible = False
            lstKasa.Visible = False
            lstBordrolar.Visible = False
            lstGelirGider.Visible = False
            lstSistem.Visible = False
            lstCari.Visible = False
        ElseIf SeciliModul.Text = "Çıkış" Then
            ProgramdanCik()
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation first, and a No leaves everything untouched. Any exception on the way
    ''' is caught and shown with its full text, and the program then stays open.
    ''' </summary>
    Private Sub ProgramdanCik()
        Try
            Dim sonuc As MsgBoxResult = MsgBox("Çıkmak İstediğinize Emin Misiniz?", vbYesNo, "Dikkat")
            If sonuc = MsgBoxResult.Yes Then
                ' Online mode exits at once, without the write-back below.
                If Login.chkonlineaktif.Checked = True Then
                    Application.Exit()
                Else
                    ' Reads the permissions row that is current in Sabitler. When KmTakibi is "E",
                    ' exit is deferred: the kilometre prompt controls on Sabitler are made
                    ' visible, that form is shown and this menu is hidden, and nothing is written
                    ' here.
                    Dim drv As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
                    If drv("KmTakibi") = "E" Then
                        Sabitler.Label1.Text = "Rut Bitiş Km Giriniz"
                        Sabitler.Label1.Visible = True
                        Sabitler.txtkm.Visible = True
                        Sabitler.Button1.Visible = True
                        Sabitler.Show()
                        Me.Hide()
                    Else
                        Cursor.Current = Cursors.WaitCursor
                        IO.File.Delete("DalviNia.txt")
                        ' aktarım baslıyor buradan
                        CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
                        CariKartlar.PocketDataSet.AcceptChanges()
                        CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
                        CariIslemler.PocketDataSet.AcceptChanges()
                        Sabitler.TBLSABITLERTableAdapter.Update(Sabitler.PocketDataSet.TBLSABITLER)
                        Sabitler.PocketDataSet.AcceptChanges()
                        Ziyaret.TBLZIYARETTableAdapter.Update(Ziyaret.PocketDataSet.TBLZIYARET)
                        Ziyaret.PocketDataSet.AcceptChanges()
                        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
                        KasaIslemleri.PocketDataSet.AcceptChanges()
                        Cursor.Current = Cursors.Default
                        Application.Exit()
                    End If
                End If

            End If
        Catch ex As Exception
            MessageBox.Show("btncikis : " & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' The wait cursor is reset at the end whatever branch ran, including when no item text
    ''' matches.
    ''' </summary>
    Private Sub lstCari_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCari.ItemActivate
        ' yapılacak işlemleri seç
        Cursor.Current = Cursors.WaitCursor
        If lstCari.FocusedItem.Text = "Cari Kartlar" Then
            CariKartlar.Show()
            ' Assigns CariMenu as the grid's context menu on each open, because other paths may
            ' leave a different menu attached.
            CariKartlar.TBLCARIKARTLARDataGrid.ContextMenu = CariKartlar.CariMenu
            If Login.chkonlineaktif.Checked Then
                CariKartlar.btnrutdisi.Visible = False
                CariKartlar.btnrutici.Visible = False
                CariKartlar.RutIci = "%"
                ' In online mode the filter is removed and then every row is removed from the
                ' binding source. The loop bound is read once at the start, and each RemoveCurrent
                ' takes the row at the current position, so the next row becomes current. With 5
                ' rows, five removals empty the list. Removing through a BindingSource over a
                ' DataView deletes the underlying DataRow, so the rows end up marked deleted in
                ' the data set rather than only filtered out.
                CariKartlar.TBLCARIKARTLARBindingSource.RemoveFilter()
                CariKartlar.TBLCARIKARTLARBindingSource.MoveFirst()
                For i = 1 To CariKartlar.TBLCARIKARTLARBindingSource.Count
                    CariKartlar.TBLCARIKARTLARBindingSource.RemoveCurrent()
                Next
            Else
                ' Offline, the list is limited to rows whose RutIci is "E", and the same value is
                ' kept in the form's RutIci field.
                CariKartlar.RutIci = "E"
                CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
            End If
            ' Clears the search boxes and resets to the first tab, so the form opens in the same
            ' state every time regardless of how it was left.
            CariKartlar.txtadibul.Text = ""
            CariKartlar.txtkodbul.Text = ""
            CariKartlar.GelenForm = "AnaMenu"
            CariKartlar.tabcarikartlar.SelectedIndex = 0
            Me.Hide()
        ElseIf lstCari.FocusedItem.Text = "Cari İşlemler" Then
            CariIslemler.Show()
            CariIslemler.txtkodbul.Text = ""
            CariIslemler.txtadibul.Text = ""
            CariIslemler.cmbtipibul.SelectedIndex = 0
            CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
            CariIslemler.tabcariislemler.SelectedIndex = 0
            Me.Hide()
        ElseIf lstCari.FocusedItem.Text = "Ziyaret İşlemleri" Then
            Ziyaret.Show()
            Ziyaret.txtkodbul.Text = ""
            Ziyaret.txtadibul.Text = ""
            Ziyaret.tabziyaretler.SelectedIndex = 0
            Ziyaret.GelenForm = "AnaMenu"
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Writes the current time through the adapter's CariSonGuncelle query. It then refills
    ''' TBLSABITLER so that the in-memory copy and its bound controls show the stored value.
    ''' </summary>
    Private Sub CariSonTarihGuncelle()
        Sabitler.TBLSABITLERTableAdapter.CariSonGuncelle(Date.Now)
        Sabitler.TBLSABITLERTableAdapter.Fill(Sabitler.PocketDataSet.TBLSABITLER)
    End Sub
    Private Sub lstStok_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstStok.ItemActivate
        ' yapılacak işlemleri seç
        Cursor.Current = Cursors.WaitCursor
        If lstStok.FocusedItem.Text = "Stok Kartları" Then
            ' GelenForm is set here before Show, while the Cari branch sets it after Show.
            StokKartlari.GelenForm = "AnaMenu"
            StokKartlari.Show()
            ' Same emptying loop as for Cari Kartlar: Count is read once and each RemoveCurrent
            ' deletes the current row. The filter is removed afterwards in both modes.
            If Login.chkonlineaktif.Checked = True Then
                StokKartlari.TBLSTOKKARTLARIBindingSource.MoveFirst()
                For i = 1 To StokKartlari.TBLSTOKKARTLARIBindingSource.Count
                    StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveCurrent()
                Next
            End If
            StokKartlari.TBLSTOKKARTLARIBindingSource.RemoveFilter()
            Me.Hide()
        ElseIf lstStok.FocusedItem.Text = "Depo Virman" Then
            ' Access depends on the VirmanYapabilir column of the current permissions row. Any
            ' value other than "E" shows the refusal and keeps the menu visible.
            Dim drv As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
            If drv("VirmanYapabilir") = "E" Then
                DepoVirman.Show()
                Me.Hide()
            Else
                MsgBox("Bu kısmı kullanmaya yetkiniz yok !")
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub StokSonTarihGuncelle()
        Sabitler.TBLSABITLERTableAdapter.StokSonGuncelle(Date.Now)
        Sabitler.TBLSABITLERTableAdapter.Fill(Sabitler.PocketDataSet.TBLSABITLER)
    End Sub
    ''' <summary>
    ''' Orders and invoices share the single Fatura form. Each branch therefore resets the type
    ''' lists, context menu, caption, labels and movement filter that the other branch changes.
    ''' </summary>
    Private Sub lstSiparis_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSiparis.ItemActivate
        ' yapılacak işlemleri seç
        Cursor.Current = Cursors.WaitCursor
        If lstSiparis.FocusedItem.Text = "Sipariş İşlemleri" Then
            Cursor.Current = Cursors.WaitCursor
            Fatura.Show()
            Fatura.txtkodbul.Text = ""
            Fatura.txtadibul.Text = ""
            ' Selection is set once against the old items and again after the lists are rebuilt.
            ' Clearing the items drops the selection, and the second assignment selects "Tümü",
            ' the first item added.
            Fatura.cmbtipibul.SelectedIndex = 0
            Fatura.FormTuru = "Siparis"
            Fatura.cmbturu.Items.Clear()
            Fatura.cmbturu.Items.Add("Verilen")
            Fatura.cmbturu.Items.Add("Alınan")
            Fatura.cmbtipibul.Items.Clear()
            Fatura.cmbtipibul.Items.Add("Tümü")
            Fatura.cmbtipibul.Items.Add("Verilen")
            Fatura.cmbtipibul.Items.Add("Alınan")
            Fatura.tabfaturalar.TabPages(0).Text = "Siparişler"
            Fatura.TBLSTOKHARDETBAGDataGrid.ContextMenu = Fatura.BosMenu
            Fatura.Label5.Visible = False
            Fatura.cmbak.Visible = False
            Fatura.Text = "Sipariş İşlemleri"
            Fatura.Label19.Text = "Teslim T.:"
            ' Limits the shared movement list to order rows, HareketTuru 'S'. The invoice branch
            ' uses 'F'.
            Fatura.TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='S'"
            Fatura.tabfaturalar.SelectedIndex = 0
            Fatura.cmbtipibul.SelectedIndex = 0
            Me.Hide()
            Cursor.Current = Cursors.Default
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub lstFatura_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstFatura.ItemActivate
        ' yapılacak işlemleri seç
        Cursor.Current = Cursors.WaitCursor
        ' Invoice setup: four types instead of two, Label5 and cmbak shown, SagTusMenu attached in
        ' place of BosMenu, and islem set to "incele".
        If lstFatura.FocusedItem.Text = "Fatura İşlemleri" Then
            Fatura.Show()
            Fatura.txtkodbul.Text = ""
            Fatura.txtadibul.Text = ""
            Fatura.cmbtipibul.SelectedIndex = 0
            Fatura.FormTuru = "Fatura"
            Fatura.cmbturu.Items.Clear()
            Fatura.cmbturu.Items.Add("Alış")
            Fatura.cmbturu.Items.Add("Satış")
            Fatura.cmbturu.Items.Add("Alış İade")
            Fatura.cmbturu.Items.Add("Satış İade")
            Fatura.cmbtipibul.Items.Clear()
            Fatura.cmbtipibul.Items.Add("Tümü")
            Fatura.cmbtipibul.Items.Add("Alış")
            Fatura.cmbtipibul.Items.Add("Satış")
            Fatura.cmbtipibul.Items.Add("Alış İade")
            Fatura.cmbtipibul.Items.Add("Satış İade")
            Fatura.Label5.Visible = True
            Fatura.cmbak.Visible = True
            Fatura.TBLSTOKHARDETBAGDataGrid.ContextMenu = Fatura.SagTusMenu
            Fatura.tabfaturalar.TabPages(0).Text = "Faturalar"
            Fatura.Text = "Fatura İşlemleri"
            Fatura.TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='F'"
            Fatura.islem = "incele"
            Fatura.Label19.Text = "İrsaliye :"
            Fatura.tabfaturalar.SelectedIndex = 0
            Fatura.cmbtipibul.SelectedIndex = 0
            Me.Hide()
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Recomputes the totals of every register row before the form is used, then positions the
    ''' lists as described below.
    ''' </summary>
    Private Sub lstKasa_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstKasa.ItemActivate
        ' yapılacak işlemleri seç
        Cursor.Current = Cursors.WaitCursor
        If lstKasa.FocusedItem.Text = "Kasa İşlemleri" Then
            KasaIslemleri.Show()
            KasaIslemleri.TBLKASABindingSource.MoveFirst()
            Dim Sayi As Integer
            Dim Giren As Double
            Dim Cikan As Double
            Dim Bakiye As Double
            ' Walks the register list with MoveNext, using the count taken at loop start. Each
            ' iteration reads the row that is current at that moment.
            For j = 1 To KasaIslemleri.TBLKASABindingSource.Count
                Dim drvkas As DataRowView = KasaIslemleri.TBLKASABindingSource.Current
                Sayi = KasaIslemleri.TBLKASAHAREKETLERITableAdapter.HareketSayisiAl(drvkas("KasaKodu"))
                ' Registers with no movements skip the two sum queries and get 0 for every figure.
                ' For example, in 150.5 and out 40 give a balance of 110.5.
                If Sayi > 0 Then
                    Giren = KasaIslemleri.TBLKASAHAREKETLERITableAdapter.GirenToplamAl(drvkas("KasaKodu"))

                    Cikan = KasaIslemleri.TBLKASAHAREKETLERITableAdapter.CikanToplamAl(drvkas("KasaKodu"))
                    Bakiye = Giren - Cikan
                Else
                    Giren = 0.0
                    Cikan = 0.0
                    Bakiye = 0.0
                End If
                ' The results are stored as text formatted with "#0.00", giving at least one
                ' integer digit and two decimals: 110.5 becomes "110.50" and 0.5 becomes "0.50".
                ' Format uses the current culture, so the decimal separator follows the device
                ' settings. Writing into the DataRowView edits the register rows themselves.
                drvkas("Giren") = Format(Giren, "#0.00")
                drvkas("Cikan") = Format(Cikan, "#0.00")
                drvkas("Bakiye") = Format(Bakiye, "#0.00")
                KasaIslemleri.TBLKASABindingSource.MoveNext()
            Next
            ' Returns to the first register and limits the movement list to its code, so the grids
            ' open on a consistent pair. With none of the user's registers the list is left
            ' unfiltered, as the form's Load leaves it.
            KasaIslemleri.TBLKASABindingSource.MoveFirst()
            Dim drv As DataRowView = KasaIslemleri.TBLKASABindingSource.Current
            If drv IsNot Nothing Then KasaIslemleri.TBLKASAHAREKETLERIBindingSource.Filter = "KasaKodu='" & drv("KasaKodu") & "'" Else KasaIslemleri.TBLKASAHAREKETLERIBindingSource.RemoveFilter()
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub lstBordrolar_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBordrolar.ItemActivate
        ' yapılacak işlemleri seç
        Cursor.Current = Cursors.WaitCursor
        ' Both entries open the same CekSenet form and differ only in the starting tab: 0 for
        ' Bordrolar and 2 for Çekler-Senetler.
        If lstBordrolar.FocusedItem.Text = "Bordrolar" Then
            CekSenet.Show()
            CekSenet.tabceksenet.SelectedIndex = 0
            Me.Hide()
        ElseIf lstBordrolar.FocusedItem.Text = "Çekler-Senetler" Then
            CekSenet.Show()
            CekSenet.tabceksenet.SelectedIndex = 2
            Me.Hide()
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub lstGelirGider_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstGelirGider.ItemActivate
        ' yapılacak işlemleri seç
        Cursor.Current = Cursors.WaitCursor
        If lstGelirGider.FocusedItem.Text = "Gelir-Gider İşlemleri" Then
            GelirGider.Show()
            Me.Hide()
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub lstSistem_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSistem.ItemActivate
        ' yapılacak işlemleri seç
        Cursor.Current = Cursors.WaitCursor
        ' Printing is handed to the Yazdir method of the Sabitler form, and the menu stays
        ' visible.
        If lstSistem.FocusedItem.Text = "İrsaliye Yazdır" Then
            Sabitler.Yazdir()
        ElseIf lstSistem.FocusedItem.Text = "Yedek Al" Then
            Try
                Cursor.Current = Cursors.WaitCursor
                ' Day, month, hour and minute are each padded to two digits, so 3 December at
                ' 9:05 gives "Ent_0312_0905.sdf". File.Copy does not overwrite, so a second backup
                ' within the same minute throws and shows the failure message.
                Dim yedek As String = "Storage Card\Entegre\Ent_" & Date.Now.Day.ToString("00") & Date.Now.Month.ToString("00") & "_" & Date.Now.Hour.ToString("00") & Date.Now.Minute.ToString("00") & ".sdf"
                ' The source and target paths are fixed strings. The Storage Card folder must
                ' already exist, or the copy throws.
                System.IO.File.Copy("FlashDisk\Entegre\PocketData.sdf", yedek)
                Cursor.Current = Cursors.Default
                MsgBox("Yedek Oluşturuldu")
            Catch ex As Exception
                ' Every failure, whether a missing folder, an existing name or a locked source,
                ' ends here with the same message and no exception detail.
                MsgBox("Yedekleme İşlemi Başarısız!")
            End Try
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub lstRapor_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRapor.ItemActivate
        Cursor.Current = Cursors.WaitCursor
        ' Both report entries first write the same five tables back, each Update followed by its
        ' AcceptChanges, as on exit. This way the database holds the pending edits before the
        ' report form opens. An exception here is not caught in this method.
        If lstRapor.FocusedItem.Text = "Genel Alış-Satış" Then
            Cursor.Current = Cursors.WaitCursor
            CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
            CariKartlar.PocketDataSet.AcceptChanges()
            CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
            CariIslemler.PocketDataSet.AcceptChanges()
            Sabitler.TBLSABITLERTableAdapter.Update(Sabitler.PocketDataSet.TBLSABITLER)
            Sabitler.PocketDataSet.AcceptChanges()
            Ziyaret.TBLZIYARETTableAdapter.Update(Ziyaret.PocketDataSet.TBLZIYARET)
            Ziyaret.PocketDataSet.AcceptChanges()
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
            KasaIslemleri.PocketDataSet.AcceptChanges()
            AlisSatisRaporu.Show()
            Me.Hide()
            Cursor.Current = Cursors.Default
        ElseIf lstRapor.FocusedItem.Text = "Detaylı Alış-Satış" Then
            Cursor.Current = Cursors.WaitCursor
            CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
            CariKartlar.PocketDataSet.AcceptChanges()
            CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
            CariIslemler.PocketDataSet.AcceptChanges()
            Sabitler.TBLSABITLERTableAdapter.Update(Sabitler.PocketDataSet.TBLSABITLER)
            Sabitler.PocketDataSet.AcceptChanges()
            Ziyaret.TBLZIYARETTableAdapter.Update(Ziyaret.PocketDataSet.TBLZIYARET)
            Ziyaret.PocketDataSet.AcceptChanges()
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
            KasaIslemleri.PocketDataSet.AcceptChanges()
            AlisSatisDetayRaporu.Show()
            Me.Hide()
            Cursor.Current = Cursors.Default
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Pauses the timer while the label is rewritten and then enables it again, which restarts its
    ''' interval. The label shows Date.Now in the default string form, as in Load.
    ''' </summary>
    Private Sub tmrsaat_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrsaat.Tick
        tmrsaat.Enabled = False
        lblbilgi.Text = Date.Now
        tmrsaat.Enabled = True
    End Sub
    ''' <summary>
    ''' A second way to exit. It calls the exit routine directly and does not go through
    ''' SeciliModul, so it still asks even when Çıkış was the last module selected.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        ProgramdanCik()
    End Sub
End Class
