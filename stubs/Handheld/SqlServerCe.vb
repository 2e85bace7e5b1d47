' Stand-in for SQL Server CE (System.Data.SqlServerCe), the handheld's local database engine. The
' work is handed to SQLite through Mono.Data.Sqlite. The device path of the connection string
' ("Data Source =<program folder>\PocketData.sdf;") is mapped to the file here, and what SQL CE takes
' and SQLite does not is translated: TOP (n), and text that compares and matches LIKE without regard
' to case, Turkish letters included. Only the members the program calls are here.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(TurkishNoCase))
            SqliteFunction.RegisterFunction(GetType(TurkishLike))
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' "file:/FlashDisk/Entegre\PocketData.sdf" or "\FlashDisk\Entegre\PocketData.sdf" -> a path here.
        Friend Shared Function MapPath(ByVal connectionString As String) As String
            Dim m As Match = Regex.Match(connectionString, "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase)
            Dim path As String = If(m.Success, m.Groups(1).Value.Trim(), connectionString.Trim())
            If path.StartsWith("file:", StringComparison.OrdinalIgnoreCase) Then path = path.Substring(5)
            path = path.Replace("\"c, "/"c)
            Do While path.StartsWith("//")
                path = path.Substring(1)
            Loop
            Return path
        End Function

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return MapPath(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return MapPath(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' This is a fixed string here, while SqlCeConnection reports the version of the
                ' engine it has opened.
                Return "3.5"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim file As String = MapPath(_connectionString)
            If Not IO.File.Exists(file) Then Throw New SqlCeException("The database file cannot be found. [ Data Source = " & file & " ]")
            Inner = New SqliteConnection("Data Source=" & file & ";Version=3;")
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then
                Inner.Close()
                Inner.Dispose()
                Inner = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' This gives SQLite's own transaction rather than a SqlCeTransaction. On a closed
        ''' connection Inner is Nothing, so this fails with a NullReferenceException where
        ''' SqlCeConnection throws InvalidOperationException.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function
    End Class

    ''' <summary>
    ''' Holds only a message and, when a command raised it, the SQLite exception as its inner one;
    ''' it has no Errors collection or NativeError as SqlCeException has.
    ''' </summary>
    Public Class SqlCeException
        Inherits DbException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _sourceColumn As String = ""
        Private _value As Object
        Private _dbType As DbType = DbType.String

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal value As Object)
            _name = parameterName
            _value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            _name = parameterName
            Me.SqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            _value = value
        End Sub

        ''' <summary>
        ''' SqlDbType and DbType are kept apart here, so setting one leaves the other as it was,
        ''' unlike SqlCeParameter, which keeps the two matched. Neither reaches SQLite, as Build
        ''' passes on only names and values.
        ''' </summary>
        Public Property SqlDbType() As SqlDbType

        Public Overrides Property DbType() As DbType
            Get
                Return _dbType
            End Get
            Set(ByVal value As DbType)
                _dbType = value
            End Set
        End Property

        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean

        Public Overrides Property ParameterName() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public Overrides Property Size() As Integer

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _dbType = DbType.String
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of SqlCeParameter)

        Public Overloads Function Add(ByVal parameter As SqlCeParameter) As SqlCeParameter
            _items.Add(parameter)
            Return parameter
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal value As Object) As SqlCeParameter
            Return Add(New SqlCeParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, SqlCeParameter))
            Return _items.Count - 1
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As SqlCeParameter
            Get
                Return _items(index)
            End Get
            Set(ByVal value As SqlCeParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As SqlCeParameter
            Get
                Return _items(IndexOf(parameterName))
            End Get
            Set(ByVal value As SqlCeParameter)
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, SqlCeParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Private _connection As SqlCeConnection
        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String = ""
        Public Overrides Property CommandTimeout() As Integer
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource

        Public Shadows Property Connection() As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' Kept but never handed to SQLite. Any statement on the connection runs inside an open
        ''' SQLite transaction whatever this is set to.
        ''' </summary>
        Protected Overrides Property DbTransaction() As DbTransaction

        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing here, and each execution builds a new SQLite command from the text, whereas
        ''' SqlCeCommand.Prepare compiles the statement once for later runs.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        ' SQL CE's "SELECT TOP (n) ..." becomes SQLite's "SELECT ... LIMIT n".
        Friend Shared Function Translate(ByVal sql As String) As String
            ' Only a TOP with a number right after the leading SELECT is rewritten; one after
            ' DISTINCT, in a subquery or with a parameter reaches SQLite as it stands. "SELECT TOP
            ' (5) * FROM t;" loses TOP (5) and its semicolon and ends in " LIMIT 5".
            Dim m As Match = Regex.Match(sql, "^(\s*SELECT\s+)TOP\s*\(?\s*(\d+)\s*\)?", RegexOptions.IgnoreCase)
            If m.Success Then
                sql = m.Groups(1).Value & sql.Substring(m.Length)
                sql = sql.TrimEnd().TrimEnd(";"c) & " LIMIT " & m.Groups(2).Value
            End If
            Return sql
        End Function

        Private Function Build() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Dim cmd As SqliteCommand = _connection.Inner.CreateCommand()
            cmd.CommandText = Translate(CommandText)
            ' Only name and value go over, so type, size and direction are dropped. CommandType is
            ' not read either, so text under TableDirect is run as SQL rather than opened as a
            ' table as SQL CE does.
            For Each p As SqlCeParameter In _parameters
                Dim v As Object = p.Value
                If v Is Nothing Then v = DBNull.Value
                cmd.Parameters.Add(New SqliteParameter(p.ParameterName, v))
            Next
            Return cmd
        End Function

        Private Shared Function Wrap(ByVal ex As SqliteException) As SqlCeException
            Return New SqlCeException(ex.Message, ex)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Try
                Return Build().ExecuteReader(behavior)
            Catch ex As SqliteException
                Throw Wrap(ex)
            End Try
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Try
                Using cmd As SqliteCommand = Build()
                    Return cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw Wrap(ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Try
                Using cmd As SqliteCommand = Build()
                    Return cmd.ExecuteScalar()
                End Using
            Catch ex As SqliteException
                Throw Wrap(ex)
            End Try
        End Function
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As SqlCeCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand() As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ' SQL CE compares text without regard to case or trailing spaces; SQLite's own NOCASE folds ASCII
    ' only. This one, under the same name, folds Turkish letters too (i with İ, ı with I), so the
    ' schema's NOCASE columns compare as on the handheld. Mono's culture compare with IgnoreCase
    ' does not fold them, so both sides are upper-cased the Turkish way first.
    <SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
    Public Class TurkishNoCase
        Inherits SqliteFunction

        Friend Shared ReadOnly Turkish As CultureInfo = New CultureInfo("tr-TR")

        Public Overrides Function Compare(ByVal param1 As String, ByVal param2 As String) As Integer
            Dim a As String = param1.TrimEnd(" "c).ToUpper(Turkish)
            Dim b As String = param2.TrimEnd(" "c).ToUpper(Turkish)
            If String.Equals(a, b, StringComparison.Ordinal) Then Return 0
            Dim order As Integer = String.Compare(a, b, Turkish, CompareOptions.None)
            If order = 0 Then order = String.CompareOrdinal(a, b)
            Return order
        End Function
    End Class

    ' LIKE without regard to case, Turkish letters included: % any run, _ any one character.
    <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Public Class TurkishLike
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse IsDBNull(args(0)) OrElse args(1) Is Nothing OrElse IsDBNull(args(1)) Then Return Nothing
            Dim pattern As String = Convert.ToString(args(0), CultureInfo.InvariantCulture).ToUpper(TurkishNoCase.Turkish)
            Dim text As String = Convert.ToString(args(1), CultureInfo.InvariantCulture).ToUpper(TurkishNoCase.Turkish)
            ' Regex.Escape leaves % and _ alone, so they become .* and . here, while brackets are
            ' escaped and match themselves; SQL CE's LIKE reads [...] as a set of characters. A
            ' LIKE with ESCAPE calls the three-argument like, which is not replaced and so keeps
            ' SQLite's ASCII-only folding.
            Dim rx As String = "^" & Regex.Escape(pattern).Replace("%", ".*").Replace("_", ".") & "$"
            Return If(Regex.IsMatch(text, rx, RegexOptions.Singleline), 1, 0)
        End Function
    End Class
End Namespace
