' Stand-in for the handheld's built-in printer (M3PosDllNet.M3PosPrinterNet of the M3 device's
' SDK). Each spooled job is appended, as text, to the file named by the setting DALVINIA_M3POS_FILE
' (an environment variable), else to M3PosPrinter.txt beside the program.
Namespace M3PosDllNet

    Public Class M3PosPrinterNet
        Private ReadOnly _spool As New System.Text.StringBuilder()
        Private _open As Boolean

        Private Shared Function OutputFile() As String
            Dim name As String = Environment.GetEnvironmentVariable("DALVINIA_M3POS_FILE")
            If String.IsNullOrEmpty(name) Then
                name = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "M3PosPrinter.txt")
            End If
            Return name
        End Function

        Public Function Init(ByVal hwnd As IntPtr, ByVal port As String, ByVal baudRate As UInteger) As Boolean
            _spool.Length = 0
            _open = True
            Return True
        End Function

        Public Function IsReady() As Boolean
            Return _open
        End Function

        ' Status bits the callers test: 1 paper out, 2 and 16 busy. Zero is ready.
        Public Function Get_POSStatus_Printer() As Integer
            Return 0
        End Function

        Public Function Get_POSError_Printer() As String
            Return If(_open, "", "Printer is not initialised")
        End Function

        Public Function Save_Spool(ByVal text As String, ByVal font As Integer, ByVal bold As Boolean) As Boolean
            _spool.Append(text)
            Return True
        End Function

        Public Function Print_Spool(ByVal cut As Boolean) As Boolean
            System.IO.File.AppendAllText(OutputFile(), _spool.ToString(), System.Text.Encoding.UTF8)
            _spool.Length = 0
            Return True
        End Function

        Public Sub Deinit()
            _open = False
        End Sub

        Public Sub Close_Printer()
            _open = False
        End Sub
    End Class
End Namespace
