Namespace My

    ' The start: Login's default instance is the main form, so the other forms reach the running
    ' login through Login.<member>.
    ' On the handheld each form shown comes to the front. Under Mono on X with no window manager a form is
    ' shown where its window stands, behind the windows made after it. So from the first message this
    ' filter sees for a form (a window made on top needs none before), each Show of it brings it to the
    ' front, once its window is mapped (BeginInvoke: VisibleChanged comes before the mapping). When a form
    ' shown with Show hides while it holds the focus (the keypad at Tamam or İptal), the handheld activates
    ' the form now in front and its focused control takes the focus back (a number field then keeps the
    ' keypad shut until it is left); here no window is activated and the focus stayed in the hidden form,
    ' so the forms are kept in the order they came to the front (a form on its first message, when shown:
    ' it was made on top) and the last one gets the focus. A message box (modal) is left as it was.
    ' On the handheld a tapped button takes the focus; Mono gives none to a tapped PictureBox (the port's
    ' picture buttons, e.g. Fatura's Satır Ekle), so the box left before it took the focus back when the
    ' form came in front again (Fatura's customer box, telling after each line that the customer cannot be
    ' changed): a tap on a PictureBox gives it the focus.
    ' On the handheld a list edits nothing in place. Mono's DataGrid puts an edit box over the current cell,
    ' which takes the taps and keys and writes its text into the row: it is hidden and read-only from the
    ' first message for it. Mono's DataGrid also gives that box the focus each time its current cell is set
    ' again, as when a search box filters the list while one types into it (the box took the focus and the
    ' keys after the first were dropped): the box can take the focus only while its list has it or is
    ' tapped. A tap on the grid's "*" add row is dropped (a ReadOnly grid has no such row, but
    ' loses its list's position when the emptied list is filled again), and of the keys only the handheld's
    ' Up and Down reach a list, Down not past its last row (Down, Enter or Page Down there made a new row).
    Partial Friend Class MyApplication
        Implements IMessageFilter
        Private ReadOnly Onde As New List(Of Form)

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
            Global.System.Windows.Forms.Application.AddMessageFilter(Me)
        End Sub

        Private Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Dim Denetim As Control = Control.FromHandle(m.HWnd)
            Dim Ekran As Form = TryCast(Denetim, Form)
            If Ekran IsNot Nothing Then
                RemoveHandler Ekran.VisibleChanged, AddressOf OneGetir
                AddHandler Ekran.VisibleChanged, AddressOf OneGetir
                If Ekran.Visible AndAlso Not Onde.Contains(Ekran) Then Onde.Add(Ekran)
            End If
            If m.Msg = &H201 AndAlso TypeOf Denetim Is PictureBox Then Denetim.Focus()
            Dim Kutu As DataGridTextBox = TryCast(Denetim, DataGridTextBox)
            If Kutu IsNot Nothing Then
                Kutu.ReadOnly = True
                Kutu.Visible = False
            End If
            Dim Liste As DataGrid = If(Kutu IsNot Nothing, Kutu.Parent, TryCast(Denetim, DataGrid))
            If Liste IsNot Nothing Then
                For Each Kutu In Liste.Controls.OfType(Of DataGridTextBox)()
                    Kutu.Enabled = Liste.ContainsFocus OrElse m.Msg = &H201
                Next
            End If
            If Liste IsNot Nothing AndAlso (m.Msg = &H201 OrElse m.Msg = &H203 OrElse m.Msg = &H204) Then
                Dim Satir As Integer = Liste.HitTest(m.LParam.ToInt32() And &HFFFF, m.LParam.ToInt32() >> 16).Row
                If Satir >= 0 AndAlso Satir = Liste.BindingContext(Liste.DataSource, Liste.DataMember).Count Then Return True
            End If
            If Liste IsNot Nothing AndAlso m.Msg = &H100 AndAlso m.WParam.ToInt32() <> Keys.Up Then
                If m.WParam.ToInt32() <> Keys.Down OrElse Liste.CurrentRowIndex + 1 >= Liste.BindingContext(Liste.DataSource, Liste.DataMember).Count Then Return True
            End If
            Return False
        End Function

        Private Sub OneGetir(ByVal sender As Object, ByVal e As EventArgs)
            Dim Ekran As Form = sender
            Onde.Remove(Ekran)
            If Ekran.Visible Then
                Onde.Add(Ekran)
                Ekran.BeginInvoke(New MethodInvoker(AddressOf Ekran.BringToFront))
            ElseIf Ekran.ContainsFocus AndAlso Not Ekran.Modal Then
                Dim Ondeki As Form = Onde.FindLast(Function(f) Not f.IsDisposed)
                If Ondeki IsNot Nothing Then Ondeki.Focus()
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DalviNia.Login
        End Sub
    End Class
End Namespace
