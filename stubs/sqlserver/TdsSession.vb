' Test stand-in for SQL Server (not the real thing): one client connection, on its own thread and
' with its own PostgreSQL connection. It answers the TDS messages that Mono's System.Data.SqlClient
' sends: PRELOGIN (encryption not supported), LOGIN7, SQL batches, RPC requests (sp_executesql and
' stored procedures by name), transaction manager requests and attentions; every statement runs,
' rewritten by TSql, on PostgreSQL.
Imports System.Data
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Npgsql
Imports NpgsqlTypes

''' <summary>An RPC parameter: its name (with its @) and its value as PostgreSQL text (Nothing: NULL).</summary>
Friend NotInheritable Class TdsParam
    Public Name As String
    Public Value As String
End Class

Friend NotInheritable Class TdsSession
    Private Shared lastSpid As Integer = 50
    Private ReadOnly client As TcpClient
    Private ReadOnly net As NetworkStream
    Private ReadOnly spid As Integer
    Private packetSize As Integer = 4096
    Private pg As NpgsqlConnection
    Private noCount As Boolean        ' SET NOCOUNT ON: no row counts in DONE tokens
    Private fmtOnly As Boolean        ' SET FMTONLY ON (CommandBehavior.SchemaOnly): columns, no rows
    Private transactionId As Long

    Public Sub New(c As TcpClient)
        client = c
        client.NoDelay = True
        net = c.GetStream()
        spid = Interlocked.Increment(lastSpid)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' The pool's sp_reset_connection comes as a flag on the next request.
                If (status And &H18) <> 0 Then ResetConnection((status And &H8) <> 0)
                Select Case type
                    Case 18 : Send(PreloginResponse())
                    Case 16 : Login(msg)
                    Case 1 : Respond(Sub(w) RunBatch(msg, w))
                    Case 3 : Respond(Sub(w) RunRpcs(msg, w))
                    Case 14 : Respond(Sub(w) RunTransactionRequest(msg, w))
                    ' The attention is answered with DONE_ATTN straight away, but requests run to
                    ' completion on this thread before the next message is read, so nothing is
                    ' cancelled; SQL Server stops the request that is running.
                    Case 6
                        Dim w = New TdsWriter()
                        w.Done(TdsWriter.TOKEN_DONE, TdsWriter.DONE_ATTN, 0, 0)
                        Send(w.ToArray())
                    Case Else
                        Respond(Sub(w) Throw New NotSupportedException($"TDS message type {type} is not supported by the stand-in"))
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Log($"connection {spid} ended: {ex}")
        Finally
            pg?.Dispose()
            client.Dispose()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Dim first = True
        Do
            If Not ReadFully(header, 8) Then Return Nothing
            If first Then type = header(0) : status = header(1) : first = False
            Dim length = (CInt(header(2)) << 8) Or header(3)
            Dim body(length - 9) As Byte
            If length > 8 AndAlso Not ReadFully(body, length - 8) Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadFully(buffer As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = net.Read(buffer, got, count - got)
            If n = 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>Sends a tabular result message, in packets of the negotiated size.</summary>
    Private Sub Send(payload As Byte())
        Dim room = packetSize - 8
        Dim offset = 0, packetId = 1
        Do
            Dim n = Math.Min(room, payload.Length - offset)
            Dim last = offset + n >= payload.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And &HFF)
            packet(4) = CByte(spid >> 8) : packet(5) = CByte(spid And &HFF)
            packet(6) = CByte(packetId And &HFF)
            Array.Copy(payload, offset, packet, 8, n)
            net.Write(packet, 0, packet.Length)
            offset += n : packetId += 1
            If last Then Exit Do
        Loop
        net.Flush()
    End Sub

    ''' <summary>Runs a request's handler; anything it throws becomes an ERROR token, so the client gets a SqlException.</summary>
    Private Sub Respond(handler As Action(Of TdsWriter))
        Dim w = New TdsWriter()
        Try
            handler(w)
        Catch ex As Exception
            Log($"error: {ex}")
            w = New TdsWriter()
            ' Every failure here and in Execute is reported as error 50000, severity 16, with
            ' PostgreSQL's or .NET's message text, whereas SQL Server sends the error's own number
            ' and severity.
            w.Error(50000, 16, ErrorText(ex))
            w.Done(TdsWriter.TOKEN_DONE, TdsWriter.DONE_ERROR, 0, 0)
        End Try
        Send(w.ToArray())
    End Sub

    ' ---- login ----

    Private Shared Function PreloginResponse() As Byte()
        ' VERSION, ENCRYPTION (NOT_SUP: the client then logs in in clear), INSTOPT, MARS (off).
        Return {
            0, 0, 21, 0, 6,
            1, 0, 27, 0, 1,
            2, 0, 28, 0, 1,
            4, 0, 29, 0, 1,
            &HFF,
            15, 0, &H7, &HD0, 0, 0,
            2,
            0,
            0}
    End Function

    Private Sub Login(msg As Byte())
        ' The user name and password in LOGIN7 are never read, so any login succeeds as long as
        ' PostgreSQL can be reached; SQL Server authenticates them.
        Dim tdsVersion = BitConverter.ToUInt32(msg, 4)
        If tdsVersion < &H72090002UI OrElse tdsVersion > &H74000004UI Then tdsVersion = &H74000004UI
        Dim requestedSize = BitConverter.ToInt32(msg, 8)
        Dim dbOffset = BitConverter.ToUInt16(msg, 68), dbChars = BitConverter.ToUInt16(msg, 70)
        Dim database = Encoding.Unicode.GetString(msg, dbOffset, dbChars * 2)
        ' The database name is only echoed back in ENVCHANGE: every session opens
        ' Program.PgConnectionString whatever database the client named, whereas SQL Server
        ' switches to that database or fails the login.
        If database = "" Then database = Program.DatabaseName
        Dim w = New TdsWriter()
        Try
            EnsurePostgres()
        Catch ex As Exception
            Log($"login failed: {ex.Message}")
            w.Error(18456, 14, $"Login failed: the stand-in cannot reach PostgreSQL ({ex.Message})")
            w.Done(TdsWriter.TOKEN_DONE, TdsWriter.DONE_ERROR, 0, 0)
            Send(w.ToArray())
            Return
        End Try
        Dim size = If(requestedSize >= 512 AndAlso requestedSize <= 32767, requestedSize, 4096)
        w.EnvChange(1, database, "master")
        w.EnvChangeBinary(7, TdsWriter.Collation, Array.Empty(Of Byte)())
        w.EnvChange(2, "us_english", "")
        w.LoginAck(tdsVersion, "SqlServerStandIn")
        w.EnvChange(4, size.ToString(CultureInfo.InvariantCulture), "4096")
        w.Done(TdsWriter.TOKEN_DONE, 0, 0, 0)
        Send(w.ToArray())
        packetSize = size
    End Sub

    Private Sub EnsurePostgres()
        If pg IsNot Nothing AndAlso pg.State = ConnectionState.Open Then Return
        pg?.Dispose()
        pg = New NpgsqlConnection(Program.PgConnectionString)
        pg.Open()
    End Sub

    Private Sub ResetConnection(rollback As Boolean)
        noCount = False
        fmtOnly = False
        If rollback AndAlso pg IsNot Nothing AndAlso pg.State = ConnectionState.Open Then
            Using cmd = New NpgsqlCommand("ROLLBACK", pg)
                cmd.ExecuteNonQuery() ' a warning only when no transaction is open
            End Using
        End If
    End Sub

    ' ---- requests ----

    Private Sub RunBatch(msg As Byte(), w As TdsWriter)
        Dim r = New TdsReader(msg)
        ' The skipped headers include the transaction descriptor, so a request is not matched to
        ' the transaction the client names; all work runs on this session's single PostgreSQL
        ' connection.
        r.SkipAllHeaders()
        Dim text = r.Ucs2(r.Remaining \ 2)
        Execute(text, New List(Of TdsParam)(), w, TdsWriter.TOKEN_DONE)
        w.EndBatch()
    End Sub

    Private Sub RunRpcs(msg As Byte(), w As TdsWriter)
        Dim r = New TdsReader(msg)
        r.SkipAllHeaders()
        Do
            Dim nameLength = r.U16()
            Dim name As String = Nothing, procId = 0
            If nameLength = &HFFFF Then procId = r.U16() Else name = r.Ucs2(nameLength)
            r.U16() ' option flags
            Dim params As New List(Of TdsParam)()
            While r.Remaining > 0 AndAlso r.Peek() < &H80
                params.Add(ReadParam(r))
            End While
            Dim more = r.Remaining > 0 ' several RPCs in one request, separated by a batch flag byte
            RunRpc(name, procId, params, w, more)
            If Not more Then Exit Do
            r.U8()
        Loop
    End Sub

    Private Sub RunRpc(name As String, procId As Integer, params As List(Of TdsParam), w As TdsWriter, more As Boolean)
        Dim ok As Boolean
        Dim bare = If(name, "").Split("."c).Last().Trim("["c, "]"c)
        ' Only procedure id 10 (sp_executesql) is handled, whereas SQL Server also accepts the
        ' other well-known ids such as sp_prepare and sp_execute.
        If procId = 10 OrElse bare.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            ' @stmt, @params (the declarations), then the parameters themselves.
            Dim statement = If(params.Count > 0, params(0).Value, Nothing)
            ok = Execute(If(statement, ""), params.Skip(2).ToList(), w, TdsWriter.TOKEN_DONEINPROC)
        ElseIf procId <> 0 Then
            w.Error(2812, 16, $"The stand-in does not support RPC procedure id {procId}.")
            ok = False
        Else
            Dim body = TSql.ProcedureBody(name)
            If body Is Nothing Then
                w.Error(2812, 16, $"Could not find stored procedure '{name}'.", name)
                ok = False
            Else
                Dim all = New List(Of TdsParam)(params)
                ' Parameters the call leaves out take their default, here NULL.
                For Each used In ParameterNames(body)
                    If Not all.Any(Function(p) String.Equals(p.Name, used, StringComparison.OrdinalIgnoreCase)) Then
                        all.Add(New TdsParam With {.Name = used})
                    End If
                Next
                Dim savedNoCount = noCount
                ok = Execute(body, all, w, TdsWriter.TOKEN_DONEINPROC, rewritten:=True)
                noCount = savedNoCount
            End If
        End If
        ' The return status is always 0 and no output parameter values come back, whereas SQL
        ' Server returns the procedure's RETURN value and a RETURNVALUE token for each output
        ' parameter.
        If ok Then w.ReturnStatus(0)
        w.Done(TdsWriter.TOKEN_DONEPROC, If(more, TdsWriter.DONE_MORE, 0) Or If(ok, 0, TdsWriter.DONE_ERROR), 0, 0)
    End Sub

    Private Sub RunTransactionRequest(msg As Byte(), w As TdsWriter)
        Dim r = New TdsReader(msg)
        r.SkipAllHeaders()
        Dim request = r.U16()
        Select Case request
            Case 5 ' TM_BEGIN_XACT
                ' The requested isolation level is read and ignored, so BEGIN runs at PostgreSQL's
                ' default, whereas SQL Server starts the transaction at that level.
                r.U8() ' isolation level
                BeginTransaction(w)
            Case 7, 8 ' TM_COMMIT_XACT, TM_ROLLBACK_XACT
                Dim name = If(r.Remaining > 0, r.Ucs2(r.U8()), "")
                Dim flags = If(r.Remaining > 0, r.U8(), CByte(0))
                If request = 8 AndAlso name <> "" Then
                    RunCommand($"ROLLBACK TO SAVEPOINT ""{name}""")
                Else
                    RunCommand(If(request = 7, "COMMIT", "ROLLBACK"))
                    w.EnvChangeBinary(If(request = 7, 9, 10), Array.Empty(Of Byte)(), BitConverter.GetBytes(transactionId))
                    If (flags And 1) <> 0 Then BeginTransaction(w)
                End If
            Case 9 ' TM_SAVE_XACT
                RunCommand($"SAVEPOINT ""{r.Ucs2(r.U8())}""")
            Case Else
                Throw New NotSupportedException($"The stand-in does not support transaction manager request {request}.")
        End Select
        w.EndBatch()
    End Sub

    Private Sub BeginTransaction(w As TdsWriter)
        RunCommand("BEGIN")
        transactionId += 1
        w.EnvChangeBinary(8, BitConverter.GetBytes(transactionId), Array.Empty(Of Byte)())
    End Sub

    Private Sub RunCommand(sql As String)
        EnsurePostgres()
        Log($"[{spid}] {sql}")
        Using cmd = New NpgsqlCommand(sql, pg)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ---- statements ----

    Private Shared ReadOnly ClientSet As New Regex("\bSET\s+(FMTONLY|NO_BROWSETABLE|NOCOUNT)\s+(ON|OFF)\b\s*;?", RegexOptions.IgnoreCase)

    ''' <summary>
    ''' Runs T-SQL text (or, rewritten already, a procedure body) on PostgreSQL and writes each result set
    ''' and row count, closing each statement with doneToken; an error becomes an ERROR token.
    ''' </summary>
    Private Function Execute(source As String, params As List(Of TdsParam), w As TdsWriter, doneToken As Byte,
                             Optional rewritten As Boolean = False) As Boolean
        ' The SET options the client itself sends (SchemaOnly, KeyInfo) or a batch sets for its counts.
        Dim batchFmtOnly = fmtOnly, batchNoCount = noCount
        Dim text = ClientSet.Replace(source,
            Function(m)
                Dim [on] = m.Groups(2).Value.Equals("ON", StringComparison.OrdinalIgnoreCase)
                Select Case m.Groups(1).Value.ToUpperInvariant()
                    Case "FMTONLY" : fmtOnly = [on] : batchFmtOnly = batchFmtOnly Or [on]
                    Case "NOCOUNT" : noCount = [on] : batchNoCount = batchNoCount Or [on]
                End Select
                Return ""
            End Function)
        If text.Trim().TrimEnd(";"c).Trim() = "" Then Return True
        Dim sql As String
        Try
            sql = If(rewritten, text, TSql.Rewrite(text))
        Catch ex As Exception
            Log($"[{spid}] cannot rewrite: {text}{vbLf}  {ex}")
            w.Error(50000, 16, "The stand-in cannot rewrite this T-SQL: " & ex.Message)
            w.Done(doneToken, TdsWriter.DONE_MORE Or TdsWriter.DONE_ERROR, 0, 0)
            Return False
        End Try
        Log($"[{spid}] {sql}" & If(params.Count = 0, "", "  -- " & String.Join(", ", params.Select(Function(p) $"{p.Name}={Shorten(p.Value)}"))))

        Dim countFlag = If(batchNoCount, 0, TdsWriter.DONE_COUNT)
        Try
            EnsurePostgres()
            Using cmd = New NpgsqlCommand(sql, pg)
                For Each p In params
                    If String.IsNullOrEmpty(p.Name) Then Continue For
                    ' Typed "unknown": PostgreSQL gives the value the type its place in the statement wants.
                    cmd.Parameters.Add(New NpgsqlParameter(p.Name.TrimStart("@"c), NpgsqlDbType.Unknown) With {
                        .Value = If(p.Value Is Nothing, DBNull.Value, CObj(p.Value))})
                Next
                Dim statements As IReadOnlyList(Of NpgsqlBatchCommand) = Nothing
                Dim counted = 0 ' statements whose DONE has been written
                Using reader = cmd.ExecuteReader(If(batchFmtOnly, CommandBehavior.SchemaOnly, CommandBehavior.Default))
#Disable Warning BC40000 ' NpgsqlDataReader.Statements: the row count of each statement of the command
                    statements = reader.Statements
#Enable Warning BC40000
                    Do
                        If reader.FieldCount > 0 Then
                            Dim cols = DescribeColumns(reader, source)
                            Dim rows As New List(Of Object())()
                            While reader.Read()
                                rows.Add(ReadRow(reader, cols))
                            End While
                            FitColumns(cols, rows)
                            If Not batchFmtOnly Then
                                ' The statement that gave these rows is the last one PostgreSQL has completed.
                                Dim producer = statements.Count - 1
                                While producer > 0 AndAlso statements(producer).StatementType = Npgsql.StatementType.Unknown
                                    producer -= 1
                                End While
                                counted = WriteCounts(statements, counted, producer, w, doneToken, countFlag)
                                counted = producer + 1
                            End If
                            w.ColMetadata(cols)
                            For Each row In rows
                                w.Row(cols, row)
                            Next
                            w.Done(doneToken, TdsWriter.DONE_MORE Or countFlag, &HC1, rows.Count)
                        End If
                    Loop While reader.NextResult()
                End Using
                If Not batchFmtOnly Then WriteCounts(statements, counted, statements.Count, w, doneToken, countFlag)
            End Using
            Return True
        Catch ex As Exception
            Log($"[{spid}] error: {ErrorText(ex)}")
            w.Error(50000, 16, ErrorText(ex))
            w.Done(doneToken, TdsWriter.DONE_MORE Or TdsWriter.DONE_ERROR, 0, 0)
            Return False
        End Try
    End Function

    ''' <summary>Writes the DONE of statements [from, upTo), those that gave no rows.</summary>
    Private Shared Function WriteCounts(statements As IReadOnlyList(Of NpgsqlBatchCommand), from As Integer, upTo As Integer,
                                        w As TdsWriter, doneToken As Byte, countFlag As Integer) As Integer
        For k = from To Math.Min(upTo, statements.Count) - 1
            Dim s = statements(k)
            Dim curCmd = 0
            Select Case s.StatementType
                Case Npgsql.StatementType.Insert : curCmd = &HC3
                Case Npgsql.StatementType.Delete : curCmd = &HC4
                Case Npgsql.StatementType.Update, Npgsql.StatementType.Merge : curCmd = &HC5
                Case Npgsql.StatementType.Select, Npgsql.StatementType.CreateTableAs : curCmd = &HC1
            End Select
            If curCmd <> 0 Then
                w.Done(doneToken, TdsWriter.DONE_MORE Or countFlag, curCmd, Math.Max(0, s.RecordsAffected))
            Else
                w.Done(doneToken, TdsWriter.DONE_MORE, 0, 0)
            End If
        Next
        Return Math.Max(from, upTo)
    End Function

    Private Shared Function DescribeColumns(reader As NpgsqlDataReader, source As String) As List(Of TdsColumn)
        Dim cols As New List(Of TdsColumn)()
        For i = 0 To reader.FieldCount - 1
            Dim c As New TdsColumn()
            Dim name = reader.GetName(i)
            c.Name = If(name = "?column?", "", TSql.SpellColumn(name, source))
            Dim t As Type
            Try
                t = reader.GetFieldType(i)
            Catch
                t = GetType(String)
            End Try
            Select Case t
                Case GetType(Integer) : c.Kind = TdsKind.Int : c.Size = 4
                Case GetType(Short) : c.Kind = TdsKind.Int : c.Size = 2
                Case GetType(Long) : c.Kind = TdsKind.Int : c.Size = 8
                Case GetType(Byte) : c.Kind = TdsKind.Int : c.Size = 1
                Case GetType(Boolean) : c.Kind = TdsKind.Bit
                Case GetType(Date), GetType(DateTimeOffset), GetType(DateOnly) : c.Kind = TdsKind.DateTime
                Case GetType(TimeSpan), GetType(TimeOnly) : c.Kind = TdsKind.Time
                Case GetType(Decimal) : c.Kind = TdsKind.Numeric
                Case GetType(Double) : c.Kind = TdsKind.Float : c.Size = 8
                Case GetType(Single) : c.Kind = TdsKind.Float : c.Size = 4
                Case GetType(Guid) : c.Kind = TdsKind.Guid
                Case GetType(Byte()) : c.Kind = TdsKind.Binary
                Case Else : c.Kind = TdsKind.Text
            End Select
            cols.Add(c)
        Next
        Return cols
    End Function

    Private Shared Function ReadRow(reader As NpgsqlDataReader, cols As List(Of TdsColumn)) As Object()
        Dim values(cols.Count - 1) As Object
        For i = 0 To cols.Count - 1
            If reader.IsDBNull(i) Then values(i) = DBNull.Value : Continue For
            Dim v As Object
            Try
                v = reader.GetValue(i)
            Catch
                v = reader.GetFieldValue(Of String)(i)
            End Try
            Select Case True
                Case TypeOf v Is Date AndAlso CDate(v).Kind = DateTimeKind.Utc : v = CDate(v).ToLocalTime() ' timestamptz
                Case TypeOf v Is DateTimeOffset : v = CType(v, DateTimeOffset).LocalDateTime
                Case TypeOf v Is DateOnly : v = CType(v, DateOnly).ToDateTime(TimeOnly.MinValue)
                Case TypeOf v Is TimeOnly : v = CType(v, TimeOnly).ToTimeSpan()
            End Select
            If cols(i).Kind = TdsKind.Text AndAlso TypeOf v IsNot String Then v = Convert.ToString(v, CultureInfo.InvariantCulture)
            values(i) = v
        Next
        Return values
    End Function

    ''' <summary>Numeric columns take the largest scale of their values; long text or bytes are sent as (MAX).</summary>
    Private Shared Sub FitColumns(cols As List(Of TdsColumn), rows As List(Of Object()))
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            For Each row In rows
                Dim v = row(i)
                If v Is DBNull.Value Then Continue For
                Select Case c.Kind
                    Case TdsKind.Numeric : c.Scale = Math.Max(c.Scale, (Decimal.GetBits(CDec(v))(3) >> 16) And &HFF)
                    Case TdsKind.Text : If CStr(v).Length > 4000 Then c.IsLong = True
                    Case TdsKind.Binary : If CType(v, Byte()).Length > 8000 Then c.IsLong = True
                End Select
            Next
        Next
    End Sub

    Private Shared ReadOnly ParamOrSkip As New Regex("'(?:[^']|'')*'|""(?:[^""]|"""")*""|--[^\n]*|/\*.*?\*/|@@?[A-Za-z_][A-Za-z0-9_]*", RegexOptions.Singleline)

    ''' <summary>The @names a statement text uses, outside quotes and comments.</summary>
    Private Shared Function ParameterNames(sql As String) As List(Of String)
        Return ParamOrSkip.Matches(sql).Select(Function(m) m.Value).
            Where(Function(v) v.StartsWith("@") AndAlso Not v.StartsWith("@@")).
            Distinct(StringComparer.OrdinalIgnoreCase).ToList()
    End Function

    Private Shared Function ErrorText(ex As Exception) As String
        Dim pgEx = TryCast(ex, PostgresException)
        If pgEx IsNot Nothing Then Return pgEx.MessageText
        Return ex.Message
    End Function

    Private Shared Function Shorten(value As String) As String
        If value Is Nothing Then Return "NULL"
        Return If(value.Length > 80, value.Substring(0, 80) & "...", value)
    End Function

    Private Shared Sub Log(line As String)
        If Program.Verbose Then Console.Error.WriteLine(line)
    End Sub

    ' ---- RPC parameters ----

    Private Shared ReadOnly Windows1252 As Encoding = GetWindows1252()

    Private Shared Function GetWindows1252() As Encoding
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Return Encoding.GetEncoding(1252)
    End Function

    Private Shared Function ReadParam(r As TdsReader) As TdsParam
        Dim p As New TdsParam()
        p.Name = r.Ucs2(r.U8())
        ' The by-reference and default-value flags are discarded, so an output parameter is
        ' treated as a plain input value here.
        r.U8() ' status flags (by reference, default value)
        p.Value = ReadValue(r)
        Return p
    End Function

    ''' <summary>Reads a TYPE_INFO and the value after it, giving the value as PostgreSQL text.</summary>
    Private Shared Function ReadValue(r As TdsReader) As String
        Dim inv = CultureInfo.InvariantCulture
        Dim type = r.U8()
        Select Case type
            Case &H1F : Return Nothing                                       ' NULL
            Case &H30 : Return r.U8().ToString(inv)                          ' tinyint
            Case &H32 : Return If(r.U8() <> 0, "1", "0")                     ' bit
            Case &H34 : Return BitConverter.ToInt16(r.Bytes(2), 0).ToString(inv)
            Case &H38 : Return r.I32().ToString(inv)
            Case &H7F : Return BitConverter.ToInt64(r.Bytes(8), 0).ToString(inv)
            Case &H3B : Return Fixed(&H6D, r.Bytes(4))                       ' real
            Case &H3E : Return Fixed(&H6D, r.Bytes(8))                       ' float
            Case &H3A : Return Fixed(&H6F, r.Bytes(4))                       ' smalldatetime
            Case &H3D : Return Fixed(&H6F, r.Bytes(8))                       ' datetime
            Case &H7A : Return Fixed(&H6E, r.Bytes(4))                       ' smallmoney
            Case &H3C : Return Fixed(&H6E, r.Bytes(8))                       ' money
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24                          ' INTN BITN FLTN MONEYN DATETIMN GUID
                r.U8()
                Dim n = r.U8()
                Return If(n = 0, Nothing, Fixed(type, r.Bytes(n)))
            Case &H6A, &H6C                                                  ' decimal, numeric
                r.U8() : r.U8()
                Dim scale = r.U8()
                Dim n = r.U8()
                If n = 0 Then Return Nothing
                Dim bytes = r.Bytes(n)
                Dim magnitude = New Numerics.BigInteger(bytes.Skip(1).Concat({CByte(0)}).ToArray())
                Dim digits = magnitude.ToString(inv).PadLeft(scale + 1, "0"c)
                If scale > 0 Then digits = digits.Insert(digits.Length - scale, ".")
                Return If(bytes(0) = 0, "-", "") & digits
            Case &H28                                                        ' date
                Dim n = r.U8()
                Return If(n = 0, Nothing, DateOf(r.Bytes(3), 0).ToString("yyyy-MM-dd", inv))
            Case &H29, &H2A, &H2B                                            ' time, datetime2, datetimeoffset
                Dim scale = r.U8()
                Dim n = r.U8()
                If n = 0 Then Return Nothing
                Dim bytes = r.Bytes(n)
                Dim timeLength = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim units = 0L
                For k = timeLength - 1 To 0 Step -1
                    units = (units << 8) Or bytes(k)
                Next
                Dim time = TimeSpan.FromTicks(units * CLng(Math.Pow(10, 7 - scale)))
                If type = &H29 Then Return time.ToString("hh\:mm\:ss\.fffffff", inv)
                Dim stamp = DateOf(bytes, timeLength) + time
                If type = &H2A Then Return stamp.ToString("yyyy-MM-dd HH:mm:ss.fffffff", inv)
                Dim offset = TimeSpan.FromMinutes(BitConverter.ToInt16(bytes, timeLength + 3))
                Return New DateTimeOffset(stamp, TimeSpan.Zero).ToOffset(offset).ToString("yyyy-MM-dd HH:mm:ss.fffffffzzz", inv)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD                          ' nvarchar nchar varchar char varbinary binary
                Dim maxLength = r.U16()
                Dim isText = type <> &HA5 AndAlso type <> &HAD
                If isText Then r.Bytes(5) ' collation
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    bytes = ReadPlp(r)
                Else
                    Dim n = r.U16()
                    bytes = If(n = &HFFFF, Nothing, r.Bytes(n))
                End If
                Return Decode(type, bytes)
            Case &H63, &H23, &H22                                            ' ntext text image
                r.I32()
                If type <> &H22 Then r.Bytes(5)
                Dim n = r.I32()
                Return Decode(type, If(n < 0, Nothing, r.Bytes(n)))
            Case &HF1                                                        ' xml
                If r.U8() <> 0 Then r.Ucs2(r.U8()) : r.Ucs2(r.U8()) : r.Ucs2(r.U16())
                Return Decode(&HE7, ReadPlp(r))
            Case Else
                Throw New NotSupportedException($"The stand-in does not support parameters of TDS type 0x{type:X2}.")
        End Select
    End Function

    Private Shared Function ReadPlp(r As TdsReader) As Byte()
        Dim total = BitConverter.ToUInt64(r.Bytes(8), 0)
        If total = UInt64.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk = r.I32()
            If chunk = 0 Then Exit Do
            data.Write(r.Bytes(chunk), 0, chunk)
        Loop
        Return data.ToArray()
    End Function

    Private Shared Function Decode(type As Byte, bytes As Byte()) As String
        If bytes Is Nothing Then Return Nothing
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(bytes)
            Case &HA7, &HAF, &H23 : Return Windows1252.GetString(bytes)
            Case Else : Return "\x" & Convert.ToHexString(bytes) ' bytea input
        End Select
    End Function

    ''' <summary>A fixed-length value of an INTN, BITN, FLTN, MONEYN, DATETIMN or GUID type, by its length.</summary>
    Private Shared Function Fixed(type As Byte, b As Byte()) As String
        Dim inv = CultureInfo.InvariantCulture
        Select Case type
            Case &H26
                Select Case b.Length
                    Case 1 : Return b(0).ToString(inv)
                    Case 2 : Return BitConverter.ToInt16(b, 0).ToString(inv)
                    Case 4 : Return BitConverter.ToInt32(b, 0).ToString(inv)
                    Case Else : Return BitConverter.ToInt64(b, 0).ToString(inv)
                End Select
            Case &H68 : Return If(b(0) <> 0, "1", "0")
            Case &H6D : Return If(b.Length = 4, BitConverter.ToSingle(b, 0).ToString("R", inv), BitConverter.ToDouble(b, 0).ToString("R", inv))
            Case &H6E
                Dim units = If(b.Length = 4, CLng(BitConverter.ToInt32(b, 0)),
                               (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4))
                Return (units / 10000D).ToString(inv)
            Case &H6F
                Dim stamp As Date
                If b.Length = 4 Then
                    stamp = New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Else
                    stamp = New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).
                        AddTicks(CLng(Math.Round(BitConverter.ToUInt32(b, 4) * (TimeSpan.TicksPerSecond / 300.0) / 10000)) * 10000)
                End If
                Return stamp.ToString("yyyy-MM-dd HH:mm:ss.fff", inv)
            Case Else : Return New Guid(b).ToString()
        End Select
    End Function

    Private Shared Function DateOf(b As Byte(), at As Integer) As Date
        Return New Date(1, 1, 1).AddDays(b(at) Or (CInt(b(at + 1)) << 8) Or (CInt(b(at + 2)) << 16))
    End Function
End Class
