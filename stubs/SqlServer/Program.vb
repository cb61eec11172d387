' Stands in for SQL Server: a TDS listener on 127.0.0.1 that keeps RPOS_DB in a SQLite file.
' Usage: mono SqlServer.exe PORT SCHEMA_FILE DB_FILE. The database file is made fresh from the
' schema file at start; "ready" is printed once the port listens.

Module Program

    Sub Main(args As String())
        Dim dbFile As String = Path.GetFullPath(args(2))
        ' The database file and its WAL, shared-memory and journal files are deleted at every
        ' start, so nothing written survives a restart, unlike SQL Server, which keeps its
        ' databases.
        For Each f As String In {dbFile, dbFile & "-wal", dbFile & "-shm", dbFile & "-journal"}
            If File.Exists(f) Then File.Delete(f)
        Next
        Dim connectionString As String = "Data Source=" & dbFile & ";Version=3"
        Using db As New SqliteConnection(connectionString)
            db.Open()
            For Each statement As String In SqlText.Split(File.ReadAllText(args(1)))
                SqlText.Run(db, statement, New List(Of SqliteParameter))
            Next
            SqlText.Run(db, "PRAGMA journal_mode=WAL", New List(Of SqliteParameter))
        End Using
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("ready")
        Console.Out.Flush()
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient(), connectionString)
            Dim thread As New Thread(AddressOf session.Run) With {.IsBackground = True}
            thread.Start()
        Loop
    End Sub
End Module

''' <summary>One result column: its name and the TDS type it is sent as.</summary>
Friend Class Column
    Public Name As String
    Public Kind As String   ' int, bigint, bit, decimal, datetime, float, nvarchar, varbinary
    Public Precision As Byte = 18
    Public Scale As Byte
End Class

''' <summary>What one statement gave: columns and rows for a query, else the rows it changed.</summary>
Friend Class StatementResult
    Public Columns As List(Of Column)
    Public Rows As New List(Of Object())
    Public Count As Integer
    Public Verb As String
End Class

''' <summary>The T-SQL the program sends, split into statements, put into SQLite's words and run.</summary>
Friend Module SqlText

    ''' <summary>Splits a batch at the semicolons outside quotes, names and -- comments.</summary>
    Function Split(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder()
        Dim closing As Char = Nothing
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf : i += 1 : End While
                Continue While
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                statements.Add(current.ToString()) : current.Clear() : i += 1
                Continue While
            End If
            current.Append(c)
            i += 1
        End While
        statements.Add(current.ToString())
        Return statements.Where(Function(s) s.Trim() <> "").ToList()
    End Function

    ''' <summary>Rewrites what SQLite lacks: the dbo schema, SCOPE_IDENTITY(), and in CREATE TABLE
    ''' IDENTITY keys, (max) lengths and the case-insensitive comparison of text columns.</summary>
    Function Translate(sql As String) As String
        Const opts As RegexOptions = RegexOptions.IgnoreCase
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\s*\.", "", opts)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", opts)
        If Regex.IsMatch(sql, "^\s*CREATE\s+TABLE\b", opts) Then
            sql = Regex.Replace(sql, "\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", opts)
            sql = Regex.Replace(sql, "\(\s*max\s*\)", "", opts)
            ' SQLite's NOCASE folds only ASCII letters, so É and é compare unequal here, while a
            ' case-insensitive SQL Server collation treats them as equal.
            sql = Regex.Replace(sql, "\bn?(var)?char\b(\s*\(\s*\d+\s*\))?", "$0 COLLATE NOCASE", opts)
        End If
        Return sql
    End Function

    Function Run(db As SqliteConnection, sql As String, parameters As List(Of SqliteParameter)) As StatementResult
        Dim result As New StatementResult With {.Verb = Regex.Match(sql, "^\s*(\w*)").Groups(1).Value.ToUpperInvariant()}
        Using command As New SqliteCommand(Translate(sql), db)
            For Each p As SqliteParameter In parameters
                command.Parameters.Add(New SqliteParameter(p.ParameterName, p.Value))
            Next
            Using reader As SqliteDataReader = command.ExecuteReader()
                If reader.FieldCount = 0 Then
                    result.Count = Math.Max(reader.RecordsAffected, 0)
                    Return result
                End If
                Dim declared As New List(Of String)
                For i As Integer = 0 To reader.FieldCount - 1
                    declared.Add(reader.GetDataTypeName(i))
                Next
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    reader.GetValues(row)
                    result.Rows.Add(row)
                End While
                result.Columns = New List(Of Column)
                For i As Integer = 0 To reader.FieldCount - 1
                    Dim index As Integer = i
                    result.Columns.Add(ColumnFor(reader.GetName(i), declared(i), result.Rows.Select(Function(r) r(index))))
                Next
            End Using
        End Using
        For Each row As Object() In result.Rows
            For i As Integer = 0 To row.Length - 1
                row(i) = Typed(row(i), result.Columns(i))
            Next
        Next
        result.Count = result.Rows.Count
        Return result
    End Function

    ''' <summary>The TDS type of a column: from the type the schema declares, else from the values.</summary>
    Private Function ColumnFor(name As String, declared As String, values As IEnumerable(Of Object)) As Column
        Dim column As New Column With {.Name = name}
        Dim t As String = If(declared, "").ToLowerInvariant()
        Dim m As Match = Regex.Match(t, "^(decimal|numeric)\s*\(\s*(\d+)\s*(,\s*(\d+))?")
        If m.Success Then
            column.Kind = "decimal"
            column.Precision = CByte(m.Groups(2).Value)
            column.Scale = CByte(If(m.Groups(4).Success, m.Groups(4).Value, "0"))
        ElseIf t.StartsWith("decimal") OrElse t.StartsWith("numeric") OrElse t.StartsWith("money") Then
            ' A decimal or numeric declared without precision gets scale 4 here, so its values
            ' keep up to four decimals, while SQL Server reads such a column as decimal(18,0) and
            ' keeps none.
            column.Kind = "decimal" : column.Scale = 4
        ElseIf t.StartsWith("bigint") Then
            column.Kind = "bigint"
        ElseIf Regex.IsMatch(t, "^(int|integer|smallint|tinyint)\b") Then
            column.Kind = "int"
        ElseIf t.StartsWith("bit") Then
            column.Kind = "bit"
        ElseIf t.StartsWith("date") OrElse t.StartsWith("smalldatetime") Then
            ' A date column is sent as datetime here, with a midnight time, where SQL Server sends
            ' it as its own date type.
            column.Kind = "datetime"
        ElseIf t.StartsWith("float") OrElse t.StartsWith("real") Then
            column.Kind = "float"
        ElseIf Regex.IsMatch(t, "^(var)?binary|^image") Then
            column.Kind = "varbinary"
        ElseIf Regex.IsMatch(t, "^n?(var)?char|^n?text") Then
            column.Kind = "nvarchar"
        Else
            ' An expression (COUNT(*), last_insert_rowid(), ...): SQLite gives no declared type.
            Dim present As List(Of Object) = values.Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).ToList()
            If present.Count > 0 AndAlso present.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer) Then
                column.Kind = If(present.All(Function(v) Convert.ToInt64(v) >= Integer.MinValue AndAlso Convert.ToInt64(v) <= Integer.MaxValue), "int", "bigint")
            ElseIf present.Count > 0 AndAlso present.All(Function(v) TypeOf v Is Double) Then
                column.Kind = "float"
            ElseIf present.Count > 0 AndAlso present.All(Function(v) TypeOf v Is Byte()) Then
                column.Kind = "varbinary"
            Else
                column.Kind = "nvarchar"
            End If
        End If
        Return column
    End Function

    Private Function Typed(value As Object, column As Column) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
        Dim inv As CultureInfo = CultureInfo.InvariantCulture
        Select Case column.Kind
            Case "int" : Return Convert.ToInt32(value, inv)
            Case "bigint" : Return Convert.ToInt64(value, inv)
            Case "bit" : Return Convert.ToBoolean(value, inv)
            Case "decimal" : Return Decimal.Round(Convert.ToDecimal(value, inv), column.Scale)
            Case "float" : Return Convert.ToDouble(value, inv)
            Case "datetime" : Return If(TypeOf value Is DateTime, value, DateTime.Parse(Convert.ToString(value, inv), inv))
            Case "varbinary" : Return If(TypeOf value Is Byte(), value, Encoding.UTF8.GetBytes(Convert.ToString(value, inv)))
            Case Else : Return If(TypeOf value Is DateTime, CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", inv), Convert.ToString(value, inv))
        End Select
    End Function
End Module
