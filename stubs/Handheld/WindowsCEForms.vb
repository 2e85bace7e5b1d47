' Stand-in for Microsoft.WindowsCE.Forms (the .NET Compact Framework's device classes): the soft
' keyboard (InputPanel) and the hidden message window that the built-in printer posts to. Only the
' members the program calls are here.
Namespace Microsoft.WindowsCE.Forms

    Public Class InputPanel
        Inherits System.ComponentModel.Component

        Private _enabled As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ' There is no soft keyboard here: the flag is kept and nothing is shown.
        Public Property Enabled() As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
            End Set
        End Property
    End Class

    Public Structure Message
        Public Msg As Integer
        Public WParam As IntPtr
        Public LParam As IntPtr
    End Structure

    Public Class MessageWindow
        Implements IDisposable

        Private Shared _next As Integer = 1
        Private ReadOnly _hwnd As IntPtr

        Public Sub New()
            _hwnd = New IntPtr(System.Threading.Interlocked.Increment(_next))
        End Sub

        Public ReadOnly Property Hwnd() As IntPtr
            Get
                Return _hwnd
            End Get
        End Property

        Protected Overridable Sub WndProc(ByRef m As Message)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
