' Stand-in for SQL Server: the TDS 7.x wire protocol, as much of it as System.Data.SqlClient uses.
' Development and test aid only; this is not the real product.
Option Strict On

Public Class Tds
    ' packet types
    Private Const PktSqlBatch As Byte = 1, PktRpc As Byte = 3, PktReply As Byte = 4, PktAttention As Byte = 6
    Private Const PktLogin7 As Byte = 16, PktPrelogin As Byte = 18
    ' DONE status bits
    Private Const DoneFinal As UShort = 0, DoneMore As UShort = 1, DoneError As UShort = 2, DoneCount As UShort = &H10, DoneAttn As UShort = &H20
    ' SQL_Latin1_General_CP1_CI_AS
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Epoch1900 As New Date(1900, 1, 1)

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _engine As SqlEngine
    Private _packetSize As Integer = 4096
    Private _database As String = "BELVIBEX"

    Public Sub New(client As TcpClient, engine As SqlEngine)
        _client = client
        _stream = client.GetStream()
        _engine = engine
    End Sub

    ' ---------------------------------------------------------------- main loop
    Public Sub Run()
        Try
            While True
                Dim type As Byte
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit While
                Select Case type
                    Case PktPrelogin : SendPrelogin()
                    Case PktLogin7 : HandleLogin(msg)
                    Case PktSqlBatch : HandleBatch(msg)
                    Case PktRpc : HandleRpc(msg)
                    Case PktAttention
                        ' Each request is answered in full before the next message is read, so an
                        ' attention only gets its acknowledgement and nothing is cancelled. SQL
                        ' Server cancels the request that is running.
                        Dim w As New TokenWriter : w.Done(&HFD, DoneAttn, 0, 0) : Send(w)
                    Case Else
                        Console.WriteLine("unsupported TDS packet type " & type)
                        Exit While
                End Select
            End While
        Catch ex As IOException
        Catch ex As Exception
            Console.WriteLine("connection error: " & ex.ToString())
        Finally
            _client.Close()
        End Try
    End Sub

    Private Function ReadExact(n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = _stream.Read(buf, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return buf
    End Function

    ' Reads packets up to the end of one message (status bit 1 = EOM; bit 8 = reset connection, ignored).
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim ms As New MemoryStream()
        While True
            Dim hdr = ReadExact(8)
            If hdr Is Nothing Then Return Nothing
            type = hdr(0)
            Dim len = (CInt(hdr(2)) << 8) Or hdr(3)
            If len > 8 Then
                Dim body = ReadExact(len - 8)
                If body Is Nothing Then Return Nothing
                ms.Write(body, 0, body.Length)
            End If
            If (hdr(1) And 1) <> 0 Then Exit While
        End While
        Return ms.ToArray()
    End Function

    Private Sub Send(w As TokenWriter, Optional type As Byte = PktReply)
        Dim data = w.ToArray()
        Dim max = _packetSize - 8
        Dim pos = 0, id As Byte = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = type
            pkt(1) = CByte(If(last, 1, 0))
            pkt(2) = CByte((n + 8) >> 8) : pkt(3) = CByte((n + 8) And &HFF)
            pkt(6) = id : id = CByte((id + 1) And &HFF)
            Buffer.BlockCopy(data, pos, pkt, 8, n)
            _stream.Write(pkt, 0, pkt.Length)
            pos += n
            If last Then Exit Do
        Loop
    End Sub

    ' ---------------------------------------------------------------- PRELOGIN / LOGIN7
    Private Sub SendPrelogin()
        ' options: VERSION, ENCRYPTION (NOT_SUP), INSTOPT, THREADID, MARS
        Dim opts As New List(Of Byte())
        Dim ids As Byte() = {0, 1, 2, 3, 4}
        opts.Add(New Byte() {15, 0, &H7, &HD0, 0, 0})
        ' Encryption is always answered as not supported, so a client that requires an encrypted
        ' connection cannot log in. SQL Server can negotiate TLS.
        opts.Add(New Byte() {2})
        opts.Add(New Byte() {0})
        opts.Add(New Byte() {0, 0, 0, 0})
        opts.Add(New Byte() {0})
        Dim w As New TokenWriter
        Dim offset = ids.Length * 5 + 1
        For i = 0 To ids.Length - 1
            w.B(ids(i)) : w.BE16(offset) : w.BE16(opts(i).Length)
            offset += opts(i).Length
        Next
        w.B(&HFF)
        For Each o In opts : w.Bytes(o) : Next
        Send(w)
    End Sub

    Private Sub HandleLogin(msg As Byte())
        ' Neither the user name nor the password in the LOGIN7 message is read, so any login
        ' succeeds, and the requested database is taken as given without a check that it exists.
        ' SQL Server checks both.
        Dim requested = BitConverter.ToInt32(msg, 8)
        If requested >= 512 AndAlso requested <= 32767 Then _packetSize = requested
        Dim ibDb = BitConverter.ToUInt16(msg, 68), cchDb = BitConverter.ToUInt16(msg, 70)
        If cchDb > 0 Then _database = Encoding.Unicode.GetString(msg, ibDb, cchDb * 2)
        Dim w As New TokenWriter
        w.EnvChangeString(1, _database, "master")
        w.EnvChangeBytes(7, Collation, New Byte() {})
        w.EnvChangeString(2, "us_english", "")
        ' LOGINACK
        Dim prog = "Microsoft SQL Server"
        w.B(&HAD) : w.U16(1 + 4 + 1 + prog.Length * 2 + 4)
        w.B(1) : w.Bytes(New Byte() {&H74, 0, 0, 4})
        w.BVarChar(prog)
        w.Bytes(New Byte() {15, 0, &H7, &HD0})
        w.EnvChangeString(4, _packetSize.ToString(CultureInfo.InvariantCulture), _packetSize.ToString(CultureInfo.InvariantCulture))
        w.Done(&HFD, DoneFinal, 0, 0)
        Send(w)
    End Sub

    ' ---------------------------------------------------------------- requests
    Private Shared Function SkipAllHeaders(msg As Byte()) As Integer
        If msg.Length < 4 Then Return 0
        Dim total = BitConverter.ToInt32(msg, 0)
        ' ALL_HEADERS is there from TDS 7.2 on; its length is small and at least 4.
        If total >= 4 AndAlso total <= msg.Length AndAlso total < 1000 Then Return total
        Return 0
    End Function

    Private Sub HandleBatch(msg As Byte())
        Dim p = SkipAllHeaders(msg)
        Dim sql = Encoding.Unicode.GetString(msg, p, msg.Length - p)
        Dim err As String = Nothing
        Dim results = _engine.ExecuteBatch(sql, Nothing, err)
        Dim w As New TokenWriter
        For i = 0 To results.Count - 1
            Dim more = (i < results.Count - 1) OrElse err IsNot Nothing
            WriteResult(w, results(i), &HFD, more)
        Next
        If err IsNot Nothing Then
            w.ErrorToken(err)
            w.Done(&HFD, DoneError, 0, 0)
        ElseIf results.Count = 0 Then
            w.Done(&HFD, DoneFinal, 0, 0)
        End If
        Send(w)
    End Sub

    Private Sub WriteResult(w As TokenWriter, r As StatementResult, doneToken As Byte, more As Boolean)
        If r.Columns IsNot Nothing Then
            w.ColMetadata(r.Columns)
            For Each row In r.Rows : w.Row(r.Columns, row) : Next
        End If
        Dim st = If(more, DoneMore, DoneFinal)
        If r.HasCount Then st = st Or DoneCount
        w.Done(doneToken, st, r.CurCmd, r.RowCount)
    End Sub

    Private Sub HandleRpc(msg As Byte())
        Dim rd As New TdsReader(msg, SkipAllHeaders(msg))
        Dim w As New TokenWriter
        While rd.Pos < msg.Length
            Dim nameLen = rd.U16()
            Dim procName As String
            Dim procId = 0
            If nameLen = &HFFFF Then
                procId = rd.U16() : procName = ""
            Else
                procName = rd.UcsString(nameLen)
            End If
            rd.U16() ' option flags
            Dim positional As New List(Of Object)
            Dim named As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            While rd.Pos < msg.Length AndAlso msg(rd.Pos) <> &HFF AndAlso msg(rd.Pos) <> &H80
                Dim pname = rd.UcsString(rd.B())
                ' Parameter status flags are skipped, so output parameters are never sent back as
                ' return values the way SQL Server sends them. Only the return status written
                ' below reaches the client.
                rd.B() ' status flags
                Dim v = rd.TypedValue()
                positional.Add(v)
                If pname <> "" Then
                    If Not pname.StartsWith("@") Then pname = "@" & pname
                    named(pname.ToLowerInvariant()) = v
                End If
            End While
            Dim lastProc = rd.Pos >= msg.Length
            If Not lastProc Then rd.B()
            Dim pn = procName.ToLowerInvariant().Replace("[", "").Replace("]", "")
            If pn.StartsWith("sys.") Then pn = pn.Substring(4)
            If procId = 10 OrElse pn = "sp_executesql" Then
                Dim sql = If(positional.Count > 0, Convert.ToString(positional(0), CultureInfo.InvariantCulture), "")
                named.Remove("@stmt") : named.Remove("@params")
                Dim err As String = Nothing
                Dim results = _engine.ExecuteBatch(sql, named, err)
                For Each r In results : WriteResult(w, r, &HFF, True) : Next
                If err IsNot Nothing Then
                    w.ErrorToken(err)
                    w.Done(&HFF, DoneError Or DoneMore, 0, 0)
                    w.B(&H79) : w.I32(1)
                    w.Done(&HFE, If(lastProc, DoneError, DoneError Or DoneMore), 0, 0)
                Else
                    w.B(&H79) : w.I32(0)
                    w.Done(&HFE, If(lastProc, DoneFinal, DoneMore), 0, 0)
                End If
            ElseIf pn = "sp_reset_connection" OrElse procId = 0 AndAlso pn = "" Then
                w.Done(&HFE, If(lastProc, DoneFinal, DoneMore), 0, 0)
            Else
                ' Every other procedure, whether given by name or by id, such as sp_prepare or a
                ' user procedure, gets an error here, while SQL Server would run it.
                w.ErrorToken("Stored procedure '" & If(procName <> "", procName, "#" & procId) & "' is not supported by the SQL Server stand-in.")
                w.Done(&HFE, If(lastProc, DoneError, DoneError Or DoneMore), 0, 0)
            End If
        End While
        Send(w)
    End Sub

    ' ---------------------------------------------------------------- helpers used by both sides
    Public Shared Function DateFromSqlDateTime(days As Integer, ticks300 As UInteger) As Date
        Dim ms = Math.Round(ticks300 * 10.0 / 3.0)
        Return Epoch1900.AddDays(days).AddMilliseconds(ms)
    End Function

    Public Shared Sub SqlDateTimeFromDate(d As Date, ByRef days As Integer, ByRef ticks300 As UInteger)
        Dim t = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
        days = CInt((d.Date - Epoch1900).TotalDays)
        If t >= 300L * 86400 Then t -= 300L * 86400 : days += 1
        ticks300 = CUInt(t)
    End Sub
End Class

' Reads RPC parameter values into what SQLite stores: Long, Double, String (dates in one canonical form), Byte(), DBNull.
Public Class TdsReader
    Private ReadOnly _d As Byte()
    Public Pos As Integer

    Public Sub New(d As Byte(), pos As Integer)
        _d = d : Me.Pos = pos
    End Sub

    Public Function B() As Byte
        Pos += 1 : Return _d(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(_d, Pos - 2)
    End Function
    Public Function I32() As Integer
        Pos += 4 : Return BitConverter.ToInt32(_d, Pos - 4)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Buffer.BlockCopy(_d, Pos, r, 0, n) : Pos += n
        Return r
    End Function
    Public Function UcsString(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(_d, Pos, chars * 2)
        Pos += chars * 2 : Return s
    End Function
    Private Function ULE(n As Integer) As ULong
        Dim v As ULong = 0
        For i = n - 1 To 0 Step -1 : v = (v << 8) Or _d(Pos + i) : Next
        Pos += n : Return v
    End Function

    Private Shared Function Ansi() As Encoding
        Try
            Return Encoding.GetEncoding(1252)
        Catch
            Return Encoding.GetEncoding(28591)
        End Try
    End Function

    Private Function PlpBytes() As Byte()
        Dim total = ULE(8)
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        While True
            Dim n = I32()
            If n = 0 Then Exit While
            ms.Write(_d, Pos, n) : Pos += n
        End While
        Return ms.ToArray()
    End Function

    ' TYPE_INFO followed by the value.
    Public Function TypedValue() As Object
        Dim t = B()
        Select Case t
            Case &H1F : Return DBNull.Value                                   ' NULLTYPE
            Case &H30 : Return CLng(B())                                      ' INT1
            Case &H32 : Return CLng(B())                                      ' BIT
            Case &H34 : Pos += 2 : Return CLng(BitConverter.ToInt16(_d, Pos - 2))  ' INT2
            Case &H38 : Return CLng(I32())                                    ' INT4
            Case &H7F : Return CLng(ULE(8))                                   ' INT8
            Case &H3B : Pos += 4 : Return CDbl(BitConverter.ToSingle(_d, Pos - 4))
            Case &H3E : Pos += 8 : Return BitConverter.ToDouble(_d, Pos - 8)
            Case &H3D : Return DateValue(8)
            Case &H3A : Return DateValue(4)
        End Select
        Select Case t
            Case &H26, &H68, &H6D, &H6F                                       ' INTN BITN FLTN DATETIMN
                B() ' max length
                Dim n = B()
                If n = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26
                        Dim v = ULE(n)
                        Select Case n
                            Case 1 : Return CLng(v)
                            Case 2 : Return CLng(BitConverter.ToInt16(BitConverter.GetBytes(v), 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(BitConverter.GetBytes(v), 0))
                            Case Else : Return BitConverter.ToInt64(BitConverter.GetBytes(v), 0)
                        End Select
                    Case &H68 : Return CLng(If(B() <> 0, 1, 0))
                    Case &H6D
                        If n = 4 Then Pos += 4 : Return CDbl(BitConverter.ToSingle(_d, Pos - 4))
                        Pos += 8 : Return BitConverter.ToDouble(_d, Pos - 8)
                    Case Else : Return DateValue(n)
                End Select
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD                           ' (N)VARCHAR (N)CHAR VARBINARY BINARY
                Dim maxLen = U16()
                If t <> &HA5 AndAlso t <> &HAD Then Pos += 5 ' collation
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    data = PlpBytes()
                Else
                    Dim n = U16()
                    data = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                If data Is Nothing Then Return DBNull.Value
                If t = &HA5 OrElse t = &HAD Then Return data
                Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode.GetString(data), Ansi().GetString(data))
            Case Else
                ' Parameter types not handled above, such as decimal, money, uniqueidentifier,
                ' date or datetime2, raise an error here, while SQL Server accepts them.
                Throw New SqlStandInException("parameter type 0x" & t.ToString("X2") & " is not supported by the SQL Server stand-in")
        End Select
    End Function

    Private Function DateValue(n As Integer) As Object
        If n = 4 Then
            Dim days = U16(), mins = U16()
            Return SqlEngine.FormatDate(New Date(1900, 1, 1).AddDays(days).AddMinutes(mins))
        End If
        Dim dd = I32()
        Dim tt = CUInt(ULE(4))
        Return SqlEngine.FormatDate(Tds.DateFromSqlDateTime(dd, tt))
    End Function
End Class

' Builds the token stream of a reply.
Public Class TokenWriter
    Private ReadOnly _ms As New MemoryStream()

    Public Function ToArray() As Byte()
        Return _ms.ToArray()
    End Function
    Public Sub B(v As Integer)
        _ms.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub Bytes(d As Byte())
        _ms.Write(d, 0, d.Length)
    End Sub
    Public Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Public Sub BE16(v As Integer)
        B(v >> 8) : B(v)
    End Sub
    Public Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub BVarChar(s As String)
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsVarChar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub EnvChangeString(type As Integer, newV As String, oldV As String)
        B(&HE3) : U16(1 + 1 + newV.Length * 2 + 1 + oldV.Length * 2)
        B(type) : BVarChar(newV) : BVarChar(oldV)
    End Sub
    Public Sub EnvChangeBytes(type As Integer, newV As Byte(), oldV As Byte())
        B(&HE3) : U16(1 + 1 + newV.Length + 1 + oldV.Length)
        B(type) : B(newV.Length) : Bytes(newV) : B(oldV.Length) : Bytes(oldV)
    End Sub

    Public Sub Done(token As Byte, status As UShort, curCmd As UShort, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Public Sub ErrorToken(msg As String)
        If msg.Length > 2000 Then msg = msg.Substring(0, 2000)
        Dim server = "standin"
        B(&HAA)
        U16(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        ' Every error goes out with number 50000, state 1 and severity 16, whatever failed. SQL
        ' Server sends the specific number, state and severity of each error.
        I32(50000) : B(1) : B(16)
        UsVarChar(msg) : BVarChar(server) : BVarChar("") : I32(1)
    End Sub

    Public Sub ColMetadata(cols As List(Of ColumnInfo))
        B(&H81) : U16(cols.Count)
        For Each c In cols
            I32(0)          ' user type
            ' Every column is marked nullable here, while SQL Server sets this flag from each
            ' column's actual nullability.
            U16(1)          ' flags: nullable
            Select Case c.Kind
                Case ColKind.Int : B(&H26) : B(c.Size)
                Case ColKind.Bit : B(&H68) : B(1)
                Case ColKind.DateTime : B(&H6F) : B(8)
                Case ColKind.Float : B(&H6D) : B(c.Size)
                Case ColKind.NVarChar : B(&HE7) : U16(If(c.Size > 0, c.Size, &HFFFF)) : Bytes(Tds.Collation)
                Case ColKind.VarBinary : B(&HA5) : U16(&HFFFF)
            End Select
            BVarChar(If(c.Name, ""))
        Next
    End Sub

    Private Shared Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Private Shared Function ToText(v As Object) As String
        If TypeOf v Is Date Then Return SqlEngine.FormatDate(CDate(v))
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", CultureInfo.InvariantCulture)
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Private Sub Plp(data As Byte())
        I64(data.Length)
        If data.Length > 0 Then I32(data.Length) : Bytes(data)
        I32(0)
    End Sub

    Public Sub Row(cols As List(Of ColumnInfo), values As Object())
        B(&HD1)
        For i = 0 To cols.Count - 1
            Dim c = cols(i), v = values(i)
            If IsNull(v) Then
                Select Case c.Kind
                    Case ColKind.NVarChar
                        If c.Size > 0 Then U16(&HFFFF) Else I64(-1)
                    Case ColKind.VarBinary : I64(-1)
                    Case Else : B(0)
                End Select
                Continue For
            End If
            Select Case c.Kind
                Case ColKind.Int
                    Dim l As Long
                    If TypeOf v Is Boolean Then l = If(CBool(v), 1, 0) Else l = Convert.ToInt64(v, CultureInfo.InvariantCulture)
                    B(c.Size) : Bytes(BitConverter.GetBytes(l).Take(c.Size).ToArray())
                Case ColKind.Bit
                    Dim bv As Boolean
                    If TypeOf v Is Boolean Then
                        bv = CBool(v)
                    ElseIf TypeOf v Is String Then
                        Dim s = CStr(v).Trim().ToLowerInvariant() : bv = s <> "0" AndAlso s <> "false" AndAlso s <> ""
                    Else
                        bv = Convert.ToDouble(v, CultureInfo.InvariantCulture) <> 0
                    End If
                    B(1) : B(If(bv, 1, 0))
                Case ColKind.DateTime
                    Dim days As Integer, t As UInteger
                    Tds.SqlDateTimeFromDate(SqlEngine.ToDate(v), days, t)
                    B(8) : I32(days) : I32(CInt(t))
                Case ColKind.Float
                    Dim dv = If(TypeOf v Is Boolean, If(CBool(v), 1.0, 0.0), Convert.ToDouble(v, CultureInfo.InvariantCulture))
                    If c.Size = 4 Then B(4) : Bytes(BitConverter.GetBytes(CSng(dv))) Else B(8) : Bytes(BitConverter.GetBytes(dv))
                Case ColKind.NVarChar
                    Dim data = Encoding.Unicode.GetBytes(ToText(v))
                    If c.Size > 0 Then U16(data.Length) : Bytes(data) Else Plp(data)
                Case ColKind.VarBinary
                    Plp(If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.UTF8.GetBytes(ToText(v))))
            End Select
        Next
    End Sub
End Class
