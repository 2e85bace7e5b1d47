''' <summary>
''' Lists the cash accounts named in the current settings row and, under them, the movements of
''' whichever account is current. Load fills both tables and sets the first filters, and each
''' position change on the account list refilters the movements. The delete button first checks the
''' current permission row and then handles only note-collection movements. It reverses the
''' collection through the CekSenet form's adapter, then deletes and saves the movement. The back
''' button shows the main menu and hides this form rather than closing it.
''' </summary>
Public Class KasaIslemleri

    Private Sub KasaIslemleri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If PocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.TBLKASATableAdapter.Fill(Me.PocketDataSet.TBLKASA)
            Dim r As DataRowView = Sabitler.TBLSABITLERBindingSource.Current
            ' Limits the account list to the two codes held in the current settings row, VKasaKodu
            ' and VVisaKodu.
            TBLKASABindingSource.Filter = "KasaKodu in ('" & r("VKasaKodu") & "','" & r("VVisaKodu") & "')"
        End If
        If PocketDataSetUtil.DesignerUtil.IsRunTime Then Me.TBLKASAHAREKETLERITableAdapter.Fill(Me.PocketDataSet.TBLKASAHAREKETLERI)
        ' When no account matches, the movement filter is left unset here.
        If TBLKASABindingSource.Count > 0 Then
            Dim r As DataRowView = TBLKASABindingSource.Current
            TBLKASAHAREKETLERIBindingSource.Filter = "KasaKodu='" & r("KasaKodu") & "'"
        End If
        ' Each grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the designed columns and widths show.
        TBLKASATableStyleDataGridTableStyle.MappingName = CType(TBLKASABindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        TBLKASAHAREKETLERITableStyleDataGridTableStyle.MappingName = CType(TBLKASAHAREKETLERIBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
    End Sub

    Private Sub TBLKASABindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBLKASABindingSource.PositionChanged
        ' No row is current when the filtered list is empty, nor while a fill moves the position
        ' from -1 (Mono raises this before it sets the new position).
        If TBLKASABindingSource.Position > -1 Then
            Dim r As DataRowView = TBLKASABindingSource.Current
            TBLKASAHAREKETLERIBindingSource.Filter = String.Format("KasaKodu='{0}'", r("KasaKodu"))
        End If
    End Sub
    Private Sub btngeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngeri.Click
        AnaMenu.Show()
        Me.Hide()
    End Sub

    Private Sub btnsil_Click(sender As Object, e As EventArgs) Handles btnsil.Click
        'yetki kontrol
        Dim rw As DataRowView = Sabitler.TBLYETKILERBindingSource.Current
        ' A value of "H" blocks deletion.
        If rw("TahsilatSil") = "H" Then
            MsgBox("Cari İşlem Silme Yetkiniz Bulunmamaktadır!")
        Else
            ' Showing and then hiding the form makes its Load handler run before its adapter and
            ' dataset are used below.
            CekSenet.Show()
            CekSenet.Hide()


            Dim r As DataRowView = TBLKASAHAREKETLERIBindingSource.Current
            ' A missing current row and any other IslemTipi both fall to the message below.
            If r IsNot Nothing AndAlso r("IslemTipi") = "Senet Tahsil" Then
                Dim result As MsgBoxResult = MsgBox("Senet Tahsilatı Silinecek Emin Misiniz?", MsgBoxStyle.YesNo)
                If result = MsgBoxResult.Yes Then
                    Cursor.Current = Cursors.WaitCursor
                    CekSenet.Show()
                    CekSenet.Hide()
                    Dim zno As Integer = r("PocketIslemNo")
                    ' Passes the movement's Borc and PortfoyNo to the note adapter, then refills
                    ' its table so the form reflects the change.
                    CekSenet.TBLCEKSENETTableAdapter.SenetTahsilatiSil(r("Borc"), r("PortfoyNo"))
                    CekSenet.TBLCEKSENETTableAdapter.Fill(CekSenet.PocketDataSet.TBLCEKSENET)
                    TBLKASAHAREKETLERIBindingSource.RemoveCurrent()
                    ' Update must run before AcceptChanges, because AcceptChanges discards the
                    ' deleted row's state and the delete would never reach the database.
                    TBLKASAHAREKETLERITableAdapter.Update(PocketDataSet.TBLKASAHAREKETLERI)
                    PocketDataSet.AcceptChanges()
                    TBLKASAHAREKETLERITableAdapter.Fill(PocketDataSet.TBLKASAHAREKETLERI)
                    Cursor.Current = Cursors.Default
                End If
            Else
                MsgBox("Seçili İşlem Buradan Silinemez!")
            End If
        End If

    End Sub
End Class
