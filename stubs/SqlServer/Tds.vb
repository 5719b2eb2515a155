' Stands in for SQL Server: the TDS protocol (PRELOGIN, LOGIN7, batches, RPC, transactions, MARS/SMUX) on one client connection.

''' <summary>One TCP client: reads TDS requests (inside SMUX frames under MARS) and answers them.</summary>
Friend Class TdsConnection
    Private Class SmuxState
        Public SendSeq As UInteger
        Public ClientWindow As UInteger = 4
        Public RecvSeq As UInteger
        Public Pending As New Queue(Of Byte())
        Public Msg As New MemoryStream
        Public MsgType As Byte
        Public MsgStatus As Byte
        Public Started As Boolean
    End Class

    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly mClient As TcpClient
    Private mStream As NetworkStream
    Private mMars As Boolean
    Private mSession As SqlSession
    Private mPacketSize As Integer = 4096
    Private mTranDesc As Long
    Private ReadOnly mSmux As New Dictionary(Of Integer, SmuxState)
    Private ReadOnly mRandom As New Random()

    Public Sub New(client As TcpClient)
        mClient = client
    End Sub

    Public Sub Run()
        Try
            mClient.NoDelay = True
            mStream = mClient.GetStream()
            ' PRELOGIN and LOGIN7 are plain TDS
            Do
                Dim msg = ReadPlainMessage()
                If msg Is Nothing Then Return
                If msg.Item1 = &H12 Then
                    SendPlain(PreLoginReply(msg.Item3))
                ElseIf msg.Item1 = &H10 Then
                    SendPlain(Login(msg.Item3))
                    ' The packet size becomes 8000 whatever LOGIN7 asked for, and the login reply
                    ' always reports 8000. SQL Server uses the size the client requests, within
                    ' its limits.
                    mPacketSize = 8000
                    Exit Do
                Else
                    Return
                End If
            Loop
            If mMars Then
                SmuxLoop()
            Else
                Do
                    Dim msg = ReadPlainMessage()
                    If msg Is Nothing Then Return
                    SendPlain(Process(msg.Item1, msg.Item2, msg.Item3))
                Loop
            End If
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection failed: " & ex.ToString())
        Finally
            If mSession IsNot Nothing Then mSession.Close()
            mClient.Close()
        End Try
    End Sub

    '---------------------------------------------------------------- framing
    Private Function ReadExact(n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim r = mStream.Read(buf, got, n - got)
            If r <= 0 Then Return Nothing
            got += r
        End While
        Return buf
    End Function

    ''' <summary>Reads packets up to EOM; returns (type, status of the first packet, body).</summary>
    Private Function ReadPlainMessage() As Tuple(Of Byte, Byte, Byte())
        Dim body As New MemoryStream
        Dim type As Byte = 0, status As Byte = 0, first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim data = ReadExact(len - 8)
            If data Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            body.Write(data, 0, data.Length)
            If (h(1) And 1) = 1 Then Exit Do
        Loop
        Return Tuple.Create(type, status, body.ToArray())
    End Function

    ''' <summary>Cuts a token stream into type-4 packets.</summary>
    Private Function Packets(tokens As Byte()) As List(Of Byte())
        Dim r As New List(Of Byte())
        Dim max = mPacketSize - 8, pos = 0, id As Byte = 1
        Do
            Dim n = Math.Min(max, tokens.Length - pos)
            Dim pk(n + 7) As Byte
            pk(0) = 4
            pk(1) = If(pos + n >= tokens.Length, CByte(1), CByte(0))
            pk(2) = CByte((n + 8) >> 8) : pk(3) = CByte((n + 8) And &HFF)
            ' Bytes 4 and 5 carry SPID 51 on every connection in this stub. SQL Server gives each
            ' session its own SPID.
            pk(4) = 0 : pk(5) = 51 : pk(6) = id : pk(7) = 0
            Buffer.BlockCopy(tokens, pos, pk, 8, n)
            r.Add(pk)
            pos += n : id = CByte((id + 1) And &HFF)
        Loop While pos < tokens.Length
        Return r
    End Function

    Private Sub SendPlain(tokens As Byte())
        If tokens Is Nothing Then Return
        For Each pk In Packets(tokens)
            mStream.Write(pk, 0, pk.Length)
        Next
    End Sub

    Private Sub SendFrame(sid As Integer, flags As Byte, seq As UInteger, window As UInteger, payload As Byte())
        Dim n = 16 + If(payload Is Nothing, 0, payload.Length)
        Dim f(n - 1) As Byte
        f(0) = &H53 : f(1) = flags
        BitConverter.GetBytes(CUShort(sid)).CopyTo(f, 2)
        BitConverter.GetBytes(CUInt(n)).CopyTo(f, 4)
        BitConverter.GetBytes(seq).CopyTo(f, 8)
        BitConverter.GetBytes(window).CopyTo(f, 12)
        If payload IsNot Nothing Then Buffer.BlockCopy(payload, 0, f, 16, payload.Length)
        mStream.Write(f, 0, f.Length)
    End Sub

    Private Sub Flush(sid As Integer, st As SmuxState)
        While st.Pending.Count > 0 AndAlso st.SendSeq + 1UI <= st.ClientWindow
            st.SendSeq += 1UI
            SendFrame(sid, &H8, st.SendSeq, st.RecvSeq + 4UI, st.Pending.Dequeue())
        End While
    End Sub

    Private Sub SmuxLoop()
        Do
            Dim h = ReadExact(16)
            If h Is Nothing Then Return
            Dim flags = h(1)
            Dim sid = BitConverter.ToUInt16(h, 2)
            Dim len = CInt(BitConverter.ToUInt32(h, 4))
            Dim seq = BitConverter.ToUInt32(h, 8)
            Dim window = BitConverter.ToUInt32(h, 12)
            Dim payload = If(len > 16, ReadExact(len - 16), New Byte() {})
            If payload Is Nothing Then Return
            Dim st As SmuxState = Nothing
            If Not mSmux.TryGetValue(sid, st) Then
                st = New SmuxState
                mSmux(sid) = st
            End If
            If (flags And &H1) <> 0 Then
                st.ClientWindow = window
            ElseIf (flags And &H4) <> 0 Then
                SendFrame(sid, &H4, st.SendSeq, st.RecvSeq + 4UI, Nothing)
                mSmux.Remove(sid)
            ElseIf (flags And &H2) <> 0 Then
                st.ClientWindow = window
                Flush(sid, st)
            ElseIf (flags And &H8) <> 0 Then
                st.RecvSeq = seq
                st.ClientWindow = window
                ' payload is one TDS packet
                If Not st.Started Then st.MsgType = payload(0) : st.MsgStatus = payload(1) : st.Started = True
                st.Msg.Write(payload, 8, payload.Length - 8)
                If (payload(1) And 1) = 1 Then
                    Dim body = st.Msg.ToArray()
                    st.Msg = New MemoryStream : st.Started = False
                    Dim reply = Process(st.MsgType, st.MsgStatus, body)
                    If reply IsNot Nothing Then
                        For Each pk In Packets(reply)
                            st.Pending.Enqueue(pk)
                        Next
                    End If
                    Flush(sid, st)
                Else
                    SendFrame(sid, &H2, st.SendSeq, st.RecvSeq + 4UI, Nothing)
                End If
            End If
        Loop
    End Sub

    '---------------------------------------------------------------- login
    Private Function PreLoginReply(body As Byte()) As Byte()
        ' the client's MARS option decides ours
        Dim p = 0
        mMars = False
        While p < body.Length AndAlso body(p) <> &HFF
            Dim tokenType = body(p)
            Dim off = (CInt(body(p + 1)) << 8) Or body(p + 2)
            Dim ln = (CInt(body(p + 3)) << 8) Or body(p + 4)
            If tokenType = 4 AndAlso ln > 0 Then mMars = body(off) = 1
            p += 5
        End While
        ' This reply always says encryption is not supported, whatever the client asked for. SQL
        ' Server negotiates TLS for the login or for the whole session.
        Return New Byte() {&H0, &H0, &H10, &H0, &H6, &H1, &H0, &H16, &H0, &H1, &H4, &H0, &H17, &H0, &H1, &HFF,
                           &HA, &H0, &H6, &H40, &H0, &H0, &H2, If(mMars, CByte(1), CByte(0))}
    End Function

    Private Function Login(body As Byte()) As Byte()
        ' Only the database name is read from LOGIN7, and the user name and password are never
        ' checked. Any login succeeds once the database opens, unlike SQL Server, which
        ' authenticates the login first.
        Dim dbOff = BitConverter.ToUInt16(body, 68), dbLen = BitConverter.ToUInt16(body, 70)
        Dim db = Encoding.Unicode.GetString(body, dbOff, dbLen * 2)
        Dim w As New TokenWriter
        Try
            mSession = New SqlSession(db)
        Catch ex As Exception
            w.ErrorToken(4060, "Cannot open database """ & db & """ requested by the login. " & ex.Message, 11)
            w.Done(&HFD, 2, 0, 0)
            Return w.ToArray()
        End Try
        w.Raw(&HE3, &H8, &H0, &H7, &H5) : w.Raw(Collation) : w.Raw(&H0)
        w.Raw(&HAD, &H32, &H0, &H1, &H73, &HB, &H0, &H3)
        w.BVarChar("Microsoft SQL Server")
        w.Raw(&HA, &H0, &H6, &H40)
        w.EnvChange(4, "8000", "4096")
        w.EnvChange(1, mSession.DbName, "master")
        w.Done(&HFD, 0, 0, 0)
        Return w.ToArray()
    End Function

    '---------------------------------------------------------------- requests
    Private Function Process(type As Byte, status As Byte, body As Byte()) As Byte()
        ' A reset here only rolls back an open transaction and turns NOCOUNT off. SQL Server's
        ' connection reset also drops temporary tables and restores the other SET options and
        ' session state.
        If (status And &H18) <> 0 Then
            ' RESETCONNECTION: a pooled connection starts clean (0x10 keeps the transaction)
            If (status And &H8) <> 0 AndAlso mSession.TranCount > 0 Then mSession.RollbackTran()
            mSession.NoCount = False
        End If
        Dim w As New TokenWriter
        Dim tranBefore = mSession.TranCount
        Dim rollbackSeen = False
        Select Case type
            Case &H1
                Dim hdr = BitConverter.ToInt32(body, 0)
                Dim sql = Encoding.Unicode.GetString(body, hdr, body.Length - hdr)
                Dim items = mSession.Execute(sql, Nothing)
                rollbackSeen = mSession.TranCount = 0 AndAlso tranBefore > 0 AndAlso sql.IndexOf("rollback", StringComparison.OrdinalIgnoreCase) >= 0
                Dim rest As New TokenWriter
                WriteResults(rest, items, False)
                TranEnv(w, tranBefore, rollbackSeen)
                w.Raw(rest.ToArray())
            Case &H3
                Dim rest As New TokenWriter
                Rpc(rest, body)
                TranEnv(w, tranBefore, False)
                w.Raw(rest.ToArray())
            Case &HE
                Dim hdr = BitConverter.ToInt32(body, 0)
                Dim req = BitConverter.ToUInt16(body, hdr)
                Try
                    Select Case req
                        Case 5 : mSession.BeginTran()
                        Case 7
                            If mSession.TranCount > 1 Then mSession.TranCount = 1
                            mSession.CommitTran()
                        Case 8 : If mSession.TranCount > 0 Then mSession.RollbackTran()
                    End Select
                    TranEnv(w, tranBefore, req = 8)
                    ' commit or rollback with "begin a new one" flag
                    If (req = 7 OrElse req = 8) AndAlso body.Length > hdr + 3 AndAlso (body(hdr + 3 + body(hdr + 2) * 2) And 1) = 1 Then
                        mSession.BeginTran()
                        TranEnv(w, 0, False)
                    End If
                    w.Done(&HFD, 0, 0, 0)
                Catch ex As Exception
                    w.ErrorToken(If(TypeOf ex Is SqlError, CType(ex, SqlError).Number, 50000), ex.Message, 16)
                    w.Done(&HFD, 2, 0, 0)
                End Try
            Case &H6
                w.Done(&HFD, &H20, 0, 0)
            Case Else
                ' Bulk load (type 7) lands here and gets error 50000. SQL Server accepts bulk load
                ' requests.
                w.ErrorToken(50000, "Request type " & type & " is not supported by the stand-in.", 16)
                w.Done(&HFD, 2, 0, 0)
        End Select
        Return w.ToArray()
    End Function

    ''' <summary>ENVCHANGE for a transaction that began or ended during the request.</summary>
    Private Sub TranEnv(w As TokenWriter, before As Integer, rolledBack As Boolean)
        Dim after = mSession.TranCount
        If before = 0 AndAlso after > 0 Then
            mTranDesc = mRandom.Next(1, Integer.MaxValue)
            w.Raw(&HE3, &HB, &H0, &H8, &H8) : w.Raw(BitConverter.GetBytes(mTranDesc)) : w.Raw(&H0)
        ElseIf before > 0 AndAlso after = 0 Then
            w.Raw(&HE3, &HB, &H0, If(rolledBack, CByte(&HA), CByte(&H9)), &H0, &H8) : w.Raw(BitConverter.GetBytes(mTranDesc))
        End If
    End Sub

    Private Sub Rpc(w As TokenWriter, body As Byte())
        Dim r As New TdsReader(body, BitConverter.ToInt32(body, 0))
        Dim nameLen = r.U16()
        Dim name As String
        If nameLen = &HFFFF Then
            Dim id = r.U16()
            ' Procedure id 10 is the only id this stub maps to a name. SQL Server also runs the
            ' other numbered system procedures by id, such as sp_prepare, sp_execute and the
            ' cursor procedures.
            name = If(id = 10, "sp_executesql", "proc#" & id)
        Else
            name = r.Ucs2(nameLen)
        End If
        ' The option flags are skipped, so a request flagged for no metadata still gets
        ' COLMETADATA. SQL Server would leave it out.
        r.U16() ' option flags
        Dim args As New List(Of KeyValuePair(Of String, Variable))
        ' Parsing stops at the first batch separator, so only the first RPC of a batched request
        ' runs and the rest are dropped. SQL Server runs each RPC in turn.
        While Not r.AtEnd AndAlso r.Peek() <> &H80 AndAlso r.Peek() <> &HFF AndAlso r.Peek() <> &HFE
            Dim pn = r.Ucs2(r.Byte1())
            Dim pstatus = r.Byte1()
            Dim v = r.Param()
            v.IsOutput = (pstatus And 1) = 1
            args.Add(New KeyValuePair(Of String, Variable)(If(pn = "", Nothing, pn.ToLowerInvariant()), v))
        End While
        If name.StartsWith("dbo.", StringComparison.OrdinalIgnoreCase) Then name = name.Substring(4)
        name = name.Replace("[", "").Replace("]", "")
        If name.Contains(".") Then name = name.Substring(name.LastIndexOf("."c) + 1)
        Dim items As List(Of ResultItem)
        If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim ps As New Dictionary(Of String, Variable)
            For i = 2 To args.Count - 1
                ps(args(i).Key) = args(i).Value
            Next
            items = mSession.Execute(Convert.ToString(args(0).Value.Value), ps)
        Else
            items = mSession.ExecuteProc(name, args)
        End If
        WriteResults(w, items, True)
    End Sub

    ''' <summary>Writes row sets, counts and errors; DONE_MORE on all but the last DONE.</summary>
    Private Sub WriteResults(w As TokenWriter, items As List(Of ResultItem), isRpc As Boolean)
        Dim doneToken As Byte = If(isRpc, CByte(&HFF), CByte(&HFD))
        Dim failed = False
        For i = 0 To items.Count - 1
            Dim it = items(i)
            Dim more = If(isRpc OrElse i < items.Count - 1, &H1, 0)
            If it.ErrorText IsNot Nothing Then
                w.ErrorToken(it.ErrorNumber, it.ErrorText, 16)
                failed = True
                If Not isRpc Then w.Done(&HFD, 2, 0, 0)
                Exit For
            End If
            If it.Cols IsNot Nothing Then
                Dim part As New TokenWriter
                Try
                    part.Rows(it.Cols, it.Rows)
                Catch ex As Exception
                    w.ErrorToken(If(TypeOf ex Is SqlError, CType(ex, SqlError).Number, 50000), ex.Message, 16)
                    failed = True
                    If Not isRpc Then w.Done(&HFD, 2, 0, 0)
                    Exit For
                End Try
                w.Raw(part.ToArray())
                w.Done(doneToken, &H10 Or more, &HC1, it.Rows.Count)
            Else
                w.Done(doneToken, &H10 Or more, it.Cmd, Math.Max(0, it.Count))
            End If
        Next
        ' No RETURNVALUE token is written for output parameters, so their values never reach the
        ' caller. The return status is just 1 on failure or 0 otherwise. SQL Server sends each
        ' output value and the procedure's own return value.
        If isRpc Then
            w.Raw(&H79) : w.Raw(BitConverter.GetBytes(If(failed, 1, 0)))
            w.Done(&HFE, If(failed, 2, 0), 0, 0)
        ElseIf items.Count = 0 Then
            w.Done(&HFD, 0, 0, 0)
        End If
    End Sub
End Class

''' <summary>Builds a TDS token stream.</summary>
Friend Class TokenWriter
    Private ReadOnly mMs As New MemoryStream
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub Raw(ParamArray b As Byte())
        mMs.Write(b, 0, b.Length)
    End Sub

    Public Function ToArray() As Byte()
        Return mMs.ToArray()
    End Function

    Public Sub U16(v As Integer)
        Raw(CByte(v And &HFF), CByte((v >> 8) And &HFF))
    End Sub

    Public Sub BVarChar(s As String)
        Raw(CByte(s.Length)) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub UsVarChar(s As String)
        U16(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub EnvChange(kind As Byte, newV As String, oldV As String)
        Raw(&HE3) : U16(3 + 2 * (newV.Length + oldV.Length))
        Raw(kind) : BVarChar(newV) : BVarChar(oldV)
    End Sub

    Public Sub Done(token As Byte, status As Integer, cmd As Integer, count As Long)
        Raw(token) : U16(status) : U16(cmd) : Raw(BitConverter.GetBytes(count))
    End Sub

    Public Sub ErrorToken(number As Integer, msg As String, cls As Byte)
        If msg.Length > 4000 Then msg = msg.Substring(0, 4000)
        Dim len = 4 + 1 + 1 + 2 + msg.Length * 2 + 1 + 18 + 1 + 4
        Raw(&HAA) : U16(len)
        ' The state is always 1 in this stub, the server name is fixed, the procedure name is
        ' empty and the line number is 1. SQL Server reports the error's own state, its server
        ' name, and the procedure and line that raised it.
        Raw(BitConverter.GetBytes(number)) : Raw(1, cls)
        UsVarChar(msg) : BVarChar("localhost,SQL") : BVarChar("") : Raw(BitConverter.GetBytes(1))
    End Sub

    Private Shared Function IsMax(c As ColInfo, rows As List(Of Object()), i As Integer) As Boolean
        If c.Type.Size = Integer.MaxValue Then Return True
        For Each r In rows
            Dim v = r(i)
            If TypeOf v Is String AndAlso CStr(v).Length > 4000 Then Return True
            If TypeOf v Is Byte() AndAlso CType(v, Byte()).Length > 8000 Then Return True
        Next
        Return False
    End Function

    ''' <summary>COLMETADATA and ROW tokens for a row set.</summary>
    Public Sub Rows(cols As List(Of ColInfo), rows As List(Of Object()))
        Dim max(cols.Count - 1) As Boolean
        ' values first, so a conversion error comes before any token
        Dim conv As New List(Of Object())
        For Each r In rows
            Dim cr(cols.Count - 1) As Object
            For i = 0 To cols.Count - 1
                ' strings go out whole, whatever length the column declares
                cr(i) = SqlSession.Coerce(r(i), If(cols(i).Type.IsString, SqlType.Parse("nvarchar(max)"), cols(i).Type))
            Next
            conv.Add(cr)
        Next
        Raw(&H81) : U16(cols.Count)
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            Raw(0, 0, 0, 0) : Raw(&H9, &H0)
            Select Case c.Type.Name
                Case "int" : Raw(&H26, 4)
                Case "smallint" : Raw(&H26, 2)
                Case "tinyint" : Raw(&H26, 1)
                Case "bigint" : Raw(&H26, 8)
                Case "bit" : Raw(&H68, 1)
                Case "float" : Raw(&H6D, 8)
                Case "real" : Raw(&H6D, 4)
                Case "money" : Raw(&H6E, 8)
                Case "decimal"
                    Dim prec = Math.Min(38, Math.Max(c.Type.Size, c.Type.Scale + 1))
                    Raw(&H6C, 17, CByte(prec), CByte(Math.Min(c.Type.Scale, prec)))
                Case "datetime" : Raw(&H6F, 8)
                Case "uniqueidentifier" : Raw(&H24, 16)
                Case "varbinary"
                    max(i) = IsMax(c, conv, i)
                    Raw(&HA5) : U16(If(max(i), &HFFFF, 8000))
                Case Else
                    max(i) = IsMax(c, conv, i)
                    ' Every type name not matched above is described as NVARCHAR of 8000 bytes or
                    ' max. SQL Server describes each column with its own type and declared length.
                    Raw(&HE7) : U16(If(max(i), &HFFFF, 8000)) : Raw(Collation)
            End Select
            BVarChar(If(c.Name, ""))
        Next
        For Each r In conv
            Raw(&HD1)
            For i = 0 To cols.Count - 1
                Value(cols(i).Type, r(i), max(i))
            Next
        Next
    End Sub

    Private Sub Value(t As SqlType, v As Object, isMax As Boolean)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case t.Name
            Case "int", "smallint", "tinyint", "bigint", "bit"
                Dim n = If(t.Name = "int", 4, If(t.Name = "smallint", 2, If(t.Name = "bigint", 8, 1)))
                If isNull Then Raw(0) : Return
                Raw(CByte(n))
                Dim b = BitConverter.GetBytes(CLng(v))
                mMs.Write(b, 0, n)
            Case "float"
                If isNull Then Raw(0) : Return
                Raw(8) : Raw(BitConverter.GetBytes(CDbl(v)))
            Case "real"
                If isNull Then Raw(0) : Return
                Raw(4) : Raw(BitConverter.GetBytes(CSng(CDbl(v))))
            Case "money"
                If isNull Then Raw(0) : Return
                ' Money here, and decimal below, pass through Double, so digits beyond about 15
                ' significant ones are lost. SQL Server sends both types exactly.
                Dim m = CLng(Math.Round(CDec(CDbl(v)) * 10000D))
                Raw(8) : Raw(BitConverter.GetBytes(CInt(m >> 32))) : Raw(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL)))
            Case "decimal"
                If isNull Then Raw(0) : Return
                Dim d = Math.Round(CDec(CDbl(v)), Math.Min(t.Scale, 28))
                Dim scaled = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, t.Scale)))
                Dim bits = Decimal.GetBits(scaled)
                Raw(17, If(d < 0, CByte(0), CByte(1)))
                Raw(BitConverter.GetBytes(bits(0))) : Raw(BitConverter.GetBytes(bits(1))) : Raw(BitConverter.GetBytes(bits(2))) : Raw(0, 0, 0, 0)
            Case "datetime"
                If isNull Then Raw(0) : Return
                Dim d = SqlSession.ParseDate(v)
                Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                Dim ticks = CUInt(Math.Min(25919999.0, Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                Raw(8) : Raw(BitConverter.GetBytes(days)) : Raw(BitConverter.GetBytes(ticks))
            Case "uniqueidentifier"
                If isNull Then Raw(0) : Return
                Raw(16) : Raw(New Guid(CStr(v)).ToByteArray())
            Case Else
                Dim data As Byte() = Nothing
                If Not isNull Then data = If(t.Name = "varbinary", CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                If isMax Then
                    If isNull Then Raw(BitConverter.GetBytes(ULong.MaxValue)) : Return
                    Raw(BitConverter.GetBytes(CULng(data.Length)))
                    If data.Length > 0 Then Raw(BitConverter.GetBytes(data.Length)) : Raw(data)
                    Raw(0, 0, 0, 0)
                Else
                    If isNull Then Raw(&HFF, &HFF) : Return
                    U16(data.Length) : Raw(data)
                End If
        End Select
    End Sub
End Class

''' <summary>Reads RPC bodies: names, parameter TYPE_INFO and values.</summary>
Friend Class TdsReader
    Private ReadOnly mB As Byte()
    Private mP As Integer

    Public Sub New(b As Byte(), start As Integer)
        mB = b : mP = start
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return mP >= mB.Length
        End Get
    End Property

    Public Function Peek() As Byte
        Return mB(mP)
    End Function

    Public Function Byte1() As Byte
        mP += 1
        Return mB(mP - 1)
    End Function

    Public Function U16() As Integer
        mP += 2
        Return BitConverter.ToUInt16(mB, mP - 2)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Buffer.BlockCopy(mB, mP, r, 0, n)
        mP += n
        Return r
    End Function

    Public Function Ucs2(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(mB, mP, chars * 2)
        mP += chars * 2
        Return s
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(mB, mP) : mP += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = BitConverter.ToInt32(mB, mP) : mP += 4
            If n = 0 Then Exit Do
            ms.Write(mB, mP, n) : mP += n
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function Dt(days As Integer, ticks As Long) As String
        Return New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks / 0.3)).ToString(SqlSession.DateFormat, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function FromParts(b As Byte(), scale As Integer, withDate As Boolean, withTime As Boolean) As DateTime
        Dim p = 0
        Dim d = DateTime.MinValue
        Dim timeLen = If(withTime, If(scale <= 2, 3, If(scale <= 4, 4, 5)), 0)
        Dim ticks As Long = 0
        For i = timeLen - 1 To 0 Step -1
            ticks = (ticks << 8) Or b(i)
        Next
        p = timeLen
        If withDate Then
            Dim days = b(p) Or (CInt(b(p + 1)) << 8) Or (CInt(b(p + 2)) << 16)
            d = d.AddDays(days)
        End If
        Return d.AddTicks(CLng(ticks * Math.Pow(10, 7 - scale)))
    End Function

    ''' <summary>TYPE_INFO and value of one parameter, as a variable in SQLite form.</summary>
    Public Function Param() As Variable
        Dim ty = Byte1()
        Select Case ty
            Case &H30, &H32, &H34, &H38, &H7F ' fixed ints and bit
                Dim n = If(ty = &H30 OrElse ty = &H32, 1, If(ty = &H34, 2, If(ty = &H38, 4, 8)))
                Return IntValue(n, ty = &H32)
            Case &H3B : Dim v = BitConverter.ToSingle(mB, mP) : mP += 4 : Return New Variable(SqlType.Parse("real"), CDbl(v))
            Case &H3E : Dim v = BitConverter.ToDouble(mB, mP) : mP += 8 : Return New Variable(SqlType.Parse("float"), v)
            Case &H3C, &H7A : Return MoneyValue(If(ty = &H3C, 8, 4))
            Case &H3D, &H3A : Return DateValue(If(ty = &H3D, 8, 4))
            Case &H1F : Return New Variable(SqlType.Parse("nvarchar"))
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Byte1() ' max length
                Dim n = Byte1()
                Select Case ty
                    Case &H26
                        If n = 0 Then Return New Variable(SqlType.Parse("int"))
                        Return IntValue(n, False)
                    Case &H68
                        If n = 0 Then Return New Variable(SqlType.Parse("bit"))
                        Return IntValue(n, True)
                    Case &H6D
                        If n = 0 Then Return New Variable(SqlType.Parse("float"))
                        If n = 4 Then Dim f = BitConverter.ToSingle(mB, mP) : mP += 4 : Return New Variable(SqlType.Parse("real"), CDbl(f))
                        Dim dd = BitConverter.ToDouble(mB, mP) : mP += 8 : Return New Variable(SqlType.Parse("float"), dd)
                    Case &H6E
                        If n = 0 Then Return New Variable(SqlType.Parse("money"))
                        Return MoneyValue(n)
                    Case &H6F
                        If n = 0 Then Return New Variable(SqlType.Parse("datetime"))
                        Return DateValue(n)
                    Case Else
                        If n = 0 Then Return New Variable(SqlType.Parse("uniqueidentifier"))
                        Return New Variable(SqlType.Parse("uniqueidentifier"), New Guid(Bytes(16)).ToString().ToUpperInvariant())
                End Select
            Case &H6A, &H6C, &H37, &H3F
                Byte1()
                Dim prec = Byte1(), scale = Byte1()
                Dim t = SqlType.Parse("decimal(" & prec & "," & scale & ")")
                Dim n = Byte1()
                If n = 0 Then Return New Variable(t)
                Dim sign = Byte1()
                Dim mag = New Numerics.BigInteger(Bytes(n - 1).Concat({CByte(0)}).ToArray())
                ' Decimal and numeric parameters become Double here, losing digits beyond about 15
                ' significant ones. SQL Server keeps the exact value.
                Dim v = CDbl(mag) / Math.Pow(10, scale)
                Return New Variable(t, If(sign = 0, -v, v))
            Case &H28
                Dim n = Byte1()
                If n = 0 Then Return New Variable(SqlType.Parse("datetime"))
                Return New Variable(SqlType.Parse("datetime"), FromParts(Bytes(3), 0, True, False).ToString(SqlSession.DateFormat, CultureInfo.InvariantCulture))
            ' Date, time, datetime2 and datetimeoffset parameters all become datetime text in this
            ' stub. For datetimeoffset the offset minutes are added and then discarded, unlike SQL
            ' Server, which keeps each type and its offset.
            Case &H29, &H2A, &H2B
                Dim scale = Byte1()
                Dim n = Byte1()
                If n = 0 Then Return New Variable(SqlType.Parse("datetime"))
                Dim b = Bytes(n)
                Dim d = If(ty = &H29, New DateTime(1900, 1, 1) + FromParts(b, scale, False, True).TimeOfDay, FromParts(b, scale, True, True))
                If ty = &H2B Then d = d.AddMinutes(BitConverter.ToInt16(b, n - 2))
                Return New Variable(SqlType.Parse("datetime"), d.ToString(SqlSession.DateFormat, CultureInfo.InvariantCulture))
            Case &HA5, &HA7, &HAD, &HAF, &HE7, &HEF
                Dim maxLen = U16()
                Dim isChar = ty <> &HA5 AndAlso ty <> &HAD
                If isChar Then Bytes(5)
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    data = Plp()
                Else
                    Dim n = U16()
                    data = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                Dim size = If(maxLen = &HFFFF, "max", CStr(If(ty = &HE7 OrElse ty = &HEF, maxLen \ 2, maxLen)))
                If Not isChar Then Return New Variable(SqlType.Parse("varbinary(" & size & ")"), If(data, CObj(DBNull.Value)))
                Dim s As Object = DBNull.Value
                ' Non-Unicode character data, here and for text below, is decoded as code page
                ' 28591 whatever collation the client sent. SQL Server uses the code page of the
                ' collation.
                If data IsNot Nothing Then s = If(ty = &HE7 OrElse ty = &HEF, Encoding.Unicode.GetString(data), Encoding.GetEncoding(28591).GetString(data))
                Return New Variable(SqlType.Parse("nvarchar(" & size & ")"), s)
            Case &H22, &H23, &H63
                BitConverter.ToInt32(mB, mP) : mP += 4
                If ty <> &H22 Then Bytes(5)
                Dim n = BitConverter.ToInt32(mB, mP) : mP += 4
                Dim data = If(n < 0, Nothing, Bytes(n))
                If ty = &H22 Then Return New Variable(SqlType.Parse("varbinary(max)"), If(data, CObj(DBNull.Value)))
                Dim s As Object = DBNull.Value
                If data IsNot Nothing Then s = If(ty = &H63, Encoding.Unicode.GetString(data), Encoding.GetEncoding(28591).GetString(data))
                Return New Variable(SqlType.Parse("nvarchar(max)"), s)
            Case &HF1
                If Byte1() <> 0 Then Throw New SqlError("XML schema collections are not supported by the stand-in.")
                Dim data = Plp()
                Return New Variable(SqlType.Parse("nvarchar(max)"), If(data Is Nothing, CObj(DBNull.Value), Encoding.Unicode.GetString(data)))
        End Select
        Throw New SqlError("Parameter type 0x" & ty.ToString("X2") & " is not supported by the stand-in.")
    End Function

    Private Function IntValue(n As Integer, isBit As Boolean) As Variable
        Dim v As Long
        Select Case n
            Case 1 : v = mB(mP)
            Case 2 : v = BitConverter.ToInt16(mB, mP)
            Case 4 : v = BitConverter.ToInt32(mB, mP)
            Case Else : v = BitConverter.ToInt64(mB, mP)
        End Select
        mP += n
        Dim name = If(isBit, "bit", If(n = 1, "tinyint", If(n = 2, "smallint", If(n = 4, "int", "bigint"))))
        Return New Variable(SqlType.Parse(name), If(isBit, If(v <> 0, 1L, 0L), v))
    End Function

    Private Function MoneyValue(n As Integer) As Variable
        Dim v As Long
        If n = 4 Then
            v = BitConverter.ToInt32(mB, mP)
        Else
            v = (CLng(BitConverter.ToInt32(mB, mP)) << 32) Or BitConverter.ToUInt32(mB, mP + 4)
        End If
        mP += n
        Return New Variable(SqlType.Parse("money"), CDbl(CDec(v) / 10000D))
    End Function

    Private Function DateValue(n As Integer) As Variable
        Dim s As String
        If n = 4 Then
            s = New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(mB, mP)).AddMinutes(BitConverter.ToUInt16(mB, mP + 2)).ToString(SqlSession.DateFormat, CultureInfo.InvariantCulture)
        Else
            s = Dt(BitConverter.ToInt32(mB, mP), BitConverter.ToUInt32(mB, mP + 4))
        End If
        mP += n
        Return New Variable(SqlType.Parse("datetime"), s)
    End Function
End Class
