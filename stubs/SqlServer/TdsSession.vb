Imports System.Net.Sockets

''' <summary>
''' One client connection: reads TDS messages and answers them. Only what Mono's SqlClient sends
''' is understood: PRELOGIN, LOGIN7, SQL batches, RPC calls of sp_executesql and attention.
''' </summary>
Public Class TdsSession
    Private Const PreLogin As Byte = 18, Login7 As Byte = 16, SqlBatch As Byte = 1, Rpc As Byte = 3, Attention As Byte = 6
    Private Const DoneMore As Integer = &H1, DoneError As Integer = &H2, DoneCount As Integer = &H10, DoneAttention As Integer = &H20
    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly database As SqliteDatabase
    Private packetSize As Integer = 4096

    Public Sub New(connection As TcpClient, data As SqliteDatabase)
        client = connection
        stream = connection.GetStream()
        database = data
    End Sub

    Public Sub Run()
        Try
            Dim type As Byte
            Dim message() As Byte = Nothing
            While ReadMessage(type, message)
                Select Case type
                    Case PreLogin : AnswerPreLogin()
                    Case Login7 : AnswerLogin(message)
                    Case SqlBatch : AnswerBatch(message)
                    Case Rpc : AnswerRpc(message)
                    ' Each request is answered in full before the next message is read, so an
                    ' attention cancels nothing here and the client only gets the acknowledging
                    ' DONE; SQL Server would stop the running request.
                    Case Attention : Send(Done(New TokenWriter(), DoneAttention, 0, 0))
                    Case Else : SendError("TDS message type " & type & " is not supported by the stand-in")
                End Select
            End While
        Catch ex As IOException
            ' The client went away.
        Finally
            client.Close()
        End Try
    End Sub

    ''' <summary>Reads the packets of one message; False when the client has closed.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef message() As Byte) As Boolean
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExactly(header) Then Return False
            type = header(0)
            Dim payload((header(2) * 256 + header(3)) - 8 - 1) As Byte
            If Not ReadExactly(payload) Then Return False
            body.Write(payload, 0, payload.Length)
        Loop Until (header(1) And 1) = 1
        message = body.ToArray()
        Return True
    End Function

    Private Function ReadExactly(buffer() As Byte) As Boolean
        Dim done As Integer = 0
        While done < buffer.Length
            Dim count As Integer = stream.Read(buffer, done, buffer.Length - done)
            If count = 0 Then Return False
            done += count
        End While
        Return True
    End Function

    ''' <summary>Sends a tabular result message in packets of the negotiated size.</summary>
    Private Sub Send(reply As TokenWriter)
        Dim data() As Byte = reply.ToArray()
        Dim offset As Integer = 0
        Dim packetNumber As Integer = 1
        Do
            Dim length As Integer = Math.Min(packetSize - 8, data.Length - offset)
            Dim last As Boolean = offset + length = data.Length
            Dim packet(length + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((length + 8) >> 8)
            packet(3) = CByte((length + 8) And &HFF)
            packet(6) = CByte(packetNumber And &HFF)
            Array.Copy(data, offset, packet, 8, length)
            stream.Write(packet, 0, packet.Length)
            offset += length
            packetNumber += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Sub AnswerPreLogin()
        ' VERSION, ENCRYPTION (2: not supported, so the login comes in plain text), INSTOPT,
        ' THREADID and MARS, then their data.
        Dim reply As New TokenWriter()
        Dim options()() As Byte = {
            New Byte() {15, 0, 7, &HD0, 0, 0},
            New Byte() {2},
            New Byte() {0},
            New Byte() {},
            New Byte() {0}}
        Dim tokens() As Byte = {0, 1, 2, 3, 4}
        Dim offset As Integer = tokens.Length * 5 + 1
        For i As Integer = 0 To tokens.Length - 1
            reply.Byte1(tokens(i))
            reply.Byte1(offset >> 8) : reply.Byte1(offset And &HFF)
            reply.Byte1(options(i).Length >> 8) : reply.Byte1(options(i).Length And &HFF)
            offset += options(i).Length
        Next
        reply.Byte1(&HFF)
        For Each data() As Byte In options
            reply.Bytes(data)
        Next
        Send(reply)
    End Sub

    Private Sub AnswerLogin(message() As Byte)
        ' Any login is accepted without checking the user name or password, unlike SQL Server, and
        ' the packet size the client asks for is taken as it stands.
        packetSize = BitConverter.ToInt32(message, 8)
        Dim databaseName As String = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        ' With no database named in the login, IT-Save is used, where SQL Server would use the
        ' login's default database.
        If databaseName = "" Then databaseName = "IT-Save"

        Dim reply As New TokenWriter()
        EnvChange(reply, 1, databaseName, "master")
        Dim collationChange As New TokenWriter()
        collationChange.Byte1(7)
        collationChange.Byte1(Collation.Length) : collationChange.Bytes(Collation)
        collationChange.Byte1(0)
        reply.Byte1(&HE3) : reply.Length2(collationChange)
        Dim ack As New TokenWriter()
        ack.Byte1(1)
        ack.Bytes(New Byte() {&H74, 0, 0, 4})
        ack.BVarChar("Microsoft SQL Server")
        ack.Bytes(New Byte() {15, 0, 7, &HD0})
        reply.Byte1(&HAD) : reply.Length2(ack)
        EnvChange(reply, 4, packetSize.ToString(), packetSize.ToString())
        Send(Done(reply, 0, 0, 0))
    End Sub

    Private Shared Sub EnvChange(reply As TokenWriter, type As Byte, newValue As String, oldValue As String)
        Dim change As New TokenWriter()
        change.Byte1(type)
        change.BVarChar(newValue)
        change.BVarChar(oldValue)
        reply.Byte1(&HE3) : reply.Length2(change)
    End Sub

    Private Sub AnswerBatch(message() As Byte)
        Dim start As Integer = BitConverter.ToInt32(message, 0)
        Dim sql As String = Encoding.Unicode.GetString(message, start, message.Length - start)
        Send(Execute(sql, New Dictionary(Of String, Object), False))
    End Sub

    ''' <summary>An RPC call of sp_executesql: @stmt, @params, then the values.</summary>
    Private Sub AnswerRpc(message() As Byte)
        Dim reader As New TdsReader(message, BitConverter.ToInt32(message, 0))
        Dim nameLength As Integer = reader.UShort2()
        Dim procedure As String
        If nameLength = &HFFFF Then
            procedure = If(reader.UShort2() = 10, "sp_executesql", "")
        Else
            procedure = reader.Unicode(nameLength)
        End If
        reader.UShort2()
        If Not String.Equals(procedure, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            SendError("Only sp_executesql is supported by the stand-in")
            Return
        End If
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            While Not reader.AtEnd
                Dim name As String = reader.Unicode(reader.Byte1())
                ' The parameter's status flags are skipped, so output parameters are never sent
                ' back, unlike SQL Server, which returns them in RETURNVALUE tokens.
                reader.Byte1()
                values.Add(New KeyValuePair(Of String, Object)(name, reader.Value()))
            End While
        Catch ex As NotSupportedException
            SendError(ex.Message)
            Return
        End Try
        Dim parameters As New Dictionary(Of String, Object)
        ' The declarations in @params are ignored and the values are bound as sent, where SQL
        ' Server checks them against those declarations.
        For Each value In values.Skip(2)
            parameters(value.Key) = value.Value
        Next
        Send(Execute(CStr(values(0).Value), parameters, True))
    End Sub

    ''' <summary>
    ''' Runs each statement, answering with its result set or row count; the first error ends
    ''' the batch with an ERROR token.
    ''' </summary>
    Private Function Execute(sql As String, parameters As Dictionary(Of String, Object), inProcedure As Boolean) As TokenWriter
        Dim reply As New TokenWriter()
        Dim doneToken As Byte = If(inProcedure, CByte(&HFF), CByte(&HFD))
        Dim statements As List(Of String) = SqliteDatabase.Split(sql)
        For i As Integer = 0 To statements.Count - 1
            Dim result As StatementResult
            Try
                result = database.Run(statements(i), parameters)
            Catch ex As Exception
                WriteError(reply, ex.Message)
                Return FinishBatch(reply, inProcedure, DoneError)
            End Try
            If result.IsSelect Then WriteResultSet(reply, result)
            Dim more As Integer = If(inProcedure OrElse i < statements.Count - 1, DoneMore, 0)
            Done(reply, DoneCount Or more, CommandOf(statements(i)), result.RowCount, doneToken)
        Next
        If statements.Count = 0 Then Done(reply, If(inProcedure, DoneMore, 0), 0, 0, doneToken)
        If inProcedure Then Return FinishBatch(reply, True, 0)
        Return reply
    End Function

    Private Shared Function FinishBatch(reply As TokenWriter, inProcedure As Boolean, status As Integer) As TokenWriter
        If Not inProcedure Then Return Done(reply, status, 0, 0)
        reply.Byte1(&H79) : reply.Int4(If(status = 0, 0, -6))
        Return Done(reply, status, 0, 0, &HFE)
    End Function

    ''' <summary>The DONE token's current command: SELECT, INSERT, DELETE, UPDATE or other.</summary>
    Private Shared Function CommandOf(statement As String) As Integer
        Select Case statement.Split({" "c, vbTab(0), vbCr(0), vbLf(0), "("c}, 2)(0).ToUpperInvariant()
            Case "SELECT" : Return &HC1
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function

    Private Shared Function Done(reply As TokenWriter, status As Integer, command As Integer, rowCount As Long, Optional token As Byte = &HFD) As TokenWriter
        reply.Byte1(token)
        reply.UShort2(status)
        reply.UShort2(command)
        reply.Bytes(BitConverter.GetBytes(rowCount))
        Return reply
    End Function

    ''' <summary>Answers a request the stand-in can't take with an ERROR token.</summary>
    Private Sub SendError(text As String)
        Dim reply As New TokenWriter()
        WriteError(reply, text)
        Send(Done(reply, DoneError, 0, 0))
    End Sub

    Private Shared Sub WriteError(reply As TokenWriter, text As String)
        Dim failure As New TokenWriter()
        failure.Int4(50000)
        failure.Byte1(1)
        failure.Byte1(16)
        failure.UShort2(text.Length) : failure.Bytes(Encoding.Unicode.GetBytes(text))
        failure.BVarChar("IT-Save-SqlServer")
        failure.BVarChar("")
        failure.Int4(1)
        reply.Byte1(&HAA) : reply.Length2(failure)
    End Sub

    ''' <summary>COLMETADATA and ROW tokens: INT as INTN, text as NVARCHAR(MAX), bytes as VARBINARY(MAX).</summary>
    Private Shared Sub WriteResultSet(reply As TokenWriter, result As StatementResult)
        reply.Byte1(&H81)
        reply.UShort2(result.Columns.Count)
        For Each column In result.Columns
            reply.Int4(0)
            ' Every column is flagged nullable whatever the schema says, where SQL Server reports
            ' NOT NULL columns as not nullable.
            reply.UShort2(&H9) ' nullable, updatable
            Select Case column.Value
                Case ColumnKind.Int : reply.Byte1(&H26) : reply.Byte1(4)
                Case ColumnKind.VarBinary : reply.Byte1(&HA5) : reply.UShort2(&HFFFF)
                Case Else : reply.Byte1(&HE7) : reply.UShort2(&HFFFF) : reply.Bytes(Collation)
            End Select
            reply.BVarChar(column.Key)
        Next
        For Each row() As Object In result.Rows
            reply.Byte1(&HD1)
            For i As Integer = 0 To row.Length - 1
                Dim value As Object = row(i)
                Select Case result.Columns(i).Value
                    Case ColumnKind.Int
                        If IsDBNull(value) Then
                            reply.Byte1(0)
                        Else
                            reply.Byte1(4) : reply.Int4(Convert.ToInt32(value))
                        End If
                    Case ColumnKind.VarBinary
                        reply.Plp(If(IsDBNull(value), Nothing, If(TryCast(value, Byte()), Encoding.Unicode.GetBytes(Convert.ToString(value)))))
                    Case Else
                        ' Numbers that SQLite holds as REAL go out as invariant-culture text,
                        ' where SQL Server would send a float.
                        reply.Plp(If(IsDBNull(value), Nothing, Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))))
                End Select
            Next
        Next
    End Sub
End Class

''' <summary>Builds the little-endian token stream of a reply.</summary>
Public Class TokenWriter
    Private ReadOnly data As New MemoryStream()

    Public Sub Byte1(value As Integer)
        data.WriteByte(CByte(value And &HFF))
    End Sub

    Public Sub UShort2(value As Integer)
        Byte1(value) : Byte1(value >> 8)
    End Sub

    Public Sub Int4(value As Integer)
        Bytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub Bytes(value() As Byte)
        data.Write(value, 0, value.Length)
    End Sub

    ''' <summary>A string with its length in characters in one byte.</summary>
    Public Sub BVarChar(text As String)
        Byte1(text.Length)
        Bytes(Encoding.Unicode.GetBytes(text))
    End Sub

    ''' <summary>Another writer's bytes after their length in two bytes.</summary>
    Public Sub Length2(part As TokenWriter)
        Dim bytes() As Byte = part.ToArray()
        UShort2(bytes.Length)
        Me.Bytes(bytes)
    End Sub

    ''' <summary>A partially length-prefixed value in one chunk; Nothing is NULL.</summary>
    Public Sub Plp(value() As Byte)
        If value Is Nothing Then
            Bytes(BitConverter.GetBytes(-1L))
            Return
        End If
        Bytes(BitConverter.GetBytes(CLng(value.Length)))
        If value.Length > 0 Then
            Int4(value.Length)
            Bytes(value)
        End If
        Int4(0)
    End Sub

    Public Function ToArray() As Byte()
        Return data.ToArray()
    End Function
End Class

''' <summary>Reads the parameters of an RPC request.</summary>
Public Class TdsReader
    Private ReadOnly data() As Byte
    Private position As Integer

    Public Sub New(message() As Byte, start As Integer)
        data = message
        position = start
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return position >= data.Length
        End Get
    End Property

    Public Function Byte1() As Integer
        position += 1
        Return data(position - 1)
    End Function

    Public Function UShort2() As Integer
        position += 2
        Return BitConverter.ToUInt16(data, position - 2)
    End Function

    Public Function Int4() As Integer
        position += 4
        Return BitConverter.ToInt32(data, position - 4)
    End Function

    Public Function Take(count As Integer) As Byte()
        Dim part(count - 1) As Byte
        Array.Copy(data, position, part, 0, count)
        position += count
        Return part
    End Function

    Public Function Unicode(characters As Integer) As String
        Return Encoding.Unicode.GetString(Take(characters * 2))
    End Function

    ''' <summary>A parameter's TYPE_INFO and value: INTN, NVARCHAR, VARBINARY or IMAGE.</summary>
    Public Function Value() As Object
        Dim type As Integer = Byte1()
        Select Case type
            Case &H26 ' INTN
                Byte1()
                Select Case Byte1()
                    Case 0 : Return Nothing
                    Case 1 : Return CInt(Byte1())
                    Case 2 : Return CInt(BitConverter.ToInt16(Take(2), 0))
                    Case 4 : Return Int4()
                    Case Else : Return BitConverter.ToInt64(Take(8), 0)
                End Select
            Case &HE7, &HA5 ' NVARCHAR, VARBINARY
                Dim maximum As Integer = UShort2()
                If type = &HE7 Then Take(5)
                Dim bytes() As Byte
                If maximum = &HFFFF Then
                    bytes = PlpBytes()
                Else
                    Dim length As Integer = UShort2()
                    bytes = If(length = &HFFFF, Nothing, Take(length))
                End If
                If bytes Is Nothing OrElse type = &HA5 Then Return bytes
                Return Encoding.Unicode.GetString(bytes)
            Case &H22 ' IMAGE
                Int4()
                Dim length As Integer = Int4()
                Return If(length = -1, Nothing, Take(length))
            Case Else
                Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported by the stand-in")
        End Select
    End Function

    Private Function PlpBytes() As Byte()
        Dim total As Long = BitConverter.ToInt64(Take(8), 0)
        If total = -1 Then Return Nothing
        Dim bytes As New MemoryStream()
        Do
            Dim chunk As Integer = Int4()
            If chunk = 0 Then Exit Do
            Dim part() As Byte = Take(chunk)
            bytes.Write(part, 0, part.Length)
        Loop
        Return bytes.ToArray()
    End Function
End Class
