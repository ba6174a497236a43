' One client connection spoken to in TDS 7.4 ([MS-TDS]), as Mono's System.Data.SqlClient uses it:
' PRELOGIN (no encryption), LOGIN7, SQL batches, RPC sp_executesql, attention; answers with
' COLMETADATA / ROW / DONE / DONEINPROC / DONEPROC / ERROR tokens.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Friend Class TdsSession
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly engine As Engine
    Private packetSize As Integer = 4096
    Private database As String = "master"
    Private packetId As Byte

    Public Sub New(client As TcpClient, engine As Engine)
        Me.client = client
        Me.stream = client.GetStream()
        Me.engine = engine
    End Sub

    Public Sub Run()
        Try
            While True
                Dim type As Byte, status As Byte
                Dim payload = ReadMessage(type, status)
                If payload Is Nothing Then Exit While
                Dim w As New TokenWriter()
                ' the first request after a pooled connection is reused carries the reset flag
                If (status And &H18) <> 0 Then w.EnvChange(18, {0}, {0})
                Select Case type
                    Case &H12 : Send(PreloginAnswer())
                    Case &H10 : Login(payload, w)
                    Case &H1 : Batch(payload, w)
                    Case &H3 : Rpc(payload, w)
                    Case &H6 : AttentionAck() ' Mono's client sends it only once the answer has come
                    Case Else
                        ' Bulk load (0x07) and transaction manager (0x0E) requests land here as
                        ' errors, whereas SQL Server handles both request types.
                        w.Error(50000, "Request type " & type & " is not supported by this server.")
                        w.Done(&HFD, &H2, 0, 0)
                        Send(w.ToArray())
                End Select
            End While
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection dropped: " & ex.ToString())
        Finally
            client.Close()
        End Try
    End Sub

    ' ------------------------------------------------------------ packets

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = stream.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ' One message: packets up to the one marked end-of-message.
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim first = True
        While True
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body = ReadExact(len - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        End While
        Return Nothing
    End Function

    Private Sub Send(data As Byte())
        Dim max = packetSize - 8
        Dim off = 0
        Do
            Dim n = Math.Min(max, data.Length - off)
            Dim last = off + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4
            p(1) = If(last, CByte(1), CByte(0))
            p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And &HFF)
            p(4) = 0 : p(5) = 51
            packetId = CByte((packetId + 1) And &HFF)
            p(6) = packetId
            Buffer.BlockCopy(data, off, p, 8, n)
            stream.Write(p, 0, p.Length)
            off += n
        Loop While off < data.Length
        stream.Flush()
    End Sub

    ' ------------------------------------------------------------ login

    Private Function PreloginAnswer() As Byte()
        ' options: VERSION, ENCRYPTION = NOT_SUP, INSTOPT, THREADID, MARS
        Dim opts = {New Byte() {0, 14, 0, &HF, &HA0, 0, 0}, New Byte() {1, 2}, New Byte() {2, 0}, New Byte() {3}, New Byte() {4, 0}}
        ' INSTOPT is answered with 0, meaning the instance matches, whatever instance name the
        ' client sent, whereas SQL Server compares the name first.
        Dim ms As New MemoryStream()
        Dim off = opts.Length * 5 + 1
        For Each o In opts
            ms.WriteByte(o(0))
            ms.WriteByte(CByte(off >> 8)) : ms.WriteByte(CByte(off And &HFF))
            ms.WriteByte(0) : ms.WriteByte(CByte(o.Length - 1))
            off += o.Length - 1
        Next
        ms.WriteByte(&HFF)
        For Each o In opts : ms.Write(o, 1, o.Length - 1) : Next
        Return ms.ToArray()
    End Function

    ''' <summary>
    ''' Any login is accepted because the user name and password in LOGIN7 are never read, whereas
    ''' SQL Server refuses bad credentials with error 18456.
    ''' </summary>
    Private Sub Login(p As Byte(), w As TokenWriter)
        Dim requested = BitConverter.ToInt32(p, 8)
        Dim dbOff = BitConverter.ToUInt16(p, 68), dbLen = BitConverter.ToUInt16(p, 70)
        Dim oldDb = database
        If dbLen > 0 Then database = Encoding.Unicode.GetString(p, dbOff, dbLen * 2)
        w.EnvChange(1, w.BVarchar(database), w.BVarchar(oldDb))
        w.EnvChange(7, Prefix(TokenWriter.Collation), New Byte() {0})
        ' LOGINACK: interface, TDS 7.4, program name, version 14.0.4000
        Dim ack As New MemoryStream()
        ack.WriteByte(1)
        ack.Write({&H74, 0, 0, 4}, 0, 4)
        Dim name = w.BVarchar("Microsoft SQL Server")
        ack.Write(name, 0, name.Length)
        ack.Write({14, 0, &HF, &HA0}, 0, 4)
        w.Token(&HAD, ack.ToArray())
        Dim size = If(requested >= 512 AndAlso requested <= 32767, requested, 4096)
        w.EnvChange(4, w.BVarchar(size.ToString()), w.BVarchar(packetSize.ToString()))
        w.Done(&HFD, 0, 0, 0)
        Send(w.ToArray())
        packetSize = size
    End Sub

    Private Shared Function Prefix(b As Byte()) As Byte()
        Dim r(b.Length) As Byte
        r(0) = CByte(b.Length)
        Buffer.BlockCopy(b, 0, r, 1, b.Length)
        Return r
    End Function

    ' ------------------------------------------------------------ requests

    Private Shared Function SkipHeaders(p As Byte()) As Integer
        If p.Length >= 4 Then
            Dim total = BitConverter.ToInt32(p, 0)
            If total >= 4 AndAlso total <= p.Length Then Return total
        End If
        Return 0
    End Function

    Private Sub Batch(p As Byte(), w As TokenWriter)
        Dim at = SkipHeaders(p)
        Dim sql = Encoding.Unicode.GetString(p, at, p.Length - at)
        Answer(engine.Execute(sql, Nothing), w, &HFD)
        w.Done(&HFD, If(w.Failed, 2, 0), 0, 0)
        Send(w.ToArray())
    End Sub

    ' One or more procedure calls; only sp_executesql is known.
    Private Sub Rpc(p As Byte(), w As TokenWriter)
        Dim r As New ParamReader(p, SkipHeaders(p))
        Do
            Dim nameLen = r.U16()
            Dim proc = If(nameLen = &HFFFF, "procedure id " & r.U16(), r.Chars(nameLen))
            If proc = "procedure id 10" Then proc = "sp_executesql"
            r.U16() ' option flags
            Dim args As New List(Of Object)
            Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            w.Failed = False
            Try
                While r.More AndAlso r.Peek() <> &HFF AndAlso r.Peek() <> &H80
                    Dim pname = r.Chars(r.U8()).ToLowerInvariant()
                    r.U8() ' status
                    Dim v = r.Value()
                    args.Add(v)
                    If args.Count > 2 Then params(If(pname.StartsWith("@"), pname, "@" & pname)) = v
                End While
            Catch ex As SqlError
                w.Error(ex.Number, ex.Message)
                w.Done(&HFE, 2, 0, 0)
                Exit Do
            End Try
            If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse args.Count = 0 Then
                w.Error(2812, "Could not find stored procedure '" & proc & "'.")
            Else
                Answer(engine.Execute(CStr(args(0)), params), w, &HFF)
                ' No RETURNVALUE tokens are written, so output parameters never receive values,
                ' whereas SQL Server sends each output parameter's value before the return status.
                If Not w.Failed Then w.ReturnStatus(0)
            End If
            w.Done(&HFE, If(w.Failed, 2, 0), 0, 0)
            If Not r.More Then Exit Do
            r.U8() ' batch separator
        Loop
        Send(w.ToArray())
    End Sub

    Private Sub AttentionAck()
        Dim w As New TokenWriter()
        ' Nothing is cancelled here, since each request has already been answered in full, and the
        ' DONE with the attention bit (0x20) goes out at once, whereas SQL Server first stops the
        ' running request.
        w.Done(&HFD, &H20, 0, 0)
        Send(w.ToArray())
    End Sub

    ' Result sets and counts, each closed by a DONE (batch) or DONEINPROC (procedure) token.
    Private Shared Sub Answer(outs As List(Of Outcome), w As TokenWriter, doneToken As Byte)
        For Each o In outs
            If o.ErrorMessage IsNot Nothing Then
                w.Error(o.ErrorNumber, o.ErrorMessage)
                Exit For
            End If
            If o.Columns IsNot Nothing Then
                w.ColMetadata(o.Columns)
                For Each row In o.Rows : w.Row(o.Columns, row) : Next
            End If
            w.Done(doneToken, If(o.Count >= 0, &H11, &H1), o.Command, Math.Max(o.Count, 0))
        Next
    End Sub
End Class

' Reads RPC parameter values (TYPE_INFO then the value) from a request.
Friend Class ParamReader
    Private ReadOnly b As Byte()
    Private pos As Integer
    Public Sub New(data As Byte(), start As Integer)
        b = data : pos = start
    End Sub
    Public ReadOnly Property More As Boolean
        Get
            Return pos < b.Length
        End Get
    End Property
    Public Function Peek() As Integer
        Return b(pos)
    End Function
    Public Function U8() As Integer
        pos += 1 : Return b(pos - 1)
    End Function
    Public Function U16() As Integer
        pos += 2 : Return BitConverter.ToUInt16(b, pos - 2)
    End Function
    Public Function I32() As Integer
        pos += 4 : Return BitConverter.ToInt32(b, pos - 4)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Buffer.BlockCopy(b, pos, r, 0, n)
        pos += n
        Return r
    End Function
    Public Function Chars(n As Integer) As String
        pos += n * 2 : Return Encoding.Unicode.GetString(b, pos - n * 2, n * 2)
    End Function
    Private Function UInt(n As Integer) As Long
        Dim v As Long = 0
        For i = n - 1 To 0 Step -1 : v = (v << 8) Or b(pos + i) : Next
        pos += n
        Return v
    End Function

    ' PLP data: total length, then chunks up to a zero-length one.
    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(b, pos) : pos += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            ms.Write(b, pos, n) : pos += n
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function Text(data As Byte(), unicode As Boolean) As Object
        If data Is Nothing Then Return DBNull.Value
        Return If(unicode, Encoding.Unicode.GetString(data), Encoding.GetEncoding(28591).GetString(data))
    End Function

    Public Function Value() As Object
        Dim type = U8()
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F ' INTN BITN FLTN MONEYN DATETIMN
                U8()
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26
                        If n = 1 Then Return CLng(U8())
                        Dim v = If(n = 2, CLng(BitConverter.ToInt16(b, pos)), If(n = 4, CLng(BitConverter.ToInt32(b, pos)), BitConverter.ToInt64(b, pos)))
                        pos += n
                        Return v
                    Case &H68 : Return UInt(n) <> 0
                    Case &H6D
                        Dim v = If(n = 4, CDbl(BitConverter.ToSingle(b, pos)), BitConverter.ToDouble(b, pos))
                        pos += n : Return v
                    Case &H6E
                        If n = 4 Then Return CDec(I32()) / 10000D
                        Dim hi = CLng(I32()), lo = UInt(4)
                        Return CDec((hi << 32) Or lo) / 10000D
                    Case Else
                        If n = 4 Then
                            Dim days = U16(), mins = U16()
                            Return New DateTime(1900, 1, 1).AddDays(days).AddMinutes(mins)
                        End If
                        Dim d = I32(), ticks = UInt(4)
                        Return New DateTime(1900, 1, 1).AddDays(d).AddMilliseconds(Math.Round(ticks * 10 / 3.0))
                End Select
            Case &H6A, &H6C ' DECIMALN NUMERICN
                U8()
                U8()
                Dim scale = U8()
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Dim positive = U8() = 1
                Dim mag = Bytes(n - 1)
                Dim ints(3) As Integer
                Buffer.BlockCopy(mag, 0, ints, 0, Math.Min(12, mag.Length))
                Return New Decimal(ints(0), ints(1), ints(2), Not positive, CByte(scale))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' NVARCHAR NCHAR VARCHAR CHAR VARBINARY BINARY
                Dim max = U16()
                If type <> &HA5 AndAlso type <> &HAD Then pos += 5
                Dim data As Byte()
                If max = &HFFFF Then
                    data = Plp()
                Else
                    Dim n = U16()
                    data = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                If type = &HA5 OrElse type = &HAD Then Return If(data Is Nothing, DBNull.Value, CObj(data))
                Return Text(data, type = &HE7 OrElse type = &HEF)
            Case &H63, &H23, &H22 ' NTEXT TEXT IMAGE
                I32()
                If type <> &H22 Then pos += 5
                Dim n = I32()
                If n = -1 Then Return DBNull.Value
                Dim data = Bytes(n)
                If type = &H22 Then Return data
                Return Text(data, type = &H63)
            Case &H24 ' GUID
                U8()
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Return New Guid(Bytes(16)).ToString()
            Case &H28, &H29, &H2A, &H2B ' DATE TIME DATETIME2 DATETIMEOFFSET
                Dim scale = If(type = &H28, 0, U8())
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Dim t As Long = 0
                If type <> &H28 Then
                    Dim tl = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                    t = UInt(tl)
                    For i = scale To 6 : t *= 10 : Next
                End If
                Dim d = If(type = &H29, New DateTime(1900, 1, 1), New DateTime(1, 1, 1).AddDays(UInt(3)))
                If type = &H2B Then U16()
                Return d.AddTicks(t)
            Case Else
                Throw New SqlError(8016, "Parameter type 0x" & type.ToString("X2") & " is not supported by this server.")
        End Select
    End Function
End Class

' Builds the token stream of one answer.
Friend Class TokenWriter
    Private ReadOnly ms As New MemoryStream()
    Public Failed As Boolean

    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function

    Private Sub U8(v As Integer)
        ms.WriteByte(CByte(v And &HFF))
    End Sub
    Private Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub
    Private Sub I32(v As Integer)
        ms.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Private Sub Raw(b As Byte())
        ms.Write(b, 0, b.Length)
    End Sub
    Private Sub UsVarchar(s As String)
        U16(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Function BVarchar(s As String) As Byte()
        Dim b = Encoding.Unicode.GetBytes(s)
        Dim r(b.Length) As Byte
        r(0) = CByte(s.Length)
        Buffer.BlockCopy(b, 0, r, 1, b.Length)
        Return r
    End Function

    Public Sub Token(type As Integer, body As Byte())
        U8(type) : U16(body.Length) : Raw(body)
    End Sub

    Public Sub EnvChange(type As Integer, newValue As Byte(), oldValue As Byte())
        Dim body(newValue.Length + oldValue.Length) As Byte
        body(0) = CByte(type)
        Buffer.BlockCopy(newValue, 0, body, 1, newValue.Length)
        Buffer.BlockCopy(oldValue, 0, body, 1 + newValue.Length, oldValue.Length)
        Token(&HE3, body)
    End Sub

    Public Sub Done(token As Integer, status As Integer, command As Integer, count As Long)
        U8(token) : U16(status) : U16(command)
        ms.Write(BitConverter.GetBytes(count), 0, 8)
    End Sub

    Public Sub ReturnStatus(v As Integer)
        U8(&H79) : I32(v)
    End Sub

    Public Sub [Error](number As Integer, message As String)
        Dim body As New MemoryStream()
        body.Write(BitConverter.GetBytes(number), 0, 4)
        body.WriteByte(1) ' state
        body.WriteByte(16) ' class: an error in the statement; the connection stays open
        body.Write(BitConverter.GetBytes(CUShort(message.Length)), 0, 2)
        Dim m = Encoding.Unicode.GetBytes(message)
        body.Write(m, 0, m.Length)
        Dim server = BVarchar("sqlserver-standin")
        body.Write(server, 0, server.Length)
        body.WriteByte(0) ' procedure name
        body.Write(BitConverter.GetBytes(1), 0, 4) ' line
        Token(&HAA, body.ToArray())
        Failed = True
    End Sub

    ' SQL_Latin1_General_CP1_CI_AS
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub ColMetadata(cols As List(Of ColumnInfo))
        U8(&H81) : U16(cols.Count)
        For Each c In cols
            I32(0) ' user type
            U16(&H9) ' nullable, updatable unknown
            Select Case c.Kind
                Case "int1", "int2", "int4", "int8"
                    U8(&H26) : U8(If(c.Kind = "int1", 1, If(c.Kind = "int2", 2, If(c.Kind = "int4", 4, 8))))
                Case "bit" : U8(&H68) : U8(1)
                Case "float" : U8(&H6D) : U8(8)
                Case "money" : U8(&H6E) : U8(8)
                Case "datetime" : U8(&H6F) : U8(8)
                Case "decimal" : U8(&H6A) : U8(17) : U8(c.Precision) : U8(c.Scale)
                Case "ntext"
                    U8(&H63) : I32(&H7FFFFFFE) : Raw(Collation)
                    U8(1) : UsVarchar("t")
                Case Else
                    U8(&HE7) : U16(c.Size * 2) : Raw(Collation)
            End Select
            Dim nm = Encoding.Unicode.GetBytes(c.Name)
            U8(c.Name.Length) : Raw(nm)
        Next
    End Sub

    Public Sub Row(cols As List(Of ColumnInfo), values As Object())
        U8(&HD1)
        For i = 0 To cols.Count - 1
            Dim v = values(i)
            Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
            Select Case cols(i).Kind
                Case "int1", "int2", "int4", "int8"
                    Dim size = If(cols(i).Kind = "int1", 1, If(cols(i).Kind = "int2", 2, If(cols(i).Kind = "int4", 4, 8)))
                    If isNull Then U8(0) : Continue For
                    U8(size)
                    ms.Write(BitConverter.GetBytes(CLng(v)), 0, size)
                Case "bit"
                    If isNull Then U8(0) Else U8(1) : U8(If(CBool(v), 1, 0))
                Case "float"
                    If isNull Then U8(0) Else U8(8) : ms.Write(BitConverter.GetBytes(CDbl(v)), 0, 8)
                Case "money"
                    If isNull Then U8(0) : Continue For
                    Dim m = CLng(Math.Round(CDec(v) * 10000D))
                    U8(8) : I32(CInt(m >> 32)) : ms.Write(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL)), 0, 4)
                Case "datetime"
                    If isNull Then U8(0) : Continue For
                    Dim d = CDate(v)
                    Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 3 / 10))
                    U8(8) : I32(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays))
                    ms.Write(BitConverter.GetBytes(CUInt(ticks)), 0, 4)
                Case "decimal"
                    If isNull Then U8(0) : Continue For
                    Dim d = Math.Round(CDec(v), cols(i).Scale)
                    Dim scaled = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, cols(i).Scale)))
                    Dim bits = Decimal.GetBits(scaled)
                    U8(17) : U8(If(d < 0, 0, 1))
                    I32(bits(0)) : I32(bits(1)) : I32(bits(2)) : I32(0)
                Case "ntext"
                    If isNull Then U8(0) : Continue For
                    U8(16) : Raw(New Byte(15) {}) : Raw(New Byte(7) {})
                    Dim b = Encoding.Unicode.GetBytes(CStr(v))
                    I32(b.Length) : Raw(b)
                Case Else
                    If isNull Then U16(&HFFFF) : Continue For
                    Dim b = Encoding.Unicode.GetBytes(CStr(v))
                    U16(b.Length) : Raw(b)
            End Select
        Next
    End Sub
End Class
