' This form lists stock cards and passes the chosen card to the form that opened it. When
' GelenForm is "Fatura" or "Siparis", the back button or a grid double-click shows SatirAktar or
' PetrolSatis, picked by the PetrolSistemi setting, then calls the matching send method and hides
' this form. Loading fills the lookup tables, filters the group lists, hides purchase-price boxes
' when the user's rights say so, and reads column widths from a settings file. The third tab shows
' the current card's movements, either online or from the local table.
Imports System.IO
Partial Public Class StokKartlari
    Inherits System.Windows.Forms.Form

    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Try
            If GelenForm = "Fatura" Or GelenForm = "Siparis" Then
                Dim drowv3 As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
                ' A PetrolSistemi value of "H" picks SatirAktar; any other value picks
                ' PetrolSatis.
                If drowv3("PetrolSistemi") = "H" Then
                    SatirAktar.Show()
                    SatirAktaraGonder()
                Else
                    PetrolSatis.Show()
                    PetrolSatisaGonder()
                End If
            End If
            If GelenForm = "AnaMenu" Then
                AnaMenu.Show()
            End If
            ' The form hides only if nothing above threw; on an error the message shows and the
            ' form stays open.
            Me.Hide()
        Catch
            MsgBox("Stok Kartı Seçilemedi.Lütfen Kontrol Ediniz!")
        End Try
    End Sub

    Private Sub StokKartlari_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Yukleniyor = True
        Me.TBLACIKLAMATableAdapter.Fill(Me.PocketDataSet.TBLACIKLAMA)
        Me.TBLKAMPANYATableAdapter.Fill(Me.PocketDataSet.TBLKAMPANYA)
        Me.TBLGRUPTableAdapter.Fill(Me.PocketDataSet.TBLGRUP)
        ' The same TBLGRUP rows back two lists: rows with Turu 'G' go to the first and rows with
        ' Turu 'U' go to the second.
        TBLGRUPBindingSource.Filter = "Turu='G'"
        TBLGRUPBindingSource1.Filter = "Turu='U'"
        ' A list the filter leaves empty shows "" on the handheld; Mono keeps its first table row's
        ' text, which StokFiltrele would then search as a group or maker.
        If TBLGRUPBindingSource.Count = 0 Then cmbstokdurum.Text = ""
        If TBLGRUPBindingSource1.Count = 0 Then cmburetici.Text = ""
        Dim drowv1 As System.Data.DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        ' Only the value "H" hides the purchase price and its VAT box; any other value leaves them
        ' visible.
        If drowv1("AlisFiyatiGorsun") = "H" Then
            F1FiyatTextBox.Visible = False
            F1KdvTextBox.Visible = False
        End If
        ' Each grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the designed columns and widths show.
        TBLSTOKKARTLARITableStyleDataGridTableStyle.MappingName = CType(TBLSTOKKARTLARIBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        TBLSTOKHARTableStyleDataGridTableStyle.MappingName = CType(TBLSTOKHARBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        ' Widths are applied by index to TableStyles(0), so this call comes after the style names
        ' are set.
        KolonlariOzellestir()
        Yukleniyor = False
    End Sub
    ' Each showing names the list's style again, so the grid binds the price column to the field
    ' its caller chose this time (Mono binds a shown style's columns only when the style is named).
    Private Sub StokKartlari_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            ' Clearing the name first means the next assignment is a real change, even when the
            ' list name is the same as before.
            TBLSTOKKARTLARITableStyleDataGridTableStyle.MappingName = ""
            TBLSTOKKARTLARITableStyleDataGridTableStyle.MappingName = CType(TBLSTOKKARTLARIBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Reads the third line of Ayar.txt and splits it on commas. Field 0 is skipped and fields 1 to
    ''' 4 become the widths of the first four columns. For example, "x,60,120,40,50" gives widths
    ''' 60, 120, 40 and 50. A missing file, a short line or non-numeric text only shows the message.
    ''' </summary>
    Private Sub KolonlariOzellestir()
        Try
            Dim dw As StreamReader = New StreamReader("\FlashDisk\Entegre\Ayar.txt")
            dw.ReadLine()
            dw.ReadLine()
            Dim satir As String = dw.ReadLine()
            dw.Close()
            Dim stokkisim() As String = satir.Split(",")
            TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(0).Width = stokkisim(1)
            TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(1).Width = stokkisim(2)
            TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(2).Width = stokkisim(3)
            TBLSTOKKARTLARIDataGrid.TableStyles(0).GridColumnStyles(3).Width = stokkisim(4)
        Catch ex As Exception
            MsgBox("Kolon Genişliklerinde Hata Oluştu!")
        End Try
    End Sub

    Private Sub txtkodbul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtkodbul.LostFocus
        ' Both search boxes do the same reset on leaving focus: klavye is turned off and
        ' KlavyeAcilacakMi is set back to "Evet".
        klavye.Enabled = False
        KlavyeAcilacakMi = "Evet"
    End Sub

    Private Sub txtadibul_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtadibul.LostFocus
        klavye.Enabled = False
        KlavyeAcilacakMi = "Evet"
    End Sub


    Private Sub tabstokkartlari_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabstokkartlari.SelectedIndexChanged
        ' Index 2 is the third tab.
        If tabstokkartlari.SelectedIndex = 2 Then
            If Login.chkonlineaktif.Checked = True Then
                Dim drowv1 As DataRowView = TBLSTOKKARTLARIBindingSource.Current
                ' The online path takes the code from the bound row, while the offline path below
                ' takes it from StokKoduTextBox.
                OnlineStokHareketleriGetir(drowv1("StokKodu"))
            Else
                TBLSTOKHARTableAdapter.StokHareketGetir(Me.PocketDataSet.TBLSTOKHAR, StokKoduTextBox.Text)
                ' When MevcutOlanlar holds a filter expression, the card list's filter is removed
                ' and set to it again after the fetch.
                If MevcutOlanlar <> "" Then
                    TBLSTOKKARTLARIBindingSource.RemoveFilter()
                    TBLSTOKKARTLARIBindingSource.Filter = MevcutOlanlar
                End If
            End If
        End If
    End Sub

    Private Sub TBLSTOKKARTLARIDataGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBLSTOKKARTLARIDataGrid.DoubleClick
        Try
            If GelenForm = "Fatura" Or GelenForm = "Siparis" Then
                Dim drowv As DataRowView = TBLSTOKKARTLARIBindingSource.Current
                Dim drowv1 As System.Data.DataRowView = Sabitler.TBLYETKILERBindingSource.Current
                Dim drowv3 As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
                ' The sale stops only when all four conditions hold. For example, StokAdedi 0 on a
                ' "Satış" invoice with StokKontrol "E" and StokKontrolGec "H" exits here. Fatura's
                ' type is checked even when the caller is Siparis.
                If drowv1("StokKontrol") = "E" And drowv1("StokKontrolGec") = "H" And drowv("StokAdedi") < 1 And Fatura.cmbturu.Text = "Satış" Then
                    MsgBox("Ürün Adedi 0'ın altına düşmektedir.Satışa devam Edilemez!")
                    Exit Sub
                End If
                If drowv3("PetrolSistemi") = "H" Then
                    SatirAktar.Show()
                    SatirAktaraGonder()
                Else
                    PetrolSatis.Show()
                    PetrolSatisaGonder()
                End If
                ' A double-click from any other caller, such as AnaMenu, does nothing.
                Me.Hide()
            End If
        Catch
            MsgBox("Stok Kartı Seçilemedi.Lütfen Kontrol Ediniz!")
        End Try
    End Sub
End Class
