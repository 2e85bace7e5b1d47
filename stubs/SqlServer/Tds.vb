' Stand-in for the company's central SQL Server, its network side: one client connection speaking
' TDS 7.4 as Mono's System.Data.SqlClient does. Pre-login answers that encryption is not supported;
' Login7 is taken with any user and password and opens the catalog it names (LOGINACK, ENVCHANGE of
' database, collation Turkish_CI_AS and packet size, DONE); SQL batches and RPC calls of
' sp_executesql with typed parameters run on the catalog; result sets go back as COLMETADATA and
' ROW, row counts in DONE and DONEINPROC, failures as ERROR tokens, which the client raises as
' SqlException.
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text

Friend Class TdsSession
    Private Const DoneMore As UShort = &H1
    Private Const DoneError As UShort = &H2
    Private Const DoneCount As UShort = &H10
    Private Const DoneAttention As UShort = &H20

    ' Turkish_CI_AS: LCID 0x041F, ignoring case, kana and width; code page 1254.
    Private Shared ReadOnly Collation() As Byte = {&H1F, &H4, &HD0, &H0, &H0}
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private ReadOnly DataDir As String
    Private ReadOnly SchemaFile As String
    Private PacketSize As Integer = 4096
    Private PacketId As Byte
    Private Db As Catalog
    Private Out As New MemoryStream()

    Public Sub New(ByVal client As TcpClient, ByVal dataDir As String, ByVal schemaFile As String)
        Me.Client = client
        Net = client.GetStream()
        Me.DataDir = dataDir
        Me.SchemaFile = schemaFile
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message() As Byte = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Try
                    Select Case type
                        Case &H12 : PreLogin()
                        Case &H10 : Login(message)
                        Case &H1 : Batch(message)
                        Case &H3 : Rpc(message)
                        Case &H6 : Done(&HFD, DoneAttention, 0, 0)
                        Case Else : Throw New ServerError(50000, 16, String.Format("The request type 0x{0:X2} is not supported by this server.", type))
                    End Select
                Catch ex As Exception
                    ' A request it cannot read: the client gets the error, the connection stays.
                    Out = New MemoryStream()
                    ErrorToken(If(TryCast(ex, ServerError), New ServerError(50000, 16, ex.Message)))
                    Done(&HFD, DoneError, 0, 0)
                End Try
                Send()
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("SqlServer stand-in: connection ended: " & ex.Message)
        Finally
            If Db IsNot Nothing Then Db.Dispose()
            Client.Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------------------------------------
    ' Packets: an 8-byte header (type, status, big-endian length, SPID, packet id, window); a message
    ' runs until the packet whose status has end-of-message.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Dim first As Boolean = True
        Do
            If Not ReadFull(header, 8, first) Then Return Nothing
            If first Then type = header(0)
            first = False
            Dim length As Integer = header(2) * 256 + header(3)
            If length < 8 Then Throw New IOException("Bad TDS packet length.")
            Dim data(length - 9) As Byte
            ReadFull(data, length - 8, False)
            body.Write(data, 0, data.Length)
            ' Only the end-of-message bit of the status byte is read here, so the reset-connection
            ' bit, on which SQL Server resets the session's state before running the request, has
            ' no effect in this stub.
            If (header(1) And 1) = 1 Then Exit Do
        Loop
        Return body.ToArray()
    End Function

    Private Function ReadFull(ByVal buffer() As Byte, ByVal count As Integer, ByVal endAllowed As Boolean) As Boolean
        Dim got As Integer = 0
        While got < count
            Dim n As Integer = Net.Read(buffer, got, count - got)
            If n <= 0 Then
                If got = 0 AndAlso endAllowed Then Return False
                Throw New IOException("The client closed the connection.")
            End If
            got += n
        End While
        Return True
    End Function

    ' The response built in Out goes as tabular-result packets of the agreed size.
    Private Sub Send()
        Dim data() As Byte = Out.ToArray()
        Out = New MemoryStream()
        Dim room As Integer = PacketSize - 8
        Dim offset As Integer = 0
        Do
            Dim n As Integer = Math.Min(room, data.Length - offset)
            Dim last As Boolean = offset + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = &H4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            packet(4) = 0
            ' Every connection reports the same SPID, 51, in its packet headers, while SQL Server
            ' gives each session its own SPID.
            packet(5) = &H33
            PacketId = CByte((PacketId + 1) And &HFF)
            packet(6) = PacketId
            packet(7) = 0
            Array.Copy(data, offset, packet, 8, n)
            Net.Write(packet, 0, packet.Length)
            offset += n
            If last Then Exit Do
        Loop
        Net.Flush()
    End Sub

    ' ---------------------------------------------------------------------------------------------
    ' Pre-login: version 11.0, encryption not supported, no instance, no MARS.
    Private Sub PreLogin()
        Dim options() As Byte = {&H0, &H1, &H2, &H3, &H4}
        Dim values()() As Byte = {New Byte() {11, 0, 8, 52, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset As Integer = options.Length * 5 + 1
        For k As Integer = 0 To options.Length - 1
            Out.WriteByte(options(k))
            Out.WriteByte(CByte(offset >> 8))
            Out.WriteByte(CByte(offset And &HFF))
            Out.WriteByte(CByte(values(k).Length >> 8))
            Out.WriteByte(CByte(values(k).Length And &HFF))
            offset += values(k).Length
        Next
        Out.WriteByte(&HFF)
        For Each v As Byte() In values
            Out.Write(v, 0, v.Length)
        Next
    End Sub

    ' Login7: any user and password; the catalog it names is opened (made when new).
    Private Sub Login(ByVal m() As Byte)
        ' Any user name and password are accepted, since only the database name is read from the
        ' Login7 record, whereas SQL Server checks the credentials and refuses a bad login with
        ' error 18456.
        Dim requested As Integer = BitConverter.ToInt32(m, 8)
        Dim dbOffset As Integer = BitConverter.ToUInt16(m, 68)
        Dim dbLength As Integer = BitConverter.ToUInt16(m, 70)
        Dim name As String = Encoding.Unicode.GetString(m, dbOffset, dbLength * 2)
        Try
            Db = Catalog.Open(DataDir, SchemaFile, name)
        Catch ex As ServerError
            ErrorToken(ex)
            Done(&HFD, DoneError, 0, 0)
            Return
        Catch ex As Exception
            ErrorToken(New ServerError(4060, 11, String.Format("Cannot open database ""{0}"" requested by the login. {1}", name, ex.Message)))
            Done(&HFD, DoneError, 0, 0)
            Return
        End Try
        Dim env As New MemoryStream()
        env.WriteByte(1)
        BVarChar(env, name)
        BVarChar(env, "master")
        EnvChange(env)
        env = New MemoryStream()
        env.WriteByte(7)
        env.WriteByte(5)
        env.Write(Collation, 0, 5)
        env.WriteByte(0)
        EnvChange(env)
        Dim ack As New MemoryStream()
        ack.WriteByte(1)
        ack.Write(New Byte() {&H74, 0, 0, 4}, 0, 4)
        BVarChar(ack, "Microsoft SQL Server")
        ack.Write(New Byte() {11, 0, 8, 52}, 0, 4)
        Out.WriteByte(&HAD)
        UShortLE(Out, CInt(ack.Length))
        ack.WriteTo(Out)
        Dim size As Integer = If(requested >= 512 AndAlso requested <= 32767, requested, 4096)
        env = New MemoryStream()
        env.WriteByte(4)
        BVarChar(env, size.ToString(CultureInfo.InvariantCulture))
        BVarChar(env, PacketSize.ToString(CultureInfo.InvariantCulture))
        EnvChange(env)
        Done(&HFD, 0, 0, 0)
        PacketSize = size
    End Sub

    Private Sub EnvChange(ByVal body As MemoryStream)
        Out.WriteByte(&HE3)
        UShortLE(Out, CInt(body.Length))
        body.WriteTo(Out)
    End Sub

    ' ---------------------------------------------------------------------------------------------
    ' A SQL batch: ALL_HEADERS, then the text.
    Private Sub Batch(ByVal m() As Byte)
        If Not LoggedIn() Then Return
        Dim start As Integer = CInt(BitConverter.ToUInt32(m, 0))
        Dim text As String = Encoding.Unicode.GetString(m, start, m.Length - start)
        Execute(text, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), False)
    End Sub

    ' An RPC call: sp_executesql (procedure id 10, or by name) with the statement, its declarations
    ' and the typed parameters.
    Private Sub Rpc(ByVal m() As Byte)
        If Not LoggedIn() Then Return
        Dim r As New TdsReader(m)
        r.Position = CInt(BitConverter.ToUInt32(m, 0))
        Dim nameLength As Integer = r.UShort()
        Dim proc As String
        If nameLength = &HFFFF Then
            Dim id As Integer = r.UShort()
            proc = If(id = 10, "sp_executesql", "procedure " & id)
        Else
            proc = r.Chars(nameLength)
        End If
        r.UShort()
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim positional As New List(Of Object)
        Try
            While r.Position < m.Length
                Dim pname As String = r.Chars(r.Byte())
                ' The by-reference bit of these status flags is never read, so output parameters
                ' never come back as RETURNVALUE tokens the way SQL Server sends them after an
                ' sp_executesql call.
                Dim flags As Integer = r.Byte()
                Dim v As Object = r.Value()
                ' A parameter sent as "default" (SqlClient's for a value of Nothing) has no value.
                If (flags And 2) <> 0 Then v = NotSupplied.Value
                If pname <> "" Then values(pname) = v
                positional.Add(v)
            End While
        Catch ex As Exception
            ErrorToken(If(TryCast(ex, ServerError), New ServerError(8009, 16, ex.Message)))
            Done(&HFE, DoneError, 0, 0)
            Return
        End Try
        ' Only sp_executesql can run in this stub, and any other procedure name gets error 2812.
        ' That includes sp_prepexec, sp_execute and user procedures that SQL Server would run.
        If Not String.Equals(proc.Replace("[", "").Replace("]", "").Replace("dbo.", "").Replace("sys.", ""), "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            ErrorToken(New ServerError(2812, 16, String.Format("Could not find stored procedure '{0}'.", proc)))
            Done(&HFE, DoneError, 0, 0)
            Return
        End If
        Dim statement As String = If(positional.Count > 0 AndAlso TypeOf positional(0) Is String, CStr(positional(0)), "")
        values.Remove("@stmt")
        values.Remove("@params")
        Execute(statement, values, True)
    End Sub

    Private Function LoggedIn() As Boolean
        If Db IsNot Nothing Then Return True
        ErrorToken(New ServerError(18456, 14, "Login failed: no login on this connection."))
        Done(&HFD, DoneError, 0, 0)
        Return False
    End Function

    ' Runs the statements, then writes each one's result set and DONE (DONEINPROC within an RPC),
    ' the failure if one stopped them, and the closing DONE or DONEPROC.
    Private Sub Execute(ByVal text As String, ByVal values As Dictionary(Of String, Object), ByVal inProc As Boolean)
        Dim results As New List(Of StatementResult)
        Dim failure As ServerError = Nothing
        Try
            Db.Run(text, values, AddressOf results.Add)
        Catch ex As ServerError
            failure = ex
        Catch ex As Exception
            failure = New ServerError(50000, 16, ex.Message)
        End Try
        If failure IsNot Nothing Then Console.Error.WriteLine("SqlServer stand-in: error {0}: {1} in: {2}", failure.Number, failure.Message, text)
        For k As Integer = 0 To results.Count - 1
            Dim res As StatementResult = results(k)
            If res.Columns IsNot Nothing Then
                ColumnMetadata(res.Columns)
                For Each row As Object() In res.Rows
                    WriteRow(res.Columns, row)
                Next
            End If
            Dim status As UShort = 0
            If res.Count >= 0 AndAlso Not Db.NoCount Then status = status Or DoneCount
            If inProc OrElse k < results.Count - 1 OrElse failure IsNot Nothing Then status = status Or DoneMore
            Done(If(inProc, &HFF, &HFD), status, res.Command, Math.Max(0, res.Count))
        Next
        If failure IsNot Nothing Then ErrorToken(failure)
        If inProc Then
            If failure Is Nothing Then
                Out.WriteByte(&H79)
                IntLE(Out, 0)
            End If
            Done(&HFE, If(failure IsNot Nothing, DoneError, CUShort(0)), 0, 0)
        ElseIf failure IsNot Nothing Then
            Done(&HFD, DoneError, 0, 0)
        ElseIf results.Count = 0 Then
            Done(&HFD, 0, 0, 0)
        End If
    End Sub

    ' ---------------------------------------------------------------------------------------------
    ' Tokens.
    Private Sub Done(ByVal token As Byte, ByVal status As UShort, ByVal command As UShort, ByVal count As Long)
        Out.WriteByte(token)
        UShortLE(Out, status)
        UShortLE(Out, command)
        Dim b() As Byte = BitConverter.GetBytes(count)
        Out.Write(b, 0, 8)
    End Sub

    Private Sub ErrorToken(ByVal e As ServerError)
        Dim body As New MemoryStream()
        IntLE(body, e.Number)
        ' The state byte is always 1 in this stub, while SQL Server sends a state that varies with
        ' the error.
        body.WriteByte(1)
        body.WriteByte(e.Severity)
        Dim msg As String = e.Message
        If msg.Length > 4000 Then msg = msg.Substring(0, 4000)
        UShortLE(body, msg.Length)
        Dim b() As Byte = Encoding.Unicode.GetBytes(msg)
        body.Write(b, 0, b.Length)
        BVarChar(body, "DALVINIA-SQL")
        BVarChar(body, "")
        ' The line number is always 1 in this stub, whereas SQL Server reports the line of the
        ' batch or procedure where the error arose.
        IntLE(body, 1)
        Out.WriteByte(&HAA)
        UShortLE(Out, CInt(body.Length))
        body.WriteTo(Out)
    End Sub

    Private Sub ColumnMetadata(ByVal cols As List(Of ResultColumn))
        Out.WriteByte(&H81)
        UShortLE(Out, cols.Count)
        For Each c As ResultColumn In cols
            IntLE(Out, 0)
            ' Every column is flagged nullable with user type 0 in this stub, unlike SQL Server,
            ' which reports each column's real nullability, identity and updatability in these
            ' flags.
            UShortLE(Out, &H1)
            Select Case c.Kind
                Case ColumnKind.Int : Out.WriteByte(&H26) : Out.WriteByte(4)
                Case ColumnKind.BigInt : Out.WriteByte(&H26) : Out.WriteByte(8)
                Case ColumnKind.SmallInt : Out.WriteByte(&H26) : Out.WriteByte(2)
                Case ColumnKind.TinyInt : Out.WriteByte(&H26) : Out.WriteByte(1)
                Case ColumnKind.Bit : Out.WriteByte(&H68) : Out.WriteByte(1)
                Case ColumnKind.Float : Out.WriteByte(&H6D) : Out.WriteByte(8)
                Case ColumnKind.Money : Out.WriteByte(&H6E) : Out.WriteByte(8)
                Case ColumnKind.DateTime : Out.WriteByte(&H6F) : Out.WriteByte(8)
                Case ColumnKind.Decimal
                    Out.WriteByte(&H6A)
                    Out.WriteByte(17)
                    Out.WriteByte(c.Precision)
                    Out.WriteByte(c.Scale)
                Case ColumnKind.VarBinary
                    Out.WriteByte(&HA5)
                    UShortLE(Out, If(c.Max, &HFFFF, 8000))
                Case Else
                    Out.WriteByte(&HE7)
                    UShortLE(Out, If(c.Max, &HFFFF, 8000))
                    Out.Write(Collation, 0, 5)
            End Select
            BVarChar(Out, c.Name)
        Next
    End Sub

    Private Sub WriteRow(ByVal cols As List(Of ResultColumn), ByVal row() As Object)
        Out.WriteByte(&HD1)
        For i As Integer = 0 To cols.Count - 1
            Dim c As ResultColumn = cols(i)
            Dim v As Object = row(i)
            Dim isNull As Boolean = v Is Nothing OrElse IsDBNull(v)
            Select Case c.Kind
                Case ColumnKind.NVarChar, ColumnKind.VarBinary
                    Dim b() As Byte = Nothing
                    If Not isNull Then b = If(c.Kind = ColumnKind.NVarChar, Encoding.Unicode.GetBytes(CStr(v)), CType(v, Byte()))
                    If c.Max Then
                        If isNull Then
                            Out.Write(BitConverter.GetBytes(ULong.MaxValue), 0, 8)
                        Else
                            Out.Write(BitConverter.GetBytes(CLng(b.Length)), 0, 8)
                            If b.Length > 0 Then
                                IntLE(Out, b.Length)
                                Out.Write(b, 0, b.Length)
                            End If
                            IntLE(Out, 0)
                        End If
                    ElseIf isNull Then
                        UShortLE(Out, &HFFFF)
                    Else
                        UShortLE(Out, b.Length)
                        Out.Write(b, 0, b.Length)
                    End If
                Case Else
                    If isNull Then
                        Out.WriteByte(0)
                        Continue For
                    End If
                    Select Case c.Kind
                        Case ColumnKind.Int : Fixed(BitConverter.GetBytes(CInt(v)))
                        Case ColumnKind.BigInt : Fixed(BitConverter.GetBytes(CLng(v)))
                        Case ColumnKind.SmallInt : Fixed(BitConverter.GetBytes(CShort(v)))
                        Case ColumnKind.TinyInt : Fixed(New Byte() {CByte(v)})
                        Case ColumnKind.Bit : Fixed(New Byte() {If(CBool(v), CByte(1), CByte(0))})
                        Case ColumnKind.Float : Fixed(BitConverter.GetBytes(CDbl(v)))
                        Case ColumnKind.Money
                            Dim units As Long = CLng(Math.Round(CDec(v) * 10000D))
                            Dim b(7) As Byte
                            Array.Copy(BitConverter.GetBytes(CInt(units >> 32)), 0, b, 0, 4)
                            Array.Copy(BitConverter.GetBytes(CUInt(units And &HFFFFFFFFL)), 0, b, 4, 4)
                            Fixed(b)
                        Case ColumnKind.DateTime
                            Dim d As DateTime = CDate(v)
                            Dim days As Integer = (d.Date - BaseDate).Days
                            Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                            If ticks >= 25920000 Then
                                days += 1
                                ticks = 0
                            End If
                            Dim b(7) As Byte
                            Array.Copy(BitConverter.GetBytes(days), 0, b, 0, 4)
                            Array.Copy(BitConverter.GetBytes(CUInt(ticks)), 0, b, 4, 4)
                            Fixed(b)
                        Case ColumnKind.Decimal
                            Dim d As Decimal = Math.Round(CDec(v), c.Scale)
                            Dim digits As String = Math.Abs(d).ToString("F" & c.Scale, CultureInfo.InvariantCulture).Replace(".", "")
                            Dim mag() As Byte = BigInteger.Parse(digits, CultureInfo.InvariantCulture).ToByteArray()
                            Dim b(16) As Byte
                            b(0) = If(d < 0, CByte(0), CByte(1))
                            Array.Copy(mag, 0, b, 1, Math.Min(16, mag.Length))
                            Fixed(b)
                    End Select
            End Select
        Next
    End Sub

    Private Sub Fixed(ByVal b() As Byte)
        Out.WriteByte(CByte(b.Length))
        Out.Write(b, 0, b.Length)
    End Sub

    Private Shared Sub BVarChar(ByVal s As Stream, ByVal text As String)
        If text.Length > 255 Then text = text.Substring(0, 255)
        s.WriteByte(CByte(text.Length))
        Dim b() As Byte = Encoding.Unicode.GetBytes(text)
        s.Write(b, 0, b.Length)
    End Sub

    Private Shared Sub UShortLE(ByVal s As Stream, ByVal v As Integer)
        s.WriteByte(CByte(v And &HFF))
        s.WriteByte(CByte((v >> 8) And &HFF))
    End Sub

    Private Shared Sub IntLE(ByVal s As Stream, ByVal v As Integer)
        s.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
End Class

' Reads an RPC message: lengths, names and each parameter's TYPE_INFO and value as a .NET value
' (Nothing for NULL).
Friend Class TdsReader
    Private ReadOnly Data() As Byte
    Public Position As Integer

    Public Sub New(ByVal data() As Byte)
        Me.Data = data
    End Sub

    Private Function Take(ByVal n As Integer) As Integer
        If Position + n > Data.Length Then Throw New ServerError(8009, 16, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect.")
        Dim p As Integer = Position
        Position += n
        Return p
    End Function

    Public Function [Byte]() As Integer
        Return Data(Take(1))
    End Function

    Public Function [UShort]() As Integer
        Return BitConverter.ToUInt16(Data, Take(2))
    End Function

    Public Function [Int]() As Integer
        Return BitConverter.ToInt32(Data, Take(4))
    End Function

    Public Function Bytes(ByVal n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Take(n), b, 0, n)
        Return b
    End Function

    Public Function Chars(ByVal n As Integer) As String
        Return Encoding.Unicode.GetString(Data, Take(n * 2), n * 2)
    End Function

    ' The 5-byte collation's code page, for VARCHAR and TEXT values.
    Private Shared Function CodePage(ByVal collation() As Byte) As Encoding
        Try
            If collation(4) <> 0 Then Return Encoding.GetEncoding(1252)
            Dim lcid As Integer = collation(0) Or (collation(1) << 8) Or ((collation(2) And &HF) << 16)
            Return Encoding.GetEncoding(CultureInfo.GetCultureInfo(lcid).TextInfo.ANSICodePage)
        Catch ex As Exception
            Return Encoding.GetEncoding(1254)
        End Try
    End Function

    Public Function Value() As Object
        Dim type As Integer = [Byte]()
        Select Case type
            Case &H30 : Return CByte([Byte]())
            Case &H34 : Return CShort(BitConverter.ToInt16(Data, Take(2)))
            Case &H38 : Return [Int]()
            Case &H7F : Return BitConverter.ToInt64(Data, Take(8))
            Case &H32 : Return [Byte]() <> 0
            Case &H3B : Return CDbl(BitConverter.ToSingle(Data, Take(4)))
            Case &H3E : Return BitConverter.ToDouble(Data, Take(8))
            Case &H3C : Return Money(8)
            Case &H7A : Return Money(4)
            Case &H3D : Return DateTimeValue(8)
            Case &H3A : Return DateTimeValue(4)
            Case &H26, &H68, &H6D, &H6E, &H6F
                [Byte]()
                Dim n As Integer = [Byte]()
                If n = 0 Then Return Nothing
                Select Case type
                    Case &H26
                        Select Case n
                            Case 1 : Return CByte([Byte]())
                            Case 2 : Return CShort(BitConverter.ToInt16(Data, Take(2)))
                            Case 4 : Return [Int]()
                            Case Else : Return BitConverter.ToInt64(Data, Take(8))
                        End Select
                    Case &H68 : Return [Byte]() <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(Data, Take(4))), BitConverter.ToDouble(Data, Take(8)))
                    Case &H6E : Return Money(n)
                    Case Else : Return DateTimeValue(n)
                End Select
            Case &H6A, &H6C
                [Byte]()
                [Byte]()
                Dim scale As Integer = [Byte]()
                Dim n As Integer = [Byte]()
                If n = 0 Then Return Nothing
                Dim sign As Integer = [Byte]()
                Dim mag() As Byte = Bytes(n - 1)
                Dim unsigned(mag.Length) As Byte
                Array.Copy(mag, unsigned, mag.Length)
                Dim big As New BigInteger(unsigned)
                Dim d As Decimal = CDec(big.ToString()) / CDec(Math.Pow(10, scale))
                Return If(sign = 0, -d, d)
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim max As Integer = [UShort]()
                Dim collation() As Byte = Nothing
                If type <> &HA5 AndAlso type <> &HAD Then collation = Bytes(5)
                Dim b() As Byte
                If max = &HFFFF Then
                    b = Plp()
                Else
                    Dim n As Integer = [UShort]()
                    If n = &HFFFF Then Return Nothing
                    b = Bytes(n)
                End If
                If b Is Nothing Then Return Nothing
                Select Case type
                    Case &HE7, &HEF : Return Encoding.Unicode.GetString(b)
                    Case &HA7, &HAF : Return CodePage(collation).GetString(b)
                    Case Else : Return b
                End Select
            Case &H63, &H23, &H22
                [Int]()
                Dim collation() As Byte = Nothing
                If type <> &H22 Then collation = Bytes(5)
                Dim n As Integer = [Int]()
                If n = -1 Then Return Nothing
                Dim b() As Byte = Bytes(n)
                Select Case type
                    Case &H63 : Return Encoding.Unicode.GetString(b)
                    Case &H23 : Return CodePage(collation).GetString(b)
                    Case Else : Return b
                End Select
            Case &H24
                [Byte]()
                Dim n As Integer = [Byte]()
                If n = 0 Then Return Nothing
                Return New Guid(Bytes(16))
            Case Else
                ' Parameter types not listed above are refused in this stub with error 8009,
                ' although SQL Server accepts them. These include date, time, datetime2,
                ' datetimeoffset, xml and table-valued parameters.
                Throw New ServerError(8009, 16, String.Format("The parameter type 0x{0:X2} is not supported by this server.", type))
        End Select
    End Function

    ' A PLP value (the MAX types): total length, then chunks up to a zero-length one.
    Private Function Plp() As Byte()
        Dim total As Long = BitConverter.ToInt64(Data, Take(8))
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n As Integer = [Int]()
            If n = 0 Then Exit Do
            ms.Write(Data, Take(n), n)
        Loop
        Return ms.ToArray()
    End Function

    Private Function Money(ByVal n As Integer) As Decimal
        If n = 4 Then Return CDec([Int]()) / 10000D
        Dim hi As Long = [Int]()
        Dim lo As Long = CLng(BitConverter.ToUInt32(Data, Take(4)))
        Return CDec((hi << 32) Or lo) / 10000D
    End Function

    Private Function DateTimeValue(ByVal n As Integer) As DateTime
        Dim baseDate As New DateTime(1900, 1, 1)
        If n = 4 Then
            Dim days As Integer = [UShort]()
            Dim minutes As Integer = [UShort]()
            Return baseDate.AddDays(days).AddMinutes(minutes)
        End If
        Dim d As Integer = [Int]()
        Dim ticks As Long = CLng(BitConverter.ToUInt32(Data, Take(4)))
        Return baseDate.AddDays(d).AddMilliseconds(Math.Round(ticks * 10.0 / 3.0))
    End Function
End Class
