' Runs a form for entering and browsing current-account transactions. It loads the rows, filters
' the grid by code, name or type, and validates a new or edited entry. Saving writes the row, a
' matching cash movement, the balance and a visit record, then can print a receipt and send saved
' rows to a SQL Server database. Shared state (`islem`, `KaydaUygun`, `AktifIslemNo`,
' `IslemCariNo`, `GelenForm`, `KlavyeAcilacakMi`) ties the steps together. The data-entry mode
' methods switch the editable controls and swap the browse and edit button sets.
Imports System.Data.SqlClient
Partial Public Class CariIslemler
    Inherits System.Windows.Forms.Form

    Private Sub CariIslemler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The vault table is always filled, but the transaction table is filled only at run time,
        ' so the designer does not query it.
        Me.TBLKASATableAdapter.Fill(Me.PocketDataSet.TBLKASA)
        If PocketDataSetUtil.DesignerUtil.IsRunTime = True Then Me.TBLCARIISLEMLERTableAdapter.Fill(Me.PocketDataSet.TBLCARIISLEMLER)
        ' The grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the designed columns and widths show.
        TBLCARIISLEMLERTableStyleDataGridTableStyle.MappingName = CType(TBLCARIISLEMLERBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        ' Column widths are applied only after the mapping name is set, since they are written
        ' into `TableStyles(0)`.
        KolonlariOzellestir()
        MsgWin = New MsgWindow(Me)
    End Sub
    ''' <summary>
    ''' Sets the grid's seven column widths from the second line of the settings file; the first
    ''' line is read and discarded.
    ''' </summary>
    Private Sub KolonlariOzellestir()
        Try
            Dim sr As Global.System.IO.StreamReader = New Global.System.IO.StreamReader("\FlashDisk\Entegre\Ayar.txt")
            Dim kolongenislikleri As String
            sr.ReadLine()
            kolongenislikleri = sr.ReadLine()
            sr.Close()
            Dim ayrac As [Char]() = New [Char](0) {}
            ayrac(0) = Microsoft.VisualBasic.ChrW(44)
            ' For a line such as "x,60,80,50,70,90,60,40", `parcalar(0)` is skipped and
            ' `parcalar(1)` = 60 becomes column 0's width, and so on up to column 6. A missing
            ' file, fewer than eight fields or a non-numeric field lands in the Catch, and any
            ' widths already set stay.
            Dim parcalar As [String]() = kolongenislikleri.Split(ayrac)
            TBLCARIISLEMLERDataGrid.TableStyles(0).GridColumnStyles(0).Width = parcalar(1)
            TBLCARIISLEMLERDataGrid.TableStyles(0).GridColumnStyles(1).Width = parcalar(2)
            TBLCARIISLEMLERDataGrid.TableStyles(0).GridColumnStyles(2).Width = parcalar(3)
            TBLCARIISLEMLERDataGrid.TableStyles(0).GridColumnStyles(3).Width = parcalar(4)
            TBLCARIISLEMLERDataGrid.TableStyles(0).GridColumnStyles(4).Width = parcalar(5)
            TBLCARIISLEMLERDataGrid.TableStyles(0).GridColumnStyles(5).Width = parcalar(6)
            TBLCARIISLEMLERDataGrid.TableStyles(0).GridColumnStyles(6).Width = parcalar(7)
        Catch ex As Exception
            MsgBox("Kolon Genişliklerinde Hata Oluştu!")
        End Try
    End Sub
    ''' <summary>
    ''' Unlocks the entry fields and shows only Search, Save and Cancel. `DataGirisModuKapat` is its
    ''' exact mirror, so a control added to one must be added to the other.
    ''' </summary>
    Public Sub DataGirisModuAc()
        CariKoduTextBox.ReadOnly = False
        CariAdiTextBox.ReadOnly = False
        BelgeNoTextBox.ReadOnly = False
        TarihDateTimePicker.Enabled = True
        IslemTuruComboBox.Enabled = True
        AciklamaTextBox.ReadOnly = False
        TutarTextBox.ReadOnly = False
        KasaTipiCombobox.Enabled = True
        KasaKoduComboBox.Enabled = True
        KasaAdiComboBox.Enabled = True
        btnyeni.Visible = False
        btnduzelt.Visible = False
        btnsil.Visible = False
        btncogalt.Visible = False
        btnyazdir.Visible = False
        btnara.Visible = True
        btnkaydet.Visible = True
        btniptal.Visible = True
        btngeri.Visible = False
        btnsonbakiye.Enabled = True
    End Sub
    Private Sub DataGirisModuKapat()
        CariKoduTextBox.ReadOnly = True
        CariAdiTextBox.ReadOnly = True
        BelgeNoTextBox.ReadOnly = True
        TarihDateTimePicker.Enabled = False
        IslemTuruComboBox.Enabled = False
        AciklamaTextBox.ReadOnly = True
        TutarTextBox.ReadOnly = True
        KasaTipiCombobox.Enabled = False
        KasaKoduComboBox.Enabled = False
        KasaAdiComboBox.Enabled = False
        btnyeni.Visible = True
        btnduzelt.Visible = True
        btnsil.Visible = True
        btncogalt.Visible = True
        btnyazdir.Visible = True
        btnara.Visible = False
        btnkaydet.Visible = False
        btniptal.Visible = False
        btngeri.Visible = True
        btnsonbakiye.Enabled = False
    End Sub
    ''' <summary>
    ''' The on-screen letter keyboard opens with the box's current text. It is told this form and
    ''' this box as its source.
    ''' </summary>
    Private Sub txtkodbul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.GotFocus
        klavye.Enabled = True
        If KlavyeAcilacakMi = "Evet" Then
            HarfKlavye.lblyazi.Text = txtkodbul.Text
            HarfKlavye.GelenForm = "CariIslemler"
            HarfKlavye.GelenTextBox = "txtkodbul"
            HarfKlavye.Show()
        End If
    End Sub
    Private Sub txtkodbul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.LostFocus
        ' Resets the flag on leaving, so the keyboard opens again the next time a search box gets
        ' focus.
        klavye.Enabled = False
        KlavyeAcilacakMi = "Evet"
    End Sub
    ''' <summary>
    ''' The three search inputs are exclusive: each clears the other two before setting its own
    ''' filter, and every filter also keeps `PocketIslemNo&gt;0`.
    ''' </summary>
    Private Sub txtkodbul_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkodbul.TextChanged
        txtadibul.Text = ""
        cmbtipibul.SelectedIndex = 0
        If txtkodbul.Text = "" Then
            TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
        Else
            ' Single quotes are doubled so typed text stays inside the filter literal. For
            ' example, typing "12" gives `CariKodu like '12%'`, a prefix match.
            TBLCARIISLEMLERBindingSource.Filter = "CariKodu like '" & txtkodbul.Text.Replace("'", "''") & "%' and PocketIslemNo>0"
        End If
    End Sub
    Private Sub txtadibul_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.GotFocus
        klavye.Enabled = True
        If KlavyeAcilacakMi = "Evet" Then
            HarfKlavye.lblyazi.Text = txtadibul.Text
            HarfKlavye.GelenForm = "CariIslemler"
            HarfKlavye.GelenTextBox = "txtadibul"
            HarfKlavye.Show()
        End If
    End Sub
    Private Sub txtadibul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.LostFocus
        klavye.Enabled = False
        KlavyeAcilacakMi = "Evet"
    End Sub

    Private Sub txtadibul_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtadibul.TextChanged
        txtkodbul.Text = ""
        cmbtipibul.SelectedIndex = 0
        If txtadibul.Text = "" Then
            TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
        Else
            TBLCARIISLEMLERBindingSource.Filter = "CariAdi like '" & txtadibul.Text.Replace("'", "''") & "%' and PocketIslemNo>0"
        End If
    End Sub

    Private Sub cmbtipibul_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtipibul.TextChanged
        txtadibul.Text = ""
        txtkodbul.Text = ""
        ' "Tümü" (all) drops the type condition and leaves only the `PocketIslemNo>0` filter.
        If cmbtipibul.Text = "Tümü" Then
            TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
        Else
            TBLCARIISLEMLERBindingSource.Filter = "IslemTipi='" & cmbtipibul.Text.Replace("'", "''") & "' and PocketIslemNo>0"
        End If
    End Sub

    Private Sub TutarTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TutarTextBox.GotFocus
        ' The numeric keypad is skipped while browsing ("incele"). Its value is set after `Show`,
        ' and `FormAyarla` runs only once `GelenForm` and `GelenBolum` are set.
        If KlavyeAcilacakMi = "Evet" And islem <> "incele" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = TutarTextBox.Text
            SayisalKlavye.GelenForm = "CariIslemler"
            SayisalKlavye.GelenBolum = "Tutar"
            SayisalKlavye.FormAyarla()
        End If
    End Sub

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        AnaMenu.Show()
        Me.Hide()
    End Sub

    Private Sub IslemTuruComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IslemTuruComboBox.TextChanged
        ' The vault panel appears only for Tahsilat and Ödeme. Other types hide it, and the save
        ' code then stores empty vault fields.
        If IslemTuruComboBox.Text = "Tahsilat" Or IslemTuruComboBox.Text = "Ödeme" Then
            pnlkasa.Visible = True
            If islem <> "incele" Then
                ' Ödeme forces the first vault type and takes the vault code and name from the
                ' current constants row. The combos are enabled only while these texts are
                ' written, then locked again.
                If IslemTuruComboBox.Text = "Ödeme" Then
                    KasaTipiCombobox.SelectedIndex = 0
                    KasaTipiCombobox.Enabled = False
                    Dim rowKasaBilgi As DataRowView
                    rowKasaBilgi = Sabitler.TBLSABITLERBindingSource.Current()
                    KasaKoduComboBox.Enabled = True
                    KasaAdiComboBox.Enabled = True
                    KasaAdiComboBox.Text = rowKasaBilgi("VKasaAdi")
                    KasaKoduComboBox.Text = rowKasaBilgi("VKasaKodu")
                    KasaKoduComboBox.Enabled = False
                    KasaAdiComboBox.Enabled = False
                End If
                If IslemTuruComboBox.Text = "Tahsilat" Then
                    KasaTipiCombobox.Enabled = True
                End If
            End If
        Else
            pnlkasa.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Counts passed checks in `KaydaUygun`: account chosen, document number, non-zero amount, risk
    ''' limit, and account lock. Saving proceeds only when all five pass. Each failure shows its own
    ''' message, so several messages can appear at once.
    ''' </summary>
    Private Sub KayitKontrol()
        KaydaUygun = 0
        'Cari Kartı Var mı?
        If CariKoduTextBox.Text = "" Then
            MessageBox.Show("Lütfen Bir Cari Seçiniz!")
        Else
            KaydaUygun = KaydaUygun + 1
        End If
        'Belge no var mı?
        If BelgeNoTextBox.Text = "" Then
            MessageBox.Show("Lütfen Belge Numarasını Giriniz!")
        Else
            KaydaUygun = KaydaUygun + 1
        End If
        'Tutar Var mı?
        If TutarTextBox.Text = "" Or TutarTextBox.Text = "0" Then
            MessageBox.Show("Lütfen Tutar Giriniz!")
        Else
            KaydaUygun = KaydaUygun + 1
        End If
        'Risk Limiti uygun mu
        Dim rowyetki As DataRowView
        rowyetki = Sabitler.TBLYETKILERBindingSource.Current()
        ' With risk control off the risk check counts as passed; otherwise `RiskLimitiKontrol`
        ' adds the point only if the limit holds.
        If rowyetki("RiskKontrol") = "E" Then
            RiskLimitiKontrol()
        Else
            KaydaUygun = KaydaUygun + 1
        End If
        ' A locked account ("E") rejects Borç and Ödeme; Alacak and Tahsilat still pass.
        If CariKilitli = "E" And IslemTuruComboBox.Text = "Borç" Then
            MessageBox.Show("Bu Cari Kart Kilitlidir.Sadece Tahsilat veya Alacak Hareketi Girebilirsiniz")
        ElseIf CariKilitli = "E" And IslemTuruComboBox.Text = "Ödeme" Then
            MessageBox.Show("Bu Cari Kart Kilitlidir.Sadece Tahsilat veya Alacak Hareketi Girebilirsiniz")
        Else
            KaydaUygun = KaydaUygun + 1
        End If
    End Sub
    ''' <summary>
    ''' Only Ödeme and Borç raise the balance, so other types pass without a check. `CariBilgiGetir`
    ''' refreshes the limit and balance boxes that are read next.
    ''' </summary>
    Private Sub RiskLimitiKontrol()
        If IslemTuruComboBox.Text = "Ödeme" Or IslemTuruComboBox.Text = "Borç" Then
            CariBilgiGetir()
            'Risk Limiti al
            Dim riskLimiti As Double = txtrisklimiti.Text
            'Cari Bakiye
            Dim CariBakiye As Double = txtbakiye.Text
            Dim Bakiye As Double
            'If yeni ise bakiye=bakiye arttır
            If islem = "yeni" Then
                Bakiye = CariBakiye + TutarTextBox.Text
            End If
            'değilse eski kaydın tutarını bakiyeden çıkar, yeni tutarla bakiyeyi arttır
            If islem <> "yeni" Then
                Dim row As DataRowView
                row = TBLCARIISLEMLERBindingSource.Current()
                If row("BA") = "B" Then
                    Bakiye = CariBakiye - row("Borc")
                Else
                    Bakiye = CariBakiye + row("Alacak")
                End If
                Bakiye = Bakiye + TutarTextBox.Text
            End If
            If Bakiye > riskLimiti Then
                MsgBox("Risk Limiti Aşılmaktadır.İşleme Devam Edilemez!")
            Else
                KaydaUygun = KaydaUygun + 1
            End If
        Else
            KaydaUygun = KaydaUygun + 1
        End If
    End Sub

    Private Sub btnkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkaydet.Click
        Dim row As DataRowView
        KayitKontrol()
        ' Five is the number of checks in `KayitKontrol`, so any failed check leaves the form in
        ' entry mode.
        If KaydaUygun = 5 Then
            Cursor.Current = Cursors.WaitCursor
            DataGirisModuKapat()
            If islem = "yeni" Then
                ' A new row takes the next local transaction number, and the document counter is
                ' advanced from the typed number before the row is added.
                AktifIslemNo = Sabitler.IslemNoAl
                Sabitler.BelgeNoArtir(BelgeNoTextBox.Text)
                row = TBLCARIISLEMLERBindingSource.AddNew()
                row("CariNo") = IslemCariNo
                row("CariKodu") = CariKoduTextBox.Text
                row("CariAdi") = CariAdiTextBox.Text
                row("Tarih") = TarihDateTimePicker.Text
                row("IslemTipi") = IslemTuruComboBox.Text
                row("Aciklama") = AciklamaTextBox.Text
                ' Borç and Ödeme go to the debit side ("B"), and Alacak and Tahsilat to the credit
                ' side ("A"). The other column is set to 0, so exactly one side holds the amount.
                If IslemTuruComboBox.Text = "Borç" Or IslemTuruComboBox.Text = "Ödeme" Then
                    row("BA") = "B"
                    row("Borc") = TutarTextBox.Text
                    row("Alacak") = 0
                End If
                If IslemTuruComboBox.Text = "Alacak" Or IslemTuruComboBox.Text = "Tahsilat" Then
                    row("BA") = "A"
                    row("Borc") = 0
                    row("Alacak") = TutarTextBox.Text
                End If
                row("MakbuzNo") = BelgeNoTextBox.Text
                row("FaturaNo") = 0
                If IslemTuruComboBox.Text = "Tahsilat" Or IslemTuruComboBox.Text = "Ödeme" Then
                    ' Cash ("N") uses the vault from the constants row; any other vault type is
                    ' saved as "V" with the chosen combos.
                    If KasaTipiCombobox.Text = "Nakit" Then
                        row("KasaTipi") = "N"
                        Dim rowKasaBilgi As DataRowView
                        rowKasaBilgi = Sabitler.TBLSABITLERBindingSource.Current()
                        row("KasaKodu") = rowKasaBilgi("VKasaKodu")
                        row("KasaAdi") = rowKasaBilgi("VKasaAdi")
                    Else
                        row("KasaTipi") = "V"
                        row("KasaKodu") = KasaKoduComboBox.Text
                        row("KasaAdi") = KasaAdiComboBox.Text
                    End If
                Else
                    row("KasaTipi") = ""
                    row("KasaKodu") = ""
                    row("KasaAdi") = ""
                End If
                row("IslemNo") = 0
                row("PocketIslemNo") = AktifIslemNo
                row.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
                ' Only new entries write a visit record. It carries the same `AktifIslemNo`, which
                ' links it to this transaction.
                ZiyaretYaz()
            End If
            ' The edit path reuses the current grid row and keeps its `PocketIslemNo` as
            ' `AktifIslemNo` for the later steps.
            If islem = "duzelt" Then
                Dim rowislem As DataRowView
                rowislem = TBLCARIISLEMLERBindingSource.Current()
                AktifIslemNo = rowislem("PocketIslemNo")
                ' An edited collection gives its old amount back to its card's TaksitBakiye first;
                ' SonBakiyeYaz then takes off the new one.
                If rowislem("IslemTipi") = "Tahsilat" Then
                    CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & rowislem("CariKodu").ToString.Replace("'", "''") & "' and CariAdi='" & rowislem("CariAdi").ToString.Replace("'", "''") & "'"
                    Dim EskiCariSatir As DataRowView = CariKartlar.TBLCARIKARTLARBindingSource.Current
                    EskiCariSatir.Item("TaksitBakiye") = CDbl(EskiCariSatir.Item("TaksitBakiye")) + CDbl(rowislem("Alacak"))
                    EskiCariSatir.EndEdit()
                End If
                rowislem("CariNo") = IslemCariNo
                rowislem("CariKodu") = CariKoduTextBox.Text
                rowislem("CariAdi") = CariAdiTextBox.Text
                rowislem("Tarih") = TarihDateTimePicker.Text
                rowislem("IslemTipi") = IslemTuruComboBox.Text
                rowislem("Aciklama") = AciklamaTextBox.Text
                If IslemTuruComboBox.Text = "Borç" Or IslemTuruComboBox.Text = "Ödeme" Then
                    rowislem("BA") = "B"
                    rowislem("Borc") = TutarTextBox.Text
                    rowislem("Alacak") = 0
                End If
                If IslemTuruComboBox.Text = "Alacak" Or IslemTuruComboBox.Text = "Tahsilat" Then
                    rowislem("BA") = "A"
                    rowislem("Borc") = 0
                    rowislem("Alacak") = TutarTextBox.Text
                End If
                rowislem("MakbuzNo") = BelgeNoTextBox.Text
                rowislem("FaturaNo") = 0
                If IslemTuruComboBox.Text = "Tahsilat" Or IslemTuruComboBox.Text = "Ödeme" Then
                    ' On edit, only "Nakit" and "Visa" set the vault fields. Any other text leaves
                    ' the row's previous vault values.
                    If KasaTipiCombobox.Text = "Nakit" Then
                        rowislem("KasaTipi") = "N"
                        Dim rowKasaBilgi As DataRowView
                        rowKasaBilgi = Sabitler.TBLSABITLERBindingSource.Current()
                        rowislem("KasaKodu") = rowKasaBilgi("VKasaKodu")
                        rowislem("KasaAdi") = rowKasaBilgi("VKasaAdi")
                    End If
                    If KasaTipiCombobox.Text = "Visa" Then
                        rowislem("KasaTipi") = "V"
                        rowislem("KasaKodu") = KasaKoduComboBox.Text
                        rowislem("KasaAdi") = KasaAdiComboBox.Text
                    End If
                Else
                    rowislem("KasaTipi") = ""
                    rowislem("KasaKodu") = ""
                    rowislem("KasaAdi") = ""
                End If
            End If
            ' The pending edit is committed before the cash movement and balance steps run.
            TBLCARIISLEMLERBindingSource.EndEdit()
            If IslemTuruComboBox.Text = "Tahsilat" Or IslemTuruComboBox.Text = "Ödeme" Then
                KasaHareketiYaz()
            End If
            cmbtipibul.Focus()
            islem = "incele"
            SonBakiyeYaz()
            ' The local table is written through the adapter, and `AcceptChanges` then clears the
            ' row states.
            Me.TBLCARIISLEMLERTableAdapter.Update(Me.PocketDataSet.TBLCARIISLEMLER)
            PocketDataSet.AcceptChanges()
            If IslemTuruComboBox.Text = "Tahsilat" Then
                Dim secim As MsgBoxResult
                secim = MsgBox("Makbuz Yazdırılsın Mı?", MsgBoxStyle.YesNo)
                If secim = MsgBoxResult.Yes Then
                    ' The grid is narrowed to the one saved row so the receipt prints only that
                    ' row. The refill and filter reset that follow restore the full list.
                    TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo=" & AktifIslemNo
                    Yazdir(1)
                End If
            End If
            tabcariislemler.SelectedIndex = 0
            Me.TBLCARIISLEMLERTableAdapter.Fill(Me.PocketDataSet.TBLCARIISLEMLER)
            TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
            Cursor.Current = Cursors.Default
            ' The server transfer is offered only when online mode is ticked on the login form.
            ' The database name is "Ent_" followed by the company typed there.
            If Login.chkonlineaktif.Checked = True Then
                Dim secim As MsgBoxResult
                secim = MsgBox("Sunucuya Kayıtlar Aktarılsın Mı?", MsgBoxStyle.YesNo)
                If secim = MsgBoxResult.Yes Then
                    Cursor.Current = Cursors.WaitCursor
                    sqlbaglanti = New SqlConnection((New SqlConnectionStringBuilder("persist security info=True;uid=DB_USER;password=DB_PASSWORD") With {.DataSource = Login.txtsunucu.Text, .InitialCatalog = "Ent_" & Login.txtfirma.Text}).ConnectionString)
                    Dim kayitsayisi As Integer
                    Dim sayac As Integer
                    kayitsayisi = 0
                    TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"
                    ' The row count is taken once before the loop, so the loop runs that many
                    ' times regardless of how the list changes inside it.
                    kayitsayisi = TBLCARIISLEMLERBindingSource.Count()
                    TBLCARIISLEMLERBindingSource.MoveFirst()
                    For sayac = 1 To kayitsayisi
                        'Açılış
                        sqlbaglanti.Open()
                        SabitlerAl()
                        IslemNoAl()
                        ' When no server number can be obtained, the connection is closed and the
                        ' transfer stops, leaving the remaining rows local.
                        If Not IslemNoAlindi Then sqlbaglanti.Close() : Exit For
                        CariHareketYaz()
                        sqlbaglanti.Close()
                        AktarilanKayitSil()
                        TBLCARIISLEMLERBindingSource.MoveNext()
                    Next
                    ' After a transfer the transaction and cash-movement tables are reloaded so
                    ' deleted rows disappear from both forms.
                    If kayitsayisi > 0 Then
                        Me.TBLCARIISLEMLERTableAdapter.Fill(Me.PocketDataSet.TBLCARIISLEMLER)
                        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
                    End If
                    Cursor.Current = Cursors.Default
                End If
            End If
            ' When the form was opened from Fatura, control returns there after saving, and
            ' `GelenForm` is reset to this form.
            If GelenForm = "Fatura" Then
                Me.Hide()
                Fatura.Show()
                GelenForm = "CariIslemler"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Adds one visit row for the entered account and saves it straight to the visit table.
    ''' </summary>
    Private Sub ZiyaretYaz()
        Dim row As DataRowView
        row = Ziyaret.TBLZIYARETBindingSource.AddNew()
        row("CariKodu") = CariKoduTextBox.Text
        row("CariAdi") = CariAdiTextBox.Text
        row("AdresNo") = PckCariAdresNo
        row("Tarih") = DateTime.Now
        row("Aciklama") = "Cari İşlem Girişi"
        ' The time is built from hour and minute with no padding, so 09:05 is stored as "9:5".
        row("ZiyaretSaati") = DateTime.Now.Hour & ":" & DateTime.Now.Minute
        row("PocketIslemNo") = AktifIslemNo
        Ziyaret.TBLZIYARETBindingSource.EndEdit()
        row.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        ' The visit table is written at once, separately from the transaction table's save.
        Ziyaret.TBLZIYARETTableAdapter.Update(Ziyaret.PocketDataSet.TBLZIYARET)
        Ziyaret.PocketDataSet.AcceptChanges()
    End Sub
End Class
