' A small stand-in for SQL Server, for machines that have none: it listens on 127.0.0.1, speaks
' as much of the TDS protocol as Mono's System.Data.SqlClient uses (prelogin, login, SQL batches,
' sp_executesql calls and transactions) and hands every statement to SQLite.
' Usage: SqlServer <database file> <script for a new database> [port, 1433 when left out]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program
    Private databasePath As String

    Sub Main(ByVal args() As String)
        databasePath = Path.GetFullPath(args(0))
        If Not File.Exists(databasePath) Then
            Using db As SqliteConnection = Open()
                Dim command As SqliteCommand = db.CreateCommand()
                command.CommandText = File.ReadAllText(args(1))
                command.ExecuteNonQuery()
            End Using
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, If(args.Length > 2, CInt(args(2)), 1433))
        listener.Start()
        Console.WriteLine("listening on " & listener.LocalEndpoint.ToString())
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New Session(client)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Function Open() As SqliteConnection
        Dim db As New SqliteConnection("Data Source=" & databasePath)
        db.Open()
        Return db
    End Function
End Module

' One client connection: its requests are read whole, answered whole, and run on its own SQLite connection.
Class Session
    Private Const PacketSize As Integer = 4096
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private db As SqliteConnection
    Private transactionId As Long

    Sub New(ByVal client As TcpClient)
        Me.client = client
        stream = client.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Dim answer As New Answer()
                Select Case type
                    Case &H12 : PreLogin(answer)
                    Case &H10 : Login(answer)
                    Case &H1 : Batch(New Reader(message), answer)
                    Case &H3 : Rpc(New Reader(message), answer)
                    Case &HE : TransactionRequest(New Reader(message), answer)
                    ' An attention packet (type 6), which a client sends to cancel a request,
                    ' lands here and ends the connection. SQL Server would instead cancel the
                    ' running request and answer with a DONE that carries the attention bit.
                    Case Else : Throw New InvalidDataException("packet type " & type)
                End Select
                Send(answer.ToArray())
            Loop
        Catch ex As Exception
            Console.WriteLine("connection dropped: " & ex.Message)
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    ' A message is one or more packets; the last has the end-of-message bit (1) in its status.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 8 - 1) As Byte
            If Not ReadFully(body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadFully(ByVal buffer As Byte()) As Boolean
        Dim done As Integer = 0
        While done < buffer.Length
            Dim count As Integer = stream.Read(buffer, done, buffer.Length - done)
            If count = 0 Then Return False
            done += count
        End While
        Return True
    End Function

    ' Answers go out as tabular-result packets (type 4), split at the packet size.
    Private Sub Send(ByVal data As Byte())
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim length As Integer = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last As Boolean = offset + length = data.Length
            Dim header As Byte() = {4, If(last, CByte(1), CByte(0)), CByte((length + 8) >> 8), CByte((length + 8) And &HFF), 0, 0, packetId, 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, length)
            offset += length
            packetId = CByte((packetId + 1) And &HFF)
        Loop Until offset = data.Length
    End Sub

    ' Encryption "not supported" (2): the client then logs in without TLS.
    Private Sub PreLogin(ByVal answer As Answer)
        Dim options As Byte() = {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF}
        answer.Bytes(options)
        answer.Bytes(New Byte() {16, 0, 0, 0, 0, 0, 2, 0, 0})
    End Sub

    ' Any login is taken.
    Private Sub Login(ByVal answer As Answer)
        db = Program.Open()
        Dim token As New Answer()
        token.Byte(1)
        token.Bytes(New Byte() {&H74, 0, 0, 4})
        token.BVarChar("SqlServer")
        token.Bytes(New Byte() {16, 0, 0, 0})
        answer.Token(&HAD, token)
        ' The database is always reported as Database1, whatever the login asks for. SQL Server
        ' switches to the requested catalog or fails the login.
        answer.Token(&HE3, New Answer().Byte(1).BVarChar("Database1").BVarChar("master"))
        answer.Token(&HE3, New Answer().Byte(7).Byte(5).Bytes(New Byte() {9, 4, &HD0, 0, &H34}).Byte(0))
        answer.Token(&HE3, New Answer().Byte(4).BVarChar(CStr(PacketSize)).BVarChar(CStr(PacketSize)))
        answer.Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub Batch(ByVal request As Reader, ByVal answer As Answer)
        request.SkipHeaders()
        If Execute(request.RestAsText(), New Dictionary(Of String, Object), answer, &HFD) Then answer.Done(&HFD, 0, 0, 0)
    End Sub

    ' Only sp_executesql (procedure id 10): the statement, its declarations, then the named parameters.
    Private Sub Rpc(ByVal request As Reader, ByVal answer As Answer)
        request.SkipHeaders()
        If request.UInt16() <> &HFFFF OrElse request.UInt16() <> 10 Then Throw New InvalidDataException("only sp_executesql is served")
        request.UInt16()
        Dim sql As String = Nothing
        Dim parameters As New Dictionary(Of String, Object)
        Dim index As Integer = 0
        While Not request.AtEnd
            Dim name As String = request.BVarChar()
            ' The status byte, which marks output parameters, is skipped, and no output value is
            ' ever sent back. SQL Server returns a RETURNVALUE token for each output parameter of
            ' sp_executesql.
            request.Byte()
            Dim value As Object = request.Value()
            If index = 0 Then
                sql = CStr(value)
            ElseIf index > 1 Then
                parameters(name) = value
            End If
            index += 1
        End While
        If Execute(sql, parameters, answer, &HFF) Then
            answer.Token(&H79, Nothing)
            answer.Int(0)
            answer.Done(&HFE, 0, 0, 0)
        End If
    End Sub

    ' Begin (5), commit (7) and rollback (8), each told back as a change of transaction (8, 9, 10).
    Private Sub TransactionRequest(ByVal request As Reader, ByVal answer As Answer)
        request.SkipHeaders()
        Dim kind As Integer = request.UInt16()
        ' Any kind other than 5 and 7, such as a savepoint request (9), runs ROLLBACK here. SQL
        ' Server would save a savepoint and keep the transaction open.
        Dim sql As String = If(kind = 5, "BEGIN", If(kind = 7, "COMMIT", "ROLLBACK"))
        If Not Execute(sql, New Dictionary(Of String, Object), answer, &HFD) Then Return
        Dim change As New Answer()
        If kind = 5 Then
            transactionId += 1
            change.Byte(8).Byte(8).Long(transactionId).Byte(0)
        Else
            change.Byte(If(kind = 7, CByte(9), CByte(10))).Byte(0).Byte(8).Long(transactionId)
        End If
        answer.Token(&HE3, change)
        answer.Done(&HFD, 0, 0, 0)
    End Sub

    ' Runs the SQL and writes its result sets and its count of changed rows. A failure is answered
    ' with SQLite's message as an error and a final DONE with the error bit; then False is returned.
    Private Function Execute(ByVal sql As String, ByVal parameters As Dictionary(Of String, Object), ByVal answer As Answer, ByVal doneToken As Byte) As Boolean
        Dim results As New Answer()
        Try
            Using command As SqliteCommand = db.CreateCommand()
                command.CommandText = sql
                For Each parameter As KeyValuePair(Of String, Object) In parameters
                    command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                Next
                Using reader As SqliteDataReader = command.ExecuteReader()
                    Do
                        If reader.FieldCount > 0 Then ResultSet(reader, results, doneToken)
                    Loop While reader.NextResult()
                    If reader.RecordsAffected >= 0 Then results.Done(doneToken, &H11, &HC5, reader.RecordsAffected)
                End Using
            End Using
        Catch ex As SqliteException
            Dim message As New Answer()
            ' Every failure goes out as error 50000 with state 1 and class 16. SQL Server gives
            ' each error its own number, so code that checks SqlException.Number sees only 50000
            ' here.
            message.Int(50000).Byte(1).Byte(16).UsVarChar(ex.Message).BVarChar("SqlServer").BVarChar("").Int(1)
            answer.Token(&HAA, message)
            answer.Done(If(doneToken = &HFF, CByte(&HFE), doneToken), 2, 0, 0)
            Return False
        End Try
        answer.Bytes(results.ToArray())
        Return True
    End Function

    ' A column whose type names INT goes out as int (INTN of 4), every other one as nvarchar.
    Private Sub ResultSet(ByVal reader As SqliteDataReader, ByVal answer As Answer, ByVal doneToken As Byte)
        Dim count As Integer = reader.FieldCount
        Dim isInt(count - 1) As Boolean
        Dim metadata As New Answer()
        metadata.Byte(CByte(count And &HFF)).Byte(CByte(count >> 8))
        For i As Integer = 0 To count - 1
            isInt(i) = reader.GetDataTypeName(i).ToUpperInvariant().Contains("INT")
            metadata.Int(0).Byte(1).Byte(0)
            If isInt(i) Then
                metadata.Byte(&H26).Byte(4)
            Else
                metadata.Byte(&HE7).Byte(&H40).Byte(&H1F).Bytes(New Byte() {9, 4, &HD0, 0, &H34})
            End If
            metadata.BVarChar(reader.GetName(i))
        Next
        Dim rows As New Answer()
        Dim rowCount As Integer = 0
        While reader.Read()
            rows.Byte(&HD1)
            For i As Integer = 0 To count - 1
                If reader.IsDBNull(i) Then
                    If isInt(i) Then rows.Byte(0) Else rows.Byte(&HFF).Byte(&HFF)
                ElseIf isInt(i) Then
                    ' SQL Server sends a bigint column as 8 bytes. Here every integer column is
                    ' cut to 4, and a value beyond the Int32 range makes CInt throw, which drops
                    ' the connection.
                    rows.Byte(4).Int(CInt(reader.GetInt64(i)))
                Else
                    Dim text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(reader.GetValue(i), Globalization.CultureInfo.InvariantCulture))
                    rows.Byte(CByte(text.Length And &HFF)).Byte(CByte(text.Length >> 8)).Bytes(text)
                End If
            Next
            rowCount += 1
        End While
        answer.Token(&H81, Nothing)
        answer.Bytes(metadata.ToArray())
        answer.Bytes(rows.ToArray())
        answer.Done(doneToken, &H11, &HC1, rowCount)
    End Sub
End Class

' Writes little-endian values and TDS tokens.
Class Answer
    Private ReadOnly data As New MemoryStream()

    Function [Byte](ByVal value As Byte) As Answer
        data.WriteByte(value)
        Return Me
    End Function

    Function Bytes(ByVal value As Byte()) As Answer
        data.Write(value, 0, value.Length)
        Return Me
    End Function

    Function Int(ByVal value As Integer) As Answer
        Return Bytes(BitConverter.GetBytes(value))
    End Function

    Function [Long](ByVal value As Long) As Answer
        Return Bytes(BitConverter.GetBytes(value))
    End Function

    Function BVarChar(ByVal value As String) As Answer
        Return [Byte](CByte(value.Length)).Bytes(Encoding.Unicode.GetBytes(value))
    End Function

    Function UsVarChar(ByVal value As String) As Answer
        Return Bytes(BitConverter.GetBytes(CUShort(value.Length))).Bytes(Encoding.Unicode.GetBytes(value))
    End Function

    ' A token; with a body, the body follows its 2-byte length.
    Sub Token(ByVal type As Byte, ByVal body As Answer)
        [Byte](type)
        If body IsNot Nothing Then
            Dim content As Byte() = body.ToArray()
            Bytes(BitConverter.GetBytes(CUShort(content.Length))).Bytes(content)
        End If
    End Sub

    ' DONE (FD), DONEPROC (FE) or DONEINPROC (FF): status, current command and row count.
    Sub Done(ByVal type As Byte, ByVal status As Integer, ByVal command As Integer, ByVal rowCount As Long)
        [Byte](type).Bytes(BitConverter.GetBytes(CUShort(status))).Bytes(BitConverter.GetBytes(CUShort(command))).[Long](rowCount)
    End Sub

    Function ToArray() As Byte()
        Return data.ToArray()
    End Function
End Class

' Reads a request: its ALL_HEADERS, text, and the values of sp_executesql's parameters.
Class Reader
    Private ReadOnly data As Byte()
    Private position As Integer

    Sub New(ByVal data As Byte())
        Me.data = data
    End Sub

    ReadOnly Property AtEnd As Boolean
        Get
            Return position >= data.Length
        End Get
    End Property

    Function [Byte]() As Byte
        position += 1
        Return data(position - 1)
    End Function

    Function UInt16() As Integer
        position += 2
        Return BitConverter.ToUInt16(data, position - 2)
    End Function

    Function Text(ByVal byteCount As Integer) As String
        position += byteCount
        Return Encoding.Unicode.GetString(data, position - byteCount, byteCount)
    End Function

    Sub SkipHeaders()
        position += BitConverter.ToInt32(data, position)
    End Sub

    Function RestAsText() As String
        Return Text(data.Length - position)
    End Function

    Function BVarChar() As String
        Return Text([Byte]() * 2)
    End Function

    ' INTN (26, the program's int) and NVARCHAR (E7, with PLP chunks where its maximum length is FFFF); DBNull is NULL.
    Function Value() As Object
        Select Case [Byte]()
            Case &H26
                [Byte]()
                Dim length As Integer = [Byte]()
                position += length
                If length = 0 Then Return DBNull.Value
                Return BitConverter.ToInt32(data, position - 4)
            Case &HE7
                Dim maxLength As Integer = UInt16()
                position += 5
                If maxLength <> &HFFFF Then
                    Dim length As Integer = UInt16()
                    Return If(length = &HFFFF, DirectCast(DBNull.Value, Object), Text(length))
                End If
                position += 8
                If BitConverter.ToInt64(data, position - 8) = -1 Then Return DBNull.Value
                Dim chunks As New StringBuilder()
                Do
                    Dim chunk As Integer = BitConverter.ToInt32(data, position)
                    position += 4
                    If chunk = 0 Then Exit Do
                    chunks.Append(Text(chunk))
                Loop
                Return chunks.ToString()
            Case Else
                Throw New InvalidDataException("parameter type " & data(position - 1))
        End Select
    End Function
End Class
