' Stand-in for the company's central SQL Server (the server Login's "Sunucu" names, reached through
' System.Data.SqlClient). Listens on 127.0.0.1 only, by default port 1433, speaks the TDS that
' Mono's SqlClient uses (Tds.vb) and keeps each catalog Ent_<Firma> in a SQLite file (Catalog.vb).
'   mono SqlServer.exe [--port N] [--data DIR]
' DIR holds the catalogs, <DIR>/Ent_<Firma>.db; by default the folder "data" beside this program.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(ByVal args() As String) As Integer
        Dim port As Integer = 1433
        Dim here As String = AppDomain.CurrentDomain.BaseDirectory
        Dim data As String = Path.Combine(here, "data")
        Dim i As Integer = 0
        While i < args.Length
            If args(i) = "--port" AndAlso i + 1 < args.Length Then
                port = Integer.Parse(args(i + 1))
                i += 2
            ElseIf args(i) = "--data" AndAlso i + 1 < args.Length Then
                data = args(i + 1)
                i += 2
            Else
                Console.Error.WriteLine("usage: mono SqlServer.exe [--port N] [--data DIR]")
                Return 2
            End If
        End While
        data = Path.GetFullPath(data)
        Directory.CreateDirectory(data)
        Dim schema As String = Path.Combine(here, "schema.sql")
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1,{0}, catalogs in {1}", port, data)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim session As New TdsSession(client, data, schema)
            Dim t As New Thread(AddressOf session.Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Function
End Module
