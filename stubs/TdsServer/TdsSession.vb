' Stand-in for SQL Server (stubs/): one client connection. It reads TDS messages (PRELOGIN,
' LOGIN7, SQL batches and sp_executesql RPC calls), runs their statements on its own MariaDB
' session with sql_mode MSSQL, and writes back result sets, DONE counts and errors as TDS tokens.

Public Class TdsSession

    Private Const PacketSize As Integer = 4096
    Private Const DoneMore As Short = &H1S, DoneError As Short = &H2S, DoneCount As Short = &H10S
    Private Const SelectCommand As Short = &HC1S
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly SqlEpoch As New DateTime(1900, 1, 1)

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _mariaDb As String
    Private _database As MySqlConnection

    Public Sub New(client As TcpClient, mariaDb As String)
        _client = client
        _stream = client.GetStream()
        _mariaDb = mariaDb
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(PreloginReply())
                    Case &H10 : If Not Login(message) Then Exit Do
                    Case &H1 : Send(Execute(Encoding.Unicode.GetString(message, HeadersLength(message), message.Length - HeadersLength(message)), Nothing))
                    Case &H3 : Send(CallProcedure(message))
                    ' Any other message type ends this session. That includes an attention (0x06),
                    ' which SQL Server answers by cancelling the running request.
                    Case Else : Throw New InvalidDataException("TDS message type " & type & " is not served")
                End Select
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is InvalidDataException
            Console.Error.WriteLine("TDS stand-in: " & ex.Message)
        Finally
            If _database IsNot Nothing Then _database.Dispose()
            _client.Dispose()
        End Try
    End Sub

    ' A message is one or more packets: an 8-byte header (type, status with bit 0 = last packet,
    ' big-endian length including the header) and the payload.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim payload(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not ReadFully(payload) Then Return Nothing
            message.Write(payload, 0, payload.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim done As Integer = 0
        While done < buffer.Length
            Dim count As Integer = _stream.Read(buffer, done, buffer.Length - done)
            If count = 0 Then Return False
            done += count
        End While
        Return True
    End Function

    ' Replies go out as tabular-result packets (type 4) of at most PacketSize bytes.
    Private Sub Send(reply As MemoryStream)
        Dim data As Byte() = reply.ToArray()
        Dim offset As Integer = 0, packetId As Integer = 1
        Do
            Dim length As Integer = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last As Boolean = offset + length = data.Length
            ' The SPID bytes (4 and 5) are always 0 here, while SQL Server puts the session's id
            ' in every reply header.
            Dim header As Byte() = {4, If(last, CByte(1), CByte(0)), CByte((length + 8) >> 8), CByte((length + 8) And &HFF), 0, 0, CByte(packetId And &HFF), 0}
            _stream.Write(header, 0, 8)
            _stream.Write(data, offset, length)
            offset += length
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    ' PRELOGIN: version 15.0, encryption 2 (not supported, so the connection stays plain text),
    ' no instance, no thread id, no MARS.
    Private Shared Function PreloginReply() As MemoryStream
        Dim options As Byte()() = {New Byte() {15, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim reply As New MemoryStream()
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            reply.Write({CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)}, 0, 5)
            offset += options(i).Length
        Next
        reply.WriteByte(&HFF)
        For Each value In options
            reply.Write(value, 0, value.Length)
        Next
        Return reply
    End Function

    ' LOGIN7: any SQL login is accepted; the catalog (offset and length at bytes 68 and 70)
    ' names the MariaDB database of this session.
    Private Function Login(message As Byte()) As Boolean
        Dim catalog As String = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        Dim reply As New MemoryStream()
        Dim w As New BinaryWriter(reply)
        Try
            _database = New MySqlConnection(New MySqlConnectionStringBuilder(_mariaDb) With {.Database = catalog, .Pooling = False}.ConnectionString)
            _database.Open()
            Using mode As New MySqlCommand("SET sql_mode='MSSQL'", _database)
                mode.ExecuteNonQuery()
            End Using
        Catch ex As MySqlException
            WriteError(w, 4060, "Cannot open database """ & catalog & """ requested by the login. " & ex.Message)
            WriteDone(w, &HFD, DoneError, 0, 0)
            Send(reply)
            Return False
        End Try
        WriteEnvChange(w, 1, catalog)
        WriteEnvChange(w, 4, PacketSize.ToString())
        w.Write(CByte(&HE3)) : w.Write(CShort(8)) : w.Write(CByte(7)) : w.Write(CByte(5)) : w.Write(Collation) : w.Write(CByte(0))
        Dim program As Byte() = Encoding.Unicode.GetBytes("TDS stand-in")
        w.Write(CByte(&HAD)) : w.Write(CShort(10 + program.Length))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4})
        w.Write(CByte(program.Length \ 2)) : w.Write(program)
        w.Write(New Byte() {15, 0, 0, 0})
        WriteDone(w, &HFD, 0, 0, 0)
        Send(reply)
        Return True
    End Function

    Private Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, value As String)
        Dim text As Byte() = Encoding.Unicode.GetBytes(value)
        w.Write(CByte(&HE3)) : w.Write(CShort(3 + text.Length)) : w.Write(type)
        w.Write(CByte(value.Length)) : w.Write(text) : w.Write(CByte(0))
    End Sub

    ' SQL batches and RPC requests start with ALL_HEADERS, whose first 4 bytes give its length.
    Private Shared Function HeadersLength(message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    ' RPC: only sp_executesql (procedure id 10, or by name): its first parameter is the
    ' statement, its second the parameter declarations, the rest the named parameter values.
    Private Function CallProcedure(message As Byte()) As MemoryStream
        Dim r As New BinaryReader(New MemoryStream(message))
        r.BaseStream.Position = HeadersLength(message)
        Dim nameLength As UShort = r.ReadUInt16()
        Dim procedure As String = If(nameLength = &HFFFF, If(r.ReadUInt16() = 10, "sp_executesql", "?"), Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2)))
        r.ReadUInt16()
        If Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Return Failure(2812, "Could not find stored procedure '" & procedure & "'.", &HFE)
        End If
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            While r.BaseStream.Position < message.Length
                Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()
                values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
            End While
        Catch ex As NotSupportedException
            Return Failure(8016, ex.Message, &HFE)
        End Try
        ' The declarations in the second parameter are skipped. Values go to MariaDB in the CLR
        ' type they arrived as, whereas SQL Server converts each one to its declared type.
        Return Execute(CStr(values(0).Value), values.Skip(2))
    End Function

    ' One parameter value, read after its TYPE_INFO. DBNull stands for NULL.
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &HE7, &HEF ' nvarchar, nchar
                Dim maxLength As UShort = r.ReadUInt16()
                r.ReadBytes(5)
                If maxLength = &HFFFF Then Return ReadPlp(r)
                Dim length As UShort = r.ReadUInt16()
                If length = &HFFFF Then Return DBNull.Value
                Return Encoding.Unicode.GetString(r.ReadBytes(length))
            Case &H6A, &H6C ' decimal, numeric
                r.ReadByte()
                r.ReadByte()
                Dim scale As Byte = r.ReadByte()
                Dim length As Byte = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive As Boolean = r.ReadByte() = 1
                Dim magnitude(15) As Byte
                r.Read(magnitude, 0, length - 1)
                Return New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), Not positive, scale)
            Case &H26, &H68, &H6E, &H6F, &H24 ' int, bit, money, datetime, uniqueidentifier
                r.ReadByte()
                Dim length As Byte = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim data As Byte() = r.ReadBytes(length)
                Select Case type
                    Case &H26
                        Select Case length
                            Case 2 : Return BitConverter.ToInt16(data, 0)
                            Case 4 : Return BitConverter.ToInt32(data, 0)
                            Case Else : Return BitConverter.ToInt64(data, 0)
                        End Select
                    Case &H68 : Return data(0) <> 0
                    Case &H6E
                        Return ((CLng(BitConverter.ToInt32(data, 0)) << 32) Or BitConverter.ToUInt32(data, 4)) / 10000D
                    Case &H6F
                        Return SqlEpoch.AddDays(BitConverter.ToInt32(data, 0)).AddTicks(BitConverter.ToUInt32(data, 4) * 100000L \ 3)
                    Case Else : Return New Guid(data)
                End Select
        End Select
        Throw New NotSupportedException("The TDS stand-in does not take parameters of TDS type 0x" & type.ToString("X2") & ".")
    End Function

    ' nvarchar(max): a total length (all ones for NULL), then chunks until a zero-length one.
    Private Shared Function ReadPlp(r As BinaryReader) As Object
        If r.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
        Dim text As New MemoryStream()
        Do
            Dim chunk As Integer = r.ReadInt32()
            If chunk = 0 Then Return Encoding.Unicode.GetString(text.ToArray())
            text.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    ' Runs the statements as given. Each SELECT goes back as COLMETADATA, ROWs and a DONE with
    ' its row count; the rows that INSERT, UPDATE and DELETE statements affect go back in a DONE
    ' of their own, 0 included. An RPC wraps these (as DONEINPROC) in RETURNSTATUS and DONEPROC.
    Private Function Execute(sql As String, parameters As IEnumerable(Of KeyValuePair(Of String, Object))) As MemoryStream
        Dim rpc As Boolean = parameters IsNot Nothing
        Dim doneToken As Byte = If(rpc, CByte(&HFF), CByte(&HFD))
        Dim reply As New MemoryStream()
        Dim w As New BinaryWriter(reply)
        Try
            Using command As New MySqlCommand(sql, _database)
                If rpc Then
                    For Each parameter In parameters
                        command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                    Next
                End If
                Using reader As MySqlDataReader = command.ExecuteReader()
                    ' MySqlConnector adds the rows of statements without a result set to
                    ' RecordsAffected (-1 until one ran) as it reaches the next result set or the end.
                    Dim counted As Integer = -1, more As Boolean = True
                    Do
                        If reader.RecordsAffected <> counted Then
                            ' StatementKind looks only at the batch's first word. In a batch of
                            ' several statements, every count DONE therefore carries the first
                            ' statement's kind, where SQL Server tags each DONE with its own
                            ' statement.
                            WriteDone(w, doneToken, DoneMore Or DoneCount, StatementKind(sql), reader.RecordsAffected - Math.Max(counted, 0))
                            counted = reader.RecordsAffected
                        End If
                        If Not more Then Exit Do
                        If reader.FieldCount > 0 Then
                            WriteDone(w, doneToken, DoneMore Or DoneCount, SelectCommand, WriteResultSet(w, reader))
                        End If
                        more = reader.NextResult()
                    Loop
                End Using
            End Using
        Catch ex As MySqlException
            ' Every database error goes back as number 50000. SQL Server instead reports the
            ' specific error number, such as 2627 for a duplicate key.
            Return Failure(50000, ex.Message, If(rpc, CByte(&HFE), CByte(&HFD)))
        End Try
        If rpc Then
            w.Write(CByte(&H79)) : w.Write(0)
            WriteDone(w, &HFE, 0, 0, 0)
        Else
            WriteDone(w, &HFD, 0, 0, 0)
        End If
        Return reply
    End Function

    Private Shared Function StatementKind(sql As String) As Short
        Select Case sql.TrimStart().Split(" "c, "("c)(0).ToUpperInvariant()
            Case "INSERT" : Return &HC3S
            Case "DELETE" : Return &HC4S
            Case "UPDATE" : Return &HC5S
            Case Else : Return 0
        End Select
    End Function

    ' A statement that fails in the database: an ERROR token (class 16, so the client throws
    ' SqlException with the message) and a DONE that marks the error.
    Private Shared Function Failure(number As Integer, text As String, doneToken As Byte) As MemoryStream
        Dim reply As New MemoryStream()
        Dim w As New BinaryWriter(reply)
        WriteError(w, number, text)
        WriteDone(w, doneToken, DoneError, 0, 0)
        Return reply
    End Function

    Private Shared Sub WriteError(w As BinaryWriter, number As Integer, text As String)
        Dim message As Byte() = Encoding.Unicode.GetBytes(text)
        Dim server As Byte() = Encoding.Unicode.GetBytes("localhost")
        w.Write(CByte(&HAA)) : w.Write(CShort(4 + 1 + 1 + 2 + message.Length + 1 + server.Length + 1 + 4))
        ' State 1 and class 16 are fixed. SQL Server sends the error's real severity and state.
        w.Write(number) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CShort(text.Length)) : w.Write(message)
        w.Write(CByte(server.Length \ 2)) : w.Write(server)
        ' The line number is always 1, where SQL Server reports the line within the batch that
        ' failed.
        w.Write(CByte(0)) : w.Write(1)
    End Sub

    Private Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As Short, command As Short, count As Long)
        w.Write(token) : w.Write(status) : w.Write(command) : w.Write(count)
    End Sub

    ' The TDS types that the columns go back as, from the CLR type that MySqlConnector reads.
    Private Enum ColumnType
        Int
        Bit
        NVarChar
        NChar
        Money
        [Decimal]
        DateTime
        Guid
    End Enum

    Private Shared Function WriteResultSet(w As BinaryWriter, reader As MySqlDataReader) As Integer
        Dim columns = reader.GetColumnSchema()
        Dim types(columns.Count - 1) As ColumnType
        Dim sizes(columns.Count - 1) As Integer
        Dim scales(columns.Count - 1) As Byte
        w.Write(CByte(&H81)) : w.Write(CShort(columns.Count))
        For i As Integer = 0 To columns.Count - 1
            Dim column = columns(i)
            ' Every column is flagged nullable: the client reads a column that is not as the
            ' fixed-length form of its type, without the length byte that these nullable forms carry.
            w.Write(0) : w.Write(1S)
            Select Case System.Type.GetTypeCode(column.DataType)
                Case TypeCode.Boolean
                    types(i) = ColumnType.Bit
                    w.Write(CByte(&H68)) : w.Write(CByte(1))
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32, TypeCode.Int64, TypeCode.UInt64
                    types(i) = ColumnType.Int
                    sizes(i) = If(column.DataType Is GetType(Short), 2, If(column.DataType Is GetType(Integer), 4, 8))
                    w.Write(CByte(&H26)) : w.Write(CByte(sizes(i)))
                Case TypeCode.Decimal
                    scales(i) = CByte(If(column.NumericScale, 0))
                    If column.NumericPrecision = 19 AndAlso scales(i) = 4 Then
                        types(i) = ColumnType.Money
                        w.Write(CByte(&H6E)) : w.Write(CByte(8))
                    Else
                        types(i) = ColumnType.Decimal
                        w.Write(CByte(&H6A)) : w.Write(CByte(17)) : w.Write(CByte(Math.Min(38, Math.Max(1, If(column.NumericPrecision, 38))))) : w.Write(scales(i))
                    End If
                Case TypeCode.DateTime
                    types(i) = ColumnType.DateTime
                    w.Write(CByte(&H6F)) : w.Write(CByte(8))
                Case Else
                    If column.DataType Is GetType(Guid) Then
                        types(i) = ColumnType.Guid
                        w.Write(CByte(&H24)) : w.Write(CByte(16))
                    Else
                        types(i) = If(column.DataTypeName.StartsWith("CHAR"), ColumnType.NChar, ColumnType.NVarChar)
                        w.Write(If(types(i) = ColumnType.NChar, CByte(&HEF), CByte(&HE7)))
                        w.Write(CShort(Math.Min(8000, Math.Max(2, If(column.ColumnSize, 4000) * 2)))) : w.Write(Collation)
                    End If
            End Select
            w.Write(CByte(column.ColumnName.Length)) : w.Write(Encoding.Unicode.GetBytes(column.ColumnName))
        Next
        Dim rows As Integer = 0
        While reader.Read()
            w.Write(CByte(&HD1))
            For i As Integer = 0 To columns.Count - 1
                WriteValue(w, types(i), sizes(i), scales(i), reader.GetValue(i))
            Next
            rows += 1
        End While
        Return rows
    End Function

    Private Shared Sub WriteValue(w As BinaryWriter, type As ColumnType, size As Integer, scale As Byte, value As Object)
        If TypeOf value Is DBNull Then
            If type = ColumnType.NVarChar OrElse type = ColumnType.NChar Then w.Write(CShort(-1)) Else w.Write(CByte(0))
            Return
        End If
        Select Case type
            Case ColumnType.Bit : w.Write(CByte(1)) : w.Write(CBool(value))
            Case ColumnType.Int
                w.Write(CByte(size))
                Select Case size
                    Case 2 : w.Write(CShort(value))
                    Case 4 : w.Write(CInt(value))
                    Case Else : w.Write(CLng(value))
                End Select
            Case ColumnType.Money
                Dim units As Long = CLng(CDec(value) * 10000D)
                w.Write(CByte(8)) : w.Write(CInt(units >> 32)) : w.Write(CUInt(units And &HFFFFFFFFL))
            Case ColumnType.Decimal
                Dim scaled As New Numerics.BigInteger(Decimal.Round(CDec(value) * CDec(10 ^ scale)))
                Dim magnitude(15) As Byte
                Numerics.BigInteger.Abs(scaled).ToByteArray().CopyTo(magnitude, 0)
                w.Write(CByte(17)) : w.Write(If(scaled.Sign < 0, CByte(0), CByte(1))) : w.Write(magnitude)
            Case ColumnType.DateTime
                Dim moment As DateTime = CDate(value)
                Dim ticks As Long = CLng(Math.Round((moment - moment.Date).Ticks * 3 / 100000.0))
                w.Write(CByte(8)) : w.Write((moment.Date - SqlEpoch).Days) : w.Write(CUInt(ticks))
            Case ColumnType.Guid : w.Write(CByte(16)) : w.Write(CType(value, Guid).ToByteArray())
            Case Else
                Dim text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                w.Write(CShort(text.Length)) : w.Write(text)
        End Select
    End Sub
End Class
