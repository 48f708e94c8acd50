' Stands in for Microsoft SQL Server: the TDS 7.4 protocol as System.Data.SqlClient uses it (PRELOGIN without
' encryption, LOGIN7 with a SQL login, SQL batch, RPC sp_executesql with typed parameters, attention, and the
' transaction manager's begin, commit and rollback).
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

' One client connection; requests are answered one after another.
Class Session
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private PacketSize As Integer = 4096
    Private PacketId As Byte
    Private InTransaction As Boolean

    Sub New(c As TcpClient)
        Client = c
        Net = c.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                Dim w As New TokenWriter
                Select Case type
                    Case &H12 : w.Raw(Prelogin())
                    Case &H10 : Login(msg, w)
                    Case 1, 3
                        ' A reset-connection flag only rolls back an open transaction and
                        ' acknowledges the reset, whereas SQL Server's reset also clears other
                        ' session state such as temporary tables and SET options.
                        If (status And &H18) <> 0 Then EndTransaction("ROLLBACK") : w.EnvChangeBytes(18, {}, {}) ' reset connection acknowledged
                        Dim pos = BitConverter.ToInt32(msg, 0)                      ' skip ALL_HEADERS
                        If type = 1 Then
                            Program.Execute(Encoding.Unicode.GetString(msg, pos, msg.Length - pos), New Dictionary(Of String, Object), w, False)
                        Else
                            Rpc(msg, pos, w)
                        End If
                    ' Attention is only answered with a DONE carrying the ATTN bit, and nothing is
                    ' cancelled because each request is answered in full before the next is read;
                    ' SQL Server instead stops the request that is running.
                    Case 6 : w.Done(&HFD, &H20, 0, 0)                               ' attention: DONE with ATTN
                    Case 14 : Transaction(BitConverter.ToUInt16(msg, BitConverter.ToInt32(msg, 0)), w)
                    Case Else
                        w.ErrorToken(50002, "Unsupported TDS packet type " & type) : w.Done(&HFD, 2, 0, 0)
                End Select
                Send(4, w.ToArray())
                If type = &H10 Then PacketSize = w.NewPacketSize
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            EndTransaction("ROLLBACK")
            Client.Close()
        End Try
    End Sub

    ' Transaction manager request 5 (begin), 7 (commit) or 8 (rollback). From begin to its end this session holds the
    ' database lock, so other sessions wait, and the one SQLite connection runs the transaction.
    Private Sub Transaction(request As UShort, w As TokenWriter)
        ' Every transaction gets the same descriptor 1, whereas SQL Server hands out a distinct
        ' descriptor for each transaction.
        Dim id = BitConverter.GetBytes(1L)
        Select Case request
            Case 5
                Threading.Monitor.Enter(Program.DbLock)
                InTransaction = True
                RunPlain("BEGIN")
                w.EnvChangeBytes(8, id, {})
            Case 7, 8
                EndTransaction(If(request = 7, "COMMIT", "ROLLBACK"))
                w.EnvChangeBytes(CByte(If(request = 7, 9, 10)), {}, id)
            Case Else
                w.ErrorToken(50002, "Unsupported transaction request " & request)
        End Select
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub EndTransaction(sql As String)
        If Not InTransaction Then Return
        InTransaction = False
        Try
            RunPlain(sql)
        Finally
            Threading.Monitor.Exit(Program.DbLock)
        End Try
    End Sub

    Private Shared Sub RunPlain(sql As String)
        Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, Program.Db)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function ReadExact(n As Integer) As Byte()
        Dim buf(n - 1) As Byte, got = 0
        While got < n
            Dim k = Net.Read(buf, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return buf
    End Function

    ' A whole message: packets are joined until the one marked end-of-message.
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            type = h(0) : status = h(1)
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body = ReadExact(len - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (status And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    ' Sends a message split into packets of the negotiated size.
    Private Sub Send(type As Byte, data() As Byte)
        Dim room = PacketSize - 8, off = 0
        Do
            Dim n = Math.Min(room, data.Length - off)
            Dim last = off + n >= data.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = type : pkt(1) = If(last, CByte(1), CByte(0))
            pkt(2) = CByte((n + 8) >> 8) : pkt(3) = CByte((n + 8) And &HFF)
            PacketId = CByte((PacketId + 1) And &HFF) : pkt(6) = PacketId
            Buffer.BlockCopy(data, off, pkt, 8, n)
            Net.Write(pkt, 0, pkt.Length)
            off += n
            If last Then Exit Do
        Loop
    End Sub

    ' PRELOGIN answer: version 11.0.2100, encryption not supported, no instance, no MARS.
    Private Function Prelogin() As Byte()
        Dim data As Byte()() = {New Byte() {11, 0, 8, &H34, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim ms As New MemoryStream
        Dim off = data.Length * 5 + 1
        For i = 0 To data.Length - 1
            ms.WriteByte(CByte(i)) : ms.WriteByte(CByte(off >> 8)) : ms.WriteByte(CByte(off And &HFF))
            ms.WriteByte(0) : ms.WriteByte(CByte(data(i).Length))
            off += data(i).Length
        Next
        ms.WriteByte(&HFF)
        For Each d In data : ms.Write(d, 0, d.Length) : Next
        Return ms.ToArray()
    End Function

    ' LOGIN7: any user and password are accepted.
    Private Sub Login(msg() As Byte, w As TokenWriter)
        Dim size = BitConverter.ToInt32(msg, 8)
        w.NewPacketSize = If(size = 0, 4096, Math.Max(512, Math.Min(32767, size)))
        ' The requested database is echoed back without any check that it exists, whereas SQL
        ' Server fails the login for a database it cannot open.
        Dim db = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), BitConverter.ToUInt16(msg, 70) * 2)
        If db = "" Then db = "master"
        w.EnvChange(1, db, "master")
        w.EnvChange(2, "us_english", "")
        w.EnvChangeBytes(7, TokenWriter.Collation, {})
        w.LoginAck()
        w.EnvChange(4, w.NewPacketSize.ToString(CultureInfo.InvariantCulture), "4096")
        w.Done(&HFD, 0, 0, 0)
    End Sub

    ' RPC: only sp_executesql (by name or ProcID 10): @stmt, @params, then the named parameters.
    Private Sub Rpc(msg() As Byte, pos As Integer, w As TokenWriter)
        Dim nameLen = BitConverter.ToUInt16(msg, pos) : pos += 2
        Dim proc As String
        If nameLen = &HFFFF Then
            proc = If(BitConverter.ToUInt16(msg, pos) = 10, "sp_executesql", "#" & BitConverter.ToUInt16(msg, pos)) : pos += 2
        Else
            proc = Encoding.Unicode.GetString(msg, pos, nameLen * 2) : pos += nameLen * 2
        End If
        pos += 2 ' option flags
        If Not proc.ToLowerInvariant().EndsWith("sp_executesql") Then
            w.ErrorToken(2812, "Could not find stored procedure '" & proc & "'.") : w.Done(&HFE, 2, 0, 0)
            Return
        End If
        Dim values As New List(Of Object), names As New List(Of String)
        Try
            While pos < msg.Length AndAlso msg(pos) <> &HFF AndAlso msg(pos) <> &H80
                Dim n = msg(pos) : pos += 1
                names.Add(Encoding.Unicode.GetString(msg, pos, n * 2).ToLowerInvariant()) : pos += n * 2
                pos += 1 ' status flags
                values.Add(ReadValue(msg, pos))
            End While
        Catch ex As Exception
            w.ErrorToken(50003, ex.Message) : w.Done(&HFE, 2, 0, 0)
            Return
        End Try
        Dim prms As New Dictionary(Of String, Object)
        For i = 2 To values.Count - 1
            prms(If(names(i).StartsWith("@"), names(i), "@" & names(i))) = values(i)
        Next
        Program.Execute(CStr(values(0)), prms, w, True)
    End Sub

    Private Shared Function LE(b() As Byte, pos As Integer, n As Integer) As ULong
        Dim v As ULong = 0
        For i = n - 1 To 0 Step -1 : v = (v << 8) Or b(pos + i) : Next
        Return v
    End Function

    Private Shared Function Ansi() As Encoding
        Try
            Return Encoding.GetEncoding(1252)
        Catch ex As Exception
            Return Encoding.GetEncoding(28591)
        End Try
    End Function

    ' One parameter's TYPE_INFO and value; DBNull for NULL.
    Private Shared Function ReadValue(b() As Byte, ByRef p As Integer) As Object
        Dim t = b(p) : p += 1
        Select Case t
            Case &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3C, &H7A, &H3D, &H3A    ' fixed-length types
                Dim n = If(t = &H30 OrElse t = &H32, 1, If(t = &H34, 2, If(t = &H38 OrElse t = &H3B OrElse t = &H7A OrElse t = &H3A, 4, 8)))
                Dim v = FixedValue(t, b, p, n) : p += n : Return v
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24                                  ' INTN BITN FLTN MONEYN DATETIMN GUID
                p += 1
                Dim n = b(p) : p += 1
                If n = 0 Then Return DBNull.Value
                Dim v As Object
                Select Case t
                    Case &H26 : v = FixedValue(If(n = 1, &H30, If(n = 2, &H34, If(n = 4, &H38, &H7F))), b, p, n)
                    Case &H68 : v = FixedValue(&H32, b, p, n)
                    Case &H6D : v = FixedValue(If(n = 4, &H3B, &H3E), b, p, n)
                    Case &H6E : v = FixedValue(If(n = 4, &H7A, &H3C), b, p, n)
                    Case &H6F : v = FixedValue(If(n = 4, &H3A, &H3D), b, p, n)
                    Case Else : Dim g(15) As Byte : Buffer.BlockCopy(b, p, g, 0, 16) : v = New Guid(g)
                End Select
                p += n : Return v
            Case &H6A, &H6C                                                          ' DECIMALN NUMERICN
                Dim scale = b(p + 2) : p += 3
                Dim n = b(p) : p += 1
                If n = 0 Then Return DBNull.Value
                Dim neg = b(p) = 0
                Dim ints(3) As Integer
                For i = 0 To (n - 1) \ 4 - 1 : ints(i) = BitConverter.ToInt32(b, p + 1 + i * 4) : Next
                ' Decimal values whose magnitude needs the fourth 32-bit word are rejected here,
                ' while SQL Server accepts decimals up to precision 38.
                If ints(3) <> 0 Then Throw New OverflowException("Decimal parameter too large.")
                p += n
                Return New Decimal(ints(0), ints(1), ints(2), neg, scale)
            Case &H28                                                                ' DATEN
                Dim n = b(p) : p += 1
                If n = 0 Then Return DBNull.Value
                p += 3 : Return New DateTime(1, 1, 1).AddDays(CDbl(LE(b, p - 3, 3)))
            Case &H2A                                                                ' DATETIME2N
                Dim scale = b(p) : p += 1
                Dim n = b(p) : p += 1
                If n = 0 Then Return DBNull.Value
                Dim ticks = CLng(LE(b, p, n - 3)) * CLng(Math.Pow(10, 7 - scale))
                Dim d = New DateTime(1, 1, 1).AddDays(CDbl(LE(b, p + n - 3, 3))).AddTicks(ticks)
                p += n : Return d
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD                                  ' (n)(var)char, (var)binary
                Dim maxLen = BitConverter.ToUInt16(b, p) : p += 2
                ' The parameter's collation is skipped and non-Unicode text is always decoded as
                ' code page 1252 or Latin-1, whereas SQL Server decodes it by the collation that
                ' was sent.
                If t <> &HA5 AndAlso t <> &HAD Then p += 5 ' collation
                Dim data() As Byte
                If maxLen = &HFFFF Then
                    data = ReadPlp(b, p)
                Else
                    Dim n = BitConverter.ToUInt16(b, p) : p += 2
                    If n = &HFFFF Then Return DBNull.Value
                    data = New Byte(n - 1) {} : Buffer.BlockCopy(b, p, data, 0, n) : p += n
                End If
                If data Is Nothing Then Return DBNull.Value
                If t = &HE7 OrElse t = &HEF Then Return Encoding.Unicode.GetString(data)
                If t = &HA7 OrElse t = &HAF Then Return Ansi().GetString(data)
                Return data
            Case &H23, &H63, &H22                                                    ' TEXT NTEXT IMAGE
                p += 4
                If t <> &H22 Then p += 5
                Dim n = BitConverter.ToInt32(b, p) : p += 4
                If n = -1 Then Return DBNull.Value
                Dim data(n - 1) As Byte : Buffer.BlockCopy(b, p, data, 0, n) : p += n
                Return If(t = &H63, CObj(Encoding.Unicode.GetString(data)), If(t = &H23, CObj(Ansi().GetString(data)), data))
            Case Else
                ' Parameter types outside this list, such as time, datetimeoffset or xml, are
                ' refused, although SQL Server accepts them as sp_executesql parameters.
                Throw New NotSupportedException("Parameter type 0x" & t.ToString("X2") & " is not supported.")
        End Select
    End Function

    Private Shared Function ReadPlp(b() As Byte, ByRef p As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(b, p) : p += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = BitConverter.ToInt32(b, p) : p += 4
            If n = 0 Then Exit Do
            ms.Write(b, p, n) : p += n
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function FixedValue(t As Byte, b() As Byte, p As Integer, n As Integer) As Object
        Select Case t
            Case &H30 : Return CInt(b(p))
            Case &H32 : Return b(p) <> 0
            Case &H34 : Return CInt(BitConverter.ToInt16(b, p))
            Case &H38 : Return BitConverter.ToInt32(b, p)
            Case &H7F : Return BitConverter.ToInt64(b, p)
            Case &H3B : Return CDbl(BitConverter.ToSingle(b, p))
            Case &H3E : Return BitConverter.ToDouble(b, p)
            Case &H3C : Return CDec((CLng(BitConverter.ToInt32(b, p)) << 32) Or BitConverter.ToUInt32(b, p + 4)) / 10000D
            Case &H7A : Return CDec(BitConverter.ToInt32(b, p)) / 10000D
            Case &H3D : Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, p)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, p + 4) * 10 / 3.0))
            Case Else : Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, p)).AddMinutes(BitConverter.ToUInt16(b, p + 2))
        End Select
    End Function
End Class

' Builds the token stream of one response.
Class TokenWriter
    Friend Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}    ' Latin1_General_CI_AS
    Private ReadOnly Ms As New MemoryStream
    Private ReadOnly W As New BinaryWriter(Ms, Encoding.Unicode)
    Friend NewPacketSize As Integer = 4096
    Friend LastDone As Long = -1

    Function ToArray() As Byte()
        W.Flush() : Return Ms.ToArray()
    End Function

    Sub Raw(b() As Byte)
        W.Write(b)
    End Sub

    ReadOnly Property Length As Long
        Get
            W.Flush() : Return Ms.Length
        End Get
    End Property

    Sub Truncate(len As Long)
        W.Flush() : Ms.SetLength(len) : Ms.Position = len
        If LastDone >= len Then LastDone = -1
    End Sub

    Private Sub BVarchar(s As String)
        W.Write(CByte(s.Length)) : W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        W.Write(CByte(&HE3)) : W.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        W.Write(type) : BVarchar(newValue) : BVarchar(oldValue)
    End Sub

    Sub EnvChangeBytes(type As Byte, newValue() As Byte, oldValue() As Byte)
        W.Write(CByte(&HE3)) : W.Write(CUShort(3 + newValue.Length + oldValue.Length))
        W.Write(type) : W.Write(CByte(newValue.Length)) : W.Write(newValue) : W.Write(CByte(oldValue.Length)) : W.Write(oldValue)
    End Sub

    Sub LoginAck()
        Const name = "Microsoft SQL Server"
        W.Write(CByte(&HAD)) : W.Write(CUShort(1 + 4 + 1 + 2 * name.Length + 4))
        W.Write(CByte(1)) : W.Write(New Byte() {&H74, 0, 0, 4}) : BVarchar(name) : W.Write(New Byte() {11, 0, 8, &H34})
    End Sub

    Sub Done(token As Byte, status As UShort, curCmd As UShort, count As Long)
        W.Flush() : LastDone = Ms.Position
        W.Write(token) : W.Write(status) : W.Write(curCmd) : W.Write(count)
    End Sub

    ' The last DONE of a batch ends the response: clear its "more" bit.
    Sub EndLastDone()
        W.Flush()
        Dim b = Ms.GetBuffer()
        b(CInt(LastDone) + 1) = CByte(b(CInt(LastDone) + 1) And &HFE)
    End Sub

    Sub ReturnStatus(value As Integer)
        W.Write(CByte(&H79)) : W.Write(value)
    End Sub

    Sub ErrorToken(number As Integer, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Const server = "SqlServerStandIn"
        W.Write(CByte(&HAA)) : W.Write(CUShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4))
        ' Every error goes out with state 1, severity 16 and line number 1, whereas SQL Server
        ' reports the actual state, severity and line.
        W.Write(number) : W.Write(CByte(1)) : W.Write(CByte(16))
        W.Write(CUShort(message.Length)) : W.Write(Encoding.Unicode.GetBytes(message))
        BVarchar(server) : BVarchar("") : W.Write(1)
    End Sub

    Sub ColMetadata(cols As List(Of Program.Col))
        W.Write(CByte(&H81)) : W.Write(CUShort(cols.Count))
        For Each c In cols
            ' Every column is flagged nullable, whereas SQL Server reports each column's real
            ' nullability.
            W.Write(0) : W.Write(CUShort(1)) ' user type, flags: nullable
            Select Case c.Kind
                Case "S"c : W.Write(CByte(&HE7)) : W.Write(CUShort(c.MaxLen)) : W.Write(Collation)
                Case "D"c : W.Write(CByte(&H6A)) : W.Write(CByte(17)) : W.Write(c.Prec) : W.Write(c.Scale)
                Case "I"c : W.Write(CByte(&H26)) : W.Write(CByte(4))
                Case "L"c : W.Write(CByte(&H26)) : W.Write(CByte(8))
                Case "F"c : W.Write(CByte(&H6D)) : W.Write(CByte(8))
                Case Else : W.Write(CByte(&HA5)) : W.Write(CUShort(&HFFFF))
            End Select
            BVarchar(c.Name)
        Next
    End Sub

    Sub Row(cols As List(Of Program.Col), values() As Object)
        W.Write(CByte(&HD1))
        For i = 0 To cols.Count - 1
            Dim v = values(i), isNull = TypeOf v Is DBNull
            Select Case cols(i).Kind
                Case "S"c
                    If isNull Then W.Write(CUShort(&HFFFF)) Else Dim s = Encoding.Unicode.GetBytes(CStr(v)) : W.Write(CUShort(s.Length)) : W.Write(s)
                Case "D"c
                    If isNull Then W.Write(CByte(0)) : Continue For
                    Dim m = Decimal.Truncate(Math.Round(CDec(v), cols(i).Scale, MidpointRounding.AwayFromZero) * CDec(Math.Pow(10, cols(i).Scale)))
                    Dim bits = Decimal.GetBits(m)
                    W.Write(CByte(17)) : W.Write(If(m < 0, CByte(0), CByte(1))) : W.Write(bits(0)) : W.Write(bits(1)) : W.Write(bits(2)) : W.Write(0)
                Case "I"c
                    If isNull Then W.Write(CByte(0)) Else W.Write(CByte(4)) : W.Write(CInt(v))
                Case "L"c
                    If isNull Then W.Write(CByte(0)) Else W.Write(CByte(8)) : W.Write(CLng(v))
                Case "F"c
                    If isNull Then W.Write(CByte(0)) Else W.Write(CByte(8)) : W.Write(CDbl(v))
                Case Else
                    If isNull Then W.Write(ULong.MaxValue) : Continue For
                    Dim d = DirectCast(v, Byte())
                    W.Write(CULng(d.Length))
                    If d.Length > 0 Then W.Write(d.Length) : W.Write(d)
                    W.Write(0)
            End Select
        Next
    End Sub
End Class
