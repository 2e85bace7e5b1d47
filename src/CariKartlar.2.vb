' Shows rows of a local dataset in a grid and hands the selected row back to whichever form opened
' it. On load it fills TBLCARICLUBKART or TBLCARIKARTLAR depending on a checkbox on the Login
' form, then fills TBLGRUP, then applies column widths read from a settings file. Two helpers
' switch the detail fields between locked browsing and editing, and swap which buttons are
' visible. The back button takes the binding source's current row and uses the shared GelenForm
' value to choose which form receives its fields before this form hides.
Imports M3PosDllNet
Imports Microsoft.WindowsCE
Imports Microsoft.WindowsCE.Forms
Imports System.IO
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.WindowsMobile.Samples.Location

Partial Public Class CariKartlar
    Inherits System.Windows.Forms.Form

    Private Shared GPS As New Gps

    Private Sub CariKartlar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When the online checkbox is ticked, only the club-card table is filled here, and
        ' TBLCARIKARTLAR is not loaded.
        If Login.chkonlineaktif.Checked = True Then
            TBLCARICLUBKARTTableAdapter.Fill(PocketDataSet.TBLCARICLUBKART)
        Else
            TBLCARIKARTLARTableAdapter.TumunuGetir(PocketDataSet.TBLCARIKARTLAR, "%")
        End If
        ' The grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the designed columns and widths show.
        DataGridTableStyle1.MappingName = CType(TBLCARIKARTLARBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        TBLGRUPTableAdapter.Fill(PocketDataSet.TBLGRUP)
        ' Widths are applied last, after the table style's MappingName is set, so TableStyles(0)
        ' is already the style the grid uses.
        KolonlariOzellestir()
    End Sub

    Private Sub KolonlariOzellestir()
        Try
            ' Only the first line of the file is read. Its first comma-separated field is ignored,
            ' and fields 1 to 3 become the widths of the first three grid columns. For example,
            ' "x,60,120,80" gives widths 60, 120 and 80.
            Dim fic As New StreamReader("\FlashDisk\Entegre\Ayar.txt")
            Dim veri As String = fic.ReadLine
            fic.Close()
            ' A missing file, an empty file (ReadLine returns Nothing), fewer than four fields, or
            ' a non-numeric width all throw. The catch below turns any of these into one message
            ' and leaves the designed widths in place.
            Dim diziyeat() As String = veri.Split(",")
            TBLCARIKARTLARDataGrid.TableStyles(0).GridColumnStyles(0).Width = diziyeat(1)
            TBLCARIKARTLARDataGrid.TableStyles(0).GridColumnStyles(1).Width = diziyeat(2)
            TBLCARIKARTLARDataGrid.TableStyles(0).GridColumnStyles(2).Width = diziyeat(3)
        Catch ex As Exception
            MsgBox("Kolon Genişliklerinde Hata Oluştu!")
        End Try
    End Sub

    ''' <summary>
    ''' Unlocks every editable field and resets the three balance boxes to "0". Only the save and
    ''' cancel buttons stay visible, so the user must pick one of them to leave this state.
    ''' </summary>
    Private Sub DataGirisModuAc()
        Me.CariKoduTextBox.ReadOnly = False
        Me.CariAdiTextBox.ReadOnly = False
        Me.YetkiliTextBox.ReadOnly = False
        Me.CariTipiComboBox.Enabled = True
        Me.Tel1TextBox.ReadOnly = False
        Me.Tel2TextBox.ReadOnly = False
        Me.CepTextBox.ReadOnly = False
        Me.Adres1TextBox.ReadOnly = False
        Me.Adres2TextBox.ReadOnly = False
        Me.IlTextBox.ReadOnly = False
        Me.IlceTextBox.ReadOnly = False
        Me.FiyatGrupComboBox.Enabled = True
        Me.RiskLimitiTextBox.ReadOnly = False
        Me.VadeGunTextBox.ReadOnly = False
        Me.GunAyTextBox.Enabled = True
        Me.VergiDairesiTextBox.ReadOnly = False
        Me.VergiNoTextBox.ReadOnly = False
        Me.Aciklama1TextBox.ReadOnly = False
        Me.Aciklama2TextBox.ReadOnly = False
        Me.Aciklama3TextBox.ReadOnly = False
        Me.Iskonto1TextBox.ReadOnly = False
        Me.Iskonto2TextBox.ReadOnly = False
        Me.Iskonto3TextBox.ReadOnly = False
        ' The balance boxes are given text but their ReadOnly state is not touched here.
        Me.BorcTextBox.Text = "0"
        Me.AlacakTextBox.Text = "0"
        Me.BakiyeTextBox.Text = "0"

        Me.btnyeni.Visible = False
        Me.btnhareketler.Visible = False
        Me.btnrutici.Visible = False
        Me.btnrutdisi.Visible = False
        Me.btnsil.Visible = False
        Me.btnkaydet.Visible = True
        Me.btniptal.Visible = True
        Me.btngeri.Visible = False
    End Sub

    ''' <summary>
    ''' Reverses DataGirisModuAc's locks and button swap but does not restore the balance boxes'
    ''' text.
    ''' </summary>
    Private Sub DataGirisModuKapat()
        Me.CariKoduTextBox.ReadOnly = True
        Me.CariAdiTextBox.ReadOnly = True
        Me.YetkiliTextBox.ReadOnly = True
        Me.CariTipiComboBox.Enabled = False
        Me.Tel1TextBox.ReadOnly = True
        Me.Tel2TextBox.ReadOnly = True
        Me.CepTextBox.ReadOnly = True
        Me.Adres1TextBox.ReadOnly = True
        Me.Adres2TextBox.ReadOnly = True
        Me.IlTextBox.ReadOnly = True
        Me.IlceTextBox.ReadOnly = True
        Me.FiyatGrupComboBox.Enabled = False
        Me.RiskLimitiTextBox.ReadOnly = True
        Me.VadeGunTextBox.ReadOnly = True
        Me.GunAyTextBox.Enabled = False
        Me.VergiDairesiTextBox.ReadOnly = True
        Me.VergiNoTextBox.ReadOnly = True
        Me.Aciklama1TextBox.ReadOnly = True
        Me.Aciklama2TextBox.ReadOnly = True
        Me.Aciklama3TextBox.ReadOnly = True
        Me.Iskonto1TextBox.ReadOnly = True
        Me.Iskonto2TextBox.ReadOnly = True
        Me.Iskonto3TextBox.ReadOnly = True


        Me.btnyeni.Visible = True
        Me.btnhareketler.Visible = True
        Me.btnrutici.Visible = True
        Me.btnrutdisi.Visible = True
        Me.btnsil.Visible = True
        Me.btnkaydet.Visible = False
        Me.btniptal.Visible = False
        Me.btngeri.Visible = True

    End Sub

    ''' <summary>
    ''' Each GelenForm value is tested in its own If block. Only the matching block copies data and
    ''' hides this form; an unmatched value does nothing and the form stays open.
    ''' </summary>
    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        Try
            Dim SeciliCariRowView As DataRowView
            ' Current is Nothing when the grid's list is empty, so the first Item access throws
            ' and the catch shows the selection message. The AnaMenu and RutGoster branches never
            ' read the row, so they still work with an empty list.
            SeciliCariRowView = TBLCARIKARTLARBindingSource.Current

            If GelenForm = "CariIslemler" Then
                ' Only the exact text "Açık" maps to "H"; any other Kilitli text maps to "E". The
                ' Fatura branch uses the same rule.
                If SeciliCariRowView.Item("Kilitli") = "Açık" Then
                    CariIslemler.CariKilitli = "H"
                Else
                    CariIslemler.CariKilitli = "E"
                End If
                CariIslemler.IslemCariNo = SeciliCariRowView.Item("CariNo")
                CariIslemler.CariKoduTextBox.Text = SeciliCariRowView.Item("CariKodu")
                CariIslemler.CariAdiTextBox.Text = SeciliCariRowView.Item("CariAdi")
                CariIslemler.txtrisklimiti.Text = SeciliCariRowView.Item("RiskLimiti")
                Me.Hide()
            End If

            If GelenForm = "GelirGider" Then
                GelirGider.SeciliCariNo = SeciliCariRowView.Item("CariNo")
                GelirGider.HesapKoduTextBox.Text = SeciliCariRowView.Item("CariKodu")
                GelirGider.HesapAdiTextBox.Text = SeciliCariRowView.Item("CariAdi")
                Me.Hide()
            End If

            If GelenForm = "Ziyaret" Then
                Ziyaret.CariKoduTextBox.Text = SeciliCariRowView.Item("CariKodu")
                Ziyaret.CariAdiTextBox.Text = SeciliCariRowView.Item("CariAdi")
                Ziyaret.PckCariAdresNo = SeciliCariRowView.Item("AdresNo")
                Me.Hide()
            End If

            If GelenForm = "CariBarkodlari" Then
                CariBarkodlari.CariKoduTextBox.Text = SeciliCariRowView.Item("CariKodu")
                CariBarkodlari.CariAdiTextBox.Text = SeciliCariRowView.Item("CariAdi")
                CariBarkodlari.PckCariAdresNo = SeciliCariRowView.Item("AdresNo")
                Me.Hide()
            End If

            If GelenForm = "Bordrolar" Then
                CekSenet.txtcarikodu.Text = SeciliCariRowView.Item("CariKodu")
                CekSenet.txtcariadi.Text = SeciliCariRowView.Item("CariAdi")
                Me.Hide()
            End If

            If GelenForm = "Fatura" Then
                If SeciliCariRowView.Item("Kilitli") = "Açık" Then
                    Fatura.CariKilitli = "H"
                Else
                    Fatura.CariKilitli = "E"
                End If
                Fatura.IslemCariNo = SeciliCariRowView.Item("CariNo")
                Fatura.txtcarikodu.Text = SeciliCariRowView.Item("CariKodu")
                Fatura.txtcariadi.Text = SeciliCariRowView.Item("CariAdi")

                ' Only this branch guards against a null AdresNo, falling back to address 1.
                If Not SeciliCariRowView.Item("AdresNo") Is DBNull.Value Then
                    Fatura.PckCariAdresNo = SeciliCariRowView.Item("AdresNo")
                Else
                    Fatura.PckCariAdresNo = 1
                End If
                ' Fatura keeps the chosen address in two members, and both start out with the same
                ' value.
                Fatura.AdresNo = Fatura.PckCariAdresNo

                Fatura.txtekisk1.Text = SeciliCariRowView.Item("Iskonto1")
                Fatura.txtekisk2.Text = SeciliCariRowView.Item("Iskonto2")
                Fatura.txtekisk3.Text = SeciliCariRowView.Item("Iskonto3")
                Fatura.txtrisklimiti.Text = SeciliCariRowView.Item("RiskLimiti")
                Fatura.txtvadegun.Text = SeciliCariRowView.Item("VadeGun")

                'FİYATGRUP SEÇİMİ
                If SeciliCariRowView.Item("FiyatGrup").ToString() = "" Then
                    ' With no price group on the row, the three kinds "Alış", "Alış İade" and
                    ' "Verilen" use "F1Fiyat", and "Satış", "Satış İade" and "Alınan" use
                    ' "F2Fiyat". Any other cmbturu text leaves CariFiyat at whatever value it
                    ' already held.
                    If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Alış İade" Or Fatura.cmbturu.Text = "Verilen" Then
                        CariFiyat = "F1Fiyat"
                    End If
                    If Fatura.cmbturu.Text = "Satış" Or Fatura.cmbturu.Text = "Satış İade" Or Fatura.cmbturu.Text = "Alınan" Then
                        CariFiyat = "F2Fiyat"
                    End If
                Else
                    ' Single quotes are doubled so the name stays one filter literal: O'Neil
                    ' becomes FiyatGrupAdi='O''Neil'. The filter remains set on Sabitler's binding
                    ' source after this method returns.
                    Sabitler.TBLFIYATGRUPBindingSource.Filter = "FiyatGrupAdi='" & SeciliCariRowView.Item("FiyatGrup").ToString().Replace("'", "''") & "'"
                    Dim sayac As Int32 = Sabitler.TBLFIYATGRUPBindingSource.Count
                    ' When several groups share the name, Current is the first match. When none
                    ' matches, the same F1Fiyat/F2Fiyat defaults as the empty case apply.
                    If sayac > 0 Then
                        Dim SeciliGrupRowView As DataRowView
                        SeciliGrupRowView = Sabitler.TBLFIYATGRUPBindingSource.Current
                        If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Alış İade" Or Fatura.cmbturu.Text = "Verilen" Then
                            ' The group row's AlisFiyat or SatisFiyat value takes the place of the
                            ' default "F1Fiyat"/"F2Fiyat" name.
                            CariFiyat = SeciliGrupRowView.Item("AlisFiyat")
                        End If
                        If Fatura.cmbturu.Text = "Satış" Or Fatura.cmbturu.Text = "Satış İade" Or Fatura.cmbturu.Text = "Alınan" Then
                            CariFiyat = SeciliGrupRowView.Item("SatisFiyat")
                        End If

                    Else
                        If Fatura.cmbturu.Text = "Alış" Or Fatura.cmbturu.Text = "Alış İade" Or Fatura.cmbturu.Text = "Verilen" Then
                            CariFiyat = "F1Fiyat"
                        End If
                        If Fatura.cmbturu.Text = "Satış" Or Fatura.cmbturu.Text = "Satış İade" Or Fatura.cmbturu.Text = "Alınan" Then
                            CariFiyat = "F2Fiyat"
                        End If
                    End If
                End If

                ' CariFiyat is shared outside this form, so Fatura can receive a value left over
                ' from an earlier selection if no kind matched above.
                Fatura.FiyatGrup = CariFiyat

                ' Called only after all of Fatura's fields above are filled, with the selected row
                ' itself.
                Fatura.CariKontrolu(SeciliCariRowView)
                Me.Hide()
            End If

            If GelenForm = "AnaMenu" Then
                ' The menu is shown before this form hides, so a window stays on screen.
                AnaMenu.Show()
                Me.Hide()
            End If

            ' This caller gets no data back; the form only hides.
            If GelenForm = "RutGoster" Then
                Me.Hide()
            End If

        Catch ex As Exception
            ' Every failure in this handler shows this message, including conversion errors from
            ' the row's values, not only a missing selection.
            MsgBox("Lütfen Cari Seçimi Yapınız!")
        End Try
    End Sub

End Class
