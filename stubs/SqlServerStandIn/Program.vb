' SQL Server stand-in for Sales Tool Language: not SQL Server. It listens on this machine, speaks the part of
' TDS that System.Data.SqlClient under Mono uses (pre-login without encryption, any login, SQL batches, RPC
' sp_executesql with int and nvarchar parameters, begin, commit and rollback requests) and hands every statement
' to SQLite, with the database file attached as dbo.
' Usage: SqlServerStandIn PORT DATABASE-FILE SCHEMA-SCRIPT (the script is run when the file is new).
Module Program

    Private databaseFile As String

    ''' <summary>
    ''' Every nvarchar column and the login answer carry this one fixed collation, whatever the
    ''' database file holds. SQL Server reports the database's own collation instead.
    ''' </summary>
    Private ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    ''' <summary>
    ''' Every transaction on every connection gets this same descriptor. SQL Server hands out a new
    ''' descriptor for each transaction.
    ''' </summary>
    Private ReadOnly TransactionDescriptor As Byte() = {1, 0, 0, 0, 0, 0, 0, 0}

    Sub Main(args As String())
        databaseFile = args(1)
        If Not File.Exists(databaseFile) Then
            Using database = Open(), command = database.CreateCommand()
                command.CommandText = File.ReadAllText(args(2))
                command.ExecuteNonQuery()
            End Using
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Threading.Thread(Sub() Serve(client))
            session.IsBackground = True
            session.Start()
        Loop
    End Sub

    Private Function Open() As SqliteConnection
        Dim database As New SqliteConnection("Data Source=:memory:")
        database.Open()
        Using command = database.CreateCommand()
            command.CommandText = "ATTACH DATABASE @file AS dbo"
            command.Parameters.AddWithValue("@file", databaseFile)
            command.ExecuteNonQuery()
        End Using
        Return database
    End Function

    ' One client connection: each request message gets its whole answer, until the client goes.
    Private Sub Serve(client As TcpClient)
        Using connection = client, stream = client.GetStream(), database = Open()
            Try
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    ' Any other message type gets no answer at all. This includes an attention
                    ' (cancel), which SQL Server acknowledges with a DONE token that carries the
                    ' attention bit.
                    Select Case type
                        Case &H12
                            Send(stream, PreLoginAnswer())
                        Case &H10
                            Send(stream, LoginAnswer(message))
                        Case &H1
                            Dim start = BitConverter.ToInt32(message, 0)
                            Send(stream, Run(database, Encoding.Unicode.GetString(message, start, message.Length - start), New List(Of SqliteParameter), False))
                        Case &H3
                            Send(stream, RemoteProcedureCall(database, message))
                        Case &HE
                            Send(stream, TransactionRequest(database, message))
                    End Select
                Loop
            Catch ex As EndOfStreamException
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ' A message may span several packets; the last one carries the end-of-message status bit.
    Private Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        ' The reset-connection status bit is ignored, so a reused client connection keeps its
        ' SQLite session as it was. SQL Server resets the session's state when that bit is set.
        Do
            stream.ReadExactly(header)
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            stream.ReadExactly(body)
            message.Write(body)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Sub Send(stream As Stream, answer As Byte())
        Dim offset = 0
        Dim packet As Byte = 1
        Dim last As Boolean
        Do
            Dim size = Math.Min(answer.Length - offset, 4096 - 8)
            last = (offset + size = answer.Length)
            stream.Write(New Byte() {4, If(last, 1, 0), (size + 8) >> 8, (size + 8) And 255, 0, 0, packet, 0})
            stream.Write(answer, offset, size)
            offset += size
            packet = CByte((packet + 1) And 255)
        Loop Until last
    End Sub

    Private Function PreLoginAnswer() As Byte()
        ' Options: version, encryption (2: not supported), instance, thread id, MARS.
        Dim options = {New Byte() {15, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim answer As New MemoryStream()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            answer.Write(New Byte() {i, offset >> 8, offset And 255, 0, options(i).Length})
            offset += options(i).Length
        Next
        answer.WriteByte(&HFF)
        For Each value In options
            answer.Write(value)
        Next
        Return answer.ToArray()
    End Function

    Private Function LoginAnswer(login As Byte()) As Byte()
        Dim catalog = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), BitConverter.ToUInt16(login, 70) * 2)
        Dim answer As New MemoryStream()
        Dim w As New BinaryWriter(answer)
        EnvironmentChange(w, 1, VarChar(catalog), VarChar("master"))
        EnvironmentChange(w, 7, VarBinary(Collation), VarBinary({}))
        Token(w, &HAD, Sub(t)
                           t.Write(CByte(1))
                           t.Write(New Byte() {&H74, 0, 0, 4})
                           t.Write(VarChar("SQL Server stand-in"))
                           t.Write(New Byte() {15, 0, 0, 0})
                       End Sub)
        Done(w, &HFD, 0, 0, 0)
        Return answer.ToArray()
    End Function

    ' Only sp_executesql is served: its first parameter is the statement, its second their declarations.
    Private Function RemoteProcedureCall(database As SqliteConnection, message As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(message))
        r.ReadBytes(r.ReadInt32() - 4)
        Dim nameLength = r.ReadUInt16()
        Dim procedure = If(nameLength = &HFFFF, r.ReadUInt16().ToString(), Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2)))
        r.ReadUInt16()
        Dim values As New List(Of SqliteParameter)
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            values.Add(New SqliteParameter(name, ReadValue(r)))
        End While
        If procedure <> "10" AndAlso procedure <> "sp_executesql" Then
            Return Failure(&HFE, "Could not find stored procedure '" & procedure & "'.")
        End If
        Return Run(database, values(0).Value, values.Skip(2).ToList(), True)
    End Function

    Private Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        If type = &H26 Then
            r.ReadByte()
            Select Case r.ReadByte()
                Case 0
                    Return DBNull.Value
                Case 1
                    Return r.ReadByte()
                Case 2
                    Return r.ReadInt16()
                Case 4
                    Return r.ReadInt32()
                Case Else
                    Return r.ReadInt64()
            End Select
        ElseIf type = &HE7 Then
            Dim maximum = r.ReadUInt16()
            r.ReadBytes(5)
            If maximum <> &HFFFF Then
                Dim length = r.ReadUInt16()
                Return If(length = &HFFFF, DBNull.Value, Encoding.Unicode.GetString(r.ReadBytes(length)))
            End If
            ' nvarchar(max) comes in chunks after its total length.
            If r.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
            Dim text As New MemoryStream()
            Dim chunk = r.ReadInt32()
            While chunk > 0
                text.Write(r.ReadBytes(chunk))
                chunk = r.ReadInt32()
            End While
            Return Encoding.Unicode.GetString(text.ToArray())
        End If
        Throw New NotSupportedException("Parameter type " & type & " is not served by the stand-in.")
    End Function

    Private Function TransactionRequest(database As SqliteConnection, message As Byte()) As Byte()
        Dim request = BitConverter.ToUInt16(message, BitConverter.ToInt32(message, 0))
        Dim answer As New MemoryStream()
        Dim w As New BinaryWriter(answer)
        Using command = database.CreateCommand()
            Select Case request
                ' The isolation level and name in the begin request are never read. SQLite's plain
                ' BEGIN runs whatever the client asked for.
                Case 5
                    command.CommandText = "BEGIN"
                    EnvironmentChange(w, 8, VarBinary(TransactionDescriptor), VarBinary({}))
                Case 7
                    command.CommandText = "COMMIT"
                    EnvironmentChange(w, 9, VarBinary({}), VarBinary(TransactionDescriptor))
                Case 8
                    command.CommandText = "ROLLBACK"
                    EnvironmentChange(w, 10, VarBinary({}), VarBinary(TransactionDescriptor))
                Case Else
                    Return Failure(&HFD, "Transaction request " & request & " is not served by the stand-in.")
            End Select
            Try
                command.ExecuteNonQuery()
            Catch ex As SqliteException
                Return Failure(&HFD, ex.Message)
            End Try
        End Using
        Done(w, &HFD, 0, 0, 0)
        Return answer.ToArray()
    End Function

    ' Runs the statements one by one, answering each one's rows or the count of rows it changed.
    Private Function Run(database As SqliteConnection, sql As String, parameters As List(Of SqliteParameter), inProcedure As Boolean) As Byte()
        Dim answer As New MemoryStream()
        Dim w As New BinaryWriter(answer)
        Dim doneToken As Byte = If(inProcedure, &HFF, &HFD)
        Try
            For Each statement In Statements(sql)
                Using command = database.CreateCommand()
                    command.CommandText = statement
                    For Each parameter In parameters
                        command.Parameters.AddWithValue(parameter.ParameterName, parameter.Value)
                    Next
                    Using reader = command.ExecuteReader()
                        If reader.FieldCount = 0 Then
                            Done(w, doneToken, &H11, 0, reader.RecordsAffected)
                        Else
                            Done(w, doneToken, &H11, &HC1, WriteRows(w, reader))
                        End If
                    End Using
                End Using
            Next
        Catch ex As Exception
            Return answer.ToArray().Concat(Failure(If(inProcedure, &HFE, &HFD), ex.Message)).ToArray()
        End Try
        Finish(w, If(inProcedure, &HFE, &HFD), 0)
        Return answer.ToArray()
    End Function

    ' A statement ends at a semicolon where SQLite's own tokenizer sees a complete statement.
    Private Iterator Function Statements(sql As String) As IEnumerable(Of String)
        Dim start = 0
        For i = 0 To sql.Length - 1
            If sql(i) = ";"c AndAlso SQLitePCL.raw.sqlite3_complete(sql.Substring(start, i - start + 1)) <> 0 Then
                Yield sql.Substring(start, i - start + 1)
                start = i + 1
            End If
        Next
        If sql.Substring(start).Trim() <> "" Then Yield sql.Substring(start)
    End Function

    ' Column types: int and bigint as INTN, everything else as nvarchar(4000).
    Private Function WriteRows(w As BinaryWriter, reader As SqliteDataReader) As Long
        Dim sizes(reader.FieldCount - 1) As Integer
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim declared = reader.GetDataTypeName(i).ToUpperInvariant()
            sizes(i) = If(declared = "INTEGER" OrElse declared.StartsWith("BIGINT"), 8, If(declared.Contains("INT"), 4, 0))
            w.Write(0UI)
            w.Write(CUShort(1))
            If sizes(i) > 0 Then
                w.Write(New Byte() {&H26, sizes(i)})
            Else
                w.Write(CByte(&HE7))
                w.Write(CUShort(8000))
                w.Write(Collation)
            End If
            w.Write(VarChar(reader.GetName(i)))
        Next
        Dim count As Long = 0
        While reader.Read()
            w.Write(CByte(&HD1))
            For i = 0 To reader.FieldCount - 1
                If reader.IsDBNull(i) Then
                    w.Write(If(sizes(i) > 0, New Byte() {0}, New Byte() {&HFF, &HFF}))
                ElseIf sizes(i) = 4 Then
                    w.Write(CByte(4))
                    w.Write(Convert.ToInt32(reader.GetValue(i)))
                ElseIf sizes(i) = 8 Then
                    w.Write(CByte(8))
                    w.Write(Convert.ToInt64(reader.GetValue(i)))
                Else
                    Dim text = Encoding.Unicode.GetBytes(Convert.ToString(reader.GetValue(i)))
                    w.Write(CUShort(text.Length))
                    w.Write(text)
                End If
            Next
            count += 1
        End While
        Return count
    End Function

    Private Function Failure(finalToken As Byte, message As String) As Byte()
        Dim answer As New MemoryStream()
        Dim w As New BinaryWriter(answer)
        Token(w, &HAA, Sub(t)
                           t.Write(50000)
                           t.Write(CByte(1))
                           t.Write(CByte(16))
                           t.Write(CUShort(message.Length))
                           t.Write(Encoding.Unicode.GetBytes(message))
                           t.Write(VarChar("SQL Server stand-in"))
                           t.Write(VarChar(""))
                           t.Write(1)
                       End Sub)
        Finish(w, finalToken, 2)
        Return answer.ToArray()
    End Function

    ' The end of a batch (DONE) or of a procedure call (return status and DONEPROC).
    Private Sub Finish(w As BinaryWriter, finalToken As Byte, status As UShort)
        If finalToken = &HFE Then
            w.Write(CByte(&H79))
            w.Write(0)
        End If
        Done(w, finalToken, status, 0, 0)
    End Sub

    Private Sub Done(w As BinaryWriter, token As Byte, status As UShort, command As UShort, count As Long)
        w.Write(token)
        w.Write(status)
        w.Write(command)
        w.Write(count)
    End Sub

    Private Sub EnvironmentChange(w As BinaryWriter, type As Byte, newValue As Byte(), oldValue As Byte())
        Token(w, &HE3, Sub(t)
                           t.Write(type)
                           t.Write(newValue)
                           t.Write(oldValue)
                       End Sub)
    End Sub

    ' A token whose data follows its two-byte length.
    Private Sub Token(w As BinaryWriter, type As Byte, writeData As Action(Of BinaryWriter))
        Dim data As New MemoryStream()
        writeData(New BinaryWriter(data))
        w.Write(type)
        w.Write(CUShort(data.Length))
        w.Write(data.ToArray())
    End Sub

    Private Function VarChar(text As String) As Byte()
        Return New Byte() {text.Length}.Concat(Encoding.Unicode.GetBytes(text)).ToArray()
    End Function

    Private Function VarBinary(value As Byte()) As Byte()
        Return New Byte() {value.Length}.Concat(value).ToArray()
    End Function
End Module
