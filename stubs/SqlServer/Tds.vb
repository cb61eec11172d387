' Stands in for SQL Server: the TDS 7.4 side of one client connection (PRELOGIN without
' encryption, LOGIN7, SQL batches, RPC sp_executesql, transaction requests, attention), each
' connection with its own SQLite connection to the database file.

Friend Class TdsSession
    Private Shared lastTransaction As Long
    Private Shared ReadOnly CountedVerbs As String() = {"SELECT", "INSERT", "DELETE", "UPDATE"}
    Private Shared ReadOnly VerbCommands As Integer() = {&HC1, &HC3, &HC4, &HC5}
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly db As SqliteConnection
    Private packetSize As Integer = 4096
    Private transaction As Long

    Sub New(client As TcpClient, connectionString As String)
        Me.client = client
        stream = client.GetStream()
        db = New SqliteConnection(connectionString)
        db.Open()
    End Sub

    Sub Run()
        Try
            Do
                Dim type, status As Byte
                Dim message As Byte() = ReadMessage(type, status)
                If message Is Nothing Then Exit Do
                ' A pooled connection taken again comes with the reset flag: its transaction ends.
                If (status And &H18) <> 0 AndAlso transaction <> 0 Then
                    SqlText.Run(db, "ROLLBACK", New List(Of SqliteParameter))
                    transaction = 0
                End If
                Dim output As New TdsWriter()
                Dim newPacketSize As Integer = packetSize
                Select Case type
                    Case &H12 : PreLogin(output)
                    Case &H10 : newPacketSize = Login(message, output)
                    Case &H1 : Batch(message, output)
                    Case &H3 : Rpc(message, output)
                    Case &HE : TransactionRequest(message, output)
                    Case &H6 : output.Done(&HFD, &H20, 0, 0)
                    Case Else : Exit Do
                End Select
                Send(output.ToArray())
                packetSize = newPacketSize
            Loop
        Catch ex As Exception
            If Not TypeOf ex Is IOException AndAlso Not TypeOf ex Is SocketException Then Console.Error.WriteLine(ex)
        Finally
            db.Dispose()
            client.Close()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header As Byte() = ReadExact(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            status = header(1)
            Dim body As Byte() = ReadExact(header(2) * 256 + header(3) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExact(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n <= 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    ''' <summary>Sends a reply as tabular-result packets no larger than the packet size.</summary>
    Private Sub Send(payload As Byte())
        Dim offset As Integer = 0
        Dim id As Byte = 1
        Do
            Dim size As Integer = Math.Min(packetSize - 8, payload.Length - offset)
            Dim last As Boolean = offset + size >= payload.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = id
            Buffer.BlockCopy(payload, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            id = CByte((id + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    ''' <summary>
    ''' Because encryption is reported as not supported, the login and every later packet go
    ''' unencrypted, and a client that requires encryption stops at this answer, where SQL Server
    ''' would offer TLS.
    ''' </summary>
    Private Sub PreLogin(output As TdsWriter)
        ' Options VERSION, ENCRYPTION (2 = not supported), INSTOPT, MARS; offsets and lengths big-endian.
        Dim options As Byte()() = {New Byte() {0, 0, 21, 0, 6}, New Byte() {1, 0, 27, 0, 1}, New Byte() {2, 0, 28, 0, 1}, New Byte() {4, 0, 29, 0, 1}}
        For Each o As Byte() In options
            output.Bytes(o)
        Next
        output.Bytes({&HFF, 12, 0, &H7, &HD0, 0, 0, 2, 0, 0})
    End Sub

    ''' <summary>Accepts any login; answers with the database, collation, LOGINACK and packet size.</summary>
    Private Function Login(m As Byte(), output As TdsWriter) As Integer
        ' The database name is taken as given and never checked, whereas SQL Server rejects a
        ' login to a database that does not exist.
        Dim requested As Integer = BitConverter.ToInt32(m, 8)
        Dim database As String = Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 68), BitConverter.ToUInt16(m, 70) * 2)
        If database = "" Then database = "master"
        output.EnvChange(1, database, "master")
        output.Byte(&HE3) : output.UInt16(8) : output.Byte(7) : output.Byte(5) : output.Bytes(TdsWriter.Collation) : output.Byte(0)
        Dim program As String = "SqlServer stand-in"
        output.Byte(&HAD) : output.UInt16(CUShort(10 + program.Length * 2))
        output.Byte(1) : output.Bytes({&H74, 0, 0, &H4}) : output.BVarchar(program) : output.Bytes({12, 0, &H7, &HD0})
        output.EnvChange(4, requested.ToString(CultureInfo.InvariantCulture), packetSize.ToString(CultureInfo.InvariantCulture))
        output.Done(&HFD, 0, 0, 0)
        Return requested
    End Function

    Private Sub Batch(m As Byte(), output As TdsWriter)
        Dim r As New TdsReader(m)
        r.SkipAllHeaders()
        Execute(r.Unicode(m.Length - r.Position), New List(Of SqliteParameter), output, False)
    End Sub

    ''' <summary>RPC: sp_executesql with the statement, the declarations and the parameters.</summary>
    Private Sub Rpc(m As Byte(), output As TdsWriter)
        Dim r As New TdsReader(m)
        r.SkipAllHeaders()
        Dim nameLength As Integer = r.UInt16()
        Dim procedure As String = If(nameLength = &HFFFF, If(r.UInt16() = 10, "sp_executesql", "?"), r.Unicode(nameLength * 2))
        r.UInt16()
        Dim values As New List(Of SqliteParameter)
        While r.Position < m.Length AndAlso m(r.Position) <> &H80 AndAlso m(r.Position) <> &HFF
            Dim name As String = r.Unicode(r.Byte() * 2)
            r.Byte()
            values.Add(New SqliteParameter(name, If(r.Value(), DBNull.Value)))
        End While
        If Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            output.ErrorToken("Could not find stored procedure '" & procedure & "'.")
            output.Done(&HFE, 2, 0, 0)
            Return
        End If
        ' The second value, the parameter declaration list, is skipped, so parameters are bound
        ' with the types they came in on the wire rather than converted to the declared types as
        ' SQL Server would do.
        Execute(CStr(values(0).Value), values.Skip(2).ToList(), output, True)
    End Sub

    ''' <summary>Runs each statement: its result set, then DONE (DONEINPROC in an RPC) with its count.</summary>
    Private Sub Execute(sql As String, parameters As List(Of SqliteParameter), output As TdsWriter, rpc As Boolean)
        Dim statements As List(Of String) = SqlText.Split(sql)
        Dim doneToken As Byte = If(rpc, CByte(&HFF), CByte(&HFD))
        For i As Integer = 0 To statements.Count - 1
            Dim more As Integer = If(rpc OrElse i < statements.Count - 1, 1, 0)
            Dim result As StatementResult
            Try
                result = SqlText.Run(db, statements(i), parameters)
            Catch ex As Exception
                output.ErrorToken(String.Join(": ", ex.Message.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Distinct()))
                output.Done(If(rpc, CByte(&HFE), CByte(&HFD)), 2, 0, 0)
                Return
            End Try
            If result.Columns IsNot Nothing Then
                output.ColMetadata(result.Columns)
                For Each row As Object() In result.Rows
                    output.Row(result.Columns, row)
                Next
            End If
            ' The count goes with SELECT (0xC1), INSERT, DELETE and UPDATE; the adapters read the latter three.
            Dim verbIndex As Integer = Array.IndexOf(CountedVerbs, result.Verb)
            If verbIndex < 0 Then
                output.Done(doneToken, more, 0, 0)
            Else
                output.Done(doneToken, more Or &H10, VerbCommands(verbIndex), result.Count)
            End If
        Next
        If rpc Then
            output.Byte(&H79) : output.Int32(0)
            output.Done(&HFE, 0, &HE0, 0)
        ElseIf statements.Count = 0 Then
            output.Done(&HFD, 0, 0, 0)
        End If
    End Sub

    ''' <summary>Transaction manager: begin (5), commit (7), rollback (8), each told back by ENVCHANGE.</summary>
    Private Sub TransactionRequest(m As Byte(), output As TdsWriter)
        Dim r As New TdsReader(m)
        r.SkipAllHeaders()
        Dim request As Integer = r.UInt16()
        Try
            If request = 5 Then
                BeginTransaction(output)
            ElseIf request = 7 OrElse request = 8 Then
                SqlText.Run(db, If(request = 7, "COMMIT", "ROLLBACK"), New List(Of SqliteParameter))
                output.TransactionChange(If(request = 7, CByte(9), CByte(10)), 0, transaction)
                transaction = 0
                r.Unicode(r.Byte() * 2)
                If r.Position < m.Length AndAlso (r.Byte() And 1) <> 0 Then BeginTransaction(output)
            Else
                Throw New NotSupportedException("Transaction request " & request & " is not supported.")
            End If
            output.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            output.ErrorToken(ex.Message)
            output.Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Private Sub BeginTransaction(output As TdsWriter)
        SqlText.Run(db, "BEGIN", New List(Of SqliteParameter))
        transaction = Interlocked.Increment(lastTransaction)
        output.TransactionChange(8, transaction, 0)
    End Sub
End Class

''' <summary>Reads the client's little-endian message body.</summary>
Friend Class TdsReader
    Private ReadOnly data As Byte()
    Public Position As Integer

    Sub New(data As Byte())
        Me.data = data
    End Sub

    Sub SkipAllHeaders()
        Position += BitConverter.ToInt32(data, Position)
    End Sub

    Function [Byte]() As Byte
        Position += 1
        Return data(Position - 1)
    End Function

    Function UInt16() As Integer
        Position += 2
        Return BitConverter.ToUInt16(data, Position - 2)
    End Function

    Function Int32() As Integer
        Position += 4
        Return BitConverter.ToInt32(data, Position - 4)
    End Function

    Function Take(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Buffer.BlockCopy(data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Function Unicode(byteCount As Integer) As String
        Return Encoding.Unicode.GetString(Take(byteCount))
    End Function

    ''' <summary>Little-endian unsigned integer of n bytes.</summary>
    Private Function Number(n As Integer) As ULong
        Dim v As ULong = 0
        For i As Integer = n - 1 To 0 Step -1
            v = (v << 8) Or data(Position + i)
        Next
        Position += n
        Return v
    End Function

    ''' <summary>A parameter's TYPE_INFO and value, as the value SQLite is given (Nothing for NULL).</summary>
    Function Value() As Object
        Dim type As Byte = [Byte]()
        Select Case type
            Case &H26, &H68, &H6D, &H6F  ' INTN, BITN, FLTN, DATETIMN
                [Byte]()
                Dim n As Integer = [Byte]()
                If n = 0 Then Return Nothing
                If type = &H68 Then Return CLng([Byte]())
                If type = &H6D Then Return If(n = 4, CDbl(BitConverter.ToSingle(Take(4), 0)), BitConverter.ToDouble(Take(8), 0))
                If type = &H6F AndAlso n = 4 Then Return New DateTime(1900, 1, 1).AddDays(UInt16()).AddMinutes(UInt16())
                If type = &H6F Then
                    Dim days As Integer = Int32()
                    Return New DateTime(1900, 1, 1).AddDays(days).AddTicks(CLng(CUInt(Int32())) * 100000 \ 3)
                End If
                If n = 1 Then Return CLng([Byte]())
                If n = 2 Then Return CLng(BitConverter.ToInt16(Take(2), 0))
                Return If(n = 4, CLng(BitConverter.ToInt32(Take(4), 0)), BitConverter.ToInt64(Take(8), 0))
            Case &H6A, &H6C  ' DECIMALN, NUMERICN: sent to SQLite as a double
                [Byte]() : [Byte]()
                Dim scale As Byte = [Byte]()
                Dim n As Integer = [Byte]()
                If n = 0 Then Return Nothing
                Dim positive As Boolean = [Byte]() = 1
                Dim parts(3) As Integer
                For i As Integer = 0 To (n - 1) \ 4 - 1
                    parts(i) = Int32()
                Next
                Return CDbl(New Decimal(parts(0), parts(1), parts(2), Not positive, scale))
            Case &H28  ' DATEN
                If [Byte]() = 0 Then Return Nothing
                Return New DateTime(1, 1, 1).AddDays(Number(3))
            Case &H2A  ' DATETIME2N
                Dim scale As Integer = [Byte]()
                Dim n As Integer = [Byte]()
                If n = 0 Then Return Nothing
                Dim time As ULong = Number(n - 3)
                Return New DateTime(1, 1, 1).AddDays(Number(3)).AddTicks(CLng(time) * CLng(Math.Pow(10, 7 - scale)))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD  ' n/var/char and var/binary, short or (max)
                Dim max As Integer = UInt16()
                If type <> &HA5 AndAlso type <> &HAD Then Position += 5
                Dim bytes As Byte()
                If max = &HFFFF Then
                    If Number(8) = ULong.MaxValue Then Return Nothing
                    Dim chunks As New MemoryStream()
                    Do
                        Dim n As Integer = Int32()
                        If n = 0 Then Exit Do
                        chunks.Write(Take(n), 0, n)
                    Loop
                    bytes = chunks.ToArray()
                Else
                    Dim n As Integer = UInt16()
                    If n = &HFFFF Then Return Nothing
                    bytes = Take(n)
                End If
                If type = &HA5 OrElse type = &HAD Then Return bytes
                ' Single-byte text is always read as code page 1252, and the five collation bytes
                ' skipped above are ignored, while SQL Server decodes it with the code page of the
                ' collation sent.
                If type = &HA7 OrElse type = &HAF Then Return Encoding.GetEncoding(1252).GetString(bytes)
                Return Encoding.Unicode.GetString(bytes)
            Case &H63  ' NTEXT (a long statement text)
                Int32() : Position += 5
                Dim n As Integer = Int32()
                Return If(n = -1, Nothing, Unicode(n))
            Case Else
                Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported.")
        End Select
    End Function
End Class

''' <summary>Builds the reply's token stream, little-endian.</summary>
Friend Class TdsWriter
    Private ReadOnly buffer As New MemoryStream()
    Private ReadOnly writer As New BinaryWriter(buffer)

    Function ToArray() As Byte()
        writer.Flush()
        Return buffer.ToArray()
    End Function

    Sub [Byte](b As Byte)
        writer.Write(b)
    End Sub

    Sub Bytes(b As Byte())
        writer.Write(b)
    End Sub

    Sub UInt16(v As UShort)
        writer.Write(v)
    End Sub

    Sub Int32(v As Integer)
        writer.Write(v)
    End Sub

    Sub BVarchar(s As String)
        writer.Write(CByte(s.Length))
        writer.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        [Byte](&HE3)
        UInt16(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        [Byte](type) : BVarchar(newValue) : BVarchar(oldValue)
    End Sub

    Sub TransactionChange(type As Byte, newValue As Long, oldValue As Long)
        [Byte](&HE3)
        UInt16(CUShort(3 + If(newValue <> 0, 8, 0) + If(oldValue <> 0, 8, 0)))
        [Byte](type)
        For Each v As Long In {newValue, oldValue}
            If v = 0 Then
                [Byte](0)
            Else
                [Byte](8) : writer.Write(v)
            End If
        Next
    End Sub

    Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        [Byte](token) : UInt16(CUShort(status)) : UInt16(CUShort(command)) : writer.Write(count)
    End Sub

    Sub ErrorToken(message As String)
        Dim server As String = "SqlServer"
        [Byte](&HAA)
        UInt16(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        ' Every error goes out as number 50000, state 1, class 16, whatever failed, while SQL
        ' Server sends the number of the actual error, so a client testing SqlException.Number
        ' sees only 50000 here.
        Int32(50000) : [Byte](1) : [Byte](16)
        UInt16(CUShort(message.Length)) : writer.Write(Encoding.Unicode.GetBytes(message))
        BVarchar(server) : BVarchar("") : Int32(1)
    End Sub

    Sub ColMetadata(columns As List(Of Column))
        [Byte](&H81) : UInt16(CUShort(columns.Count))
        For Each c As Column In columns
            ' Every column is marked nullable, whatever the schema says, where SQL Server reports
            ' each column's real nullability.
            Int32(0) : UInt16(&H9)  ' user type; nullable, updatability unknown
            Select Case c.Kind
                Case "int" : Bytes({&H26, 4})
                Case "bigint" : Bytes({&H26, 8})
                Case "bit" : Bytes({&H68, 1})
                Case "float" : Bytes({&H6D, 8})
                Case "datetime" : Bytes({&H6F, 8})
                Case "decimal" : Bytes({&H6A, 17, c.Precision, c.Scale})
                ' Every binary column is described as varbinary(8000) and every text column as
                ' nvarchar(8000) with the one collation below, whatever the schema declared, while
                ' SQL Server describes each column with its declared length and collation.
                Case "varbinary" : [Byte](&HA5) : UInt16(8000)
                Case Else : [Byte](&HE7) : UInt16(8000) : Bytes(Collation)
            End Select
            BVarchar(c.Name)
        Next
    End Sub

    ''' <summary>Latin1_General, case-insensitive (LCID 0x0409, sort 52).</summary>
    Friend Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Sub Row(columns As List(Of Column), values As Object())
        [Byte](&HD1)
        For i As Integer = 0 To columns.Count - 1
            Dim v As Object = values(i)
            Dim kind As String = columns(i).Kind
            If v Is Nothing Then
                If kind = "nvarchar" OrElse kind = "varbinary" Then UInt16(&HFFFF) Else [Byte](0)
                Continue For
            End If
            Select Case kind
                Case "int" : [Byte](4) : writer.Write(CInt(v))
                Case "bigint" : [Byte](8) : writer.Write(CLng(v))
                Case "bit" : [Byte](1) : [Byte](If(CBool(v), CByte(1), CByte(0)))
                Case "float" : [Byte](8) : writer.Write(CDbl(v))
                Case "datetime"
                    Dim d As DateTime = CDate(v)
                    Dim days As Integer = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                    Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0))
                    If ticks >= 25920000 Then days += 1 : ticks = 0
                    [Byte](8) : Int32(days) : writer.Write(CUInt(ticks))
                Case "decimal"
                    Dim scaled As Decimal = Decimal.Truncate(Math.Abs(CDec(v)) * CDec(Math.Pow(10, columns(i).Scale)))
                    Dim bits As Integer() = Decimal.GetBits(scaled)
                    [Byte](17) : [Byte](If(CDec(v) < 0, CByte(0), CByte(1)))
                    Int32(bits(0)) : Int32(bits(1)) : Int32(bits(2)) : Int32(0)
                Case "varbinary"
                    Dim b As Byte() = CType(v, Byte())
                    UInt16(CUShort(b.Length)) : Bytes(b)
                Case Else
                    Dim b As Byte() = Encoding.Unicode.GetBytes(CStr(v))
                    UInt16(CUShort(b.Length)) : Bytes(b)
            End Select
        Next
    End Sub
End Class
