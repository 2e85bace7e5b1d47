' Stand-in for the company's central SQL Server, its database side: each catalog Ent_<Firma> is a
' SQLite file <data dir>/Ent_<Firma>.db (through Debian's Mono.Data.Sqlite), made from schema.sql
' when missing. The T-SQL the program sends is translated to SQLite's: TOP (n) and TOP n, ISNULL,
' dbo. and [dbo]., [bracketed] names, + joining text, GETDATE(), N'text'; and text compares and
' matches LIKE without regard to case, Turkish letters included, as under the server's Turkish_CI_AS
' collation.
Imports System.Globalization
Imports System.IO
Imports System.Numerics
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

' A column's type as it goes to the client in COLMETADATA.
Friend Enum ColumnKind
    Int
    BigInt
    SmallInt
    TinyInt
    Bit
    Float
    Money
    [Decimal]
    DateTime
    NVarChar
    VarBinary
End Enum

Friend Class ResultColumn
    Public Name As String
    Public Kind As ColumnKind
    Public Precision As Byte = 38
    Public Scale As Byte
    ' NVARCHAR(MAX) or VARBINARY(MAX): a value longer than the plain type holds.
    Public Max As Boolean
End Class

' What one statement gives back: a result set (Columns and Rows), and the rows it touched.
Friend Class StatementResult
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public Count As Long = -1
    ' DONE's CurCmd: 0xC1 SELECT, 0xC3 INSERT, 0xC4 DELETE, 0xC5 UPDATE.
    Public Command As UShort
End Class

' The value of a parameter the client declared but gave no value.
Friend Class NotSupplied
    Public Shared ReadOnly Value As New NotSupplied()
End Class

' An error the client receives as an ERROR token, so SqlClient raises a SqlException.
Friend Class ServerError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public ReadOnly Severity As Byte

    Public Sub New(ByVal number As Integer, ByVal severity As Byte, ByVal message As String)
        MyBase.New(message)
        Me.Number = number
        Me.Severity = severity
    End Sub
End Class

Friend Enum TokenKind
    Space
    Text
    Name
    Parameter
    Number
    Word
    Symbol
End Enum

Friend Class SqlToken
    Public Kind As TokenKind
    Public Value As String

    Public Sub New(ByVal kind As TokenKind, ByVal value As String)
        Me.Kind = kind
        Me.Value = value
    End Sub

    Public Function IsWord(ByVal ParamArray words() As String) As Boolean
        If Kind <> TokenKind.Word Then Return False
        For Each w As String In words
            If String.Equals(Value, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsSymbol(ByVal s As String) As Boolean
        Return Kind = TokenKind.Symbol AndAlso Value = s
    End Function
End Class

Friend Class Catalog
    Implements IDisposable

    Private Shared ReadOnly Making As New Object()
    Friend Shared ReadOnly Turkish As CultureInfo = New CultureInfo("tr-TR")
    Private ReadOnly Db As SqliteConnection
    Public NoCount As Boolean

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(TurkishNoCase))
        SqliteFunction.RegisterFunction(GetType(TurkishLike))
    End Sub

    Private Sub New(ByVal file As String)
        Db = New SqliteConnection("Data Source=" & file & ";Version=3;Default Timeout=30")
        Db.Open()
        Using cmd As SqliteCommand = Db.CreateCommand()
            cmd.CommandText = "PRAGMA busy_timeout = 30000"
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Opens the catalog a login names, making its file from the schema when it is not there.
    Public Shared Function Open(ByVal dataDir As String, ByVal schemaFile As String, ByVal name As String) As Catalog
        If name = "" OrElse name.StartsWith(".") OrElse name.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then
            Throw New ServerError(4060, 11, String.Format("Cannot open database ""{0}"" requested by the login. The login failed.", name))
        End If
        Dim file As String = Path.Combine(dataDir, name & ".db")
        SyncLock Making
            ' A missing catalog file is made from the schema file here. SQL Server instead refuses
            ' a login to a database that does not exist, with error 4060. In this stub only an
            ' empty name, a name starting with a dot, or a name with a character invalid in a file
            ' name gets that error.
            If Not IO.File.Exists(file) Then
                Dim made As String = file & ".new"
                If IO.File.Exists(made) Then IO.File.Delete(made)
                Using c As New SqliteConnection("Data Source=" & made & ";Version=3")
                    c.Open()
                    Using cmd As SqliteCommand = c.CreateCommand()
                        cmd.CommandText = IO.File.ReadAllText(schemaFile)
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
                IO.File.Move(made, file)
            End If
        End SyncLock
        Return New Catalog(file)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    ' ---------------------------------------------------------------------------------------------
    ' A batch: its statements, one after the other, each result handed to the caller as it comes.
    ' A failing statement ends the batch with a ServerError.
    Public Sub Run(ByVal batch As String, ByVal values As Dictionary(Of String, Object), ByVal handle As Action(Of StatementResult))
        For Each statement As List(Of SqlToken) In Split(Tokenize(batch))
            handle(Execute(statement, values))
        Next
    End Sub

    Private Function Execute(ByVal statement As List(Of SqlToken), ByVal values As Dictionary(Of String, Object)) As StatementResult
        Dim first As SqlToken = statement.Find(Function(t) t.Kind = TokenKind.Word)
        Dim result As New StatementResult()
        If first IsNot Nothing AndAlso first.IsWord("SET") Then
            ' Session options: only NOCOUNT changes what goes back.
            Dim words As List(Of SqlToken) = statement.FindAll(Function(t) t.Kind = TokenKind.Word)
            ' Of the SET options, only NOCOUNT has any effect here. Every other SET statement, a
            ' variable assignment included, is accepted and ignored, unlike SQL Server, which
            ' carries it out.
            If words.Count >= 3 AndAlso words(1).IsWord("NOCOUNT") Then NoCount = words(2).IsWord("ON")
            Return result
        End If
        Dim used As New List(Of String)
        Dim sql As String = Translate(statement, values, used)
        If first IsNot Nothing Then
            Select Case first.Value.ToUpperInvariant()
                Case "SELECT" : result.Command = &HC1
                Case "INSERT" : result.Command = &HC3
                Case "DELETE" : result.Command = &HC4
                Case "UPDATE" : result.Command = &HC5
            End Select
        End If
        Try
            Using cmd As SqliteCommand = Db.CreateCommand()
                cmd.CommandText = sql
                For Each p As String In used
                    cmd.Parameters.Add(New SqliteParameter(p, ToSqlite(values(p))))
                Next
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    If r.FieldCount = 0 Then
                        If result.Command <> 0 Then result.Count = r.RecordsAffected
                    Else
                        ReadRows(r, result)
                        result.Command = &HC1
                        result.Count = result.Rows.Count
                    End If
                End Using
            End Using
        Catch ex As SqliteException
            Throw Translated(ex)
        End Try
        Return result
    End Function

    ' A parameter's value as SQLite keeps it: amounts as REAL, dates as ISO text, flags as 1 or 0.
    Private Shared Function ToSqlite(ByVal v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        ' Decimal and Single parameters go into SQLite as Double. A value with more significant
        ' digits than a Double holds is stored rounded, where SQL Server keeps a DECIMAL or MONEY
        ' value exact.
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is Single Then Return CDbl(v)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
        If TypeOf v Is Byte OrElse TypeOf v Is Short Then Return CInt(v)
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        Return v
    End Function

    ' SQLite's messages as the SQL Server errors the client would meet.
    Private Shared Function Translated(ByVal ex As SqliteException) As ServerError
        Dim m As String = ex.Message.Replace(vbCr, "").Replace(vbLf, " ").Replace("SQLite error ", "").Trim()
        Dim g As Match = Regex.Match(m, "no such table: (?:\w+\.)?(\S+)")
        If g.Success Then Return New ServerError(208, 16, String.Format("Invalid object name '{0}'.", g.Groups(1).Value))
        g = Regex.Match(m, "(?:no such column:|has no column named) (\S+)")
        If g.Success Then Return New ServerError(207, 16, String.Format("Invalid column name '{0}'.", g.Groups(1).Value))
        g = Regex.Match(m, "near ""(.*)"": syntax error")
        If g.Success Then Return New ServerError(102, 15, String.Format("Incorrect syntax near '{0}'.", g.Groups(1).Value))
        g = Regex.Match(m, "NOT NULL constraint failed: (\w+)\.(\w+)")
        If g.Success Then Return New ServerError(515, 16, String.Format("Cannot insert the value NULL into column '{0}', table '{1}'; column does not allow nulls. INSERT fails.", g.Groups(2).Value, g.Groups(1).Value))
        If m.Contains("UNIQUE constraint failed") OrElse m.Contains("PRIMARY KEY must be unique") OrElse m.Contains("is not unique") Then
            ' Every uniqueness failure comes out as 2627 with SQLite's text appended. SQL Server
            ' reports a duplicate in a unique index as 2601 and names the constraint or index in
            ' its message.
            Return New ServerError(2627, 14, "Violation of PRIMARY KEY constraint. Cannot insert duplicate key. " & m)
        End If
        ' A SQLite error that matches none of the patterns above goes out as number 50000 with
        ' SQLite's own text, not as the number SQL Server would raise for the same case.
        Return New ServerError(50000, 16, m)
    End Function

    ' ---------------------------------------------------------------------------------------------
    ' Rows and the type each column goes out as: from the declared type where the column is a
    ' table's, else from the values.
    Private Shared Sub ReadRows(ByVal r As SqliteDataReader, ByVal result As StatementResult)
        Dim n As Integer = r.FieldCount
        Dim declared(n - 1) As String
        result.Columns = New List(Of ResultColumn)
        For i As Integer = 0 To n - 1
            declared(i) = ""
            Try
                declared(i) = If(r.GetDataTypeName(i), "").ToUpperInvariant()
            Catch ex As Exception
            End Try
            result.Columns.Add(New ResultColumn With {.Name = r.GetName(i)})
        Next
        While r.Read()
            Dim row(n - 1) As Object
            For i As Integer = 0 To n - 1
                row(i) = ReadValue(r, i)
            Next
            result.Rows.Add(row)
        End While
        For i As Integer = 0 To n - 1
            Decide(result.Columns(i), declared(i), result.Rows, i)
        Next
    End Sub

    Private Shared Function ReadValue(ByVal r As SqliteDataReader, ByVal i As Integer) As Object
        If r.IsDBNull(i) Then Return DBNull.Value
        Try
            Return r.GetValue(i)
        Catch ex As Exception
        End Try
        ' A value that does not fit the declared type: an integer too big for INT, a date SQLite
        ' cannot read.
        Try
            Return r.GetInt64(i)
        Catch ex As Exception
        End Try
        Try
            Dim s As String = r.GetString(i)
            Dim d As DateTime
            If DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Return s
        Catch ex As Exception
        End Try
        Return DBNull.Value
    End Function

    Private Shared Sub Decide(ByVal col As ResultColumn, ByVal declared As String, ByVal rows As List(Of Object()), ByVal i As Integer)
        Dim anyText, anyReal, anyInteger, anyDate, anyBinary, anyDecimal, anyBool As Boolean
        Dim small As Boolean = True
        For Each row As Object() In rows
            Dim v As Object = row(i)
            If IsDBNull(v) Then Continue For
            If TypeOf v Is String Then
                anyText = True
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Single Then
                anyReal = True
            ElseIf TypeOf v Is Decimal Then
                anyDecimal = True
            ElseIf TypeOf v Is DateTime Then
                anyDate = True
            ElseIf TypeOf v Is Byte() Then
                anyBinary = True
            ElseIf TypeOf v Is Boolean Then
                anyBool = True
            Else
                anyInteger = True
                Dim l As Long = Convert.ToInt64(v)
                If l < Integer.MinValue OrElse l > Integer.MaxValue Then small = False
            End If
        Next
        Dim kind As ColumnKind
        Dim known As Boolean = True
        Dim m As Match = Regex.Match(declared, "\((\d+)\s*(?:,\s*(\d+))?\)")
        If declared = "" Then
            known = False
        ElseIf declared.Contains("CHAR") OrElse declared.Contains("TEXT") OrElse declared.Contains("CLOB") Then
            kind = ColumnKind.NVarChar
        ElseIf declared.StartsWith("BIGINT") Then
            kind = ColumnKind.BigInt
        ElseIf declared.StartsWith("SMALLINT") Then
            kind = ColumnKind.SmallInt
        ElseIf declared.StartsWith("TINYINT") Then
            kind = ColumnKind.TinyInt
        ElseIf declared.Contains("INT") Then
            kind = If(small, ColumnKind.Int, ColumnKind.BigInt)
        ElseIf declared.StartsWith("BIT") OrElse declared.StartsWith("BOOL") Then
            kind = ColumnKind.Bit
        ElseIf declared.Contains("MONEY") Then
            kind = ColumnKind.Money
        ElseIf declared.StartsWith("DECIMAL") OrElse declared.StartsWith("NUMERIC") Then
            ' The declared scale; precision 38, which any value read back fits.
            kind = ColumnKind.Decimal
            col.Precision = 38
            ' The declared precision is never used, and the column always goes out as precision
            ' 38. The scale is capped at 28, the most a .NET Decimal carries, while SQL Server
            ' sends the declared precision and allows scales up to 38.
            If m.Success AndAlso m.Groups(2).Success Then col.Scale = CByte(Math.Min(28, CInt(m.Groups(2).Value)))
        ElseIf declared.Contains("FLOA") OrElse declared.Contains("REAL") OrElse declared.Contains("DOUB") Then
            kind = ColumnKind.Float
        ElseIf declared.Contains("DATE") OrElse declared.Contains("TIME") Then
            kind = ColumnKind.DateTime
        ElseIf declared.Contains("BLOB") OrElse declared.Contains("BINARY") OrElse declared.Contains("IMAGE") Then
            kind = ColumnKind.VarBinary
        Else
            known = False
        End If
        If known AndAlso anyText AndAlso kind <> ColumnKind.NVarChar AndAlso kind <> ColumnKind.DateTime Then known = False
        If Not known Then
            If anyText AndAlso Not anyReal AndAlso Not anyInteger AndAlso Not anyDecimal AndAlso AllDates(rows, i) Then
                ' Dates that lost their column's type on the way (ISNULL(TARIH, GETDATE()), MAX(TARIH)).
                kind = ColumnKind.DateTime
            ElseIf anyText Then
                kind = ColumnKind.NVarChar
            ElseIf anyBinary Then
                kind = ColumnKind.VarBinary
            ElseIf anyReal OrElse anyDecimal Then
                ' A column with no declared type whose values have fractions goes out as FLOAT,
                ' even when they were decimals. SQL Server would send the expression's own DECIMAL
                ' or MONEY type.
                kind = ColumnKind.Float
            ElseIf anyInteger Then
                kind = If(small, ColumnKind.Int, ColumnKind.BigInt)
            ElseIf anyBool Then
                kind = ColumnKind.Bit
            ElseIf anyDate Then
                kind = ColumnKind.DateTime
            Else
                kind = ColumnKind.NVarChar
            End If
        End If
        col.Kind = kind
        ' Each value in the column's own type.
        For Each row As Object() In rows
            Dim v As Object = row(i)
            If IsDBNull(v) Then Continue For
            Try
                Select Case kind
                    Case ColumnKind.NVarChar
                        If TypeOf v Is DateTime Then
                            v = CDate(v).ToString("yyyy-MM-dd HH:mm:ss.FFF", CultureInfo.InvariantCulture)
                        ElseIf TypeOf v Is Byte() Then
                            v = Encoding.UTF8.GetString(CType(v, Byte()))
                        Else
                            v = Convert.ToString(v, CultureInfo.InvariantCulture)
                        End If
                        If CStr(v).Length > 4000 Then col.Max = True
                    Case ColumnKind.VarBinary
                        If TypeOf v Is String Then v = Encoding.UTF8.GetBytes(CStr(v))
                        If CType(v, Byte()).Length > 8000 Then col.Max = True
                    Case ColumnKind.Int, ColumnKind.BigInt, ColumnKind.SmallInt, ColumnKind.TinyInt
                        v = Convert.ToInt64(v, CultureInfo.InvariantCulture)
                    Case ColumnKind.Bit
                        v = Convert.ToInt64(v, CultureInfo.InvariantCulture) <> 0
                    Case ColumnKind.Float
                        v = Convert.ToDouble(v, CultureInfo.InvariantCulture)
                    Case ColumnKind.Money
                        ' MONEY's range; SQLite keeps amounts as REAL, so its edge may come back a little outside.
                        v = Math.Max(-922337203685477.5808D, Math.Min(922337203685477.5807D, Convert.ToDecimal(v, CultureInfo.InvariantCulture)))
                    Case ColumnKind.Decimal
                        v = Convert.ToDecimal(v, CultureInfo.InvariantCulture)
                    Case ColumnKind.DateTime
                        If TypeOf v Is String Then
                            Dim d As DateTime
                            v = If(DateTime.TryParse(CStr(v), CultureInfo.InvariantCulture, DateTimeStyles.None, d), CObj(d), DBNull.Value)
                        Else
                            v = Convert.ToDateTime(v, CultureInfo.InvariantCulture)
                        End If
                End Select
            Catch ex As Exception
                v = DBNull.Value
            End Try
            row(i) = v
        Next
    End Sub

    Private Shared Function AllDates(ByVal rows As List(Of Object()), ByVal i As Integer) As Boolean
        For Each row As Object() In rows
            If TypeOf row(i) Is String AndAlso Not Regex.IsMatch(CStr(row(i)), "^\d{4}-\d{2}-\d{2}( \d{2}:\d{2}(:\d{2}(\.\d+)?)?)?$") Then Return False
        Next
        Return True
    End Function

    ' ---------------------------------------------------------------------------------------------
    ' T-SQL text as tokens: 'text' (N'text' too), [name] and "name", @parameter, numbers,
    ' words, symbols; comments become space.
    Friend Shared Function Tokenize(ByVal sql As String) As List(Of SqlToken)
        Dim list As New List(Of SqlToken)
        Dim i As Integer = 0
        Dim n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            Dim start As Integer = i
            If Char.IsWhiteSpace(c) Then
                While i < n AndAlso Char.IsWhiteSpace(sql(i))
                    i += 1
                End While
                list.Add(New SqlToken(TokenKind.Space, " "))
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf
                    i += 1
                End While
                list.Add(New SqlToken(TokenKind.Space, " "))
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e As Integer = sql.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
                list.Add(New SqlToken(TokenKind.Space, " "))
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c)
                            i += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(sql(i))
                    i += 1
                End While
                i += 1
                list.Add(New SqlToken(TokenKind.Text, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close As Char = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder()
                i += 1
                While i < n
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then
                            sb.Append(close)
                            i += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(sql(i))
                    i += 1
                End While
                i += 1
                list.Add(New SqlToken(TokenKind.Name, sb.ToString()))
            ElseIf c = "@"c Then
                i += 1
                While i < n AndAlso IsNameChar(sql(i))
                    i += 1
                End While
                list.Add(New SqlToken(TokenKind.Parameter, sql.Substring(start, i - start)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) Then
                    i += 1
                    If i < n AndAlso (sql(i) = "+"c OrElse sql(i) = "-"c) Then i += 1
                    While i < n AndAlso Char.IsDigit(sql(i))
                        i += 1
                    End While
                End If
                list.Add(New SqlToken(TokenKind.Number, sql.Substring(start, i - start)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                While i < n AndAlso IsNameChar(sql(i))
                    i += 1
                End While
                list.Add(New SqlToken(TokenKind.Word, sql.Substring(start, i - start)))
            Else
                i += 1
                If i < n Then
                    Dim two As String = sql.Substring(start, 2)
                    If two = "<>" OrElse two = "!=" OrElse two = ">=" OrElse two = "<=" OrElse two = "!<" OrElse two = "!>" Then i += 1
                End If
                list.Add(New SqlToken(TokenKind.Symbol, sql.Substring(start, i - start)))
            End If
        End While
        Return list
    End Function

    Private Shared Function IsNameChar(ByVal c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c
    End Function

    ' A batch as statements: split at ";" and where a new statement begins without one, as T-SQL
    ' allows ("INSERT ... VALUES (...) SELECT ...").
    Friend Shared Function Split(ByVal tokens As List(Of SqlToken)) As List(Of List(Of SqlToken))
        Dim all As New List(Of List(Of SqlToken))
        Dim cur As New List(Of SqlToken)
        Dim depth As Integer = 0
        Dim firstWord As SqlToken = Nothing
        Dim sawValues As Boolean = False
        Dim sawSet As Boolean = False
        Dim sawSelect As Boolean = False
        Dim prev As SqlToken = Nothing
        Dim finish = Sub()
                         If cur.Exists(Function(t) t.Kind <> TokenKind.Space) Then all.Add(cur)
                         cur = New List(Of SqlToken)
                         firstWord = Nothing
                         sawValues = False
                         sawSet = False
                         sawSelect = False
                         prev = Nothing
                     End Sub
        For Each t As SqlToken In tokens
            If t.IsSymbol("(") Then depth += 1
            If t.IsSymbol(")") Then depth = Math.Max(0, depth - 1)
            If depth = 0 AndAlso t.IsSymbol(";") Then
                finish()
                Continue For
            End If
            If depth = 0 AndAlso t.Kind = TokenKind.Word AndAlso firstWord IsNot Nothing Then
                Dim starts As Boolean = False
                If t.IsWord("INSERT", "DELETE", "DECLARE") Then
                    starts = Not (prev IsNot Nothing AndAlso prev.IsWord("ON", "FOR", "INSTEAD", "OF"))
                ElseIf t.IsWord("UPDATE") Then
                    starts = Not (prev IsNot Nothing AndAlso prev.IsWord("ON", "FOR", "OF"))
                ElseIf t.IsWord("SELECT") Then
                    starts = Not ((firstWord.IsWord("INSERT") AndAlso Not sawValues) OrElse (firstWord.IsWord("WITH") AndAlso Not sawSelect) OrElse (prev IsNot Nothing AndAlso prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT")))
                    sawSelect = True
                ElseIf t.IsWord("SET") Then
                    starts = Not firstWord.IsWord("UPDATE") OrElse sawSet
                    If firstWord.IsWord("UPDATE") Then sawSet = True
                End If
                If starts Then finish()
            End If
            If t.IsWord("VALUES") Then sawValues = True
            If firstWord Is Nothing AndAlso t.Kind = TokenKind.Word Then firstWord = t
            cur.Add(t)
            If t.Kind <> TokenKind.Space Then prev = t
        Next
        finish()
        Return all
    End Function

    ' One statement in SQLite's words; the parameters it uses go to used, each once.
    Friend Shared Function Translate(ByVal t As List(Of SqlToken), ByVal values As Dictionary(Of String, Object), ByVal used As List(Of String)) As String
        Dim sb As New StringBuilder()
        ' LIMITs waiting for the end of their SELECT, by bracket depth.
        Dim limits As New Dictionary(Of Integer, String)
        Dim depth As Integer = 0
        Dim i As Integer = 0
        While i < t.Count
            Dim tok As SqlToken = t(i)
            Select Case tok.Kind
                Case TokenKind.Text
                    sb.Append("'").Append(tok.Value.Replace("'", "''")).Append("'")
                Case TokenKind.Name
                    If String.Equals(tok.Value, "dbo", StringComparison.OrdinalIgnoreCase) AndAlso NextIs(t, i, ".") Then
                        i = NextIndex(t, i) + 1
                        Continue While
                    End If
                    sb.Append("""").Append(tok.Value.Replace("""", """""")).Append("""")
                Case TokenKind.Parameter
                    Dim key As String = FindKey(values, tok.Value)
                    If key Is Nothing Then Throw New ServerError(137, 15, String.Format("Must declare the scalar variable ""{0}"".", tok.Value))
                    If TypeOf values(key) Is NotSupplied Then Throw New ServerError(8178, 16, String.Format("The parameterized query expects the parameter '{0}', which was not supplied.", key))
                    If Not used.Contains(key) Then used.Add(key)
                    sb.Append(key)
                Case TokenKind.Word
                    Dim w As String = tok.Value.ToUpperInvariant()
                    If w = "DBO" AndAlso NextIs(t, i, ".") Then
                        i = NextIndex(t, i) + 1
                        Continue While
                    ElseIf w = "ISNULL" AndAlso NextIs(t, i, "(") Then
                        sb.Append("IFNULL")
                    ElseIf w = "GETDATE" AndAlso NextIs(t, i, "(") AndAlso NextIs(t, NextIndex(t, i), ")") Then
                        ' GETDATE() becomes the local time as text with milliseconds, where SQL
                        ' Server returns a DATETIME. Selected alone, it still goes out as DATETIME
                        ' through AllDates. In arithmetic such as GETDATE() + 1, SQLite adds 1 to
                        ' the number the text begins with, the year, rather than adding a day.
                        sb.Append("strftime('%Y-%m-%d %H:%M:%f','now','localtime')")
                        i = NextIndex(t, NextIndex(t, i)) + 1
                        Continue While
                    ElseIf w = "TOP" AndAlso PrevIsWord(t, i, "SELECT", "DISTINCT", "ALL") Then
                        ' TOP (n) or TOP n: the count goes to a LIMIT at the end of this SELECT.
                        Dim j As Integer = NextIndex(t, i)
                        Dim count As New StringBuilder()
                        If j < t.Count AndAlso t(j).IsSymbol("(") Then
                            Dim k As Integer = j + 1
                            Dim inner As Integer = 1
                            Dim part As New List(Of SqlToken)
                            While k < t.Count
                                If t(k).IsSymbol("(") Then inner += 1
                                If t(k).IsSymbol(")") Then
                                    inner -= 1
                                    If inner = 0 Then Exit While
                                End If
                                part.Add(t(k))
                                k += 1
                            End While
                            count.Append(Translate(part, values, used))
                            i = k + 1
                        ElseIf j < t.Count Then
                            count.Append(Translate(New List(Of SqlToken) From {t(j)}, values, used))
                            i = j + 1
                        End If
                        limits(depth) = count.ToString()
                        Continue While
                    Else
                        sb.Append(tok.Value)
                    End If
                Case TokenKind.Symbol
                    If tok.Value = "(" Then
                        depth += 1
                    ElseIf tok.Value = ")" Then
                        If limits.ContainsKey(depth) Then
                            sb.Append(" LIMIT ").Append(limits(depth))
                            limits.Remove(depth)
                        End If
                        depth -= 1
                    End If
                    ' The + becomes || only when the token beside it is a literal or a parameter
                    ' holding text. Between two text columns it stays +, which SQLite adds as
                    ' numbers, while SQL Server joins the strings.
                    If tok.Value = "+" AndAlso (IsText(PrevToken(t, i), values) OrElse IsText(NextToken(t, i), values)) Then
                        sb.Append("||")
                    Else
                        sb.Append(tok.Value)
                    End If
                Case Else
                    sb.Append(tok.Value)
            End Select
            i += 1
        End While
        For Each d As Integer In limits.Keys
            sb.Append(" LIMIT ").Append(limits(d))
        Next
        Return sb.ToString()
    End Function

    Private Shared Function FindKey(ByVal values As Dictionary(Of String, Object), ByVal name As String) As String
        If values Is Nothing Then Return Nothing
        For Each k As String In values.Keys
            If String.Equals(k, name, StringComparison.OrdinalIgnoreCase) Then Return k
        Next
        Return Nothing
    End Function

    ' A + between text (a 'literal' or a parameter holding text) joins it.
    Private Shared Function IsText(ByVal tok As SqlToken, ByVal values As Dictionary(Of String, Object)) As Boolean
        If tok Is Nothing Then Return False
        If tok.Kind = TokenKind.Text Then Return True
        If tok.Kind = TokenKind.Parameter Then
            Dim key As String = FindKey(values, tok.Value)
            Return key IsNot Nothing AndAlso (TypeOf values(key) Is String OrElse TypeOf values(key) Is Char)
        End If
        Return False
    End Function

    Private Shared Function NextIndex(ByVal t As List(Of SqlToken), ByVal i As Integer) As Integer
        Dim j As Integer = i + 1
        While j < t.Count AndAlso t(j).Kind = TokenKind.Space
            j += 1
        End While
        Return j
    End Function

    Private Shared Function NextToken(ByVal t As List(Of SqlToken), ByVal i As Integer) As SqlToken
        Dim j As Integer = NextIndex(t, i)
        Return If(j < t.Count, t(j), Nothing)
    End Function

    Private Shared Function PrevToken(ByVal t As List(Of SqlToken), ByVal i As Integer) As SqlToken
        Dim j As Integer = i - 1
        While j >= 0 AndAlso t(j).Kind = TokenKind.Space
            j -= 1
        End While
        Return If(j >= 0, t(j), Nothing)
    End Function

    Private Shared Function NextIs(ByVal t As List(Of SqlToken), ByVal i As Integer, ByVal symbol As String) As Boolean
        Dim n As SqlToken = NextToken(t, i)
        Return n IsNot Nothing AndAlso n.IsSymbol(symbol)
    End Function

    Private Shared Function PrevIsWord(ByVal t As List(Of SqlToken), ByVal i As Integer, ByVal ParamArray words() As String) As Boolean
        Dim p As SqlToken = PrevToken(t, i)
        Return p IsNot Nothing AndAlso p.IsWord(words)
    End Function

    ' ---------------------------------------------------------------------------------------------
    ' Text folded as Turkish_CI_AS compares it: case gone (i with İ, ı with I), accents kept, and
    ' trailing spaces dropped.
    Friend Shared Function Fold(ByVal s As String) As String
        ' Only the NOCASE collation calls this, so trailing spaces are ignored only for columns
        ' the schema declares NOCASE. Elsewhere SQLite's BINARY comparison makes 'a ' and 'a'
        ' differ, whereas SQL Server ignores trailing spaces in every equality comparison.
        Return s.TrimEnd(" "c).ToUpper(Turkish)
    End Function
End Class

' The schema's NOCASE columns compare as under Turkish_CI_AS. SQLite's own NOCASE folds ASCII only;
' this one, under the same name, folds Turkish letters too and sorts in Turkish order.
<SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
Friend Class TurkishNoCase
    Inherits SqliteFunction

    Public Overrides Function Compare(ByVal param1 As String, ByVal param2 As String) As Integer
        Dim a As String = Catalog.Fold(param1)
        Dim b As String = Catalog.Fold(param2)
        Dim ordinal As Integer = String.CompareOrdinal(a, b)
        If ordinal = 0 Then Return 0
        Dim cultural As Integer = String.Compare(a, b, Catalog.Turkish, CompareOptions.None)
        Return If(cultural <> 0, cultural, ordinal)
    End Function
End Class

' LIKE as SQL Server has it: % any run, _ any one character, [abc] [a-z] [^abc] sets, an optional
' ESCAPE character; without regard to case, Turkish letters included.
<SqliteFunction(Name:="like", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Friend Class TurkishLike
    Inherits SqliteFunction

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If args.Length < 2 Then Return Nothing
        If args(0) Is Nothing OrElse IsDBNull(args(0)) OrElse args(1) Is Nothing OrElse IsDBNull(args(1)) Then Return Nothing
        Dim pattern As String = Convert.ToString(args(0), CultureInfo.InvariantCulture).ToUpper(Catalog.Turkish)
        Dim text As String = Convert.ToString(args(1), CultureInfo.InvariantCulture).ToUpper(Catalog.Turkish)
        Dim escape As String = If(args.Length > 2 AndAlso args(2) IsNot Nothing AndAlso Not IsDBNull(args(2)), Convert.ToString(args(2)), "")
        Dim rx As New StringBuilder("^")
        Dim i As Integer = 0
        While i < pattern.Length
            Dim c As Char = pattern(i)
            If escape <> "" AndAlso c = escape(0) AndAlso i + 1 < pattern.Length Then
                rx.Append(Regex.Escape(pattern(i + 1).ToString()))
                i += 2
                Continue While
            End If
            If c = "%"c Then
                rx.Append(".*")
            ElseIf c = "_"c Then
                rx.Append(".")
            ElseIf c = "["c AndAlso pattern.IndexOf("]"c, i + 1) > i Then
                Dim e As Integer = pattern.IndexOf("]"c, i + 1)
                Dim inner As String = pattern.Substring(i + 1, e - i - 1)
                Dim negate As Boolean = inner.StartsWith("^")
                If negate Then inner = inner.Substring(1)
                rx.Append("[").Append(If(negate, "^", ""))
                For Each ch As Char In inner
                    rx.Append(If(ch = "-"c, "-", Regex.Escape(ch.ToString()).Replace("]", "\]")))
                Next
                rx.Append("]")
                i = e
            Else
                rx.Append(Regex.Escape(c.ToString()))
            End If
            i += 1
        End While
        rx.Append("$")
        Return If(Regex.IsMatch(text, rx.ToString(), RegexOptions.Singleline), 1, 0)
    End Function
End Class
