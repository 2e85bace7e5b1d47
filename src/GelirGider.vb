''' <summary>
''' Records income and expense entries on a two-tab form (list and detail), switching between view
''' mode and entry mode through the islem state: "incele" for view, "yeni" for new and "duzelt" for
''' edit. On save, each entry becomes a TBLGELIRGIDER row plus one matching movement, either in the
''' customer movements of CariIslemler or in the register movements of KasaIslemleri. All of these
''' are tied together by a shared PocketIslemNo. After a customer movement is written or removed,
''' that customer's card totals in CariKartlar are recomputed from the stored movements. Deleting an
''' entry removes its movements from both tables by that number, refreshes the balance, then removes
''' the entry itself.
''' </summary>
Public Class GelirGider
    ''' <summary>
    ''' Mode flag read by save, the tab handler, the radio handler and the keypad; every path that
    ''' leaves entry mode sets it back to "incele" before touching the tab index.
    ''' </summary>
    Private islem As String = "incele"
    ''' <summary>
    ''' Number of the four KayitKontrol checks that passed; saving goes ahead only when it equals 4.
    ''' </summary>
    Private KaydaUygun As Integer = 0
    ''' <summary>
    ''' PocketIslemNo of the entry being saved, shown or deleted; the movement writers stamp it on
    ''' new rows and delete by it in edit mode, so it must be set before they run.
    ''' </summary>
    Dim AktifIslemNo As Integer
    ''' <summary>
    ''' Any value other than "Evet" keeps the numeric keypad from opening on the next Tutar focus;
    ''' TutarTextBox_LostFocus puts it back to "Evet".
    ''' </summary>
    Public KlavyeAcilacakMi As String = "Evet"
    ''' <summary>
    ''' CariNo written into the customer movement; in view mode it is read back from that movement's
    ''' row.
    ''' </summary>
    Public SeciliCariNo As Integer = 0


    ''' <summary>
    ''' Both adapters fill only at run time, so the designer never queries the database.
    ''' </summary>
    Private Sub GelirGider_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If PocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.TBLGELIRGIDERTANIMTableAdapter.Fill(Me.PocketDataSet.TBLGELIRGIDERTANIM)
        End If
        If PocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.TBLGELIRGIDERTableAdapter.Fill(Me.PocketDataSet.TBLGELIRGIDER)
        End If
        ' Each grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the designed columns and widths show.
        TBLGELIRGIDERTableStyleDataGridTableStyle.MappingName = CType(TBLGELIRGIDERBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        TBLGELIRGIDERTANIMTableStyleDataGridTableStyle.MappingName = CType(TBLGELIRGIDERTANIMBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
    End Sub
    ''' <summary>
    ''' Unlocks the typed fields and swaps in the entry buttons; the code, name and account fields
    ''' stay read-only because they are filled by the definition grid, the customer picker or the
    ''' register constants.
    ''' </summary>
    Public Sub DataGirisModuAc()
        'veri giriş bileşenlerini aktifleştir
        TarihDateTimePicker.Enabled = True
        IslemTuruComboBox.Enabled = True
        AciklamaTextBox.ReadOnly = False
        TutarTextBox.ReadOnly = False


        rdcari.Enabled = True
        rdkasa.Enabled = True

        btnyeni.Visible = False
        btnduzelt.Visible = False
        btnsil.Visible = False
        btnara.Visible = True
        btncarisec.Visible = True
        btnkaydet.Visible = True
        btniptal.Visible = True
        btngeri.Visible = False
    End Sub
    ''' <summary>
    ''' Relocks every field, including the picker-filled ones, restores the list buttons and hides
    ''' the definition picker if it was left open.
    ''' </summary>
    Private Sub DataGirisModuKapat()
        GGKoduTextBox.ReadOnly = True
        GGAdiTextBox.ReadOnly = True
        TarihDateTimePicker.Enabled = False
        IslemTuruComboBox.Enabled = False
        AciklamaTextBox.ReadOnly = True
        TutarTextBox.ReadOnly = True
        HesapKoduTextBox.ReadOnly = True
        HesapAdiTextBox.ReadOnly = True

        rdcari.Enabled = False
        rdkasa.Enabled = False

        btnyeni.Visible = True
        btnduzelt.Visible = True
        btnsil.Visible = True
        btnara.Visible = False
        btncarisec.Visible = False
        btnkaydet.Visible = False
        btniptal.Visible = False
        btngeri.Visible = True

        TBLGELIRGIDERTANIMDataGrid.Visible = False
    End Sub

    ''' <summary>
    ''' Setting Value after Text means the current date and time win. islem becomes "yeni" before
    ''' the tab switch, so the tab handler does not load the current list row over the cleared
    ''' fields.
    ''' </summary>
    Private Sub btnyeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnyeni.Click

        'veri giriş bileşenlerini aktifleştir
        DataGirisModuAc()

        'form bileşenlerini temizle
        GGKoduTextBox.Focus()
        GGKoduTextBox.Text = ("")
        GGAdiTextBox.Text = ("")
        TarihDateTimePicker.Text = DateTime.Today
        TarihDateTimePicker.Value = DateTime.Now
        IslemTuruComboBox.SelectedIndex = 1
        AciklamaTextBox.Text = ("")
        TutarTextBox.Text = ("0")
        rdcari.Checked = True
        HesapKoduTextBox.Text = ("")
        HesapAdiTextBox.Text = ("")


        islem = "yeni"
        tabgelirgider.SelectedIndex = 1
    End Sub
    ''' <summary>
    ''' The tab switch runs while islem is still "incele", so the handler first copies the current
    ''' row into the fields; only then is edit mode entered.
    ''' </summary>
    Private Sub btnduzelt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnduzelt.Click
        tabgelirgider.SelectedIndex = 1
        DataGirisModuAc()
        islem = "duzelt"
    End Sub

    ''' <summary>
    ''' Writes the entry and its movement, then recomputes balances; nothing is written unless all
    ''' four checks pass. With a combo text other than "Gider" or "Gelir", neither amount branch
    ''' runs and BA, Borc and Alacak are left unset.
    ''' </summary>
    Private Sub btnkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkaydet.Click
        KayitKontrol()
        If KaydaUygun <> 4 Then Exit Sub

        Dim drv As DataRowView
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        DataGirisModuKapat()
        If islem = "yeni" Then

            ' A new entry takes a fresh number from Sabitler, while an edit reuses the row's own
            ' PocketIslemNo, so its old movements can be found and replaced.
            AktifIslemNo = Sabitler.IslemNoAl()
            drv = TBLGELIRGIDERBindingSource.AddNew
            drv("GGKodu") = GGKoduTextBox.Text
            drv("GGAdi") = GGAdiTextBox.Text
            drv("Tarih") = TarihDateTimePicker.Text
            drv("IslemTuru") = IslemTuruComboBox.Text
            If IslemTuruComboBox.Text = "Gider" Then
                drv("BA") = "B"
                drv("Borc") = TutarTextBox.Text
                drv("Alacak") = 0
            End If
            If IslemTuruComboBox.Text = "Gelir" Then
                drv("BA") = "A"
                drv("Borc") = 0
                drv("Alacak") = TutarTextBox.Text
            End If
            ' The movement must be stored before CariSonBakiyeYaz runs, because the balance is
            ' summed from the stored movements.
            If rdcari.Checked Then
                drv("KarsiHesap") = "Cari"
                drv("CariKodu") = HesapKoduTextBox.Text
                drv("CariAdi") = HesapAdiTextBox.Text
                drv("KasaKodu") = ""
                drv("KasaAdi") = ""
                CariIslemYaz()
                CariSonBakiyeYaz(HesapKoduTextBox.Text, HesapAdiTextBox.Text)
            End If
            If rdkasa.Checked Then
                drv("KarsiHesap") = "Kasa"
                drv("CariKodu") = ""
                drv("CariAdi") = ""
                drv("KasaKodu") = HesapKoduTextBox.Text
                drv("KasaAdi") = HesapAdiTextBox.Text
                KasaIslemYaz()
            End If
            ' IslemNo and PocketIslemNo both carry the same number here, unlike in the movement
            ' rows, where IslemNo is 0.
            drv("IslemNo") = AktifIslemNo
            drv("PocketIslemNo") = AktifIslemNo
            drv("Aciklama") = AciklamaTextBox.Text

        End If
        If islem = "duzelt" Then
            drv = TBLGELIRGIDERBindingSource.Current
            AktifIslemNo = drv("PocketIslemNo")
            ' The old customer is captured before the row is overwritten. Example: an entry on
            ' customer C01 edited to Kasa gives EskiCariKodu "C01" and a new CariKodu of "", so
            ' C01's balance is recomputed after KasaIslemYaz has removed its movement.
            Dim EskiCariKodu As String = drv("CariKodu"), EskiCariAdi As String = drv("CariAdi")
            drv("GGKodu") = GGKoduTextBox.Text
            drv("GGAdi") = GGAdiTextBox.Text
            drv("Tarih") = TarihDateTimePicker.Text
            drv("IslemTuru") = IslemTuruComboBox.Text
            If IslemTuruComboBox.Text = "Gider" Then
                drv("BA") = "B"
                drv("Borc") = TutarTextBox.Text
                drv("Alacak") = 0
            End If
            If IslemTuruComboBox.Text = "Gelir" Then
                drv("BA") = "A"
                drv("Borc") = 0
                drv("Alacak") = TutarTextBox.Text
            End If
            If rdcari.Checked Then
                drv("KarsiHesap") = "Cari"
                drv("CariKodu") = HesapKoduTextBox.Text
                drv("CariAdi") = HesapAdiTextBox.Text
                drv("KasaKodu") = ""
                drv("KasaAdi") = ""
                CariIslemYaz()
                CariSonBakiyeYaz(HesapKoduTextBox.Text, HesapAdiTextBox.Text)
            End If
            ' In edit mode KasaIslemYaz also deletes any customer movement with this number; the
            ' old customer's totals are then refreshed just below.
            If rdkasa.Checked Then
                drv("KarsiHesap") = "Kasa"
                drv("CariKodu") = ""
                drv("CariAdi") = ""
                drv("KasaKodu") = HesapKoduTextBox.Text
                drv("KasaAdi") = HesapAdiTextBox.Text
                KasaIslemYaz()
            End If
            ' The customer the entry was on before, when it is another now, gets its balance again.
            If EskiCariKodu <> "" And (EskiCariKodu <> drv("CariKodu") Or EskiCariAdi <> drv("CariAdi")) Then CariSonBakiyeYaz(EskiCariKodu, EskiCariAdi)
            drv("IslemNo") = AktifIslemNo
            drv("PocketIslemNo") = AktifIslemNo
            drv("Aciklama") = AciklamaTextBox.Text
        End If
        drv.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        TBLGELIRGIDERBindingSource.EndEdit()
        'commit işlemi yani yeni veri kaynağına kayıt işlemi
        Me.TBLGELIRGIDERTableAdapter.Update(Me.PocketDataSet.TBLGELIRGIDER)
        Me.PocketDataSet.AcceptChanges()
        Me.TBLGELIRGIDERTableAdapter.Fill(Me.PocketDataSet.TBLGELIRGIDER)
        GGKoduTextBox.Focus()
        ' islem must be "incele" before the tab index changes; otherwise the tab handler forces
        ' the detail tab back on.
        islem = "incele"
        tabgelirgider.SelectedIndex = 0
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Adds the customer movement for the entry. Its sign is the mirror of the entry row: a Gelir
    ''' of 100 is stored on the entry as Alacak 100 with BA "A", but on the customer as Borc 100
    ''' with BA "B".
    ''' </summary>
    Private Sub CariIslemYaz()

        ' Old movements with this PocketIslemNo are removed first, the register's too (an entry
        ' edited from Kasa to Cari), so re-saving an edit does not duplicate them.
        If islem = "duzelt" Then
            'bu makbuz daha önceden kaydedilmiş ise önce işlemlerdeki kayıtlar silinir
            CariIslemler.TBLCARIISLEMLERTableAdapter.IslemNoSil(AktifIslemNo)
            ' The delete query works on the database; refilling drops the deleted rows from the
            ' in-memory table before the new row is added to it.
            CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Sil(AktifIslemNo)
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)

        End If
        Dim drv As DataRowView
        drv = CariIslemler.TBLCARIISLEMLERBindingSource.AddNew
        drv("CariNo") = SeciliCariNo
        drv("CariKodu") = HesapKoduTextBox.Text
        drv("CariAdi") = HesapAdiTextBox.Text
        drv("Tarih") = TarihDateTimePicker.Text
        drv("IslemTipi") = "G.Virman"
        drv("Aciklama") = AciklamaTextBox.Text
        If IslemTuruComboBox.Text = "Gelir" Then
            drv("BA") = "B"
            drv("Borc") = TutarTextBox.Text
            drv("Alacak") = 0
        End If
        If IslemTuruComboBox.Text = "Gider" Then
            drv("BA") = "A"
            drv("Borc") = 0
            drv("Alacak") = TutarTextBox.Text
        End If
        drv("MakbuzNo") = 0
        drv("FaturaNo") = 0
        drv("KasaTipi") = ""
        drv("KasaKodu") = ""
        drv("KasaAdi") = ""
        drv("IslemNo") = 0
        ' Only PocketIslemNo links this movement to its entry; the tab handler, the edit path and
        ' delete all find it by that number.
        drv("PocketIslemNo") = AktifIslemNo
        drv.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        CariIslemler.TBLCARIISLEMLERBindingSource.EndEdit()
        'commit işlemi yani yeni veri kaynağına kayıt işlemi
        CariIslemler.TBLCARIISLEMLERTableAdapter.Update(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        CariIslemler.PocketDataSet.AcceptChanges()
        CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)

    End Sub
    ''' <summary>
    ''' Rewrites the customer card's Borc, Alacak and Bakiye from the adapter's sums over that
    ''' customer's stored movements. Example: Borc 250 and Alacak 100 give Bakiye 150. A customer
    ''' with no movements gets zeros in all three.
    ''' </summary>
    Private Sub CariSonBakiyeYaz(ByVal CariKodu As String, ByVal CariAdi As String)
        'öncelikle daha önceden bir fatura varmı diye bakılıyor.
        'eğer hiç fatura yok ise müşteri carisi sıfırlanacak
        Dim Sonborc, SonAlacak, SonBakiye As Double, HareketSayisi As Integer
        HareketSayisi = CariIslemler.TBLCARIISLEMLERTableAdapter.HareketSayisiAl(CariKodu)
        If HareketSayisi > 0 Then
            Sonborc = CariIslemler.TBLCARIISLEMLERTableAdapter.SonBorcAl(CariKodu)
            SonAlacak = CariIslemler.TBLCARIISLEMLERTableAdapter.SonAlacakAl(CariKodu)
            SonBakiye = Sonborc - SonAlacak
        Else
            Sonborc = 0
            SonAlacak = 0
            SonBakiye = 0
        End If


        ' Single quotes are doubled so codes or names containing an apostrophe still parse in the
        ' filter expression. The filter stays on the card list after this method; btncarisec
        ' replaces it when the picker is opened.
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "CariKodu='" & CariKodu.Replace("'", "''") & "' and CariAdi='" & CariAdi.Replace("'", "''") & "'"
        Dim drvcarikart As DataRowView
        drvcarikart = CariKartlar.TBLCARIKARTLARBindingSource.Current

        drvcarikart("Borc") = Sonborc
        drvcarikart("Alacak") = SonAlacak
        drvcarikart("Bakiye") = SonBakiye
        ' RutIci is set to "H" whenever the totals are rewritten.
        drvcarikart("RutIci") = "H"

        CariKartlar.TBLCARIKARTLARBindingSource.EndEdit()
        'commit işlemi yani yeni veri kaynağına kayıt işlemi
        CariKartlar.TBLCARIKARTLARTableAdapter.Update(CariKartlar.PocketDataSet.TBLCARIKARTLAR)
        CariKartlar.PocketDataSet.AcceptChanges()


    End Sub

    ''' <summary>
    ''' Adds the register movement. Its CariKodu and CariAdi columns receive the income or expense
    ''' definition's code and name, not a customer. Here Gider lands in Alacak with BA "A" and Gelir
    ''' in Borc with BA "B".
    ''' </summary>
    Private Sub KasaIslemYaz()
        ' In edit mode the entry's old register and customer movements are both removed first, so
        ' re-saving does not duplicate them and a Cari-to-Kasa edit leaves no customer movement
        ' behind.
        If islem = "duzelt" Then
            'bu makbuz daha önceden kaydedilmiş ise önce işlemlerdeki kayıtlar silinir
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Sil(AktifIslemNo)
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
            ' The customer's movement too, for an entry edited from Cari to Kasa.
            CariIslemler.TBLCARIISLEMLERTableAdapter.IslemNoSil(AktifIslemNo)
            CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
        End If
        'KASA İŞLEMLERİNE HAREKET EKLENDİ
        Dim drv As DataRowView
        drv = KasaIslemleri.TBLKASAHAREKETLERIBindingSource.AddNew
        drv("KasaKodu") = HesapKoduTextBox.Text
        drv("KasaAdi") = HesapAdiTextBox.Text
        drv("Tarih") = TarihDateTimePicker.Text
        drv("CariKodu") = GGKoduTextBox.Text
        drv("CariAdi") = GGAdiTextBox.Text


        If IslemTuruComboBox.Text = "Gider" Then
            drv("Borc") = 0
            drv("Alacak") = TutarTextBox.Text
            drv("BA") = "A"
        End If
        If IslemTuruComboBox.Text = "Gelir" Then
            drv("Borc") = TutarTextBox.Text
            drv("Alacak") = 0
            drv("BA") = "B"
        End If

        drv("IslemTipi") = IslemTuruComboBox.Text
        drv("Aciklama") = AciklamaTextBox.Text
        drv("TahsilatTipi") = "N"
        drv("PortfoyNo") = 0
        drv("FaturaNo") = 0
        drv("IslemNo") = 0
        drv("PocketIslemNo") = AktifIslemNo

        drv.EndEdit() ' the new row itself: Mono's AddNew leaves it pending, not current
        KasaIslemleri.TBLKASAHAREKETLERIBindingSource.EndEdit()
        'commit işlemi yani yeni veri kaynağına kayıt işlemi
        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Update(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)
        KasaIslemleri.PocketDataSet.AcceptChanges()
        KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)

    End Sub

    ''' <summary>
    ''' Each check adds one to KaydaUygun or shows its own message, so several messages can appear
    ''' in one save. The account checks fail only when both code and name are empty, and the check
    ''' for the unselected radio always passes. Example: Cari chosen with a code filled makes checks
    ''' 3 and 4 both count, for a total of 4.
    ''' </summary>
    Private Sub KayitKontrol()
        '****KAYIT KONTROL
        KaydaUygun = 0

        If GGKoduTextBox.Text = "" Then
            MessageBox.Show("Lütfen Bir Gelir-Gider Seçiniz!")
        Else
            KaydaUygun = KaydaUygun + 1
        End If
        ' Only an empty amount or the exact text "0" is rejected; "0.00" or "00" pass this check.
        If TutarTextBox.Text = "" Or TutarTextBox.Text = "0" Then
            MessageBox.Show("Lütfen Tutar Giriniz!")
        Else
            KaydaUygun = KaydaUygun + 1
        End If

        If rdcari.Checked = True And HesapKoduTextBox.Text = "" And HesapAdiTextBox.Text = "" Then
            MessageBox.Show("Lütfen Karşı Hesap Carisini Seçiniz!")
        Else
            KaydaUygun = KaydaUygun + 1
        End If

        If rdkasa.Checked = True And HesapKoduTextBox.Text = "" And HesapAdiTextBox.Text = "" Then
            MessageBox.Show("Lütfen İşlem Kasasını Seçiniz!")
        Else
            KaydaUygun = KaydaUygun + 1
        End If

    End Sub

    Private Sub tabgelirgider_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabgelirgider.SelectedIndexChanged
        ' While entering or editing, the list tab cannot be reached; the handler sends the tab
        ' straight back to detail.
        If islem <> "incele" And tabgelirgider.SelectedIndex = 0 Then
            tabgelirgider.SelectedIndex = 1
        End If
        ' In view mode, the detail tab shows the current list row. New entries and edits are
        ' skipped so the fields being typed survive the switch back (Düzelt loads the row before
        ' islem becomes "duzelt").
        If tabgelirgider.SelectedIndex > 0 And islem = "incele" Then
            Dim drv As DataRowView
            Try
                drv = TBLGELIRGIDERBindingSource.Current
                GGKoduTextBox.Text = drv("GGKodu")
                GGAdiTextBox.Text = drv("GGAdi")
                TarihDateTimePicker.Value = drv("Tarih")
                IslemTuruComboBox.Text = drv("IslemTuru")
                If IslemTuruComboBox.Text = "Gider" Then
                    TutarTextBox.Text = drv("Borc")
                End If
                If IslemTuruComboBox.Text = "Gelir" Then
                    TutarTextBox.Text = drv("Alacak")
                End If
                If drv("KarsiHesap") = "Cari" Then
                    rdcari.Checked = True

                    ' The entry row has no CariNo, so the linked movement is found by
                    ' PocketIslemNo to read it. Afterwards the movement list is left filtered to
                    ' PocketIslemNo>0.
                    CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo=" & drv("PocketIslemNo")
                    Dim drvCariIslem As DataRowView
                    drvCariIslem = CariIslemler.TBLCARIISLEMLERBindingSource.Current
                    SeciliCariNo = drvCariIslem("CariNo")
                    CariIslemler.TBLCARIISLEMLERBindingSource.Filter = "PocketIslemNo>0"

                    HesapKoduTextBox.Text = drv("CariKodu")
                    HesapAdiTextBox.Text = drv("CariAdi")

                End If
                If drv("KarsiHesap") = "Kasa" Then
                    rdkasa.Checked = True
                    HesapKoduTextBox.Text = drv("KasaKodu")
                    HesapAdiTextBox.Text = drv("KasaAdi")
                End If
                AktifIslemNo = drv("PocketIslemNo")
                AciklamaTextBox.Text = drv("Aciklama")
            Catch ex As Exception
                MsgBox("İncelenecek Kayıt Bulunamadı")
            End Try
        End If
    End Sub


    ''' <summary>
    ''' View mode is skipped so that loading a row, which checks the radio, does not clear the
    ''' account fields it has just filled. Choosing Kasa fills the account from the current
    ''' VKasaKodu and VKasaAdi values in Sabitler.
    ''' </summary>
    Private Sub rdcari_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdcari.CheckedChanged
        If islem = "incele" Then Exit Sub
        If rdcari.Checked Then
            btncarisec.Visible = True
            HesapAdiTextBox.Text = ""
            HesapKoduTextBox.Text = ""
        Else
            btncarisec.Visible = False
            Dim drvsabit As DataRowView

            drvsabit = Sabitler.TBLSABITLERBindingSource.Current
            HesapAdiTextBox.Text = drvsabit("VKasaAdi")
            HesapKoduTextBox.Text = drvsabit("VKasaKodu")
        End If
    End Sub

    ''' <summary>
    ''' Copies the tapped definition's code and name into the read-only fields and closes the
    ''' picker.
    ''' </summary>
    Private Sub TBLGELIRGIDERTANIMDataGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBLGELIRGIDERTANIMDataGrid.DoubleClick
        TBLGELIRGIDERTANIMDataGrid.Visible = False
        Dim drv As DataRowView
        drv = TBLGELIRGIDERTANIMBindingSource.Current
        GGKoduTextBox.Text = drv("GGKodu")
        GGAdiTextBox.Text = drv("GGAdi")

    End Sub
    
    ''' <summary>
    ''' Opens the definition picker over the form.
    ''' </summary>
    Private Sub btnara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnara.Click
        TBLGELIRGIDERTANIMDataGrid.Visible = True
        ' Mono's DataGrid, hidden while Load filled its list, still counts the rows it had before;
        ' told again here, or a tap on a later definition fails.
        TBLGELIRGIDERTANIMBindingSource.ResetBindings(False)
    End Sub

 
    ''' <summary>
    ''' Discards the typed values and returns to the list; islem is reset before the tab change for
    ''' the same reason as in save.
    ''' </summary>
    Private Sub btniptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniptal.Click
        DataGirisModuKapat()
        islem = "incele"
        tabgelirgider.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Returns to the main menu; this form is only hidden, so its fields and mode survive.
    ''' </summary>
    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        AnaMenu.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' klavye is enabled only while the description box has focus.
    ''' </summary>
    Private Sub AciklamaTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AciklamaTextBox.GotFocus
        klavye.Enabled = True
    End Sub
    Private Sub AciklamaTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles AciklamaTextBox.LostFocus
        klavye.Enabled = False
    End Sub

    ''' <summary>
    ''' In entry mode, opens the numeric keypad with the current amount and tells it which form and
    ''' field called it before FormAyarla runs.
    ''' </summary>
    Private Sub TutarTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TutarTextBox.GotFocus
        If KlavyeAcilacakMi = "Evet" And islem <> "incele" Then
            SayisalKlavye.sayi.Text = ""
            SayisalKlavye.Show()
            SayisalKlavye.sayi.Text = TutarTextBox.Text
            SayisalKlavye.GelenForm = "GelirGider"
            SayisalKlavye.GelenBolum = "Tutar"
            SayisalKlavye.FormAyarla()
        End If
    End Sub

    ''' <summary>
    ''' Restores the default, so a suppressing value lasts for one focus only.
    ''' </summary>
    Private Sub TutarTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TutarTextBox.LostFocus
        KlavyeAcilacakMi = "Evet"
    End Sub

    ''' <summary>
    ''' Clears the picker's search boxes and shows only cards with RutIci 'E', replacing any filter
    ''' left by CariSonBakiyeYaz.
    ''' </summary>
    Private Sub btncarisec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncarisec.Click
        IslemTuruComboBox.Focus()
        CariKartlar.txtadibul.Text = ""
        CariKartlar.txtkodbul.Text = ""
        CariKartlar.TBLCARIKARTLARBindingSource.Filter = "RutIci='E'"
        CariKartlar.Show()
        CariKartlar.GelenForm = "GelirGider"
    End Sub

    ''' <summary>
    ''' Deletes the movements in both tables by PocketIslemNo, whatever the entry's account type.
    ''' Only then is the customer's balance recomputed, so the removed movement no longer counts,
    ''' and the entry row goes last.
    ''' </summary>
    Private Sub btnsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsil.Click
        Dim Cevap As Integer
        Dim drv As DataRowView
        drv = TBLGELIRGIDERBindingSource.Current
        If drv Is Nothing Then Exit Sub

        Cevap = MsgBox("Kayıt Silinecek Emin Misiniz?", MsgBoxStyle.YesNo)
        If Cevap = vbYes Then
            AktifIslemNo = drv("PocketIslemNo")
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Sil(AktifIslemNo)
            KasaIslemleri.TBLKASAHAREKETLERITableAdapter.Fill(KasaIslemleri.PocketDataSet.TBLKASAHAREKETLERI)

            CariIslemler.TBLCARIISLEMLERTableAdapter.IslemNoSil(AktifIslemNo)
            CariIslemler.TBLCARIISLEMLERTableAdapter.Fill(CariIslemler.PocketDataSet.TBLCARIISLEMLER)
            ' The entry table has not been refilled yet, so drv still holds the deleted entry's
            ' customer code and name.
            If drv("KarsiHesap") = "Cari" Then CariSonBakiyeYaz(drv("CariKodu"), drv("CariAdi"))

            TBLGELIRGIDERTableAdapter.Sil(AktifIslemNo)
            TBLGELIRGIDERTableAdapter.Fill(PocketDataSet.TBLGELIRGIDER)

        End If
    End Sub
End Class
