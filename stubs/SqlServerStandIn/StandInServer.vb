' Stand-in for SQL Server: a TDS 7.4 listener on 127.0.0.1 that speaks as much of the protocol as
' Microsoft.Data.SqlClient uses with Encrypt=False (PRELOGIN, LOGIN7, RPC, SQL batch, attention)
' and hands every command on to SqlEngine, which runs it in SQLite.

Public Class StandInServer
    Implements IDisposable

    Private ReadOnly _engine As SqlEngine
    Private _listener As TcpListener

    ''' <summary>The port it listens on, once started.</summary>
    Public ReadOnly Property Port As Integer

    ''' <summary>Loads the schema script (tables and stored procedures) into a new database.</summary>
    Sub New(schemaPath As String)
        _engine = New SqlEngine(schemaPath)
    End Sub

    ''' <summary>Starts listening; port 0 takes a free one.</summary>
    Public Sub Start(port As Integer)
        ' Binds only to the loopback address, so only local clients can connect, whereas SQL
        ' Server can listen on any configured address.
        _listener = New TcpListener(IPAddress.Loopback, port)
        _listener.Start()
        _Port = DirectCast(_listener.LocalEndpoint, IPEndPoint).Port
        Dim accept As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        accept.Start()
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim session As New TdsSession(_listener.AcceptTcpClient(), _engine)
                Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
                worker.Start()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _listener?.Stop()
    End Sub

End Class

''' <summary>One client connection, served on its own thread with its own SQLite connection.</summary>
Friend Class TdsSession
    Private Const DoneToken As Byte = &HFD, DoneProcToken As Byte = &HFE, DoneInProcToken As Byte = &HFF
    Private Const PacketSize As Integer = 4096
    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _engine As SqlEngine

    Sub New(client As TcpClient, engine As SqlEngine)
        _client = client
        _stream = client.GetStream()
        _engine = engine
    End Sub

    Public Sub Run()
        Try
            Using db As SqliteConnection = _engine.OpenConnection(), client As TcpClient = _client
                Dim type As Byte
                Dim payload As Byte() = Nothing
                While ReadMessage(type, payload)
                    Select Case type
                        Case &H12 ' PRELOGIN: ENCRYPTION option alone, 02 = not supported
                            Send(New Byte() {&H1, &H0, &H6, &H0, &H1, &HFF, &H2})
                        Case &H10 ' LOGIN7: every login is taken
                            Send(LoginReply())
                        Case &H3
                            Send(Rpc(db, payload))
                        Case &H1
                            Send(Batch(db, payload))
                        Case &H6 ' attention
                            ' The attention is only acknowledged. Each command is answered in full
                            ' before the next message is read, so nothing is left to cancel,
                            ' whereas SQL Server stops the running command.
                            Send(Reply(Sub(w) WriteDone(w, DoneToken, &H20, 0, 0)))
                        Case Else
                            ' Any other packet type ends the session here, whereas SQL Server
                            ' serves it. This includes the transaction manager request that
                            ' SqlClient sends for BeginTransaction.
                            Exit While
                    End Select
                End While
            End Using
        Catch ex As IOException
        Catch ex As SocketException
        End Try
    End Sub

    ''' <summary>Reads packets up to the one with the end-of-message bit.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef payload As Byte()) As Boolean
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If _stream.ReadAtLeast(header, 8, False) < 8 Then Return False
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            _stream.ReadExactly(body)
            message.Write(body)
        Loop Until (header(1) And 1) = 1
        payload = message.ToArray()
        Return True
    End Function

    Private Sub Send(data As Byte())
        Dim offset As Integer = 0, packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last As Boolean = offset + size = data.Length
            Dim total As Integer = size + 8
            _stream.Write(New Byte() {&H4, If(last, CByte(1), CByte(0)), CByte(total >> 8), CByte(total And &HFF), 0, 0, packetId, 0})
            _stream.Write(data, offset, size)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
        Loop Until offset = data.Length
    End Sub

    Private Shared Function Reply(write As Action(Of BinaryWriter)) As Byte()
        Using buffer As New MemoryStream, w As New BinaryWriter(buffer)
            write(w)
            w.Flush()
            Return buffer.ToArray()
        End Using
    End Function

    Private Shared Function LoginReply() As Byte()
        Return Reply(Sub(w)
                         Dim program As String = "SQL Server stand-in"
                         ' The login reply carries no database, language or packet-size ENVCHANGE,
                         ' which SQL Server sends at login; only the collation one comes ahead of
                         ' DONE.
                         w.Write(CByte(&HAD))
                         w.Write(CUShort(10 + 2 * program.Length))
                         w.Write(CByte(1))
                         w.Write(New Byte() {&H74, &H0, &H0, &H4})
                         WriteBVarChar(w, program)
                         w.Write(New Byte() {&HF, &H0, &H7, &HD0})
                         ' The collation ENVCHANGE the client needs before it sends character parameters.
                         w.Write(New Byte() {&HE3, &H8, &H0, &H7, &H5})
                         w.Write(TdsType.DefaultCollation)
                         w.Write(CByte(0))
                         WriteDone(w, DoneToken, 0, 0, 0)
                     End Sub)
    End Function

    ''' <summary>A stored procedure call, or sp_executesql (procedure id 10) for a text command with parameters.</summary>
    Private Function Rpc(db As SqliteConnection, payload As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(payload))
        r.BaseStream.Position = r.ReadInt32() ' ALL_HEADERS
        Dim nameLength As UShort = r.ReadUInt16()
        Dim procId As Integer = -1
        Dim procName As String = "sp_executesql"
        If nameLength = &HFFFF Then procId = r.ReadUInt16() Else procName = Encoding.Unicode.GetString(r.ReadBytes(2 * nameLength))
        r.ReadUInt16() ' option flags
        Dim names As New List(Of String), outputs As New List(Of Integer), types As New List(Of TdsType)
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim positional As New List(Of Object)
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(2 * r.ReadByte()))
            Dim status As Byte = r.ReadByte()
            Dim type As TdsType = TdsType.Read(r)
            Dim value As Object = type.ReadValue(r)
            names.Add(name)
            types.Add(type)
            positional.Add(value)
            If name <> "" Then values(name) = value
            If (status And 1) = 1 Then outputs.Add(names.Count - 1)
        End While
        Try
            Dim results As List(Of StatementResult)
            If procId = 10 Then
                results = _engine.RunText(db, CStr(positional(0)), values)
            ElseIf procId >= 0 Then
                ' Only sp_executesql is taken by id. Other special procedure ids, such as
                ' sp_prepare and sp_execute, get error 2812 here, whereas SQL Server runs them.
                Throw New StandInException(2812, "Could not find stored procedure with id " & procId & ".")
            Else
                results = _engine.RunProcedure(db, procName, values)
            End If
            Return Reply(Sub(w)
                             For Each result In results
                                 WriteResult(w, result, DoneInProcToken)
                             Next
                             w.Write(CByte(&H79))
                             ' The return status is always 0 here, whereas SQL Server returns the
                             ' value of the procedure's RETURN statement.
                             w.Write(0)
                             For Each i In outputs
                                 w.Write(CByte(&HAC))
                                 w.Write(CUShort(i))
                                 WriteBVarChar(w, names(i))
                                 w.Write(CByte(1))
                                 w.Write(0)
                                 w.Write(CUShort(0))
                                 types(i).WriteInfo(w, False)
                                 types(i).WriteValue(w, values(names(i)))
                             Next
                             WriteDone(w, DoneProcToken, 0, 0, 0)
                         End Sub)
        Catch ex As Exception When TypeOf ex Is StandInException OrElse TypeOf ex Is SqliteException
            Return ErrorReply(ex, procName, DoneProcToken)
        End Try
    End Function

    ''' <summary>A text command without parameters.</summary>
    Private Function Batch(db As SqliteConnection, payload As Byte()) As Byte()
        Dim headers As Integer = BitConverter.ToInt32(payload, 0)
        Dim text As String = Encoding.Unicode.GetString(payload, headers, payload.Length - headers)
        Try
            Dim results As List(Of StatementResult) = _engine.RunText(db, text, New Dictionary(Of String, Object))
            Return Reply(Sub(w)
                             For Each result In results
                                 WriteResult(w, result, DoneToken)
                             Next
                             WriteDone(w, DoneToken, 0, 0, 0)
                         End Sub)
        Catch ex As Exception When TypeOf ex Is StandInException OrElse TypeOf ex Is SqliteException
            Return ErrorReply(ex, "", DoneToken)
        End Try
    End Function

    ''' <summary>COLMETADATA and ROWs for a SELECT; then a DONE with the row count and the "more" bit.</summary>
    Private Shared Sub WriteResult(w As BinaryWriter, result As StatementResult, done As Byte)
        If result.Columns Is Nothing Then
            WriteDone(w, done, If(result.RecordsAffected >= 0, &H11, &H1), &HC3, Math.Max(result.RecordsAffected, 0))
            Return
        End If
        w.Write(CByte(&H81))
        w.Write(CUShort(result.Columns.Count))
        For i = 0 To result.Columns.Count - 1
            w.Write(0)
            w.Write(CUShort(&H9)) ' nullable
            result.Columns(i).WriteInfo(w, True)
            WriteBVarChar(w, result.Names(i))
        Next
        For Each row In result.Rows
            w.Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                result.Columns(i).WriteValue(w, row(i))
            Next
        Next
        WriteDone(w, done, &H11, &HC1, result.Rows.Count)
    End Sub

    Private Shared Function ErrorReply(ex As Exception, procName As String, done As Byte) As Byte()
        Dim number As Integer = If(TypeOf ex Is StandInException, DirectCast(ex, StandInException).Number, 50000)
        Return Reply(Sub(w)
                         Dim body As Byte() = Reply(Sub(e)
                                                        e.Write(number)
                                                        e.Write(CByte(1))
                                                        e.Write(CByte(16))
                                                        e.Write(CUShort(ex.Message.Length))
                                                        e.Write(Encoding.Unicode.GetBytes(ex.Message))
                                                        WriteBVarChar(e, "standin")
                                                        WriteBVarChar(e, procName)
                                                        e.Write(1)
                                                    End Sub)
                         w.Write(CByte(&HAA))
                         w.Write(CUShort(body.Length))
                         w.Write(body)
                         WriteDone(w, done, &H2, 0, 0)
                     End Sub)
    End Function

    Private Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As Integer, command As Integer, count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
    End Sub

    Private Shared Sub WriteBVarChar(w As BinaryWriter, text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

End Class
