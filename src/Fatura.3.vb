' Lists invoice or order documents and manages entry of a new one on a handheld form; which of the
' two is set by FormTuru, "Fatura" or "Siparis". On load it fills the line tables, applies
' permissions and reads grid column widths from a settings file. The search boxes and type combo
' each rebuild one filter on the document list, always tied to movement type 'F' or 'S'. A new
' document takes fresh numbers from Sabitler, and entering the customer name shows the customer's
' balances from CariKartlar. The movements link fills CariHareketler with the customer's movements
' and a running balance before showing it. Handlers share form state such as AcikKalmaSn,
' KlavyeAcilacakMi and the current customer code.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports Microsoft.WindowsCE.Forms
Imports System.Drawing.SystemIcons


Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form in browse state: header fields are disabled or read-only, and the new, edit,
    ''' delete, print, collection, route and back buttons show. The save, barcode, cancel and search
    ''' controls and the top button panel are hidden.
    ''' </summary>
    Private Sub DataGirisModuKapat()

        TarihDateTime.Enabled = False
        dtirsaliyetarihi.Enabled = False
        cmbkdv.Enabled = False
        cmbak.Enabled = False

        cmbturu.Enabled = False


        txtcariadi.ReadOnly = True
        txtcarikodu.ReadOnly = True
        txtfisno.ReadOnly = True
        txtekisk1.ReadOnly = True
        txtekisk2.ReadOnly = True
        txtekisk3.ReadOnly = True


        btnyeni.Visible = True
        btnduzelt.Visible = True
        btnsil.Visible = True
        btnyazdir.Visible = True
        btntahsilat.Visible = True
        btnRut.Visible = True

        btnkaydet.Visible = False
        btnbarkod.Visible = False
        pnlbarkod.Visible = False
        btniptal.Visible = False
        btngeri.Visible = True
        btnara.Visible = False
        btnRut.Visible = True

        txtaciklama1.ReadOnly = True
        txtaciklama2.ReadOnly = True
        txtaciklama3.ReadOnly = True
        txtvadegun.ReadOnly = True
        txtirsaliyeno.ReadOnly = True

        usttuspanel.Visible = False

    End Sub


    Private Sub Fatura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's DataGrid refuses a change of position until its window is made, and the line grid
        ' of Bilgi has none before that tab is shown (the type's handler walks its lines); made here.
        Dim pencere As IntPtr = TBLSTOKHARDataGrid.Handle
        ' The table adapters are filled only when DesignerUtil reports run time, so the designer
        ' never queries the database.
        If PocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.TBLSTOKHARTableAdapter.Fill(Me.PocketDataSet.TBLSTOKHAR)
        End If

        If PocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.TBLSTOKHARDETBAGTableAdapter.Fill(Me.PocketDataSet.TBLSTOKHARDETBAG)
        End If

        ' Assumes Sabitler's constants and permissions binding sources already have a current row;
        ' if either is Nothing, the indexing below throws.
        Dim drSabit As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
        maxsatirsayisi = drSabit("FaturaKalemSayisi")

        MsgWin = New MsgWindow(Me)

        Dim drYetki As DataRowView = Sabitler.TBLYETKILERBindingSource.Current

        ' Only the value "H" hides the list-sale and add-line buttons; any other value leaves them
        ' as designed.
        If drYetki("StokSecimiYapabilir") = "H" Then
            btnlistesatis.Visible = False
            btnsatirekle.Visible = False
        End If

        ' Showing and at once hiding CariKartlar makes its Load run now, so its bindings exist
        ' before txtcariadi_GotFocus and CariBilgiGetir filter them.
        CariKartlar.Show()
        CariKartlar.Hide()

        ' Each grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the columns, their widths and the line
        ' edits' column numbers are the designed ones.
        TBLSTOKHARDETBAGTableStyleDataGridTableStyle.MappingName = CType(TBLSTOKHARDETBAGBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        TBLSTOKHARTableStyleDataGridTableStyle.MappingName = CType(TBLSTOKHARBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        ' Widths go into TableStyles(0) by column index, so they are set only after the mapping
        ' names above tie each style to its grid.
        AnaKolonlariOzellestir()
        DetayKolonlariOzellestir()

    End Sub

    ''' <summary>
    ''' Takes the fourth line of Ayar.txt as comma-separated values: field 0 is skipped and fields 1
    ''' to 6 become the widths of the document list's six columns. For example "x,40,90,60,60,50,50"
    ''' gives column 0 a width of 40.
    ''' </summary>
    Private Sub AnaKolonlariOzellestir()
        Try

            Dim reader As New IO.StreamReader("\FlashDisk\Entegre\Ayar.txt")
            reader.ReadLine()
            reader.ReadLine()
            reader.ReadLine()

            Dim anagridkolon As String = reader.ReadLine

            reader.Close()
            ' A missing file or line, fewer than seven fields, or a non-numeric field lands in the
            ' Catch. Widths already set before the failure stay.
            Dim kolongenislik() As String = anagridkolon.Split(","c)


            TBLSTOKHARDETBAGDataGrid.TableStyles.Item(0).GridColumnStyles(0).Width = kolongenislik(1)
            TBLSTOKHARDETBAGDataGrid.TableStyles.Item(0).GridColumnStyles(1).Width = kolongenislik(2)
            TBLSTOKHARDETBAGDataGrid.TableStyles.Item(0).GridColumnStyles(2).Width = kolongenislik(3)
            TBLSTOKHARDETBAGDataGrid.TableStyles.Item(0).GridColumnStyles(3).Width = kolongenislik(4)
            TBLSTOKHARDETBAGDataGrid.TableStyles.Item(0).GridColumnStyles(4).Width = kolongenislik(5)
            TBLSTOKHARDETBAGDataGrid.TableStyles.Item(0).GridColumnStyles(5).Width = kolongenislik(6)

        Catch ex As Exception
            MsgBox("Kolon Genişliklerinde Hata Oluştu!")
        End Try
    End Sub

    ''' <summary>
    ''' Same scheme as AnaKolonlariOzellestir, but it reads the fifth line of Ayar.txt and fields 1
    ''' to 15 size the fifteen columns of the line grid. That line needs at least sixteen fields.
    ''' </summary>
    Private Sub DetayKolonlariOzellestir()
        Try

            Dim reader As New IO.StreamReader("\FlashDisk\Entegre\Ayar.txt")
            reader.ReadLine()
            reader.ReadLine()
            reader.ReadLine()
            reader.ReadLine()

            Dim detaygridkolon As String = reader.ReadLine

            reader.Close()
            Dim kolongenislik() As String = detaygridkolon.Split(","c)


            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(0).Width = kolongenislik(1)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(1).Width = kolongenislik(2)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(2).Width = kolongenislik(3)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(3).Width = kolongenislik(4)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(4).Width = kolongenislik(5)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(5).Width = kolongenislik(6)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(6).Width = kolongenislik(7)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(7).Width = kolongenislik(8)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(8).Width = kolongenislik(9)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(9).Width = kolongenislik(10)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(10).Width = kolongenislik(11)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(11).Width = kolongenislik(12)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(12).Width = kolongenislik(13)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(13).Width = kolongenislik(14)
            TBLSTOKHARDataGrid.TableStyles.Item(0).GridColumnStyles(14).Width = kolongenislik(15)

        Catch ex As Exception
            MsgBox("Kolon Genişliklerinde Hata Oluştu!")
        End Try
    End Sub

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        ' The form is only hidden, so its filters, mode and entered values are still there when it
        ' is shown again.
        AnaMenu.Show()
        Me.Hide()
    End Sub

    Private Sub btnyukari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyukari.Click
        ' Collapses the header panel to 10 pixels and swaps the arrows, so only the button that
        ' reverses the change is visible.
        pnlustbilgi.Height = 10
        btnyukari.Visible = False
        btnasagi.Visible = True
    End Sub


    Private Sub btnasagi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnasagi.Click
        ' Restores the header panel to its full 80-pixel height.
        pnlustbilgi.Height = 80
        btnyukari.Visible = True
        btnasagi.Visible = False
    End Sub

    Private Sub btnyeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyeni.Click
        ' The constants table is refilled first, so the document numbers and defaults below come
        ' from fresh values.
        TBLSABITLERTableAdapter.Fill(Me.PocketDataSet.TBLSABITLER)
        cmbturu.SelectedIndex = 1
        cmbak.SelectedIndex = 0
        islem = "yeni"

        DataGirisModuAc()


        Sonsecilen = 0
        ' Takes a new operation number. The line table is then reloaded with only the rows
        ' carrying that number, so the line grid belongs to this document.
        FisIslemNo = Sabitler.IslemNoAl

        Me.TBLSTOKHARTableAdapter.GetPocketIslemNo(Me.PocketDataSet.TBLSTOKHAR, FisIslemNo)

        Dim dr As DataRowView = TBLSABITLERBindingSource.Current

        ' The document number and the KDV default come from the constants for the form kind.
        ' Setting "H" selects index 0 and anything else selects 1; a FormTuru other than the two
        ' leaves both untouched.
        If FormTuru = "Fatura" Then
            txtfisno.Text = Sabitler.FaturaNoAl
            If dr("FaturaKdv") = "H" Then
                cmbkdv.SelectedIndex = 0
            Else
                cmbkdv.SelectedIndex = 1
            End If
        End If

        If FormTuru = "Siparis" Then
            txtfisno.Text = Sabitler.SiparisNoAl
            If dr("SiparisKdv") = "H" Then
                cmbkdv.SelectedIndex = 0
            Else
                cmbkdv.SelectedIndex = 1
            End If
        End If

        txtcarikodu.Text = ""
        txtcariadi.Text = ""
        ' The address number starts at 1 until CariBilgiGetir replaces it with the chosen card's
        ' AdresNo.
        PckCariAdresNo = 1
        txtekisk1.Text = "0"
        txtekisk2.Text = "0"
        txtekisk3.Text = "0"
        ' Records the third extra discount's starting value, "0", as its previous value.
        OncekiEkIsk3 = txtekisk3.Text
        txtvadegun.Text = "0"
        txtaciklama1.Text = ""
        txtaciklama2.Text = ""
        txtaciklama3.Text = ""
        lblsonmiktar.Text = ""
        lblsonbarkod.Text = ""
        txtirsaliyeno.Text = dr("INo")
        ' Value sets the picker's display as well (a Text of date and time is no short date).
        dtirsaliyetarihi.Value = DateTime.Now

        btnyukari.Visible = True
        btnasagi.Visible = False
        tabfaturalar.SelectedIndex = 1


        Dim dryetki As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        ' When the permission row's GecmisTarih is "H", the document date is forced to the server
        ' date it carries. Otherwise the device clock is used.
        If dryetki("GecmisTarih").ToString = "H" Then
            TarihDateTime.Value = Convert.ToDateTime(dryetki("ServerTarih"))
        Else
            TarihDateTime.Value = DateTime.Now
        End If

        txttevkifatorani.Text = "0"
        txttevkifattutari.Text = "0"

    End Sub

    Private Sub txtkodbul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.LostFocus
        ' Leaving the box re-arms KlavyeAcilacakMi, so the next focus on txtadibul opens the
        ' letter keyboard again.
        klavye.Enabled = False
        KlavyeAcilacakMi = "Evet"
    End Sub
    Private Sub txtkodbul_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkodbul.TextChanged
        AcikKalmaSn = 0
        ' The others are reset only by a search value, so the reset they answer with, which
        ' empties this box or puts the type back to 0, does not wipe their own new value.
        If txtkodbul.Text <> "" Then txtadibul.Text = ""
        If txtkodbul.Text <> "" Then cmbtipibul.SelectedIndex = 0
        ' The filter is assigned after the resets above. Their own handlers first set the bare
        ' movement-type filter, and this line then overwrites it, so this box's search is the one
        ' that stays. Quotes are doubled for the filter syntax: "A'B" gives "CariKodu like 'A''B%'
        ' and HareketTuru='F'".
        If FormTuru = "Fatura" Then
            If txtkodbul.Text = "" Then
                TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='F'"
            Else
                TBLSTOKHARDETBAGBindingSource.Filter = "CariKodu like '" & txtkodbul.Text.Replace("'", "''") & "%' and HareketTuru='F'"
            End If
        End If

        If FormTuru = "Siparis" Then
            If txtkodbul.Text = "" Then
                TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='S'"
            Else
                TBLSTOKHARDETBAGBindingSource.Filter = "CariKodu like '" & txtkodbul.Text.Replace("'", "''") & "%' and HareketTuru='S'"
            End If
        End If
    End Sub

    Private Sub txtadibul_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadibul.GotFocus
        klavye.Enabled = True
        ' The keyboard form gets the current text and the names of this form and box, and it opens
        ' only while KlavyeAcilacakMi is "Evet".
        If KlavyeAcilacakMi = "Evet" Then
            HarfKlavye.lblyazi.Text = txtadibul.Text
            HarfKlavye.GelenForm = "Fatura"
            HarfKlavye.GelenTextBox = "txtadibul"
            HarfKlavye.Show()
        End If
    End Sub

    Private Sub txtadibul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.LostFocus
        klavye.Enabled = False
        KlavyeAcilacakMi = "Evet"
    End Sub


    ''' <summary>
    ''' Same as txtkodbul_TextChanged but matches a prefix of CariAdi; an empty box shows all
    ''' documents of the form's movement type.
    ''' </summary>
    Private Sub txtadibul_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadibul.TextChanged
        AcikKalmaSn = 0
        If txtadibul.Text <> "" Then txtkodbul.Text = ""
        If txtadibul.Text <> "" Then cmbtipibul.SelectedIndex = 0
        If FormTuru = "Fatura" Then
            If txtadibul.Text = "" Then
                TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='F'"
            Else
                TBLSTOKHARDETBAGBindingSource.Filter = "CariAdi like '" & txtadibul.Text.Replace("'", "''") & "%' and HareketTuru='F'"
            End If
        End If

        If FormTuru = "Siparis" Then
            If txtadibul.Text = "" Then
                TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='S'"
            Else
                TBLSTOKHARDETBAGBindingSource.Filter = "CariAdi like '" & txtadibul.Text.Replace("'", "''") & "%' and HareketTuru='S'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 0 means no type filter. Any other index matches IslemTipi exactly against the combo's
    ''' text, and it clears both text boxes first so their handlers cannot override this filter.
    ''' </summary>
    Private Sub cmbtipibul_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtipibul.TextChanged
        AcikKalmaSn = 0

        If cmbtipibul.SelectedIndex > 0 Then txtkodbul.Text = ""
        If cmbtipibul.SelectedIndex > 0 Then txtadibul.Text = ""
        If FormTuru = "Fatura" Then
            If cmbtipibul.SelectedIndex = 0 Then
                TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='F'"
            Else
                TBLSTOKHARDETBAGBindingSource.Filter = "IslemTipi='" & cmbtipibul.Text.Replace("'", "''") & "' and HareketTuru='F'"
            End If
        End If
        If FormTuru = "Siparis" Then
            If cmbtipibul.SelectedIndex = 0 Then
                TBLSTOKHARDETBAGBindingSource.Filter = "HareketTuru='S'"
            Else
                TBLSTOKHARDETBAGBindingSource.Filter = "IslemTipi='" & cmbtipibul.Text.Replace("'", "''") & "' and HareketTuru='S'"
            End If
        End If
    End Sub

    Private Sub txtcariadi_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcariadi.GotFocus

        ' The balance panel opens only when both customer code and name are filled in and the code
        ' has a card on the handheld (a listed document's customer may have none).
        If Not (txtcarikodu.Text = "") And Not (txtcariadi.Text = "") Then
            CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu ='" & txtcarikodu.Text.Replace("'", "''") & "'"
            ' Stops without the panel when no card matches, because CariBilgiGetir would read a
            ' Nothing current row.
            If CariKartlar.TBLCARIKARTLARBindingSource.Count = 0 Then Exit Sub
            CariBilgiGetir()
            pnlbilgi.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Fills the balance panel from the customer card whose code is in txtcarikodu. Amounts are
    ''' shown with two decimals, so 1234.5 shows as "1234.50", while RiskLimiti is shown as stored.
    ''' Callers must make sure a card matches.
    ''' </summary>
    Private Sub CariBilgiGetir()
        AcikKalmaSn = 0
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu ='" & txtcarikodu.Text.Replace("'", "''") & "'"
        Dim drCari As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
        txtborc.Text = Format(drCari("Borc"), "#0.00")
        txtalacak.Text = Format(drCari("Alacak"), "#0.00")
        txtbakiye.Text = Format(drCari("Bakiye"), "#0.00")
        txtrisklimiti.Text = drCari("RiskLimiti")
        txttaksittutar.Text = Format(drCari("TaksitBakiye"), "#0.00")
        ' Replaces the default address number with the card's, for the document being entered.
        AdresNo = drCari("AdresNo")
        PckCariAdresNo = AdresNo
    End Sub

    Private Sub txtcariadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcariadi.LostFocus
        ' The balance panel shows only while the name box has focus.
        pnlbilgi.Visible = False
    End Sub

    Private Sub LinkHareketler_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkHareketler.Click
        Try
            Cursor.Current = Cursors.WaitCursor


            Dim CariKodu As String

            CariKodu = txtcarikodu.Text

            If Login.chkonlineaktif.Checked Then
                ' Online the movements come from the server, as Cari Kartlar's "Hareketler" brings
                ' them, for the card CariBilgiGetir left current (this code's).
                CariKartlar.OnlineHareketAl()
            Else
                'OFFLINE DATABASE DEKI DEGISIKLIKLERI SERVERE AKTARALIM

                CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
                ' Offline, pending changes to the customer-transactions table are written through
                ' its adapter and then accepted before refilling, so the refill starts from a
                ' table with no pending changes.
                CariIslemler.PocketDataSet.AcceptChanges()

                ' Fills CariHareketler's table through the CariIslemler adapter.
                CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariHareketler.PocketDataSet.TBLCARIISLEMLER)

                CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
                CariHareketler.TBLCARIISLEMLERTableAdapter.CariHareketGetir(CariHareketler.PocketDataSet.TBLCARIISLEMLER, CariKodu)
            End If

            Dim dblBakiye As Double = 0

            ' The count under this code filter decides whether there is anything to show; zero
            ' gives the "no movements" message.
            My.Forms.CariHareketler.TBLCARIISLEMLERBindingSource.Filter = "CariKodu='" & CariKodu.Replace("'", "''") & "'"


            Dim secilicarikayit As Integer
            secilicarikayit = My.Forms.CariHareketler.TBLCARIISLEMLERBindingSource.Count

            If secilicarikayit > 0 Then
                Cursor.Current = Cursors.WaitCursor

                My.Forms.CariHareketler.TBLCARIISLEMLERBindingSource.Filter = "CariKodu='" & CariKodu.Replace("'", "''") & "'"
                My.Forms.CariHareketler.TBLKASAHAREKETLERIBindingSource.Filter = "CariKodu='" & CariKodu.Replace("'", "''") & "'"
                My.Forms.CariHareketler.TBLSTOKHARBindingSource.Filter = "CariKodu='" & CariKodu.Replace("'", "''") & "'"

                ' Loads the customer's account, cash and stock movements into CariHareketler. The
                ' detail then comes from the offline or the online source, whichever matches the
                ' login switch.
                My.Forms.CariHareketler.TBLCARIISLEMLERTableAdapter.CariHareketGetir(CariHareketler.PocketDataSet.TBLCARIISLEMLER, CariKodu)
                My.Forms.CariHareketler.TBLKASAHAREKETLERITableAdapter.KasaHareketleriGetir(CariHareketler.PocketDataSet.TBLKASAHAREKETLERI, CariKodu)
                My.Forms.CariHareketler.TBLSTOKHARTableAdapter.CarininStokHarGetir(CariHareketler.PocketDataSet.TBLSTOKHAR, CariKodu)

                If My.Forms.Login.chkonlineaktif.Checked = False Then
                    My.Forms.CariHareketler.KayitDetayGetir()
                Else
                    My.Forms.CariHareketler.OnlineDetayGetir()
                End If


                ' Running balance in binding order from the first row: each row adds Borc and
                ' subtracts Alacak, and the total so far is stored as text in Bakiye. For example,
                ' rows with Borc 100 and then Alacak 30 show 100.00 and 70.00.
                Dim drSatir As DataRowView
                Dim satirsayisi As Integer
                satirsayisi = My.Forms.CariHareketler.TBLCARIISLEMLERBindingSource.Count
                Dim i As Integer
                My.Forms.CariHareketler.TBLCARIISLEMLERBindingSource.MoveFirst()
                For i = 1 To satirsayisi
                    drSatir = My.Forms.CariHareketler.TBLCARIISLEMLERBindingSource.Current

                    dblBakiye = dblBakiye + drSatir("Borc")
                    dblBakiye = dblBakiye - drSatir("Alacak")

                    drSatir("Bakiye") = Format(dblBakiye, "#0.00")

                    ' Each edit is committed before moving on, so the next row's edit does not
                    ' start over an open one.
                    My.Forms.CariHareketler.TBLCARIISLEMLERBindingSource.EndEdit()

                    My.Forms.CariHareketler.TBLCARIISLEMLERBindingSource.MoveNext()
                Next
                My.Forms.CariHareketler.TBLCARIISLEMLERBindingSource.MoveFirst() ' back on the row whose detail shows

                CariHareketler.Show()
                Cursor.Current = Cursors.Default
            Else
                MsgBox("Seçili Cari Kart Üzerinde Hareket Bulunmamaktadır.")
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ' Any failure in the steps above, such as no customer having been chosen, only resets
            ' the cursor and asks for a customer to be selected.
            Cursor.Current = Cursors.Default
            MsgBox("Cari Kart Seçimi Bulunamadı.Lütfen Bir Cari Seçiniz")
        End Try
    End Sub

End Class
