' Test stand-in for SQL Server (not the real thing): the byte-level half of its TDS protocol.
' TdsReader reads a client message (little-endian numbers, UCS-2 text); TdsWriter builds the
' server's token stream (LOGINACK, ENVCHANGE, COLMETADATA, ROW, DONE, ERROR, RETURNSTATUS).
Imports System.Globalization
Imports System.IO
Imports System.Numerics
Imports System.Text

Friend NotInheritable Class TdsReader
    Private ReadOnly data As Byte()
    Public Pos As Integer

    Public Sub New(bytes As Byte(), Optional start As Integer = 0)
        data = bytes
        Pos = start
    End Sub

    Public ReadOnly Property Remaining As Integer
        Get
            Return data.Length - Pos
        End Get
    End Property

    Public Function Peek() As Byte
        Return data(Pos)
    End Function

    Public Function U8() As Byte
        Pos += 1
        Return data(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return data(Pos - 2) Or (CInt(data(Pos - 1)) << 8)
    End Function

    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(data, Pos - 4)
    End Function

    Public Function Bytes(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(data, Pos, result, 0, count)
        Pos += count
        Return result
    End Function

    Public Function Ucs2(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(data, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function

    ''' <summary>Skips ALL_HEADERS (transaction descriptor etc.) at the start of a request.</summary>
    Public Sub SkipAllHeaders()
        If Remaining < 4 Then Return
        Dim total = BitConverter.ToInt32(data, Pos)
        If total >= 4 AndAlso total <= Remaining Then Pos += total
    End Sub
End Class

Friend Enum TdsKind
    Int
    Bit
    DateTime
    Time
    Numeric
    Float
    Guid
    Text
    Binary
End Enum

''' <summary>A result column: its name as the client sees it and how its values are sent.</summary>
Friend NotInheritable Class TdsColumn
    Public Name As String
    Public Kind As TdsKind
    Public Size As Integer      ' bytes of Int/Float
    Public Scale As Integer     ' of Numeric
    Public IsLong As Boolean    ' Text/Binary over 8000 bytes: sent as (MAX), in PLP chunks
End Class

Friend NotInheritable Class TdsWriter
    Public Const TOKEN_DONE As Byte = &HFD, TOKEN_DONEPROC As Byte = &HFE, TOKEN_DONEINPROC As Byte = &HFF
    Public Const DONE_MORE As Integer = 1, DONE_ERROR As Integer = 2, DONE_COUNT As Integer = &H10, DONE_ATTN As Integer = &H20

    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case- and accent-insensitive flags, sort id 52.
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly buf As New MemoryStream()
    Private lastDoneStatusAt As Integer = -1

    Public ReadOnly Property Length As Integer
        Get
            Return CInt(buf.Length)
        End Get
    End Property

    Public Function ToArray() As Byte()
        Return buf.ToArray()
    End Function

    Public Sub B(v As Integer)
        buf.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub

    Public Sub I32(v As Integer)
        Raw(BitConverter.GetBytes(v))
    End Sub

    Public Sub I64(v As Long)
        Raw(BitConverter.GetBytes(v))
    End Sub

    Public Sub Raw(bytes As Byte())
        buf.Write(bytes, 0, bytes.Length)
    End Sub

    Private Sub BVarChar(s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        B(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub Token(type As Byte)
        lastDoneStatusAt = -1
        B(type)
    End Sub

    ' ---- tokens ----

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Token(&HE3)
        U16(3 + 2 * (newValue.Length + oldValue.Length))
        B(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Public Sub EnvChangeBinary(type As Integer, newValue As Byte(), oldValue As Byte())
        Token(&HE3)
        U16(3 + newValue.Length + oldValue.Length)
        B(type) : B(newValue.Length) : Raw(newValue) : B(oldValue.Length) : Raw(oldValue)
    End Sub

    Public Sub LoginAck(tdsVersion As UInteger, progName As String)
        Token(&HAD)
        U16(1 + 4 + 1 + 2 * progName.Length + 4)
        B(1) ' SQL_TSQL
        B(CInt(tdsVersion >> 24)) : B(CInt(tdsVersion >> 16)) : B(CInt(tdsVersion >> 8)) : B(CInt(tdsVersion)) ' big-endian
        BVarChar(progName)
        ' The server version is always reported as 15.0.2000 whatever the client sent, whereas SQL
        ' Server reports its actual build.
        B(15) : B(0) : B(&H7) : B(&HD0) ' version 15.0.2000
    End Sub

    Public Sub [Error](number As Integer, severity As Integer, message As String, Optional procName As String = "")
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Dim server = "SqlServerStandIn"
        Token(&HAA)
        U16(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 2 * Math.Min(255, procName.Length) + 4)
        I32(number) : B(1) : B(severity)
        U16(message.Length) : Raw(Encoding.Unicode.GetBytes(message))
        BVarChar(server) : BVarChar(procName)
        I32(1)
    End Sub

    Public Sub ReturnStatus(value As Integer)
        Token(&H79)
        I32(value)
    End Sub

    ''' <summary>DONE, DONEPROC or DONEINPROC; remembers where its status is, see EndBatch.</summary>
    Public Sub Done(type As Byte, status As Integer, curCmd As Integer, rowCount As Long)
        Token(type)
        lastDoneStatusAt = CInt(buf.Length)
        U16(status) : U16(curCmd) : I64(rowCount)
    End Sub

    ''' <summary>Makes the batch's last DONE the final one (clears DONE_MORE), or adds a final DONE.</summary>
    Public Sub EndBatch()
        If lastDoneStatusAt >= 0 Then
            buf.GetBuffer()(lastDoneStatusAt) = buf.GetBuffer()(lastDoneStatusAt) And CByte(&HFE)
        Else
            Done(TOKEN_DONE, 0, 0, 0)
        End If
    End Sub

    Public Sub ColMetadata(cols As List(Of TdsColumn))
        Token(&H81)
        U16(cols.Count)
        For Each c In cols
            I32(0)    ' user type
            ' Every column is declared nullable, with updatability unknown and user type 0,
            ' whereas SQL Server reports each column's own nullability and updatability.
            U16(&H9)  ' nullable, updatable: unknown
            Select Case c.Kind
                Case TdsKind.Int : B(&H26) : B(c.Size)
                Case TdsKind.Bit : B(&H68) : B(1)
                ' Every date or time-stamp column goes out as an 8-byte datetime, and below it
                ' every numeric column claims precision 38, every text column nvarchar with the
                ' Latin1 collation, whereas SQL Server sends each column's declared type,
                ' precision and collation.
                Case TdsKind.DateTime : B(&H6F) : B(8)
                Case TdsKind.Time : B(&H29) : B(7)
                Case TdsKind.Numeric : B(&H6C) : B(17) : B(38) : B(c.Scale)
                Case TdsKind.Float : B(&H6D) : B(c.Size)
                Case TdsKind.Guid : B(&H24) : B(16)
                Case TdsKind.Text : B(&HE7) : U16(If(c.IsLong, &HFFFF, 8000)) : Raw(Collation)
                Case TdsKind.Binary : B(&HA5) : U16(If(c.IsLong, &HFFFF, 8000))
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    Public Sub Row(cols As List(Of TdsColumn), values As Object())
        Token(&HD1)
        For i = 0 To cols.Count - 1
            Value(cols(i), values(i))
        Next
    End Sub

    Private Sub Value(c As TdsColumn, v As Object)
        If v Is Nothing OrElse TypeOf v Is DBNull Then
            Select Case c.Kind
                Case TdsKind.Text, TdsKind.Binary
                    If c.IsLong Then I64(-1) Else U16(&HFFFF)
                Case Else
                    B(0)
            End Select
            Return
        End If
        Select Case c.Kind
            Case TdsKind.Int
                B(c.Size)
                Dim n = Convert.ToInt64(v)
                For k = 0 To c.Size - 1
                    B(CInt((n >> (8 * k)) And &HFF))
                Next
            Case TdsKind.Bit
                B(1) : B(If(CBool(v), 1, 0))
            Case TdsKind.DateTime
                Dim d = CDate(v)
                Dim days = (d.Date - New Date(1900, 1, 1)).Days
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If ticks >= 300L * 86400 Then days += 1 : ticks = 0
                B(8) : I32(days) : I32(CInt(ticks))
            Case TdsKind.Time
                Dim t As TimeSpan = CType(v, TimeSpan)
                Dim ticks = t.Ticks Mod TimeSpan.TicksPerDay
                If ticks < 0 Then ticks += TimeSpan.TicksPerDay
                B(5)
                For k = 0 To 4
                    B(CInt((ticks >> (8 * k)) And &HFF))
                Next
            Case TdsKind.Numeric
                Dim d = CDec(v)
                Dim bits = Decimal.GetBits(d)
                Dim scale = (bits(3) >> 16) And &HFF
                Dim n = (New BigInteger(bits(2) And &HFFFFFFFFL) << 64) Or (New BigInteger(bits(1) And &HFFFFFFFFL) << 32) Or New BigInteger(bits(0) And &HFFFFFFFFL)
                n *= BigInteger.Pow(10, Math.Max(0, c.Scale - scale))
                B(17) : B(If(d < 0, 0, 1))
                Dim mag = n.ToByteArray()
                For k = 0 To 15
                    B(If(k < mag.Length, mag(k), 0))
                Next
            Case TdsKind.Float
                B(c.Size)
                If c.Size = 4 Then Raw(BitConverter.GetBytes(CSng(v))) Else Raw(BitConverter.GetBytes(CDbl(v)))
            Case TdsKind.Guid
                B(16) : Raw(CType(v, Guid).ToByteArray())
            Case TdsKind.Text, TdsKind.Binary
                Dim bytes = If(c.Kind = TdsKind.Text, Encoding.Unicode.GetBytes(CStr(v)), CType(v, Byte()))
                If c.IsLong Then
                    I64(bytes.Length)
                    If bytes.Length > 0 Then I32(bytes.Length) : Raw(bytes)
                    I32(0)
                Else
                    U16(bytes.Length) : Raw(bytes)
                End If
        End Select
    End Sub
End Class
