' One client connection: reads TDS messages, runs their statements on SQLite and
' answers with TDS token streams ([MS-TDS] 2.2.6 and 2.2.7).

Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Microsoft.Data.Sqlite

''' <summary>
''' Serves one TCP client as a TDS server backed by a SQLite database: Run reads each request
''' message, dispatches on its type, collects the whole reply in a TdsWriter and sends it in
''' packets. Batches and sp_executesql calls run their statements through RunStatements and Execute.
''' Those share the session's open SqliteTransaction with the transaction requests and the
''' column-type lookup. The negotiated packet size takes effect only after the login reply has gone
''' out.
''' </summary>
Friend Class TdsSession

    ' Message types (packet header).
    Private Const SqlBatchMessage As Integer = 1
    Private Const RpcMessage As Integer = 3
    Private Const ReplyMessage As Integer = 4
    Private Const AttentionMessage As Integer = 6
    Private Const TransactionMessage As Integer = 14
    Private Const Login7Message As Integer = 16
    Private Const PreLoginMessage As Integer = 18

    ' Packet status bits.
    Private Const EndOfMessage As Integer = &H1
    Private Const IgnoreMessage As Integer = &H2
    Private Const ResetConnection As Integer = &H8
    Private Const ResetConnectionSkipTransaction As Integer = &H10

    ' Tokens.
    Private Const ReturnStatusToken As Integer = &H79
    Private Const ColMetadataToken As Integer = &H81
    Private Const ErrorToken As Integer = &HAA
    Private Const LoginAckToken As Integer = &HAD
    Private Const RowToken As Integer = &HD1
    Private Const EnvChangeToken As Integer = &HE3
    Private Const DoneToken As Integer = &HFD
    Private Const DoneProcToken As Integer = &HFE
    Private Const DoneInProcToken As Integer = &HFF

    ' DONE status bits and current commands.
    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    Private Const DoneAttention As Integer = &H20
    Private Const SelectCommand As Integer = &HC1
    Private Const InsertCommand As Integer = &HC3
    Private Const DeleteCommand As Integer = &HC4
    Private Const UpdateCommand As Integer = &HC5

    ' Data types ([MS-TDS] 2.2.5.4).
    Private Const IntNType As Integer = &H26
    Private Const DateNType As Integer = &H28
    Private Const TimeNType As Integer = &H29
    Private Const DateTime2NType As Integer = &H2A
    Private Const NTextType As Integer = &H63
    Private Const BitNType As Integer = &H68
    Private Const DecimalNType As Integer = &H6A
    Private Const NumericNType As Integer = &H6C
    Private Const FloatNType As Integer = &H6D
    Private Const DateTimeNType As Integer = &H6F
    Private Const BigVarBinaryType As Integer = &HA5
    Private Const BigVarCharType As Integer = &HA7
    Private Const BigBinaryType As Integer = &HAD
    Private Const BigCharType As Integer = &HAF
    Private Const NVarCharType As Integer = &HE7
    Private Const NCharType As Integer = &HEF

    Private Const ServerName As String = "SqlServer stand-in"
    ' Collation Latin1_General / SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case-insensitive, sort id 52.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Date1900 As New DateTime(1900, 1, 1)
    Private Shared _nextSessionId As Integer = 50
    Private Shared _nextTransactionId As Long = 0

    Private ReadOnly _client As TcpClient
    Private ReadOnly _sessionId As Integer
    Private _stream As NetworkStream
    Private _packetSize As Integer = 4096
    Private _requestedPacketSize As Integer = 4096
    Private _database As SqliteConnection
    Private _transaction As SqliteTransaction
    Private _transactionId As Long

    Public Sub New(client As TcpClient)
        _client = client
        _sessionId = Interlocked.Increment(_nextSessionId)
    End Sub

    Public Sub Run()
        Try
            _stream = _client.GetStream()
            _database = OpenDatabase()
            Do
                Dim type, status As Integer
                Dim data = ReadMessage(type, status)
                If data Is Nothing Then Exit Do
                If (status And IgnoreMessage) <> 0 Then Continue Do
                Dim reply As New TdsWriter()
                If (status And ResetConnection) <> 0 Then ResetSession(reply, (status And ResetConnectionSkipTransaction) <> 0)
                Select Case type
                    Case PreLoginMessage
                        WritePreLogin(reply)
                    Case Login7Message
                        WriteLogin(data, reply)
                    Case SqlBatchMessage
                        Dim reader As New TdsReader(data)
                        reader.SkipAllHeaders()
                        Dim sql = reader.ReadUnicode(reader.Remaining \ 2)
                        RunStatements(sql, New List(Of KeyValuePair(Of String, Object)), reply, False)
                    Case RpcMessage
                        RunRpc(data, reply)
                    Case TransactionMessage
                        RunTransactionRequest(data, reply)
                    Case AttentionMessage
                        WriteDone(reply, DoneToken, DoneAttention, 0, 0)
                    Case Else
                        WriteError(reply, $"TDS message type {type} is not supported by the stand-in.")
                        WriteDone(reply, DoneToken, DoneError, 0, 0)
                End Select
                SendMessage(reply.ToArray())
                If type = Login7Message Then _packetSize = _requestedPacketSize
            Loop
        Catch ex As Exception When TypeOf ex Is EndOfStreamException OrElse TypeOf ex Is SocketException OrElse
                                   (TypeOf ex Is IOException AndAlso TypeOf ex.InnerException Is SocketException) OrElse TypeOf ex Is ObjectDisposedException
            ' The client went away (closed or pool cleared).
        Catch ex As Exception
            Log($"session {_sessionId}: {ex}")
        Finally
            If _transaction IsNot Nothing Then _transaction.Dispose()
            If _database IsNot Nothing Then _database.Dispose()
            _client.Close()
        End Try
    End Sub

    ' ----- Packets -----------------------------------------------------------------

    ''' <summary>Reads the packets of one message and returns its data, or Nothing at the end of the connection.</summary>
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim header(7) As Byte
        Using data As New MemoryStream()
            Dim first = True
            Do
                If _stream.ReadAtLeast(header, 8, throwOnEndOfStream:=False) < 8 Then
                    If first Then Return Nothing
                    Throw New EndOfStreamException()
                End If
                If first Then
                    type = header(0)
                    status = header(1)
                End If
                first = False
                Dim length = (CInt(header(2)) << 8) Or header(3)
                If length < 8 Then Throw New InvalidDataException("Bad TDS packet length.")
                Dim body(length - 9) As Byte
                _stream.ReadExactly(body, 0, body.Length)
                data.Write(body, 0, body.Length)
                If (header(1) And EndOfMessage) <> 0 Then Exit Do
            Loop
            Return data.ToArray()
        End Using
    End Function

    ''' <summary>Sends a reply message, cut into packets of the negotiated size.</summary>
    Private Sub SendMessage(data As Byte())
        Dim maxBody = _packetSize - 8
        Dim offset = 0
        Dim packetId = 1
        Do
            Dim count = Math.Min(maxBody, data.Length - offset)
            Dim isLast = offset + count >= data.Length
            Dim packet(count + 7) As Byte
            packet(0) = ReplyMessage
            packet(1) = CByte(If(isLast, EndOfMessage, 0))
            packet(2) = CByte((count + 8) >> 8)
            packet(3) = CByte((count + 8) And &HFF)
            packet(4) = CByte((_sessionId >> 8) And &HFF)
            packet(5) = CByte(_sessionId And &HFF)
            packet(6) = CByte(packetId And &HFF)
            Array.Copy(data, offset, packet, 8, count)
            _stream.Write(packet, 0, packet.Length)
            offset += count
            packetId += 1
            If isLast Then Exit Do
        Loop
        _stream.Flush()
    End Sub

    ' ----- Pre-login and login ------------------------------------------------------

    ''' <summary>PRELOGIN answer: version, encryption not supported, no instance, no MARS.</summary>
    Private Sub WritePreLogin(reply As TdsWriter)
        Dim options = {(Token:=0, Data:=New Byte() {11, 0, 0, 0, 0, 0}),
                       (Token:=1, Data:=New Byte() {2}),
                       (Token:=2, Data:=New Byte() {0}),
                       (Token:=4, Data:=New Byte() {0})}
        Dim offset = options.Length * 5 + 1
        For Each item In options
            reply.WriteByte(item.Token)
            reply.WriteByte(offset >> 8)
            reply.WriteByte(offset)
            reply.WriteByte(item.Data.Length >> 8)
            reply.WriteByte(item.Data.Length)
            offset += item.Data.Length
        Next
        reply.WriteByte(&HFF)
        For Each item In options
            reply.WriteBytes(item.Data)
        Next
    End Sub

    ''' <summary>LOGIN7 answer: any login is accepted.</summary>
    Private Sub WriteLogin(data As Byte(), reply As TdsWriter)
        Dim requested = BitConverter.ToInt32(data, 8)
        _requestedPacketSize = If(requested = 0, 4096, Math.Max(512, Math.Min(32767, requested)))
        Dim user = LoginString(data, 40)
        Dim databaseName = LoginString(data, 68)
        If databaseName = "" Then databaseName = "master"
        Log($"session {_sessionId}: login {user}, database {databaseName}, packet size {_requestedPacketSize}")

        Dim change As New TdsWriter()
        change.WriteByte(1)
        change.WriteBVarChar(databaseName)
        change.WriteBVarChar("master")
        reply.WriteToken(EnvChangeToken, change)

        change = New TdsWriter()
        change.WriteByte(7)
        change.WriteByte(Collation.Length)
        change.WriteBytes(Collation)
        change.WriteByte(0)
        reply.WriteToken(EnvChangeToken, change)

        Dim ack As New TdsWriter()
        ack.WriteByte(1)
        ack.WriteBytes({&H74, 0, 0, &H4})
        ack.WriteBVarChar(ServerName)
        ack.WriteBytes({11, 0, 0, 0})
        reply.WriteToken(LoginAckToken, ack)

        change = New TdsWriter()
        change.WriteByte(4)
        change.WriteBVarChar(_requestedPacketSize.ToString(CultureInfo.InvariantCulture))
        change.WriteBVarChar("4096")
        reply.WriteToken(EnvChangeToken, change)

        WriteDone(reply, DoneToken, 0, 0, 0)
    End Sub

    ''' <summary>A string of the LOGIN7 record, found by its offset and length at position.</summary>
    Private Shared Function LoginString(data As Byte(), position As Integer) As String
        Dim offset = BitConverter.ToUInt16(data, position)
        Dim length = BitConverter.ToUInt16(data, position + 2)
        If length = 0 OrElse offset + length * 2 > data.Length Then Return ""
        Return Encoding.Unicode.GetString(data, offset, length * 2)
    End Function

    ''' <summary>Connection reset from the client's pool: ends an open transaction unless told to keep it.</summary>
    Private Sub ResetSession(reply As TdsWriter, keepTransaction As Boolean)
        ' A reset here only ends the open transaction and acknowledges it. A real TDS server's
        ' reset also restores session settings and drops temporary objects, none of which this
        ' code tracks.
        If Not keepTransaction AndAlso _transaction IsNot Nothing Then EndTransaction()
        Dim change As New TdsWriter()
        change.WriteByte(18)
        change.WriteByte(0)
        change.WriteByte(0)
        reply.WriteToken(EnvChangeToken, change)
    End Sub

    ' ----- Transactions ------------------------------------------------------------

    ''' <summary>Transaction manager request: begin (5), commit (7) or rollback (8) a transaction.</summary>
    Private Sub RunTransactionRequest(data As Byte(), reply As TdsWriter)
        Dim reader As New TdsReader(data)
        reader.SkipAllHeaders()
        Dim request = reader.ReadUInt16()
        Try
            Select Case request
                Case 5
                    If _transaction IsNot Nothing Then Throw New InvalidOperationException("A transaction is already open on this connection; nested transactions are not supported by the stand-in.")
                    _transaction = _database.BeginTransaction()
                    _transactionId = Interlocked.Increment(_nextTransactionId)
                    WriteTransactionChange(reply, 8, _transactionId, 0)
                Case 7, 8
                    If _transaction Is Nothing Then
                        Throw New InvalidOperationException($"The {If(request = 7, "COMMIT", "ROLLBACK")} TRANSACTION request has no corresponding BEGIN TRANSACTION.")
                    End If
                    If request = 7 Then
                        _transaction.Commit()
                        EndTransaction()
                    Else
                        Try
                            _transaction.Rollback()
                        Finally
                            EndTransaction()
                        End Try
                    End If
                    WriteTransactionChange(reply, If(request = 7, 9, 10), 0, _transactionId)
                Case Else
                    Throw New InvalidOperationException($"Transaction manager request {request} is not supported by the stand-in.")
            End Select
            WriteDone(reply, DoneToken, 0, 0, 0)
        Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is InvalidOperationException
            WriteError(reply, ex.Message)
            WriteDone(reply, DoneToken, DoneError, 0, 0)
        End Try
    End Sub

    ''' <summary>Forgets the open transaction; disposing it rolls it back if it is still open.</summary>
    Private Sub EndTransaction()
        Try
            _transaction.Dispose()
        Catch ex As SqliteException
            Log($"session {_sessionId}: {ex.Message}")
        End Try
        _transaction = Nothing
    End Sub

    ''' <summary>ENVCHANGE for a transaction: new and old descriptors (0 is an empty value).</summary>
    Private Shared Sub WriteTransactionChange(reply As TdsWriter, changeType As Integer, newId As Long, oldId As Long)
        Dim change As New TdsWriter()
        change.WriteByte(changeType)
        For Each id In {newId, oldId}
            If id = 0 Then
                change.WriteByte(0)
            Else
                change.WriteByte(8)
                change.WriteInt64(id)
            End If
        Next
        reply.WriteToken(EnvChangeToken, change)
    End Sub

    ' ----- RPC (sp_executesql) ------------------------------------------------------

    ''' <summary>Runs the RPC requests of a message; only sp_executesql is known.</summary>
    Private Sub RunRpc(data As Byte(), reply As TdsWriter)
        Dim reader As New TdsReader(data)
        reader.SkipAllHeaders()
        Do
            Dim ok = False
            Dim hasMore = False
            Try
                Dim nameLength = reader.ReadUInt16()
                Dim procedure As String
                If nameLength = &HFFFF Then
                    Dim procedureId = reader.ReadUInt16()
                    procedure = If(procedureId = 10, "sp_executesql", $"procedure id {procedureId}")
                Else
                    procedure = reader.ReadUnicode(nameLength)
                End If
                reader.ReadUInt16() ' option flags
                Dim values As New List(Of KeyValuePair(Of String, Object))
                While Not reader.AtEnd AndAlso reader.Peek() <> &HFF AndAlso reader.Peek() <> &HFE
                    Dim name = reader.ReadBVarChar()
                    reader.ReadByte() ' status flags (output parameters are not returned)
                    values.Add(New KeyValuePair(Of String, Object)(name, ReadParameterValue(reader)))
                End While
                If Not reader.AtEnd Then
                    reader.ReadByte()
                    hasMore = True
                End If
                If Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
                    Throw New InvalidOperationException($"Stored procedure '{procedure}' is not supported by the stand-in (only sp_executesql).")
                End If
                Dim sql = Convert.ToString(values(0).Value, CultureInfo.InvariantCulture)
                Dim parameters = values.Skip(2).ToList()
                ok = RunStatements(sql, parameters, reply, True)
            Catch ex As Exception When Not (TypeOf ex Is IOException)
                WriteError(reply, ex.Message)
                reader = New TdsReader({})
            End Try
            reply.WriteByte(ReturnStatusToken)
            reply.WriteInt32(If(ok, 0, -6))
            WriteDone(reply, DoneProcToken, If(ok, 0, DoneError) Or If(hasMore, DoneMore, 0), &HE0, 0)
            If Not hasMore Then Exit Do
        Loop
    End Sub

    ''' <summary>Reads TYPE_INFO and the value of one RPC parameter ([MS-TDS] 2.2.6.6).</summary>
    Private Shared Function ReadParameterValue(reader As TdsReader) As Object
        Dim type = reader.ReadByte()
        Select Case type
            Case IntNType, BitNType, FloatNType, DateTimeNType
                reader.ReadByte() ' maximum length
                Dim length = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Select Case type
                    Case IntNType
                        Select Case length
                            Case 1 : Return CLng(reader.ReadByte())
                            Case 2 : Return CLng(reader.ReadInt16())
                            Case 4 : Return CLng(reader.ReadInt32())
                            Case Else : Return reader.ReadInt64()
                        End Select
                    Case BitNType
                        Return CLng(If(reader.ReadByte() <> 0, 1, 0))
                    Case FloatNType
                        If length = 4 Then Return CDbl(BitConverter.Int32BitsToSingle(reader.ReadInt32()))
                        Return BitConverter.Int64BitsToDouble(reader.ReadInt64())
                    Case Else
                        If length = 4 Then
                            Dim days = reader.ReadUInt16()
                            Return Date1900.AddDays(days).AddMinutes(reader.ReadUInt16())
                        End If
                        Dim dayCount = reader.ReadInt32()
                        Dim ticks300 = reader.ReadUInt32()
                        Return Date1900.AddDays(dayCount).AddTicks(CLng(Math.Round(ticks300 * 10000000.0 / 300.0)))
                End Select
            Case DecimalNType, NumericNType
                reader.ReadByte() ' maximum length
                reader.ReadByte() ' precision
                Dim scale = reader.ReadByte()
                Dim length = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive = reader.ReadByte() = 1
                Dim magnitude = New Numerics.BigInteger(reader.ReadBytes(length - 1).Concat({CByte(0)}).ToArray())
                ' Decimal and numeric parameters become Double here, so digits beyond its
                ' precision are lost, whereas a real server keeps the exact scaled value.
                Dim value = CDbl(magnitude) / Math.Pow(10, scale)
                Return If(positive, value, -value)
            Case DateNType
                Dim length = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Return DateOnly.FromDayNumber(CInt(reader.ReadUnsigned(3)))
            Case TimeNType, DateTime2NType
                Dim scale = reader.ReadByte()
                Dim length = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim timeLength = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim time = TimeSpan.FromTicks(reader.ReadUnsigned(timeLength) * CLng(Math.Pow(10, 7 - scale)))
                If type = TimeNType Then Return time
                Return DateOnly.FromDayNumber(CInt(reader.ReadUnsigned(3))).ToDateTime(TimeOnly.MinValue).Add(time)
            Case NVarCharType, NCharType, BigVarCharType, BigCharType, BigVarBinaryType, BigBinaryType
                Dim maxLength = reader.ReadUInt16()
                Dim isText = type <> BigVarBinaryType AndAlso type <> BigBinaryType
                If isText Then reader.ReadBytes(5) ' collation
                Dim bytes = If(maxLength = &HFFFF, reader.ReadPlpBytes(), reader.ReadUShortLengthBytes())
                Return DecodeBytes(bytes, type)
            Case NTextType
                reader.ReadInt32() ' maximum length
                reader.ReadBytes(5) ' collation
                Return DecodeBytes(reader.ReadLongLengthBytes(), type)
            Case Else
                Throw New InvalidOperationException($"Parameter data type 0x{type:X2} is not supported by the stand-in.")
        End Select
    End Function

    Private Shared Function DecodeBytes(bytes As Byte(), type As Integer) As Object
        If bytes Is Nothing Then Return DBNull.Value
        Select Case type
            Case NVarCharType, NCharType, NTextType : Return Encoding.Unicode.GetString(bytes)
            ' CHAR and VARCHAR bytes are decoded as Latin-1 whatever the collation, while a real
            ' server decodes them with the collation's code page, which can differ for some bytes.
            Case BigVarCharType, BigCharType : Return Encoding.Latin1.GetString(bytes)
            Case Else : Return bytes
        End Select
    End Function

    ' ----- Statements ----------------------------------------------------------------

    ''' <summary>
    ''' Runs the statements of a batch (or of sp_executesql when inProcedure) and writes a
    ''' result set for each statement that returns rows, and a DONE (DONEINPROC) for each
    ''' statement. Stops at the first error, which is written as an ERROR token.
    ''' </summary>
    Private Function RunStatements(sql As String, parameters As List(Of KeyValuePair(Of String, Object)),
                                   reply As TdsWriter, inProcedure As Boolean) As Boolean
        Dim token = If(inProcedure, DoneInProcToken, DoneToken)
        Dim pending As (Status As Integer, Command As Integer, Count As Long)? = Nothing
        Try
            For Each statement In TSql.SplitStatements(sql)
                If TSql.IsIgnored(statement) Then Continue For
                Dim result As New TdsWriter()
                Dim done = Execute(statement, parameters, result)
                If pending.HasValue Then WriteDone(reply, token, pending.Value.Status Or DoneMore, pending.Value.Command, pending.Value.Count)
                reply.Append(result)
                pending = done
            Next
            If pending.HasValue Then
                WriteDone(reply, token, pending.Value.Status Or If(inProcedure, DoneMore, 0), pending.Value.Command, pending.Value.Count)
            ElseIf Not inProcedure Then
                WriteDone(reply, DoneToken, 0, 0, 0)
            End If
            Return True
        Catch ex As Exception
            If pending.HasValue Then WriteDone(reply, token, pending.Value.Status Or DoneMore, pending.Value.Command, pending.Value.Count)
            Log($"session {_sessionId}: error: {ex.Message}")
            WriteError(reply, ex.Message)
            If Not inProcedure Then WriteDone(reply, DoneToken, DoneError, 0, 0)
            Return False
        End Try
    End Function

    ''' <summary>Runs one statement; returns the DONE status, current command and row count.</summary>
    Private Function Execute(statement As String, parameters As List(Of KeyValuePair(Of String, Object)),
                             result As TdsWriter) As (Status As Integer, Command As Integer, Count As Long)
        Using command = _database.CreateCommand()
            command.CommandText = statement
            command.Transaction = _transaction
            For Each parameter In parameters
                command.Parameters.AddWithValue(parameter.Key, parameter.Value)
            Next
            Using reader = command.ExecuteReader()
                If reader.FieldCount > 0 Then
                    Dim rows = WriteResultSet(reader, result)
                    Return (DoneCount, SelectCommand, rows)
                End If
                Dim affected = Math.Max(reader.RecordsAffected, 0)
                Select Case TSql.Keyword(statement)
                    Case "INSERT", "REPLACE" : Return (DoneCount, InsertCommand, affected)
                    Case "UPDATE" : Return (DoneCount, UpdateCommand, affected)
                    Case "DELETE" : Return (DoneCount, DeleteCommand, affected)
                    Case Else : Return (0, 0, 0)
                End Select
            End Using
        End Using
    End Function

    ' ----- Result sets ---------------------------------------------------------------

    Private Enum ColumnKind
        Int
        Bit
        Float
        [Date]
        DateTime
        Text
        Binary
    End Enum

    Private Class ResultColumn
        Public Name As String
        Public Kind As ColumnKind
        Public Size As Integer      ' bytes for Int and Float; characters for Text (0 = MAX)
        Public Fixed As Boolean     ' NCHAR
        Public Declared As Boolean  ' typed from the table's declared column type
    End Class

    ''' <summary>Writes COLMETADATA and ROW tokens for a reader's rows; returns the row count.</summary>
    Private Function WriteResultSet(reader As SqliteDataReader, result As TdsWriter) As Integer
        Dim columns = DescribeColumns(reader)
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
        End While
        For i = 0 To columns.Count - 1
            Dim ordinal = i
            FitColumn(columns(i), rows.Select(Function(row) row(ordinal)))
        Next

        result.WriteByte(ColMetadataToken)
        result.WriteUInt16(columns.Count)
        For Each column In columns
            result.WriteUInt32(0)   ' user type
            result.WriteUInt16(&H9) ' nullable, updatable unknown
            Select Case column.Kind
                Case ColumnKind.Int
                    result.WriteByte(IntNType)
                    result.WriteByte(column.Size)
                Case ColumnKind.Bit
                    result.WriteByte(BitNType)
                    result.WriteByte(1)
                Case ColumnKind.Float
                    result.WriteByte(FloatNType)
                    result.WriteByte(column.Size)
                Case ColumnKind.Date
                    result.WriteByte(DateNType)
                Case ColumnKind.DateTime
                    result.WriteByte(DateTimeNType)
                    result.WriteByte(8)
                Case ColumnKind.Text
                    ' Every text column is sent as NCHAR or NVARCHAR, including ones declared CHAR
                    ' or VARCHAR, which a real server returns as single-byte character types.
                    result.WriteByte(If(column.Fixed, NCharType, NVarCharType))
                    result.WriteUInt16(If(column.Size = 0, &HFFFF, column.Size * 2))
                    result.WriteBytes(Collation)
                Case ColumnKind.Binary
                    ' Binary columns always go out as VARBINARY(MAX), whatever length was
                    ' declared, unlike a real server, which reports the declared length.
                    result.WriteByte(BigVarBinaryType)
                    result.WriteUInt16(&HFFFF)
            End Select
            result.WriteBVarChar(column.Name)
        Next

        For Each row In rows
            result.WriteByte(RowToken)
            For i = 0 To columns.Count - 1
                WriteValue(result, columns(i), row(i))
            Next
        Next
        Return rows.Count
    End Function

    ''' <summary>Columns typed from the declared types of the table columns they come from.</summary>
    Private Function DescribeColumns(reader As SqliteDataReader) As List(Of ResultColumn)
        Dim columns As New List(Of ResultColumn)
        Dim schema As Data.DataTable = Nothing
        Try
            schema = reader.GetSchemaTable()
        Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is InvalidOperationException
        End Try
        Dim tables As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        For i = 0 To reader.FieldCount - 1
            Dim declared As String = Nothing
            Dim table = If(schema Is Nothing, Nothing, TryCast(schema.Rows(i)("BaseTableName"), String))
            If Not String.IsNullOrEmpty(table) Then
                If Not tables.ContainsKey(table) Then tables(table) = DeclaredTypes(table)
                tables(table).TryGetValue(If(TryCast(schema.Rows(i)("BaseColumnName"), String), ""), declared)
            End If
            Dim column = ColumnFromType(declared)
            column.Name = reader.GetName(i)
            columns.Add(column)
        Next
        Return columns
    End Function

    ''' <summary>The declared types of a table's columns, as written in CREATE TABLE (e.g. NVARCHAR(50)).</summary>
    Private Function DeclaredTypes(table As String) As Dictionary(Of String, String)
        Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Using command = _database.CreateCommand()
            command.Transaction = _transaction
            command.CommandText = "SELECT name, type FROM pragma_table_info($table)"
            command.Parameters.AddWithValue("$table", table)
            Using reader = command.ExecuteReader()
                While reader.Read()
                    types(reader.GetString(0)) = reader.GetString(1)
                End While
            End Using
        End Using
        Return types
    End Function

    ''' <summary>Maps a declared SQL type to a TDS column; Nothing gives a column typed later from its values.</summary>
    Private Shared Function ColumnFromType(declared As String) As ResultColumn
        If String.IsNullOrWhiteSpace(declared) Then Return New ResultColumn With {.Kind = ColumnKind.Text}
        Dim type = declared.ToUpperInvariant().Replace(" ", "")
        Dim size = 0
        Dim open = type.IndexOf("("c)
        If open >= 0 Then
            Integer.TryParse(New String(type.Substring(open + 1).TakeWhile(AddressOf Char.IsDigit).ToArray()), size)
            type = type.Substring(0, open)
        End If
        Dim column As New ResultColumn With {.Declared = True}
        Select Case True
            Case type = "TINYINT" : column.Kind = ColumnKind.Int : column.Size = 1
            Case type = "SMALLINT" : column.Kind = ColumnKind.Int : column.Size = 2
            Case type = "BIGINT" : column.Kind = ColumnKind.Int : column.Size = 8
            Case type.Contains("INT") : column.Kind = ColumnKind.Int : column.Size = 4
            Case type = "BIT" OrElse type = "BOOLEAN" : column.Kind = ColumnKind.Bit
            Case type = "REAL" : column.Kind = ColumnKind.Float : column.Size = 4
            ' Decimal, numeric and money columns are reported as 8-byte FLOAT, unlike a real
            ' server, which sends them with their exact decimal or money type.
            Case type.StartsWith("FLOA") OrElse type.StartsWith("DOUB") OrElse type = "DECIMAL" OrElse type = "NUMERIC" OrElse type.EndsWith("MONEY")
                column.Kind = ColumnKind.Float : column.Size = 8
            Case type = "DATE" : column.Kind = ColumnKind.Date
            ' TIMESTAMP is treated here as a date and time, while in a real server's own dialect
            ' it names an 8-byte binary row version.
            Case type.StartsWith("DATETIME") OrElse type = "SMALLDATETIME" OrElse type = "TIMESTAMP" : column.Kind = ColumnKind.DateTime
            Case type = "NCHAR" OrElse type = "CHAR" OrElse type = "NATIONALCHAR"
                column.Kind = ColumnKind.Text : column.Fixed = True : column.Size = Math.Max(size, 1)
            Case type.Contains("CHAR") OrElse type.Contains("TEXT") OrElse type.Contains("CLOB")
                column.Kind = ColumnKind.Text : column.Size = If(size > 4000, 0, size)
            Case type.Contains("BINARY") OrElse type = "BLOB" OrElse type = "IMAGE" : column.Kind = ColumnKind.Binary
            Case Else : column.Kind = ColumnKind.Text : column.Declared = False
        End Select
        Return column
    End Function

    ''' <summary>Types a column without a declared type from its values, and widens text columns whose values are too long.</summary>
    Private Shared Sub FitColumn(column As ResultColumn, values As IEnumerable(Of Object))
        If Not column.Declared Then
            Dim first = values.FirstOrDefault(Function(v) Not TypeOf v Is DBNull)
            If TypeOf first Is Long Then
                column.Kind = ColumnKind.Int
                column.Size = If(values.All(Function(v) TypeOf v Is DBNull OrElse (CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue)), 4, 8)
            ElseIf TypeOf first Is Double Then
                column.Kind = ColumnKind.Float
                column.Size = 8
            ElseIf TypeOf first Is Byte() Then
                column.Kind = ColumnKind.Binary
            Else
                column.Kind = ColumnKind.Text
                column.Size = 0
            End If
        End If
        If column.Kind = ColumnKind.Text AndAlso column.Size > 0 Then
            If values.Any(Function(v) Not TypeOf v Is DBNull AndAlso TextOf(v).Length > column.Size) Then
                column.Size = 0
                column.Fixed = False
            End If
        End If
    End Sub

    ''' <summary>Writes one column value of a ROW token.</summary>
    Private Shared Sub WriteValue(result As TdsWriter, column As ResultColumn, value As Object)
        Dim isNull = TypeOf value Is DBNull
        Select Case column.Kind
            Case ColumnKind.Int
                If isNull Then result.WriteByte(0) : Return
                Dim number = Convert.ToInt64(value, CultureInfo.InvariantCulture)
                If Not FitsSize(column.Size, number) Then Throw New OverflowException($"Value {number} of column '{column.Name}' does not fit its type.")
                result.WriteByte(column.Size)
                result.WriteUnsigned(number, column.Size)
            Case ColumnKind.Bit
                If isNull Then result.WriteByte(0) : Return
                result.WriteByte(1)
                result.WriteByte(If(ToBoolean(value), 1, 0))
            Case ColumnKind.Float
                If isNull Then result.WriteByte(0) : Return
                result.WriteByte(column.Size)
                Dim number = Convert.ToDouble(value, CultureInfo.InvariantCulture)
                If column.Size = 4 Then result.WriteSingle(CSng(number)) Else result.WriteDouble(number)
            Case ColumnKind.Date
                If isNull Then result.WriteByte(0) : Return
                result.WriteByte(3)
                result.WriteUnsigned(DateOnly.FromDateTime(ToDateTime(value)).DayNumber, 3)
            Case ColumnKind.DateTime
                If isNull Then result.WriteByte(0) : Return
                Dim moment = ToDateTime(value)
                Dim days = CInt((moment.Date - Date1900).TotalDays)
                Dim ticks300 = CLng(Math.Round(moment.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If ticks300 >= 300L * 86400 Then
                    days += 1
                    ticks300 = 0
                End If
                result.WriteByte(8)
                result.WriteInt32(days)
                result.WriteUInt32(CUInt(ticks300))
            Case ColumnKind.Text, ColumnKind.Binary
                Dim bytes As Byte() = Nothing
                If Not isNull Then
                    If column.Kind = ColumnKind.Binary AndAlso TypeOf value Is Byte() Then
                        bytes = DirectCast(value, Byte())
                    ElseIf column.Kind = ColumnKind.Binary Then
                        bytes = Encoding.UTF8.GetBytes(TextOf(value))
                    Else
                        bytes = Encoding.Unicode.GetBytes(TextOf(value))
                    End If
                End If
                If column.Kind = ColumnKind.Text AndAlso column.Size > 0 Then
                    If bytes Is Nothing Then result.WriteUInt16(&HFFFF) : Return
                    result.WriteUInt16(bytes.Length)
                    result.WriteBytes(bytes)
                Else
                    If bytes Is Nothing Then result.WriteInt64(-1) : Return
                    result.WriteInt64(bytes.Length)
                    If bytes.Length > 0 Then
                        result.WriteInt32(bytes.Length)
                        result.WriteBytes(bytes)
                    End If
                    result.WriteInt32(0)
                End If
        End Select
    End Sub

    Private Shared Function FitsSize(size As Integer, number As Long) As Boolean
        Select Case size
            Case 1 : Return number >= 0 AndAlso number <= 255
            Case 2 : Return number >= Short.MinValue AndAlso number <= Short.MaxValue
            Case 4 : Return number >= Integer.MinValue AndAlso number <= Integer.MaxValue
            Case Else : Return True
        End Select
    End Function

    Private Shared Function TextOf(value As Object) As String
        If TypeOf value Is Byte() Then Return Encoding.UTF8.GetString(DirectCast(value, Byte()))
        If TypeOf value Is Double Then Return DirectCast(value, Double).ToString("R", CultureInfo.InvariantCulture)
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToBoolean(value As Object) As Boolean
        If TypeOf value Is String Then
            Dim text = DirectCast(value, String).Trim()
            Dim flag As Boolean
            If Boolean.TryParse(text, flag) Then Return flag
            Return Convert.ToDouble(text, CultureInfo.InvariantCulture) <> 0
        End If
        Return Convert.ToDouble(value, CultureInfo.InvariantCulture) <> 0
    End Function

    Private Shared Function ToDateTime(value As Object) As DateTime
        If TypeOf value Is String Then
            Return DateTime.Parse(DirectCast(value, String), CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces)
        End If
        Return Convert.ToDateTime(value, CultureInfo.InvariantCulture)
    End Function

    ' ----- Tokens --------------------------------------------------------------------

    Private Shared Sub WriteDone(reply As TdsWriter, token As Integer, status As Integer, command As Integer, count As Long)
        reply.WriteByte(token)
        reply.WriteUInt16(status)
        reply.WriteUInt16(command)
        reply.WriteInt64(count)
    End Sub

    Private Shared Sub WriteError(reply As TdsWriter, message As String)
        Dim body As New TdsWriter()
        body.WriteInt32(50000) ' error number
        body.WriteByte(1)      ' state
        body.WriteByte(16)     ' class (severity)
        body.WriteUsVarChar(message)
        body.WriteBVarChar(ServerName)
        body.WriteBVarChar("")
        body.WriteInt32(1)     ' line number
        reply.WriteToken(ErrorToken, body)
    End Sub

End Class
