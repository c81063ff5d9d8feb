' Stand-in for Microsoft SQL Server (see Program.vb): one client connection. Reads TDS
' messages (pre-login, login, SQL batch, RPC, attention) and answers with token streams.
Imports System.IO
Imports System.Net.Sockets

Friend Class TdsSession

    Private Const DatabaseName = "PaiderNew"
    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _engine As SqlEngine
    Private _packetSize As Integer = 4096
    Private _packetId As Byte
    Private _noCount As Boolean

    Public Sub New(client As TcpClient, engine As SqlEngine)
        _client = client
        _stream = client.GetStream()
        _engine = engine
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : SendPreLogin()
                    Case &H10 : Login(msg)
                    Case &H1 : Batch(msg)
                    Case &H3 : Rpc(msg)
                    Case &H6
                        Dim w As New TdsWriter
                        w.Done(&HFD, &H20, 0, 0)
                        Send(w)
                    Case Else
                        Dim w As New TdsWriter
                        w.ErrorToken(40000, 16, "The SQL Server stand-in does not support TDS message type " & type & ".")
                        w.Done(&HFD, &H2, 0, 0)
                        Send(w)
                End Select
            Loop
        Catch ex As IOException
            Log("connection closed: " & ex.Message)
        Catch ex As Exception
            Console.Error.WriteLine("session error: " & ex.ToString())
        Finally
            _client.Close()
        End Try
    End Sub

    ' Reads packets until the end-of-message bit; Nothing when the client has gone.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadFully(header, 8) Then Return Nothing
            type = header(0)
            Dim length = (CInt(header(2)) << 8) Or header(3)
            Dim data(length - 9) As Byte
            If length > 8 AndAlso Not ReadFully(data, length - 8) Then Return Nothing
            body.Write(data, 0, length - 8)
            If Program.Trace Then Log("<< type " & type & " status " & header(1) & " " & BitConverter.ToString(data, 0, Math.Min(data.Length, 256)))
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return body.ToArray()
    End Function

    Private Function ReadFully(buffer As Byte(), count As Integer) As Boolean
        Dim got = 0
        While got < count
            Dim n = _stream.Read(buffer, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ' Sends a tabular-result message, split into packets of the negotiated size.
    Private Sub Send(w As TdsWriter, Optional type As Byte = 4)
        Dim data = w.ToArray()
        Dim chunk = _packetSize - 8
        Dim pos = 0
        Do
            Dim n = Math.Min(chunk, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = type
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            _packetId = CByte((_packetId + 1) And &HFF)
            ' Bytes 4 and 5 of each packet header hold the SPID. This stub leaves them zero,
            ' whereas SQL Server writes the session's process id there.
            packet(6) = _packetId
            Buffer.BlockCopy(data, pos, packet, 8, n)
            _stream.Write(packet, 0, packet.Length)
            If Program.Trace Then Log(">> " & BitConverter.ToString(packet, 0, Math.Min(packet.Length, 256)))
            pos += n
            If last Then Exit Do
        Loop
    End Sub

    ' Pre-login answer: version 11.0, encryption not supported, no MARS.
    Private Sub SendPreLogin()
        Dim opts = {
            New Byte() {0, &HB, 0, &HC, &H38, 0, 0},   ' VERSION 11.0.3128
            New Byte() {1, 2},                         ' ENCRYPTION: ENCRYPT_NOT_SUP
            New Byte() {2, 0},                         ' INSTOPT
            New Byte() {3},                            ' THREADID (empty)
            New Byte() {4, 0}}                         ' MARS off
        Dim w As New TdsWriter
        Dim offset = opts.Length * 5 + 1
        For Each o In opts
            w.Byte1(o(0))
            w.UInt16BE(offset)
            w.UInt16BE(o.Length - 1)
            offset += o.Length - 1
        Next
        w.Byte1(&HFF)
        For Each o In opts
            w.Bytes(o, 1, o.Length - 1)
        Next
        Send(w)
    End Sub

    ' LOGIN7: any user and password are accepted; the packet size asked for is granted.
    Private Sub Login(msg As Byte())
        Dim requested = BitConverter.ToInt32(msg, 8)
        If requested >= 512 AndAlso requested <= 32767 Then _packetSize = requested
        Dim user = LoginString(msg, 40)
        Dim database = LoginString(msg, 68)
        Log("login user=" & user & " database=" & database)
        Dim w As New TdsWriter
        ' Any database name the login asks for is accepted and echoed back, and an empty one
        ' becomes PaiderNew. SQL Server instead fails the login with error 4060 when the named
        ' database cannot be opened.
        w.EnvChange(1, If(database = "", DatabaseName, database), "master")
        w.EnvChangeCollation()
        ' The LOGINACK always claims TDS 7.4, whatever version the LOGIN7 message requested. SQL
        ' Server answers with the version it settles on with the client.
        w.LoginAck()
        w.EnvChange(4, _packetSize.ToString(), _packetSize.ToString())
        w.Done(&HFD, 0, 0, 0)
        Send(w)
    End Sub

    Private Shared Function LoginString(msg As Byte(), at As Integer) As String
        Dim offset = BitConverter.ToUInt16(msg, at)
        Dim count = BitConverter.ToUInt16(msg, at + 2)
        Return Encoding.Unicode.GetString(msg, offset, count * 2)
    End Function

    ' Skips ALL_HEADERS (TDS 7.2 and later) at the start of a batch or RPC message.
    Private Shared Function SkipHeaders(msg As Byte()) As Integer
        If msg.Length < 4 Then Return 0
        Return BitConverter.ToInt32(msg, 0)
    End Function

    Private Sub Batch(msg As Byte())
        Dim start = SkipHeaders(msg)
        Dim sql = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        Dim result = _engine.Execute(sql, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), _noCount)
        Send(Reply(result, False))
    End Sub

    ' RPC: sp_executesql (procedure id 10, or by name) with @stmt, @params and the values.
    Private Sub Rpc(msg As Byte())
        Dim r As New TdsReader(msg, SkipHeaders(msg))
        Dim w As New TdsWriter
        Dim nameLength = r.UInt16()
        Dim procName As String
        If nameLength = &HFFFF Then
            Dim id = r.UInt16()
            procName = If(id = 10, "sp_executesql", "procedure id " & id)
        Else
            procName = r.UnicodeChars(nameLength)
        End If
        r.UInt16() ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            While Not r.AtEnd
                Dim b = r.Peek()
                If b = &H80 OrElse b = &HFF OrElse b = &HFE Then Exit While ' a second RPC in the batch is not supported
                Dim name = r.UnicodeChars(r.Byte1())
                r.Byte1() ' status flags
                values.Add(New KeyValuePair(Of String, Object)(name, r.TypedValue()))
            End While
        Catch ex As NotSupportedException
            w.ErrorToken(8000, 16, ex.Message)
            w.Done(&HFE, &H2, 0, 0)
            Send(w)
            Return
        End Try
        ' Only sp_executesql runs in this stub. Any other procedure, named or given by id
        ' (sp_prepare, sp_execute and the rest), gets error 2812 here, while SQL Server executes
        ' it.
        If Not String.Equals(procName, "sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            w.ErrorToken(2812, 16, "Could not find stored procedure '" & procName & "'.")
            w.Done(&HFE, &H2, 0, 0)
            Send(w)
            Return
        End If
        Dim sql = CStr(values(0).Value)
        Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For i = 2 To values.Count - 1
            Dim key = values(i).Key
            If Not key.StartsWith("@") Then key = "@" & key
            params(key) = values(i).Value
        Next
        Send(Reply(_engine.Execute(sql, params, _noCount), True))
    End Sub

    ' Result sets and DONE tokens for each statement; an error ends the response.
    Private Function Reply(result As BatchResult, inProc As Boolean) As TdsWriter
        Try
            Return WriteResults(result, inProc)
        Catch ex As SqlFailure
            result.Statements.Clear()
            result.ErrorNumber = ex.Number
            result.ErrorMessage = ex.Message
            Return WriteResults(result, inProc)
        End Try
    End Function

    Private Function WriteResults(result As BatchResult, inProc As Boolean) As TdsWriter
        Dim w As New TdsWriter
        Dim doneToken As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        If result.NoCount.HasValue Then _noCount = result.NoCount.Value
        For i = 0 To result.Statements.Count - 1
            Dim s = result.Statements(i)
            If s.Columns IsNot Nothing Then
                w.ColMetadata(s.Columns)
                For Each row In s.Rows
                    w.Row(s.Columns, row)
                Next
            End If
            Dim last = i = result.Statements.Count - 1 AndAlso result.ErrorMessage Is Nothing AndAlso Not inProc
            Dim status = If(last, 0, 1)
            If s.HasCount AndAlso Not s.NoCount Then status = status Or &H10
            w.Done(doneToken, status, s.Kind, s.RowCount)
        Next
        If result.ErrorMessage IsNot Nothing Then
            w.ErrorToken(result.ErrorNumber, 16, result.ErrorMessage)
            w.Done(doneToken, If(inProc, 3, 2), 0, 0)
        ElseIf result.Statements.Count = 0 AndAlso Not inProc Then
            w.Done(&HFD, 0, 0, 0)
        End If
        If inProc Then
            w.Byte1(&H79) ' RETURNSTATUS
            w.Int32(If(result.ErrorMessage Is Nothing, 0, 1))
            w.Done(&HFE, If(result.ErrorMessage Is Nothing, 0, 2), &HE0, 0)
        End If
        Return w
    End Function

End Class
