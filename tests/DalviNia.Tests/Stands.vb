Imports System.IO
Imports System.Net
Imports System.Net.Sockets

' The serial printer stand-in (stubs/Serial/serial-printer LINK FILE) for a test class (IClassFixture): a
' pseudo-terminal at /COMnn, a free name; the program runs from /, so Port ("COMnn", as short as
' TBLSABITLER.YaziciPortu must be) names it. Text is what the program printed.
Public Class SerialPrinter
    Implements IDisposable
    Public ReadOnly Port As String
    Private ReadOnly Output As String
    Private ReadOnly Stand As Process

    Public Sub New()
        Dim n As Integer = New Random().Next(10, 100)
        Do While File.Exists("/COM" & n)
            n = If(n = 99, 10, n + 1)
        Loop
        Port = "COM" & n
        Output = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "dalvinia-printer-" & Guid.NewGuid().ToString("N"))).FullName, "printed.txt")
        Stand = Db.Launch(Path.Combine(Db.Repo, "stubs", "Serial", "serial-printer"), "/" & Port & " """ & Output & """")
        Db.WaitFor(Function() File.Exists("/" & Port), "The serial printer stand-in's port /" & Port)
    End Sub

    Public ReadOnly Property Text() As String
        Get
            Return If(File.Exists(Output), File.ReadAllText(Output), "")
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Halt(Stand)
        Directory.Delete(Path.GetDirectoryName(Output), True)
    End Sub
End Class

' The central SQL Server stand-in (stubs/SqlServer, mono <exe> --port N --data DIR) for a test class, on a
' free loopback port. Server is what Login's "Sunucu" takes; Catalog(firma) is the SQLite file of
' Ent_<firma> (made from stubs/SqlServer/schema.sql when new), to fill and read with Db.Sql.
Public Class CentralServer
    Implements IDisposable
    Public ReadOnly Port As Integer
    Public ReadOnly Data As String
    Private ReadOnly Stand As Process

    Public Sub New()
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Port = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Data = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "dalvinia-server-" & Guid.NewGuid().ToString("N"))).FullName
        Dim folder As String = Path.Combine(Db.Repo, "stubs", "SqlServer")
        Dim exe As String = Path.GetFileNameWithoutExtension(Directory.GetFiles(folder, "*.vbproj")(0)) & ".exe"
        exe = Directory.GetFiles(Path.Combine(folder, "bin"), exe, SearchOption.AllDirectories)(0)
        Stand = Db.Launch("mono", """" & exe & """ --port " & Port & " --data """ & Data & """")
        Db.WaitFor(AddressOf Listening, "The central-server stand-in on port " & Port)
    End Sub

    Public ReadOnly Property Server() As String
        Get
            Return "127.0.0.1," & Port
        End Get
    End Property

    Public Function Catalog(ByVal firma As String) As String
        Dim file As String = Path.Combine(Data, "Ent_" & firma & ".db")
        If Not IO.File.Exists(file) Then Db.Make(file, Path.Combine(Db.Repo, "stubs", "SqlServer", "schema.sql"))
        Return file
    End Function

    Private Function Listening() As Boolean
        Try
            Using c As New TcpClient("127.0.0.1", Port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Halt(Stand)
        Directory.Delete(Data, True)
    End Sub
End Class
