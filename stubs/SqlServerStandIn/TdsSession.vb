' Part of the SQL Server stand-in: one client connection. Reads its TDS messages (PRELOGIN, LOGIN7, SQL batch,
' RPC sp_executesql, transaction manager request, attention) and answers them, running the SQL on its own SQLite connection.
Friend Class TdsSession

    Private ReadOnly _server As TdsServer
    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private _thread As Thread
    Private _database As SqliteConnection
    Private _packetSize As Integer = 4096
    Private _transactionId As Long

    Public Sub New(server As TdsServer, client As TcpClient)
        _server = server
        _client = client
        _client.NoDelay = True
        _stream = client.GetStream()
    End Sub

    Public Sub Start()
        _thread = New Thread(AddressOf Run) With {.IsBackground = True}
        _thread.Start()
    End Sub

    ' Closes the connection from outside and waits until the session has let go of its SQLite connection.
    Public Sub Disconnect()
        _client.Close()
        _thread.Join()
    End Sub

    Private Sub Run()
        Try
            _database = _server.OpenDatabase()
            Dim type As Byte
            Dim message = ReadMessage(type)
            While message IsNot Nothing
                Answer(type, message)
                message = ReadMessage(type)
            End While
        Catch ex As IOException
            ' The client went away or the server is stopping.
        Catch ex As ObjectDisposedException
            ' The server is stopping.
        Catch ex As Exception
            Console.Error.WriteLine(ex)
        Finally
            _client.Close()
            If _database IsNot Nothing Then _database.Dispose()
            _server.Forget(Me)
        End Try
    End Sub

    Private Sub Answer(type As Byte, message As Byte())
        Select Case type
            Case &H12
                Prelogin()
            Case &H10
                Login(message)
            Case &H1
                Dim request As New TdsReader(message)
                request.SkipAllHeaders()
                Send(RunSql(request.ReadRest(), New Dictionary(Of String, Object), False))
            Case &H3
                Send(RunRpc(message))
            Case &HE
                Send(RunTransactionRequest(message))
            Case &H6
                Dim reply As New TdsWriter()
                reply.WriteDone(TdsWriter.DoneToken, TdsWriter.DoneAttention, 0, 0)
                Send(reply.ToArray())
            Case Else
                Throw New IOException("Unexpected TDS packet type " & type)
        End Select
    End Sub

    ' ENCRYPTION 2 (not supported): no TLS.
    Private Sub Prelogin()
        Dim options As Byte() = {0, 1, 2, 4} ' VERSION, ENCRYPTION, INSTOPT, MARS
        Dim values As Byte()() = {New Byte() {13, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim reply As New TdsWriter()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            reply.Write(options(i))
            reply.WriteBigEndian(offset)
            reply.WriteBigEndian(values(i).Length)
            offset += values(i).Length
        Next
        reply.Write(CByte(&HFF))
        For Each value In values
            reply.Write(value)
        Next
        Send(reply.ToArray())
    End Sub

    ' Any user name and password will do. The client's packet size and database name are taken as they come.
    Private Sub Login(login As Byte())
        Dim packetSize = BitConverter.ToInt32(login, 8)
        Dim database = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), BitConverter.ToUInt16(login, 70) * 2)
        Dim reply As New TdsWriter()
        reply.WriteEnvChange(1, database, "")
        reply.WriteEnvChange(7, TdsWriter.Collation, New Byte() {})
        reply.WriteLoginAck("SqlServerStandIn", New Byte() {&H74, 0, 0, &H4}, New Byte() {13, 0, 0, 0})
        reply.WriteEnvChange(4, packetSize.ToString(CultureInfo.InvariantCulture), _packetSize.ToString(CultureInfo.InvariantCulture))
        reply.WriteDone(TdsWriter.DoneToken, 0, 0, 0)
        Send(reply.ToArray())
        _packetSize = packetSize
    End Sub

    ' sp_executesql (proc id 10): the statement, the declarations, then the named parameters.
    Private Function RunRpc(message As Byte()) As Byte()
        Dim statement As String = Nothing
        Dim parameters As New Dictionary(Of String, Object)
        Try
            Dim request As New TdsReader(message)
            request.SkipAllHeaders()
            If request.ReadUInt16() <> &HFFFF OrElse request.ReadUInt16() <> 10 Then
                Throw New NotSupportedException("The stand-in runs no procedure but sp_executesql.")
            End If
            request.ReadUInt16() ' option flags
            While Not request.AtEnd
                Dim name = request.ReadBVarchar()
                request.ReadByte() ' status flags
                Dim value = request.ReadValue()
                If name <> "" Then
                    parameters(name) = value
                ElseIf statement Is Nothing Then
                    statement = CStr(value)
                End If
            End While
        Catch ex As Exception
            Return ErrorReply(ex, TdsWriter.DoneProcToken)
        End Try
        Return RunSql(statement, parameters, True)
    End Function

    ' A SQL batch answers with DONE tokens; sp_executesql with DONEINPROC, RETURNSTATUS and a DONEPROC.
    ' The closing DONEPROC has no count flag: the client would add its count to the statements' counts.
    Private Function RunSql(sql As String, parameters As Dictionary(Of String, Object), inProcedure As Boolean) As Byte()
        Dim reply As New TdsWriter()
        Dim statementDone = If(inProcedure, TdsWriter.DoneInProcToken, TdsWriter.DoneToken)
        Try
            Dim statements = SqlRunner.SplitStatements(sql)
            For i = 0 To statements.Count - 1
                Dim result = SqlRunner.Run(_database, statements(i), parameters)
                Dim status = If(inProcedure OrElse i < statements.Count - 1, TdsWriter.DoneMore, 0US)
                If result.Columns IsNot Nothing Then reply.WriteResult(result)
                If result.Columns IsNot Nothing OrElse result.Command <> 0 Then status = status Or TdsWriter.DoneCount
                reply.WriteDone(statementDone, status, result.Command, result.Count)
            Next
            If inProcedure Then
                reply.WriteReturnStatus(0)
                reply.WriteDone(TdsWriter.DoneProcToken, 0, 0, 0)
            ElseIf statements.Count = 0 Then
                reply.WriteDone(TdsWriter.DoneToken, 0, 0, 0)
            End If
        Catch ex As Exception
            reply.Write(ErrorReply(ex, If(inProcedure, TdsWriter.DoneProcToken, TdsWriter.DoneToken)))
        End Try
        Return reply.ToArray()
    End Function

    ' 5 begin, 7 commit, 8 rollback, run on this client's SQLite connection.
    Private Function RunTransactionRequest(message As Byte()) As Byte()
        Dim request As New TdsReader(message)
        request.SkipAllHeaders()
        Dim noParameters As New Dictionary(Of String, Object)
        Dim reply As New TdsWriter()
        Try
            Dim requestType = request.ReadUInt16()
            Select Case requestType
                Case 5
                    SqlRunner.Run(_database, "BEGIN", noParameters)
                    _transactionId = _server.NewTransactionId()
                    reply.WriteEnvChange(8, BitConverter.GetBytes(_transactionId), New Byte() {})
                Case 7
                    SqlRunner.Run(_database, "COMMIT", noParameters)
                    reply.WriteEnvChange(9, New Byte() {}, BitConverter.GetBytes(_transactionId))
                Case 8
                    SqlRunner.Run(_database, "ROLLBACK", noParameters)
                    reply.WriteEnvChange(10, New Byte() {}, BitConverter.GetBytes(_transactionId))
                Case Else
                    Throw New NotSupportedException("The stand-in does not take transaction manager request " & requestType & ".")
            End Select
            reply.WriteDone(TdsWriter.DoneToken, 0, 0, 0)
        Catch ex As Exception
            Return ErrorReply(ex, TdsWriter.DoneToken)
        End Try
        Return reply.ToArray()
    End Function

    ' ERROR (class 16) and a closing DONE or DONEPROC with the error flag; SQLite's message is the text.
    Private Function ErrorReply(ex As Exception, doneToken As Byte) As Byte()
        Dim number = 50000
        If ex.Message.Contains("UNIQUE constraint") OrElse ex.Message.Contains("PRIMARY KEY") Then
            number = 2627
        ElseIf ex.Message.Contains("FOREIGN KEY") Then
            number = 547
        End If
        Dim reply As New TdsWriter()
        reply.WriteError(number, ex.Message)
        reply.WriteDone(doneToken, TdsWriter.DoneError, 0, 0)
        Return reply.ToArray()
    End Function

    ' A message: packets up to the one with the end-of-message bit (status 0x01; 0x09 adds a connection reset).
    ' Nothing when the client has closed the connection.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim body = ReadExactly(header(2) * 256 + header(3) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim read = _stream.Read(buffer, done, count - done)
            If read = 0 Then Return Nothing
            done += read
        End While
        Return buffer
    End Function

    ' The reply as packets of type 4 (tabular result) of at most the negotiated size.
    Private Sub Send(payload As Byte())
        Dim offset = 0
        Dim packetId = 1
        Do
            Dim size = Math.Min(_packetSize - 8, payload.Length - offset)
            Dim last = offset + size >= payload.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = CByte(packetId And &HFF)
            Buffer.BlockCopy(payload, offset, packet, 8, size)
            _stream.Write(packet, 0, packet.Length)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

End Class
