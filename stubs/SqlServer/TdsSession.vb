' Stands in for Microsoft SQL Server: a small TDS 7.4 server that forwards to PostgreSQL.
' TdsSession.vb: one client connection. It answers PRELOGIN (no encryption) and LOGIN7 (any login), runs SQL
' batches and sp_executesql RPCs on a PostgreSQL connection of its own and answers with result sets, row counts
' and errors as SQL Server would; BeginTransaction/Commit/Rollback and the pool's reset bit are honoured.

''' <summary>Little-endian writer of a TDS reply.</summary>
Class TdsWriter
    Inherits BinaryWriter

    Sub New()
        MyBase.New(New MemoryStream())
    End Sub

    Function ToArray() As Byte()
        Flush()
        Return CType(BaseStream, MemoryStream).ToArray()
    End Function

    Sub WriteBVarchar(s As String)
        Write(CByte(s.Length))
        Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub WriteDone(token As Byte, status As Integer, curCmd As Integer, count As Long)
        Write(token)
        Write(CUShort(status))
        Write(CUShort(curCmd))
        Write(count)
    End Sub

    ''' <summary>ENVCHANGE; the values come with their length bytes.</summary>
    Sub WriteEnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Write(CByte(&HE3))
        Write(CUShort(1 + newValue.Length + oldValue.Length))
        Write(type)
        Write(newValue)
        Write(oldValue)
    End Sub

    Sub WriteError(number As Integer, cls As Byte, message As String)
        Dim body As New TdsWriter
        body.Write(number)
        body.Write(CByte(1))
        body.Write(cls)
        body.Write(CUShort(message.Length))
        body.Write(Encoding.Unicode.GetBytes(message))
        body.WriteBVarchar("SYTEVO")
        body.WriteBVarchar("")
        body.Write(1)
        Dim bytes = body.ToArray()
        Write(CByte(&HAA))
        Write(CUShort(bytes.Length))
        Write(bytes)
    End Sub

    Sub WritePlp(data As Byte())
        Write(CLng(data.Length))
        If data.Length > 0 Then
            Write(data.Length)
            Write(data)
        End If
        Write(0)
    End Sub

    Shared Function BVarchar(s As String) As Byte()
        Return {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
    End Function

    Shared Function BVarbyte(b As Byte()) As Byte()
        Return {CByte(b.Length)}.Concat(b).ToArray()
    End Function
End Class

Class TdsSession

    Const TokenDone As Byte = &HFD, TokenDoneProc As Byte = &HFE, TokenDoneInProc As Byte = &HFF
    Const DoneMore = &H1, DoneError = &H2, DoneCount = &H10
    Const CmdSelect = &HC1, CmdInsert = &HC3, CmdDelete = &HC4, CmdUpdate = &HC5, CmdExecute = &HE0
    ''' <summary>Collation Cyrillic_General_CI_AS (LCID 0x0419, code page 1251), as a Russian server has it.</summary>
    Shared ReadOnly Collation As Byte() = {&H19, &H4, &HD0, &H0, &H0}
    Shared ReadOnly PreloginReply As Byte() = {
        &H0, &H0, &H1A, &H0, &H6, &H1, &H0, &H20, &H0, &H1, &H2, &H0, &H21, &H0, &H1,
        &H3, &H0, &H22, &H0, &H0, &H4, &H0, &H22, &H0, &H1, &HFF,
        &HF, &H0, &H7, &HD0, &H0, &H0, &H2, &H0, &H0}
    Shared ReadOnly SqlDateBase As New DateTime(1900, 1, 1)

    ReadOnly client As TcpClient
    ReadOnly stream As NetworkStream
    ReadOnly pgConnectionString As String
    Private pg As NpgsqlConnection
    Private tx As NpgsqlTransaction
    Private Shared txCounter As Long
    Private txId As Long
    Private packetSize As Integer = 4096

    Sub New(client As TcpClient, pgConnectionString As String)
        Me.client = client
        Me.stream = client.GetStream()
        Me.pgConnectionString = pgConnectionString
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte, reset As Boolean
                Dim msg = ReadMessage(type, reset)
                If msg Is Nothing Then Exit Do
                ' Only an open transaction is undone on the reset bit; SQL Server's connection
                ' reset also clears session state such as temporary tables and SET options, while
                ' here the PostgreSQL session keeps all of that across pooled reuses.
                If reset AndAlso tx IsNot Nothing Then
                    tx.Rollback()
                    tx = Nothing
                End If
                Dim w As New TdsWriter
                Select Case type
                    Case &H12 : w.Write(PreloginReply)
                    Case &H10 : Login(msg, w)
                    Case &H1 : Execute(Encoding.Unicode.GetString(msg, HeadersLength(msg), msg.Length - HeadersLength(msg)), Nothing, w)
                    Case &H3 : Rpc(msg, w)
                    Case &HE : TransactionRequest(msg, w)
                    ' The attention is acknowledged at once with the DONE attention bit; requests
                    ' are answered one by one on this thread, so nothing is running to cancel,
                    ' unlike SQL Server, which stops the batch in progress.
                    Case &H6 : w.WriteDone(TokenDone, &H20, 0, 0)
                    ' Other message types, bulk load among them, end the connection through Run's
                    ' catch, where SQL Server would accept bulk load.
                    Case Else : Throw New IOException("TDS message type " & type & " not handled")
                End Select
                SendMessage(w.ToArray())
            Loop
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException
            ' the client went away
        Catch ex As Exception
            Console.WriteLine(Now.ToString("HH:mm:ss ") & ex.ToString())
        Finally
            If pg IsNot Nothing Then pg.Dispose()
            client.Close()
        End Try
    End Sub

    ''' <summary>Reads packets up to the end-of-message bit; Nothing when the client has closed.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef reset As Boolean) As Byte()
        Dim data As New MemoryStream
        Dim header(7) As Byte
        Dim first = True
        Do
            If stream.ReadAtLeast(header, 8, False) < 8 Then Return Nothing
            If first Then
                type = header(0)
                reset = (header(1) And &H8) <> 0
                first = False
            End If
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            stream.ReadExactly(body)
            data.Write(body)
            If (header(1) And &H1) <> 0 Then Return data.ToArray()
        Loop
    End Function

    Private Sub SendMessage(payload As Byte())
        Dim offset = 0, packetId = 1
        Do
            Dim size = Math.Min(packetSize - 8, payload.Length - offset)
            Dim last = offset + size >= payload.Length
            Dim packet(size + 7) As Byte
            packet(0) = &H4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(5) = 51
            packet(6) = CByte(packetId And &HFF)
            Array.Copy(payload, offset, packet, 8, size)
            stream.Write(packet)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Shared Function HeadersLength(msg As Byte()) As Integer
        Return BitConverter.ToInt32(msg, 0)
    End Function

    Private Sub Login(msg As Byte(), w As TdsWriter)
        Dim requested = BitConverter.ToInt32(msg, 8)
        Dim database = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), 2 * BitConverter.ToUInt16(msg, 70))
        Try
            OpenPostgres()
        Catch ex As Exception
            w.WriteError(18456, 14, "Login failed: " & ex.Message)
            w.WriteDone(TokenDone, DoneError, 0, 0)
            Return
        End Try
        ' The database named in LOGIN7 is only echoed back in this ENVCHANGE; queries still go to
        ' the database of the PostgreSQL connection string, whereas SQL Server switches to the
        ' requested database or refuses the login.
        w.WriteEnvChange(1, TdsWriter.BVarchar(database), TdsWriter.BVarchar("master"))
        w.WriteEnvChange(7, TdsWriter.BVarbyte(Collation), {0})
        Dim ack As New TdsWriter
        ack.Write(CByte(1))
        ack.Write(New Byte() {&H74, &H0, &H0, &H4})
        ack.WriteBVarchar("Microsoft SQL Server")
        ack.Write(New Byte() {&HF, &H0, &H7, &HD0})
        Dim ackBytes = ack.ToArray()
        w.Write(CByte(&HAD))
        w.Write(CUShort(ackBytes.Length))
        w.Write(ackBytes)
        Dim newSize = If(requested >= 512 AndAlso requested <= 32767, requested, 4096)
        w.WriteEnvChange(4, TdsWriter.BVarchar(newSize.ToString()), TdsWriter.BVarchar(packetSize.ToString()))
        w.WriteDone(TokenDone, 0, 0, 0)
        packetSize = newSize
    End Sub

    Private Sub OpenPostgres()
        If pg IsNot Nothing AndAlso pg.State = ConnectionState.Open Then Return
        If pg IsNot Nothing Then pg.Dispose()
        tx = Nothing
        ' a PostgreSQL session of its own for each client connection (SqlClient pools those already)
        pg = New NpgsqlConnection(New NpgsqlConnectionStringBuilder(pgConnectionString) With {.Pooling = False}.ConnectionString)
        pg.Open()
    End Sub

    ''' <summary>RPC: sp_executesql with the statement, the declarations and the parameters.</summary>
    Private Sub Rpc(msg As Byte(), w As TdsWriter)
        Dim r As New BinaryReader(New MemoryStream(msg, HeadersLength(msg), msg.Length - HeadersLength(msg)))
        Dim nameLength = r.ReadUInt16()
        Dim proc = If(nameLength = &HFFFF, "#" & r.ReadUInt16(), Encoding.Unicode.GetString(r.ReadBytes(2 * nameLength)))
        r.ReadUInt16()
        ' Only sp_executesql, by name or as procedure id 10, is run; any other procedure,
        ' including ones stored in the database, gives error 2812, while SQL Server would execute
        ' it.
        If proc <> "#10" AndAlso Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            w.WriteError(2812, 16, "Could not find stored procedure '" & proc & "'.")
            w.WriteDone(TokenDoneProc, DoneError, CmdExecute, 0)
            Return
        End If
        Dim stmt = ReadParameter(r)
        ReadParameter(r)
        Dim params As New Dictionary(Of String, NpgsqlParameter)(StringComparer.OrdinalIgnoreCase)
        Do While r.BaseStream.Position < r.BaseStream.Length
            Dim p = ReadParameter(r)
            params(If(p.ParameterName.StartsWith("@"), p.ParameterName, "@" & p.ParameterName)) = p
        Loop
        Execute(CStr(stmt.Value), params, w)
    End Sub

    ''' <summary>One RPC parameter: name, status, TYPE_INFO and value, bound with the PostgreSQL type that fits.</summary>
    Private Function ReadParameter(r As BinaryReader) As NpgsqlParameter
        Dim p As New NpgsqlParameter With {.ParameterName = Encoding.Unicode.GetString(r.ReadBytes(2 * r.ReadByte()))}
        r.ReadByte()
        Dim type = r.ReadByte()
        Dim value As Object = DBNull.Value
        Select Case type
            Case &H26 ' INTN
                Dim size = r.ReadByte()
                p.NpgsqlDbType = If(size = 8, NpgsqlDbType.Bigint, If(size = 4, NpgsqlDbType.Integer, NpgsqlDbType.Smallint))
                Select Case r.ReadByte()
                    Case 1 : value = CShort(r.ReadByte())
                    Case 2 : value = r.ReadInt16()
                    Case 4 : value = r.ReadInt32()
                    Case 8 : value = r.ReadInt64()
                End Select
            Case &H68 ' BITN
                r.ReadByte()
                p.NpgsqlDbType = NpgsqlDbType.Boolean
                If r.ReadByte() = 1 Then value = r.ReadByte() <> 0
            Case &H6D ' FLTN
                p.NpgsqlDbType = If(r.ReadByte() = 4, NpgsqlDbType.Real, NpgsqlDbType.Double)
                Select Case r.ReadByte()
                    Case 4 : value = r.ReadSingle()
                    Case 8 : value = r.ReadDouble()
                End Select
            Case &H6E ' MONEYN
                r.ReadByte()
                p.NpgsqlDbType = NpgsqlDbType.Numeric
                Select Case r.ReadByte()
                    Case 4 : value = r.ReadInt32() / 10000D
                    Case 8
                        Dim high As Long = r.ReadInt32()
                        value = ((high << 32) Or r.ReadUInt32()) / 10000D
                End Select
            Case &H6F ' DATETIMEN
                r.ReadByte()
                p.NpgsqlDbType = NpgsqlDbType.Timestamp
                Select Case r.ReadByte()
                    Case 4 : value = SqlDateBase.AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())
                    Case 8
                        Dim days = r.ReadInt32()
                        Dim ticks = r.ReadUInt32()
                        ' whole milliseconds, as SqlClient reads a datetime
                        value = SqlDateBase.AddDays(days).AddTicks(CLng(Math.Floor(ticks / 0.3 + 0.5)) * TimeSpan.TicksPerMillisecond)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadByte()
                r.ReadByte()
                Dim scale = r.ReadByte()
                p.NpgsqlDbType = NpgsqlDbType.Numeric
                Dim length = r.ReadByte()
                If length > 0 Then
                    Dim positive = r.ReadByte() = 1
                    Dim magnitude(15) As Byte
                    Array.Copy(r.ReadBytes(length - 1), magnitude, length - 1)
                    value = New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4),
                                        BitConverter.ToInt32(magnitude, 8), Not positive, scale)
                End If
            Case &H28 ' DATE
                p.NpgsqlDbType = NpgsqlDbType.Date
                If r.ReadByte() = 3 Then value = DateTime.MinValue.AddDays(ReadUInt(r, 3))
            Case &H2A ' DATETIME2
                Dim scale = r.ReadByte()
                p.NpgsqlDbType = NpgsqlDbType.Timestamp
                Dim length = r.ReadByte()
                If length > 0 Then
                    Dim time = ReadUInt(r, length - 3) * CLng(Math.Pow(10, 7 - scale))
                    value = DateTime.MinValue.AddDays(ReadUInt(r, 3)).AddTicks(time)
                End If
            Case &H24 ' GUID
                r.ReadByte()
                p.NpgsqlDbType = NpgsqlDbType.Uuid
                If r.ReadByte() = 16 Then value = New Guid(r.ReadBytes(16))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' NVARCHAR, NCHAR, VARCHAR, CHAR, VARBINARY, BINARY
                Dim maxLength = r.ReadUInt16()
                Dim collationBytes = If(type = &HA5 OrElse type = &HAD, Nothing, r.ReadBytes(5))
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim length = r.ReadUInt16()
                    data = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                p.NpgsqlDbType = If(type = &HA5 OrElse type = &HAD, NpgsqlDbType.Bytea,
                                    If(type = &HEF OrElse type = &HAF, NpgsqlDbType.Char, NpgsqlDbType.Text))
                If data IsNot Nothing Then value = Decode(type, collationBytes, data)
            Case &H22, &H23, &H63 ' IMAGE, TEXT, NTEXT
                r.ReadUInt32()
                Dim collationBytes = If(type = &H22, Nothing, r.ReadBytes(5))
                Dim length = r.ReadUInt32()
                p.NpgsqlDbType = If(type = &H22, NpgsqlDbType.Bytea, NpgsqlDbType.Text)
                If length <> &HFFFFFFFFUI Then value = Decode(type, collationBytes, r.ReadBytes(CInt(length)))
            Case Else
                ' Types outside this list, such as time, datetimeoffset, xml or table-valued
                ' parameters, raise here; Rpc calls this outside Execute's Try, so the exception
                ' reaches Run and closes the connection instead of coming back as an error, while
                ' SQL Server accepts them.
                Throw New NotSupportedException("TDS parameter type 0x" & type.ToString("X2"))
        End Select
        p.Value = value
        Return p
    End Function

    Private Shared Function Decode(type As Byte, collationBytes As Byte(), data As Byte()) As Object
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23
                ' the client encodes varchar with the code page of the collation it was given
                Dim cyrillic = collationBytes(4) = 0 AndAlso collationBytes(0) = &H19 AndAlso collationBytes(1) = &H4
                ' Only the Cyrillic collation maps to 1251; every other collation is read as 1252,
                ' whereas SQL Server uses each collation's own code page.
                Return Encoding.GetEncoding(If(cyrillic, 1251, 1252)).GetString(data)
            Case Else : Return data
        End Select
    End Function

    Private Shared Function ReadUInt(r As BinaryReader, bytes As Integer) As Long
        Dim v As Long = 0
        For k = 0 To bytes - 1
            v = v Or (CLng(r.ReadByte()) << (8 * k))
        Next
        Return v
    End Function

    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim chunk = r.ReadUInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(CInt(chunk)))
        Loop
    End Function

    ''' <summary>Runs each statement of a batch and writes its result set or row count; params is Nothing for a SQL batch.</summary>
    Private Sub Execute(sql As String, params As Dictionary(Of String, NpgsqlParameter), w As TdsWriter)
        Dim rpc = params IsNot Nothing
        Dim doneToken = If(rpc, TokenDoneInProc, TokenDone)
        Dim current As Piece = Nothing
        Dim start = w.BaseStream.Position
        Try
            OpenPostgres()
            Dim pieces = Translator.Translate(sql)
            For k = 0 To pieces.Count - 1
                current = pieces(k)
                start = w.BaseStream.Position
                If tx IsNot Nothing Then tx.Save("tds")
                Dim cmd As New NpgsqlBatchCommand(current.Sql)
                For Each name In current.Params
                    Dim given As NpgsqlParameter = Nothing
                    If params Is Nothing OrElse Not params.TryGetValue(name, given) Then
                        Throw New PieceException(137, "Must declare the scalar variable """ & name & """.")
                    End If
                    cmd.Parameters.Add(New NpgsqlParameter With {.NpgsqlDbType = given.NpgsqlDbType, .Value = given.Value})
                Next
                Dim status = If(k < pieces.Count - 1, DoneMore, 0)
                Using batch As New NpgsqlBatch(pg, tx)
                    batch.BatchCommands.Add(cmd)
                    Using rd = batch.ExecuteReader()
                        If rd.FieldCount > 0 Then
                            Dim rows = WriteResult(rd, current, w)
                            w.WriteDone(doneToken, status Or DoneCount, CmdSelect, rows)
                            Continue For
                        End If
                    End Using
                End Using
                Select Case cmd.StatementType
                    Case Npgsql.StatementType.Insert : w.WriteDone(doneToken, status Or DoneCount, CmdInsert, cmd.RecordsAffected)
                    Case Npgsql.StatementType.Update : w.WriteDone(doneToken, status Or DoneCount, CmdUpdate, cmd.RecordsAffected)
                    Case Npgsql.StatementType.Delete : w.WriteDone(doneToken, status Or DoneCount, CmdDelete, cmd.RecordsAffected)
                    Case Else : w.WriteDone(doneToken, status, 0, 0)
                End Select
            Next
            If pieces.Count = 0 Then w.WriteDone(doneToken, 0, 0, 0)
            If rpc Then
                w.Write(CByte(&H79))
                w.Write(0)
                w.WriteDone(TokenDoneProc, 0, CmdExecute, 0)
            End If
        Catch ex As Exception
            w.Flush()
            w.BaseStream.SetLength(start)
            w.BaseStream.Position = start
            ' Errors other than PieceException carry number 50000 and PostgreSQL's SQLSTATE and
            ' text, not the number and wording SQL Server would give for the same failure.
            Dim number = If(TypeOf ex Is PieceException, CType(ex, PieceException).Number, 50000)
            Dim pgError = TryCast(ex, PostgresException)
            Dim message = If(pgError IsNot Nothing, pgError.SqlState & ": " & pgError.MessageText, ex.Message)
            Console.WriteLine(Now.ToString("HH:mm:ss ") & message & vbLf & "  T-SQL: " & sql & vbLf &
                              "  PostgreSQL: " & If(current IsNot Nothing, current.Sql, ""))
            If tx IsNot Nothing AndAlso pg.State = ConnectionState.Open Then
                Try
                    tx.Rollback("tds")
                Catch
                    tx = Nothing
                End Try
            End If
            w.WriteError(number, 16, message)
            w.WriteDone(If(rpc, TokenDoneProc, TokenDone), DoneError, If(rpc, CmdExecute, CmdSelect), 0)
        End Try
    End Sub

    ''' <summary>COLMETADATA and ROW tokens of a result set; returns the number of rows.</summary>
    Private Shared Function WriteResult(rd As NpgsqlDataReader, piece As Piece, w As TdsWriter) As Long
        Dim n = rd.FieldCount
        Dim rows As New List(Of Object())
        While rd.Read()
            Dim values(n - 1) As Object
            rd.GetValues(values)
            rows.Add(values)
        End While
        Dim types(n - 1) As Type
        Dim scales(n - 1) As Byte
        For i = 0 To n - 1
            Dim c = i
            types(i) = rd.GetFieldType(i)
            ' count(*) and sum() of integers are bigint here, int on SQL Server
            If types(i) Is GetType(Long) AndAlso rows.All(Function(row) row(c) Is DBNull.Value OrElse
                    (CLng(row(c)) >= Integer.MinValue AndAlso CLng(row(c)) <= Integer.MaxValue)) Then types(i) = GetType(Integer)
            If types(i) Is GetType(Decimal) Then
                For Each row In rows
                    If row(i) IsNot DBNull.Value Then scales(i) = Math.Max(scales(i), CByte((Decimal.GetBits(CDec(row(i)))(3) >> 16) And &HFF))
                Next
            End If
        Next

        w.Write(CByte(&H81))
        w.Write(CUShort(n))
        For i = 0 To n - 1
            w.Write(0UI)
            w.Write(CUShort(9))
            Select Case types(i)
                Case GetType(Boolean) : w.Write(New Byte() {&H68, 1})
                Case GetType(Short) : w.Write(New Byte() {&H26, 2})
                Case GetType(Integer) : w.Write(New Byte() {&H26, 4})
                Case GetType(Long) : w.Write(New Byte() {&H26, 8})
                Case GetType(Single) : w.Write(New Byte() {&H6D, 4})
                Case GetType(Double) : w.Write(New Byte() {&H6D, 8})
                ' Decimal columns are always declared decimal(38, s), with s the largest scale
                ' among the returned rows, not the column's declared precision and scale as SQL
                ' Server sends them; an empty result gives scale 0.
                Case GetType(Decimal) : w.Write(New Byte() {&H6A, 17, 38, scales(i)})
                ' Every timestamp goes out as the 8-byte datetime, rounded to 1/300 second, even
                ' for columns SQL Server would send as datetime2 or date.
                Case GetType(DateTime) : w.Write(New Byte() {&H6F, 8})
                Case GetType(Guid) : w.Write(New Byte() {&H24, 16})
                Case GetType(Byte()) : w.Write(New Byte() {&HA5, &HFF, &HFF})
                Case Else
                    ' Any other .NET type, text or not, is sent as nvarchar(max) in the fixed
                    ' collation, with values converted by invariant-culture ToString, so time or
                    ' interval values, for example, arrive as strings rather than as their SQL
                    ' Server types.
                    w.Write(New Byte() {&HE7, &HFF, &HFF})
                    w.Write(Collation)
            End Select
            w.WriteBVarchar(piece.Spell(rd.GetName(i)))
        Next

        For Each row In rows
            w.Write(CByte(&HD1))
            For i = 0 To n - 1
                Dim v = row(i)
                Dim isNull = v Is DBNull.Value
                Select Case types(i)
                    Case GetType(Boolean)
                        w.Write(If(isNull, New Byte() {0}, New Byte() {1, If(CBool(v), CByte(1), CByte(0))}))
                    Case GetType(Short), GetType(Integer), GetType(Long), GetType(Single), GetType(Double)
                        If isNull Then
                            w.Write(CByte(0))
                        Else
                            Select Case types(i)
                                Case GetType(Short) : w.Write(CByte(2)) : w.Write(CShort(v))
                                Case GetType(Integer) : w.Write(CByte(4)) : w.Write(CInt(v))
                                Case GetType(Long) : w.Write(CByte(8)) : w.Write(CLng(v))
                                Case GetType(Single) : w.Write(CByte(4)) : w.Write(CSng(v))
                                Case GetType(Double) : w.Write(CByte(8)) : w.Write(CDbl(v))
                            End Select
                        End If
                    Case GetType(Decimal)
                        If isNull Then
                            w.Write(CByte(0))
                        Else
                            Dim d = CDec(v)
                            Dim bits = Decimal.GetBits(d)
                            Dim magnitude = (New BigInteger(CUInt(bits(2))) << 64) Or (New BigInteger(CUInt(bits(1))) << 32) Or New BigInteger(CUInt(bits(0)))
                            magnitude *= BigInteger.Pow(10, scales(i) - ((bits(3) >> 16) And &HFF))
                            Dim bytes(15) As Byte
                            Dim raw = magnitude.ToByteArray()
                            Array.Copy(raw, bytes, Math.Min(raw.Length, 16))
                            w.Write(CByte(17))
                            w.Write(If(d < 0, CByte(0), CByte(1)))
                            w.Write(bytes)
                        End If
                    Case GetType(DateTime)
                        If isNull Then
                            w.Write(CByte(0))
                        Else
                            ' as SqlClient makes a datetime: days since 1900, 1/300 s since midnight
                            Dim dt = CDate(v)
                            Dim days = (dt.Date - SqlDateBase).Days
                            Dim ticks = CInt(Math.Floor(dt.TimeOfDay.Ticks / CDbl(TimeSpan.TicksPerMillisecond) * 0.3 + 0.5))
                            If ticks > 25919999 Then
                                ticks = 0
                                days += 1
                            End If
                            w.Write(CByte(8))
                            w.Write(days)
                            w.Write(ticks)
                        End If
                    Case GetType(Guid)
                        If isNull Then
                            w.Write(CByte(0))
                        Else
                            w.Write(CByte(16))
                            w.Write(CType(v, Guid).ToByteArray())
                        End If
                    Case GetType(Byte())
                        If isNull Then w.Write(&HFFFFFFFFFFFFFFFFUL) Else w.WritePlp(CType(v, Byte()))
                    Case Else
                        If isNull Then
                            w.Write(&HFFFFFFFFFFFFFFFFUL)
                        Else
                            w.WritePlp(Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))
                        End If
                End Select
            Next
        Next
        Return rows.Count
    End Function

    ''' <summary>Transaction manager request: begin, commit or roll back.</summary>
    Private Sub TransactionRequest(msg As Byte(), w As TdsWriter)
        Dim request = BitConverter.ToUInt16(msg, HeadersLength(msg))
        Try
            OpenPostgres()
            Select Case request
                Case 5 ' begin
                    If tx IsNot Nothing Then tx.Rollback()
                    tx = pg.BeginTransaction()
                    txId = Interlocked.Increment(txCounter)
                    w.WriteEnvChange(8, TdsWriter.BVarbyte(BitConverter.GetBytes(txId)), {0})
                Case 7, 8 ' commit, rollback
                    If tx IsNot Nothing Then
                        If request = 7 Then tx.Commit() Else tx.Rollback()
                    End If
                    tx = Nothing
                    w.WriteEnvChange(If(request = 7, CByte(9), CByte(10)), {0}, TdsWriter.BVarbyte(BitConverter.GetBytes(txId)))
                Case Else
                    Throw New NotSupportedException("transaction manager request " & request)
            End Select
            w.WriteDone(TokenDone, 0, 0, 0)
        Catch ex As Exception
            tx = Nothing
            w.WriteError(50000, 16, ex.Message)
            w.WriteDone(TokenDone, DoneError, 0, 0)
        End Try
    End Sub

End Class

''' <summary>An error with its SQL Server number.</summary>
Class PieceException
    Inherits Exception
    Public ReadOnly Number As Integer

    Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class
