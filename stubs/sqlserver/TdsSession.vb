' Stands in for SQL Server: one client connection, spoken to in TDS 7.4 (PRELOGIN, LOGIN7, SQL batches,
' RPCs of sp_executesql, transaction requests), with every statement run by SQLite.
Public Class TdsSession

    Private Const SelectCommand As Short = &HC1
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' SQL_Latin1_General_CP1_CI_AS

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _catalogs As Catalogs
    Private _db As SqliteConnection
    Private _transaction As Long
    Private _packetSize As Integer = 4096
    Private _out As New MemoryStream()
    Private _writer As New BinaryWriter(_out)

    Public Sub New(client As TcpClient, catalogs As Catalogs)
        _client = client
        _stream = client.GetStream()
        _catalogs = catalogs
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
                Select Case type
                    Case &H12 : Prelogin()
                    Case &H10 : Login(message)
                    Case &H1 : SkipHeaders(r) : Execute(Encoding.Unicode.GetString(message, CInt(r.BaseStream.Position), message.Length - CInt(r.BaseStream.Position)), Nothing)
                    Case &H3 : SkipHeaders(r) : Rpc(r)
                    Case &HE : SkipHeaders(r) : TransactionRequest(r.ReadUInt16())
                    Case &H6 : Done(&HFD, &H20, 0, 0)
                    Case Else : Throw New InvalidDataException("TDS packet type " & type & " is not served")
                End Select
                Flush()
            Loop
        Catch ex As Exception
            Console.Error.WriteLine("connection closed: " & ex.Message)
        Finally
            _db?.Dispose()
            _client.Close()
        End Try
    End Sub

    ' Reads the packets of one message; Nothing when the client has gone.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            Dim body(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not ReadExactly(body) Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(buffer As Byte()) As Boolean
        Dim read = 0
        Do While read < buffer.Length
            Dim n = _stream.Read(buffer, read, buffer.Length - read)
            If n = 0 Then Return False
            read += n
        Loop
        Return True
    End Function

    ' Sends what the tokens wrote as one reply, in packets of the agreed size.
    Private Sub Flush()
        Dim payload = _out.ToArray()
        Dim offset = 0
        Dim packet As Byte = 1
        Do
            Dim size = Math.Min(_packetSize - 8, payload.Length - offset)
            Dim last = offset + size = payload.Length
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, packet, 0}
            _stream.Write(header, 0, 8)
            _stream.Write(payload, offset, size)
            offset += size
            packet = CByte((packet + 1) And &HFF)
            If last Then Exit Do
        Loop
        _out.SetLength(0)
    End Sub

    Private Sub SkipHeaders(r As BinaryReader)
        r.BaseStream.Position = r.ReadInt32()
    End Sub

    Private Sub Prelogin()
        ' Options VERSION, ENCRYPTION (not supported), INSTOPT and MARS, then their data.
        Dim options As Byte()() = {New Byte() {11, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            Dim id As Byte = CByte(If(i = 3, 4, i))
            _writer.Write(New Byte() {id, CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)})
            offset += options(i).Length
        Next
        _writer.Write(CByte(&HFF))
        For Each optionData In options
            _writer.Write(optionData)
        Next
    End Sub

    Private Sub Login(login As Byte())
        Dim requested = BitConverter.ToInt32(login, 8)
        If requested >= 512 AndAlso requested <= 32767 Then _packetSize = requested
        ' Only the catalog is read from the login, so any user name and password are accepted
        ' here, where SQL Server checks them and refuses a login it cannot authenticate.
        Dim catalog = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), BitConverter.ToUInt16(login, 70) * 2)
        _db = _catalogs.Open(catalog)
        If _db Is Nothing Then
            ErrorToken(4060, 11, "Cannot open database """ & catalog & """ requested by the login. The login failed.")
            Done(&HFD, 2, 0, 0)
            Return
        End If
        EnvChange(1, BVarChar(catalog), BVarChar("master"))
        EnvChange(7, New Byte() {5}.Concat(Collation).ToArray(), New Byte() {0})
        EnvChange(4, BVarChar(_packetSize.ToString()), BVarChar("4096"))
        Token(&HAD, Bytes(Sub(w)
                              w.Write(New Byte() {1, &H74, 0, 0, 4})
                              w.Write(BVarChar("Microsoft SQL Server"))
                              w.Write(New Byte() {11, 0, 0, 0})
                          End Sub))
        Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub TransactionRequest(request As UShort)
        Select Case request
            Case 5 ' begin
                If Not RunControl("BEGIN") Then Return
                _transaction += 1
                EnvChange(8, Descriptor(), New Byte() {0})
            Case 7, 8 ' commit, rollback
                If Not RunControl(If(request = 7, "COMMIT", "ROLLBACK")) Then Return
                EnvChange(If(request = 7, CByte(10), CByte(9)), New Byte() {0}, Descriptor())
            Case Else
                ErrorToken(50000, 16, "Transaction request " & request & " is not served.")
                Done(&HFD, 2, 0, 0)
                Return
        End Select
        Done(&HFD, 0, 0, 0)
    End Sub

    ' The current transaction's descriptor, as a B_VARBYTE.
    Private Function Descriptor() As Byte()
        Return New Byte() {8}.Concat(BitConverter.GetBytes(_transaction)).ToArray()
    End Function

    Private Function RunControl(sql As String) As Boolean
        Try
            Using command = _db.CreateCommand()
                command.CommandText = sql
                command.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As SqliteException
            ErrorToken(3902, 16, ex.Message)
            Done(&HFD, 2, 0, 0)
            Return False
        End Try
    End Function

    ' An RPC: sp_executesql (procedure id 10) with the statement, its declarations and its values.
    Private Sub Rpc(r As BinaryReader)
        Dim nameLength = r.ReadUInt16()
        Dim procedure = If(nameLength = UShort.MaxValue, "#" & r.ReadUInt16(), New String(r.ReadChars(nameLength)))
        r.ReadUInt16() ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Do While r.BaseStream.Position < r.BaseStream.Length
            Dim name = New String(r.ReadChars(r.ReadByte()))
            r.ReadByte() ' status flags
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        Loop
        ' Only sp_executesql is run; any other procedure, even one SQL Server has built in, gets
        ' the error SQL Server gives for a procedure that does not exist.
        If procedure <> "#10" AndAlso Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            ErrorToken(2812, 16, "Could not find stored procedure '" & procedure & "'.")
            Done(&HFE, 2, 0, 0)
            Return
        End If
        ' The declaration list is skipped, so each value keeps the type it was sent with instead
        ' of being converted to its declared type as SQL Server does.
        Execute(CStr(values(0).Value), values.Skip(2).ToList())
    End Sub

    ' Reads a parameter's TYPE_INFO and value: String, Long, Decimal, Double or Nothing for NULL.
    Private Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D ' INTN, BITN, FLTN
                r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return Nothing
                Dim data = r.ReadBytes(length)
                If type = &H6D Then Return If(length = 4, CDbl(BitConverter.ToSingle(data, 0)), BitConverter.ToDouble(data, 0))
                Dim value As Long = 0
                For i = length - 1 To 0 Step -1
                    value = (value << 8) Or data(i)
                Next
                If length < 8 AndAlso type = &H26 AndAlso (data(length - 1) And &H80) <> 0 Then value -= 1L << (8 * length)
                Return value
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadByte()
                r.ReadByte()
                Dim scale = r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return Nothing
                Dim positive = r.ReadByte() = 1
                Dim magnitude(15) As Byte
                r.ReadBytes(length - 1).CopyTo(magnitude, 0)
                Return New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), Not positive, scale)
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim maxLength = r.ReadUInt16()
                r.ReadBytes(5)
                Dim encoding = If(type = &HE7 OrElse type = &HEF, System.Text.Encoding.Unicode, System.Text.Encoding.Latin1)
                If maxLength <> UShort.MaxValue Then
                    Dim length = r.ReadUInt16()
                    Return If(length = UShort.MaxValue, Nothing, encoding.GetString(r.ReadBytes(length)))
                End If
                If r.ReadUInt64() = UInt64.MaxValue Then Return Nothing
                Dim text As New MemoryStream()
                Do
                    Dim chunk = r.ReadInt32()
                    If chunk = 0 Then Exit Do
                    text.Write(r.ReadBytes(chunk))
                Loop
                Return encoding.GetString(text.ToArray())
            Case Else
                ' A parameter of any other type, such as a date or binary value, throws and so
                ' ends the connection, where SQL Server would accept it.
                Throw New InvalidDataException("parameter type " & type & " is not served")
        End Select
    End Function

    ' Runs each statement of the batch in SQLite and answers its rows, or its count, or its error.
    Private Sub Execute(sql As String, parameters As List(Of KeyValuePair(Of String, Object)))
        Dim doneToken As Byte = If(parameters Is Nothing, CByte(&HFD), CByte(&HFF))
        Dim statements = SqlText.Split(SqlText.Rewrite(sql))
        For i = 0 To statements.Count - 1
            Dim more = If(i < statements.Count - 1 OrElse parameters IsNot Nothing, 1, 0)
            Try
                Using command = _db.CreateCommand()
                    command.CommandText = statements(i)
                    For Each parameter In If(parameters, New List(Of KeyValuePair(Of String, Object)))
                        Dim value = parameter.Value
                        ' Decimals reach SQLite as Double, so a value with more digits than a
                        ' Double holds is rounded, unlike SQL Server's exact decimal arithmetic.
                        If TypeOf value Is Decimal Then value = CDbl(value)
                        command.Parameters.AddWithValue(parameter.Key, If(value, DBNull.Value))
                    Next
                    Using reader = command.ExecuteReader()
                        If reader.FieldCount > 0 Then
                            Done(doneToken, &H10 Or more, SelectCommand, WriteRows(reader))
                        ElseIf reader.RecordsAffected >= 0 Then
                            Done(doneToken, &H10 Or more, CurrentCommand(statements(i)), reader.RecordsAffected)
                        Else
                            Done(doneToken, more, 0, 0)
                        End If
                    End Using
                End Using
            Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is InvalidOperationException
                Dim sqlite = TryCast(ex, SqliteException)
                ' Only primary key and unique violations get SQL Server's number; other failures,
                ' such as a NULL in a NOT NULL column or a failed CHECK, all get 50000 here, where
                ' SQL Server gives each its own number.
                Dim number = If(sqlite IsNot Nothing AndAlso (sqlite.SqliteExtendedErrorCode = 1555 OrElse sqlite.SqliteExtendedErrorCode = 2067), 2627, 50000)
                ErrorToken(number, 16, ex.Message)
                Done(If(parameters Is Nothing, CByte(&HFD), CByte(&HFE)), 2, 0, 0)
                Return
            End Try
        Next
        If statements.Count = 0 AndAlso parameters Is Nothing Then Done(&HFD, 0, 0, 0)
        If parameters IsNot Nothing Then
            _writer.Write(CByte(&H79)) ' RETURNSTATUS
            _writer.Write(0)
            Done(&HFE, 0, 0, 0)
        End If
    End Sub

    Private Shared Function CurrentCommand(statement As String) As Short
        Select Case statement.TrimStart().Split(" "c, "("c, vbCr(0), vbLf(0), vbTab(0))(0).ToUpperInvariant()
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function

    ' A result column's SQL Server type, from the declared type of the column it comes from.
    Private Class Column
        Public Name As String
        Public Type As Byte
        Public Size As Integer
        Public Precision As Byte
        Public Scale As Byte
    End Class

    Private Function Describe(reader As SqliteDataReader, hasRow As Boolean) As List(Of Column)
        Dim schema = reader.GetSchemaTable()
        Dim columns As New List(Of Column)
        For i = 0 To reader.FieldCount - 1
            ' A column whose declared type is not found, or is a type not matched below (a date,
            ' say), is described as NVARCHAR text, where SQL Server reports the column's own type.
            Dim column As New Column With {.Name = reader.GetName(i), .Type = &HE7, .Size = 8000}
            Dim declared = DeclaredType(TryCast(schema.Rows(i)("BaseTableName"), String), TryCast(schema.Rows(i)("BaseColumnName"), String))
            If declared Is Nothing AndAlso hasRow AndAlso Not reader.IsDBNull(i) Then declared = reader.GetDataTypeName(i)
            Dim m = Regex.Match(If(declared, "NVARCHAR"), "^\s*(\w+)\s*(?:\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\))?", RegexOptions.IgnoreCase)
            Dim size = If(m.Groups(2).Success, Integer.Parse(m.Groups(2).Value), 0)
            Select Case m.Groups(1).Value.ToUpperInvariant()
                Case "NCHAR" : column.Type = &HEF : column.Size = size * 2
                Case "NVARCHAR", "TEXT" : column.Size = If(size > 0, size * 2, 8000)
                Case "DECIMAL", "NUMERIC"
                    column.Type = &H6A
                    column.Precision = CByte(If(size > 0, size, 18))
                    column.Scale = CByte(If(m.Groups(3).Success, Integer.Parse(m.Groups(3).Value), 0))
                    column.Size = If(column.Precision <= 9, 5, If(column.Precision <= 19, 9, If(column.Precision <= 28, 13, 17)))
                Case "TINYINT" : column.Type = &H26 : column.Size = 1
                Case "SMALLINT" : column.Type = &H26 : column.Size = 2
                Case "INT", "INTEGER" : column.Type = &H26 : column.Size = 4
                Case "BIGINT" : column.Type = &H26 : column.Size = 8
                Case "BIT" : column.Type = &H68 : column.Size = 1
                ' REAL is sent as an 8-byte float here, though SQL Server's REAL is a 4-byte
                ' float.
                Case "FLOAT", "REAL" : column.Type = &H6D : column.Size = 8
            End Select
            columns.Add(column)
        Next
        Return columns
    End Function

    Private Function DeclaredType(table As String, name As String) As String
        If String.IsNullOrEmpty(table) OrElse String.IsNullOrEmpty(name) Then Return Nothing
        Using command = _db.CreateCommand()
            command.CommandText = "SELECT type FROM pragma_table_info($table) WHERE name = $name COLLATE NOCASE"
            command.Parameters.AddWithValue("$table", table)
            command.Parameters.AddWithValue("$name", name)
            Return TryCast(command.ExecuteScalar(), String)
        End Using
    End Function

    ' COLMETADATA, then a ROW for each row; returns how many rows.
    Private Function WriteRows(reader As SqliteDataReader) As Long
        Dim hasRow = reader.Read()
        Dim columns = Describe(reader, hasRow)
        _writer.Write(CByte(&H81))
        _writer.Write(CUShort(columns.Count))
        For Each column In columns
            _writer.Write(0) ' user type
            ' Every column is reported as nullable and writable whatever its table says, unlike
            ' SQL Server, which reports each column's own nullability and whether it can be
            ' updated.
            _writer.Write(CUShort(&H5)) ' nullable, read/write
            _writer.Write(column.Type)
            Select Case column.Type
                Case &HE7, &HEF : _writer.Write(CUShort(column.Size)) : _writer.Write(Collation)
                Case &H6A : _writer.Write(CByte(column.Size)) : _writer.Write(column.Precision) : _writer.Write(column.Scale)
                Case Else : _writer.Write(CByte(column.Size))
            End Select
            _writer.Write(BVarChar(column.Name))
        Next
        Dim rows As Long = 0
        Do While hasRow
            _writer.Write(CByte(&HD1))
            For i = 0 To columns.Count - 1
                WriteValue(columns(i), If(reader.IsDBNull(i), Nothing, reader.GetValue(i)))
            Next
            rows += 1
            hasRow = reader.Read()
        Loop
        Return rows
    End Function

    Private Sub WriteValue(column As Column, value As Object)
        Select Case column.Type
            Case &HE7, &HEF
                If value Is Nothing Then
                    _writer.Write(UShort.MaxValue)
                Else
                    Dim text = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                    _writer.Write(CUShort(text.Length))
                    _writer.Write(text)
                End If
            Case Else
                If value Is Nothing Then
                    _writer.Write(CByte(0))
                    Return
                End If
                _writer.Write(CByte(column.Size))
                Select Case column.Type
                    Case &H6D : _writer.Write(Convert.ToDouble(value, Globalization.CultureInfo.InvariantCulture))
                    Case &H6A
                        Dim number = Math.Round(Convert.ToDecimal(value, Globalization.CultureInfo.InvariantCulture), column.Scale, MidpointRounding.AwayFromZero)
                        Dim bits = Decimal.GetBits(Decimal.Truncate(Math.Abs(number) * CDec(Math.Pow(10, column.Scale))))
                        _writer.Write(CByte(If(number < 0, 0, 1)))
                        For i = 0 To (column.Size - 1) \ 4 - 1
                            _writer.Write(If(i < 3, bits(i), 0))
                        Next
                    Case Else
                        _writer.Write(BitConverter.GetBytes(Convert.ToInt64(value)), 0, column.Size)
                End Select
        End Select
    End Sub

    Private Sub Done(token As Byte, status As Integer, command As Short, count As Long)
        _writer.Write(token)
        _writer.Write(CUShort(status))
        _writer.Write(command)
        _writer.Write(count)
    End Sub

    Private Sub ErrorToken(number As Integer, severity As Byte, message As String)
        Token(&HAA, Bytes(Sub(w)
                              w.Write(number)
                              w.Write(CByte(1))
                              w.Write(severity)
                              w.Write(CUShort(message.Length))
                              w.Write(Encoding.Unicode.GetBytes(message))
                              w.Write(BVarChar("127.0.0.1"))
                              w.Write(BVarChar(""))
                              w.Write(1)
                          End Sub))
    End Sub

    Private Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Token(&HE3, Bytes(Sub(w)
                              w.Write(type)
                              w.Write(newValue)
                              w.Write(oldValue)
                          End Sub))
    End Sub

    Private Sub Token(type As Byte, body As Byte())
        _writer.Write(type)
        _writer.Write(CUShort(body.Length))
        _writer.Write(body)
    End Sub

    Private Shared Function Bytes(write As Action(Of BinaryWriter)) As Byte()
        Dim buffer As New MemoryStream()
        write(New BinaryWriter(buffer))
        Return buffer.ToArray()
    End Function

    Private Shared Function BVarChar(text As String) As Byte()
        Return Bytes(Sub(w)
                         w.Write(CByte(text.Length))
                         w.Write(Encoding.Unicode.GetBytes(text))
                     End Sub)
    End Function

End Class
