Imports System.Data.SqlClient
Partial Public Class CekSenet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hiding instead of closing keeps this form, its loaded tables and its bindings alive, so the
    ''' menu can show it again in the same state.
    ''' </summary>
    Private Sub btngeri_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btngeri.Click
        AnaMenu.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Load fires only the first time this instance is shown. Because the back button only hides
    ''' the form, reshowing it does not refill the tables, and database changes made elsewhere in
    ''' the meantime stay out of view.
    ''' </summary>
    Private Sub CekSenet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's DataGrid refuses a change of position until its window is made, and the cheque
        ' grids of the tabs not yet shown have none; they are made here, before the fills.
        Dim pencere As IntPtr = TBLCEKSENETDataGrid.Handle
        pencere = TBLCEKSENETDataGrid1.Handle

        ' Each fill runs only when IsRunTime is true, so no database access happens otherwise. The
        ' slip table is filled before the cheque and note table.
        If PocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.TBLBORDROTableAdapter.Fill(Me.PocketDataSet.TBLBORDRO)
        End If
        If PocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.TBLCEKSENETTableAdapter.Fill(Me.PocketDataSet.TBLCEKSENET)
        End If
        ' Each grid's table style is named as the grid names its list (Mono names a binding
        ' source's list by its row type, not its table), so the designed columns and widths show.
        TBLBORDROTableStyleDataGridTableStyle.MappingName = CType(TBLBORDROBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        TBLCEKSENETTableStyleDataGridTableStyle.MappingName = CType(TBLCEKSENETBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        TBLCEKSENETTableStyleDataGridTableStyle1.MappingName = CType(TBLCEKSENETBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)

    End Sub

End Class
