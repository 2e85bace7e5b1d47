' Serial printer helpers for the Fatura form: fixed port name and baud rate values, a printer
' message handler that warns when the cover is open, and a status poll that waits while the
' printer reports busy bits and reports missing paper.
Imports M3PosDllNet
Imports System.Data.SqlClient
Imports System
Imports System.Windows.Forms

Imports Microsoft.VisualBasic
Partial Public Class Fatura
    Inherits System.Windows.Forms.Form

    Private Function GetPort() As String
        Dim PortName As String = "COM7"
        ' "COM7" sorts after "COM", so the colon is appended and the result is "COM7:".
        If String.Compare(PortName, "COM") > 0 Then
            PortName = PortName + ":"
        ElseIf String.Compare(PortName, "Native IR") = 0 Then
            PortName = PortName + ":"
        End If
        Return PortName
    End Function

    Private Function GetBaudRate() As UInteger
        Dim ComBaud As UInteger

        Dim baud As String = "115200 BPS"
        Dim counter As Integer = baud.Length
        ' Drops the trailing " BPS", so "115200 BPS" becomes "115200" and converts to 115200.
        Dim temp As String = baud.Remove(counter - 4, 4)

        ComBaud = Convert.ToUInt32(temp)

        Return ComBaud
    End Function

    Private Sub YaziciHataKontroluYap(ByVal Deger As String)

    End Sub

    Public Function OnPrinterMessage(ByVal wParam As Integer, ByVal lParam As Integer) As Long
        ' Only wParam 4 with lParam 1 shows the open-cover message; every call returns 1.
        Select Case wParam
            Case 4

                If lParam = 1 Then
                    MsgBox("Kapak Açık")
                End If

        End Select


        Return 1
    End Function
    Private Function CheckStatus() As Integer
        Dim retVal As Integer = 0
        Dim status As Integer
        ' Polls every 100 ms while bit 16 or 2 is set; these are tested first, so bit 1 alone
        ' gives -1, otherwise 0.
        Do
            status = Login.dllPrinter.Get_POSStatus_Printer()

            If (status And 16) = 16 Then
                System.Threading.Thread.Sleep(100)
            ElseIf (status And 2) = 2 Then
                System.Threading.Thread.Sleep(100)
            ElseIf (status And 1) = 1 Then
                MsgBox("Kağıt Yok")
                retVal = -1
                Exit Do
            Else
                Exit Do
            End If
        Loop

        Return retVal
    End Function

End Class
