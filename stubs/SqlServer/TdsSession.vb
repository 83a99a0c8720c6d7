' A stand-in for SQL Server, for this project's tests and example (not a product).
' The listener on localhost and one client connection: PRELOGIN, LOGIN7, SQL batches, RPC
' (sp_executesql and stored procedures) and attention, answered from SqlRunner.

''' <summary>
''' Listens on localhost (IPv4 and, when it can, IPv6 loopback) and serves each client on its
''' own thread; all SQL goes to one in-memory SQLite database built from schema.sql.
''' </summary>
Public Class SqlServerStandIn
    Implements IDisposable

    Private ReadOnly listeners As New List(Of TcpListener)
    Private ReadOnly clients As New List(Of TcpClient)
    Private runner As SqlRunner

    Public Sub Start(Optional ByVal port As Integer = 1433)
        runner = New SqlRunner(AppContext.BaseDirectory)
        For Each address As IPAddress In {IPAddress.Loopback, IPAddress.IPv6Loopback}
            Dim listener As New TcpListener(address, port)
            Try
                listener.Start()
            Catch ex As SocketException When address.AddressFamily = AddressFamily.InterNetworkV6
                Continue For
            End Try
            listeners.Add(listener)
            Dim accepting As New Thread(Sub() AcceptClients(listener)) With {.IsBackground = True}
            accepting.Start()
        Next
    End Sub

    Private Sub AcceptClients(ByVal listener As TcpListener)
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                Return
            End Try
            client.NoDelay = True
            SyncLock clients
                clients.Add(client)
            End SyncLock
            Dim serving As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            serving.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Try
            Dim session As New TdsSession(client.GetStream(), runner)
            session.Run()
        Catch ex As Exception
            ' A client that goes away, or a message the stand-in can't read, ends only this connection.
        Finally
            client.Close()
            SyncLock clients
                clients.Remove(client)
            End SyncLock
        End Try
    End Sub

    Public Sub [Stop]()
        For Each listener As TcpListener In listeners
            listener.Stop()
        Next
        listeners.Clear()
        SyncLock clients
            For Each client As TcpClient In clients.ToList()
                client.Close()
            Next
        End SyncLock
        If runner IsNot Nothing Then runner.Dispose()
        runner = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
    End Sub

End Class

''' <summary>
''' One client connection.
''' </summary>
Public Class TdsSession

    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    Private Const DoneAttention As Integer = &H20

    Private ReadOnly packets As TdsPacketStream
    Private ReadOnly runner As SqlRunner

    Public Sub New(ByVal stream As Stream, ByVal runner As SqlRunner)
        packets = New TdsPacketStream(stream)
        Me.runner = runner
    End Sub

    Public Sub Run()
        Do
            Dim messageType As Byte
            Dim status As Byte
            Dim payload As Byte() = packets.ReadMessage(messageType, status)
            If payload Is Nothing Then Return
            Dim reply As Byte()
            Try
                Select Case messageType
                    Case 18 : reply = PreLoginReply()
                    Case 16
                        Dim requested As Integer = BitConverter.ToInt32(payload, 8)
                        packets.WriteMessage(4, LoginReply(payload, requested))
                        ' Any requested size of 512 or more is taken, with no upper limit; SQL
                        ' Server accepts at most 32767.
                        If requested >= 512 Then packets.PacketSize = requested
                        Continue Do
                    Case 1 : reply = BatchReply(payload)
                    Case 3 : reply = RpcReply(payload)
                    Case 6
                        Dim w As New TokenWriter
                        w.WriteDone(&HFD, DoneAttention, 0, 0)
                        reply = w.ToArray()
                    Case Else : Throw New NotSupportedException("The stand-in does not take TDS message type " & messageType & ".")
                End Select
            Catch ex As Exception When Not TypeOf ex Is IOException
                Dim w As New TokenWriter
                w.WriteError(ex.Message)
                w.WriteDone(If(messageType = 3, &HFE, &HFD), DoneError, 0, 0)
                reply = w.ToArray()
            End Try
            packets.WriteMessage(4, reply)
        Loop
    End Sub

    ''' <summary>
    ''' VERSION, ENCRYPTION = NOT_SUP (no TLS at all), INSTOPT, THREADID and MARS.
    ''' </summary>
    Private Shared Function PreLoginReply() As Byte()
        Dim options As Byte()() = {New Byte() {16, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim w As New TokenWriter
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            w.WriteByte(i)
            w.WriteByte(offset >> 8)
            w.WriteByte(offset)
            w.WriteByte(0)
            w.WriteByte(options(i).Length)
            offset += options(i).Length
        Next
        w.WriteByte(&HFF)
        For Each value As Byte() In options
            w.WriteBytes(value)
        Next
        Return w.ToArray()
    End Function

    ''' <summary>
    ''' Any login is taken: ENVCHANGE database, collation and packet size, LOGINACK, DONE.
    ''' </summary>
    Private Shared Function LoginReply(ByVal payload As Byte(), ByVal packetSize As Integer) As Byte()
        Dim database As String = "master"
        Dim databaseOffset As Integer = BitConverter.ToUInt16(payload, 68)
        Dim databaseLength As Integer = BitConverter.ToUInt16(payload, 70)
        ' The database named at login is only echoed back, since every connection shares the one
        ' SQLite database and no name fails; SQL Server rejects a login to a database that does
        ' not exist.
        If databaseLength > 0 Then database = Encoding.Unicode.GetString(payload, databaseOffset, databaseLength * 2)
        Dim w As New TokenWriter

        Dim env As New TokenWriter
        env.WriteByte(1)
        env.WriteBVarChar(database)
        env.WriteBVarChar("master")
        w.WriteEnvChange(env.ToArray())

        env = New TokenWriter
        env.WriteByte(7)
        env.WriteByte(5)
        env.WriteBytes(TdsType.Collation)
        env.WriteByte(0)
        w.WriteEnvChange(env.ToArray())

        Dim ack As New TokenWriter
        ack.WriteByte(1)
        ack.WriteBytes(New Byte() {&H74, 0, 0, 4})
        ack.WriteBVarChar("Microsoft SQL Server")
        ack.WriteBytes(New Byte() {16, 0, 7, 208})
        Dim ackBytes As Byte() = ack.ToArray()
        w.WriteByte(&HAD)
        w.WriteUShort(ackBytes.Length)
        w.WriteBytes(ackBytes)

        If packetSize >= 512 Then
            env = New TokenWriter
            env.WriteByte(4)
            env.WriteBVarChar(packetSize.ToString(CultureInfo.InvariantCulture))
            env.WriteBVarChar("4096")
            w.WriteEnvChange(env.ToArray())
        End If

        w.WriteDone(&HFD, 0, 0, 0)
        Return w.ToArray()
    End Function

    Private Shared Function SkipAllHeaders(ByVal payload As Byte()) As Integer
        Return BitConverter.ToInt32(payload, 0)
    End Function

    Private Function BatchReply(ByVal payload As Byte()) As Byte()
        Dim start As Integer = SkipAllHeaders(payload)
        Dim sql As String = Encoding.Unicode.GetString(payload, start, payload.Length - start)
        Dim outcome As RunOutcome = runner.RunBatch(sql, New List(Of RpcParameter))
        Dim w As New TokenWriter
        WriteResults(w, outcome, &HFD)
        If outcome.ErrorMessage IsNot Nothing Then
            w.WriteError(outcome.ErrorMessage)
            w.WriteDone(&HFD, DoneError, 0, 0)
        ElseIf outcome.Results.Count = 0 Then
            w.WriteDone(&HFD, 0, 0, 0)
        End If
        Return w.ToArray()
    End Function

    ''' <summary>
    ''' COLMETADATA and ROWs for each result set, and a DONE-kind token for each statement with
    ''' its row count and command; the last one of a batch without an error ends the reply.
    ''' </summary>
    Private Shared Sub WriteResults(ByVal w As TokenWriter, ByVal outcome As RunOutcome, ByVal doneToken As Integer)
        For i As Integer = 0 To outcome.Results.Count - 1
            Dim result As StatementResult = outcome.Results(i)
            If result.Columns IsNot Nothing Then
                w.WriteByte(&H81)
                w.WriteUShort(result.Columns.Count)
                For Each column As TdsType In result.Columns
                    w.WriteInt(0)
                    ' Flags 1 marks every column nullable, whatever the schema says; SQL Server
                    ' reports each column's real nullability.
                    w.WriteUShort(1)
                    column.WriteInfo(w)
                    w.WriteBVarChar(column.Name)
                Next
                For Each row As Object() In result.Rows
                    w.WriteByte(&HD1)
                    For c As Integer = 0 To row.Length - 1
                        result.Columns(c).WriteValue(w, row(c))
                    Next
                Next
            End If
            Dim status As Integer = If(result.Count >= 0, DoneCount, 0)
            If doneToken <> &HFD OrElse i < outcome.Results.Count - 1 OrElse outcome.ErrorMessage IsNot Nothing Then status = status Or DoneMore
            w.WriteDone(doneToken, status, result.Command, Math.Max(result.Count, 0))
        Next
    End Sub

    Private Function RpcReply(ByVal payload As Byte()) As Byte()
        Dim reader As New PayloadReader(payload, SkipAllHeaders(payload))
        Dim w As New TokenWriter
        Do While Not reader.AtEnd
            Dim nameLength As Integer = reader.ReadUShort()
            Dim name As String
            If nameLength = &HFFFF Then
                ' Only procedure id 10 is recognised. Any other id, such as sp_prepare or
                ' sp_execute, becomes a name that no procedure file matches, where SQL Server runs
                ' those system procedures.
                name = If(reader.ReadUShort() = 10, "sp_executesql", "procid")
            Else
                name = reader.ReadUnicode(nameLength)
            End If
            reader.ReadUShort()
            Dim parameters As New List(Of RpcParameter)
            Do While Not reader.AtEnd
                Dim flag As Byte = reader.Data(reader.Position)
                If flag = &HFF OrElse flag = &H80 Then
                    reader.Position += 1
                    Exit Do
                End If
                Dim p As New RpcParameter With {.Name = reader.ReadBVarChar()}
                p.IsOutput = (reader.ReadByte() And 1) <> 0
                p.Type = TdsType.Read(reader)
                p.Value = p.Type.ReadValue(reader)
                parameters.Add(p)
            Loop

            Dim outcome As RunOutcome
            If String.Equals(name, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                ' The second parameter, the @params definition, is skipped unread, so declared
                ' types are not checked as SQL Server would. RunBatch fills no Outputs, so
                ' sp_executesql OUTPUT parameters always come back NULL.
                outcome = runner.RunBatch(TdsType.AsText(parameters(0).Value), parameters.Skip(2).ToList())
            Else
                outcome = runner.RunProcedure(name, parameters)
            End If
            WriteResults(w, outcome, &HFF)
            If outcome.ErrorMessage IsNot Nothing Then
                ' Every error, a missing procedure included, goes out as number 50000; SQL Server
                ' uses 2812 for a procedure it cannot find.
                w.WriteError(outcome.ErrorMessage)
                w.WriteDone(&HFE, DoneError, 0, 0)
                Continue Do
            End If
            w.WriteByte(&H79)
            ' The return status is always 0; SQL Server sends the value of the procedure's RETURN.
            w.WriteInt(0)
            For ordinal As Integer = 0 To parameters.Count - 1
                Dim p As RpcParameter = parameters(ordinal)
                If Not p.IsOutput Then Continue For
                Dim value As Object = DBNull.Value
                If Not outcome.Outputs.TryGetValue(p.Name, value) Then value = DBNull.Value
                w.WriteByte(&HAC)
                w.WriteUShort(ordinal)
                w.WriteBVarChar(p.Name)
                w.WriteByte(1)
                w.WriteInt(0)
                w.WriteUShort(1)
                p.Type.WriteInfo(w)
                p.Type.WriteValue(w, value)
            Next
            w.WriteDone(&HFE, If(reader.AtEnd, 0, DoneMore), &HE0, 0)
        Loop
        Return w.ToArray()
    End Function

End Class
