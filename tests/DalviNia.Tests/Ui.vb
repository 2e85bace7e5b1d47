Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Microsoft.VisualBasic.ApplicationServices

' The one UI thread every test body runs on (Mono's WinForms ties a form to the thread that made it, and
' the program's default instances live across tests). While a body runs, a timer on that thread closes
' each message box it finds, keeping its text in Boxes and answering the next of Answers, else Yes or OK.
Public NotInheritable Class Ui
    Public Shared ReadOnly Boxes As New List(Of String)
    Public Shared ReadOnly Answers As New Queue(Of DialogResult)
    Private Shared ReadOnly Work As New BlockingCollection(Of Action)
    Private Shared ReadOnly Errors As New List(Of Exception)
    Private Shared Closer As System.Windows.Forms.Timer

    Shared Sub New()
        Dim t As New Thread(Sub()
                                AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
                                Closer = New System.Windows.Forms.Timer With {.Interval = 100}
                                AddHandler Closer.Tick, AddressOf CloseBoxes
                                For Each a As Action In Work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
    End Sub

    ' Runs body on the UI thread and rethrows what it threw, or the first exception an event handler left
    ' unhandled while it ran.
    Public Shared Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         Closer.Start()
                         body()
                         Application.DoEvents()
                         If Errors.Count > 0 Then Throw New TargetInvocationException("An event handler failed: " & Errors(0).Message, Errors(0))
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     Finally
                         Closer.Stop()
                         Errors.Clear()
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("The UI thread is still busy after 2 minutes (a window left waiting?)")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Private Shared Sub CloseBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                Boxes.Add(CStr(Field(f, "msgbox_text")))
                Dim buttons As MessageBoxButtons = Field(f, "msgbox_buttons")
                If Answers.Count > 0 Then
                    f.DialogResult = Answers.Dequeue()
                ElseIf buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel Then
                    f.DialogResult = DialogResult.Yes
                Else
                    f.DialogResult = DialogResult.OK
                End If
            End If
        Next
    End Sub

    Private Shared Function Field(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
    End Function

    ' Between tests (on the UI thread): every default instance disposed and set to Nothing, any other
    ' open form disposed and what they leave finalized now (libgdiplus can abort the run finalizing many
    ' fonts while the test domain unloads), Boxes and Answers emptied.
    Friend Shared Sub Reset()
        Dim forms As Object = DalviNia.My.MyProject.Forms
        For Each p As PropertyInfo In forms.GetType().GetProperties()
            Dim made As FieldInfo = forms.GetType().GetField("m_" & p.Name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
            If made IsNot Nothing AndAlso made.GetValue(forms) IsNot Nothing Then p.SetValue(forms, Nothing)
        Next
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Boxes.Clear()
        Answers.Clear()
    End Sub

    ' Starts the program as My.Application does: it makes its main form and shows it (on the UI thread).
    Public Shared Function StartProgram() As Form
        Dim app As WindowsFormsApplicationBase = DalviNia.My.MyProject.Application
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As Form = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app)
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Private Declare Function XOpenDisplay Lib "libX11" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XDefaultRootWindow Lib "libX11" (ByVal d As IntPtr) As IntPtr
    Private Declare Function XTranslateCoordinates Lib "libX11" (ByVal d As IntPtr, ByVal src As IntPtr, ByVal dest As IntPtr, ByVal x As Integer, ByVal y As Integer, ByRef dx As Integer, ByRef dy As Integer, ByRef child As IntPtr) As Integer
    Private Declare Function XSendEvent Lib "libX11" (ByVal d As IntPtr, ByVal w As IntPtr, ByVal propagate As Integer, ByVal mask As IntPtr, ByVal e As Byte()) As Integer
    Private Declare Function XSync Lib "libX11" (ByVal d As IntPtr, ByVal discard As Integer) As Integer
    Private Declare Function XKeysymToKeycode Lib "libX11" (ByVal d As IntPtr, ByVal keysym As IntPtr) As Byte
    Private Shared Display As IntPtr

    ' A tap at point p of control c as the display gives it: the left button pressed and released on the
    ' window in front at that point (X events, taken by the program's message loop: DoEvents).
    Public Shared Sub Tap(ByVal c As Control, ByVal p As Drawing.Point)
        If Display = IntPtr.Zero Then Display = XOpenDisplay(IntPtr.Zero)
        Dim root As IntPtr = XDefaultRootWindow(Display), w As IntPtr = root, child As IntPtr, rx, ry, x, y As Integer
        XTranslateCoordinates(Display, c.Handle, root, p.X, p.Y, rx, ry, child)
        Do
            XTranslateCoordinates(Display, root, w, rx, ry, x, y, child)
            If child = IntPtr.Zero Then Exit Do
            w = child
        Loop
        Gonder(w, root, 4, {x, y, rx, ry, 0, 1}) ' ButtonPress, ButtonRelease (its state: button 1 down)
        Gonder(w, root, 5, {x, y, rx, ry, 256, 1})
    End Sub

    ' A key (its X keysym, e.g. &HFF54 Down) pressed and released on the window of the form that holds c,
    ' as the keyboard gives it to the control in focus there.
    Public Shared Sub Key(ByVal c As Control, ByVal keysym As Integer)
        If Display = IntPtr.Zero Then Display = XOpenDisplay(IntPtr.Zero)
        Dim w As IntPtr = c.FindForm().Handle, root As IntPtr = XDefaultRootWindow(Display)
        Dim kod As Integer = XKeysymToKeycode(Display, New IntPtr(keysym))
        Gonder(w, root, 2, {0, 0, 0, 0, 0, kod}) ' KeyPress, KeyRelease
        Gonder(w, root, 3, {0, 0, 0, 0, 0, kod})
    End Sub

    ' Sends window w an XEvent of the type given, as an XButtonEvent or XKeyEvent: x, y, x_root, y_root,
    ' state and button or keycode.
    Private Shared Sub Gonder(ByVal w As IntPtr, ByVal root As IntPtr, ByVal type As Integer, ByVal alanlar As Integer())
        Dim e(191) As Byte
        BitConverter.GetBytes(type).CopyTo(e, 0)
        BitConverter.GetBytes(w.ToInt64()).CopyTo(e, 32)
        BitConverter.GetBytes(root.ToInt64()).CopyTo(e, 40)
        BitConverter.GetBytes(CLng(Environment.TickCount And Integer.MaxValue)).CopyTo(e, 56)
        For i As Integer = 0 To 5
            BitConverter.GetBytes(alanlar(i)).CopyTo(e, 64 + 4 * i)
        Next
        BitConverter.GetBytes(1).CopyTo(e, 88) ' same_screen
        XSendEvent(Display, w, 0, IntPtr.Zero, e)
        XSync(Display, 0)
        Bekle()
    End Sub

    ' A tenth of a second of the program's message loop: what was sent or shown is taken and drawn.
    Public Shared Sub Bekle()
        For i As Integer = 1 To 5
            Thread.Sleep(20)
            Application.DoEvents()
        Next
    End Sub

    ' Raises a control's event as the user's action does, e.g. Raise(Login.btngiris, "Click") (a PictureBox
    ' button has no PerformClick).
    Public Shared Sub Raise(ByVal c As Control, ByVal eventName As String, Optional ByVal e As EventArgs = Nothing)
        Try
            c.GetType().GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public,
                                  Nothing, {If(e, EventArgs.Empty).GetType()}, Nothing).Invoke(c, {If(e, EventArgs.Empty)})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub
End Class

' Base of every test class: before each test the default instances are reset, the local database is made
' afresh from src/PocketData.sql, Ayar.txt is in /FlashDisk/Entegre and the current folder is / (as for
' the program; xunit sets it to the test assembly's).
Public MustInherit Class ProgramTest
    Protected Sub New()
        Environment.CurrentDirectory = "/"
        Ui.Run(AddressOf Ui.Reset)
        Db.Fresh()
    End Sub
End Class
