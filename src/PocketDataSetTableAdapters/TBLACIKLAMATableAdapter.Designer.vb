Namespace PocketDataSetTableAdapters
    Partial Public Class TBLACIKLAMATableAdapter
        Inherits System.ComponentModel.Component
        Public Property ClearBeforeFill As Boolean = True
        Public Function Fill(ParamArray ByVal a() As Object) As Integer
            Return 0
        End Function
    End Class
End Namespace
