Imports System.IO
Imports Mono.Data.Sqlite

' The databases of a test: the local one the TableAdapters open (PocketData.sdf in the folder of DalviNia's
' CodeBase) and any SQLite file, filled with Sql.
Public NotInheritable Class Db
    ' The checkout's top folder: the first folder above this test assembly that holds src/DalviNia.vbproj.
    Public Shared ReadOnly Repo As String = FindRepo()
    Public Shared ReadOnly Local As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(DalviNia.Login).Assembly.CodeBase).LocalPath), "PocketData.sdf")

    Private Shared Function FindRepo() As String
        Dim d As String = Path.GetDirectoryName(GetType(Db).Assembly.Location)
        Do Until File.Exists(Path.Combine(d, "src", "DalviNia.vbproj"))
            d = Path.GetDirectoryName(d)
        Loop
        Return d
    End Function

    ' A new local database from src/PocketData.sql, and src/Ayar.txt in /FlashDisk/Entegre.
    Public Shared Sub Fresh()
        File.Delete(Local)
        Make(Local, Path.Combine(Repo, "src", "PocketData.sql"))
        Directory.CreateDirectory("/FlashDisk/Entegre")
        File.Copy(Path.Combine(Repo, "src", "Ayar.txt"), "/FlashDisk/Entegre/Ayar.txt", True)
    End Sub

    ' Makes a SQLite file from a script with the sqlite3 tool.
    Public Shared Sub Make(ByVal file As String, ByVal script As String)
        Dim p As Process = Launch("sqlite3", "-bail """ & file & """", True)
        p.StandardInput.Write(IO.File.ReadAllText(script))
        p.StandardInput.Close()
        Dim err As String = p.StandardError.ReadToEnd()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New IOException("sqlite3 " & script & ": " & err)
    End Sub

    ' Runs SQL on a SQLite file, the values as @p0, @p1, ...; returns the first column of the first row.
    Public Shared Function Sql(ByVal file As String, ByVal text As String, ParamArray ByVal values() As Object) As Object
        Using c As New SqliteConnection("Data Source=" & file)
            c.Open()
            Using cmd As SqliteCommand = c.CreateCommand()
                cmd.CommandText = text
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Starts a program in a session of its own (so Halt ends it with its children), without the test
    ' run's LD_PRELOAD.
    Friend Shared Function Launch(ByVal program As String, ByVal args As String, Optional ByVal input As Boolean = False) As Process
        Dim si As New ProcessStartInfo("setsid", """" & program & """ " & args) With {.UseShellExecute = False, .RedirectStandardInput = input, .RedirectStandardError = input}
        si.EnvironmentVariables.Remove("LD_PRELOAD")
        Return Process.Start(si)
    End Function

    Friend Shared Sub Halt(ByVal p As Process)
        If Not p.HasExited Then Process.Start("kill", "-TERM -- -" & p.Id).WaitForExit()
        p.WaitForExit(5000)
    End Sub

    Friend Shared Sub WaitFor(ByVal ready As Func(Of Boolean), ByVal what As String)
        Dim until As Date = Now.AddSeconds(20)
        Do Until ready()
            If Now > until Then Throw New TimeoutException(what & " is not there after 20 s")
            Threading.Thread.Sleep(100)
        Loop
    End Sub
End Class
