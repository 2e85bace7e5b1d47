' Checks that the POS printer is ready and limits the form's date picker to dates its permission
' row allows. A hidden message window forwards printer message 1114 to the form's OnPrinterMessage
' handler.
Imports System.Drawing.Printing
Imports M3PosDllNet.M3PosDll


Partial Public Class CariIslemler
    Inherits System.Windows.Forms.Form

    Private Function CheckStatus() As Integer
        ' This method checks to see if the printer is ready.
        Dim midas As Integer
        Dim result As Integer = 0 ' zero is no error

        ' Keep checking the printer until it is ready
        While (True)
            ' Status bits are tested in order: 16 or 2 waits 100 ms and polls again, 1 reports no
            ' paper and returns -1, and any other value returns 0. A status of 3 has bit 2 set, so
            ' it waits rather than reporting paper.
            midas = Login.dllPrinter.Get_POSStatus_Printer()
            If ((midas And 16) = 16) Then
                System.Threading.Thread.Sleep(100)
            ElseIf (midas And 2) = 2 Then
                System.Threading.Thread.Sleep(100)
            ElseIf (midas And 1) = 1 Then
                MsgBox("Kağıt Yok")
                result = -1
                Return result
            Else
                Return result
            End If
        End While
    End Function

    Private Sub TarihDateTimePicker_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TarihDateTimePicker.LostFocus
        Dim rowView As DataRowView
        rowView = Sabitler.TBLYETKILERBindingSource.Current

        ' An "H" in GecmisTarih blocks dates earlier than ServerTarih and resets the picker to
        ' that server date.
        If (rowView("GecmisTarih").ToString() = "H" And TarihDateTimePicker.Value < Convert.ToDateTime(rowView("ServerTarih"))) Then
            MsgBox("Eski tarihli giriş yapamazsınız !")
            TarihDateTimePicker.Text = Convert.ToDateTime(rowView("ServerTarih")).Date
            TarihDateTimePicker.Value = Convert.ToDateTime(rowView("ServerTarih"))
            Exit Sub
        End If

    End Sub

    Public Class MsgWindow
        Inherits Microsoft.WindowsCE.Forms.MessageWindow
        Private msgform As CariIslemler

        Public Sub New(ByVal msgform As CariIslemler)
            MyBase.New()
            Me.msgform = msgform
        End Sub

        Protected Overrides Sub WndProc(ByRef msg As Microsoft.WindowsCE.Forms.Message)
            Select Case msg.Msg
                Case 1114
                    msgform.OnPrinterMessage(CInt(msg.WParam), CInt(msg.LParam))
                Case Else
            End Select
            ' Every message, including 1114, still goes to the base handler.
            MyBase.WndProc(msg)
        End Sub


    End Class
End Class
