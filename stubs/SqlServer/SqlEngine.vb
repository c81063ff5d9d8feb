' Stand-in for Microsoft SQL Server (see Program.vb): runs T-SQL batches against the SQLite
' file, one statement at a time, and reports each statement's rows, row count and command
' kind. Result column types are the declared T-SQL types of the columns they come from.
Imports System.Globalization
Imports System.IO
Imports Microsoft.Data.Sqlite

Friend Class ColumnInfo
    Public Name As String
    Public TypeName As String
    Public Length As Integer
    Public Precision As Integer
    Public Scale As Integer

    ' declared: a T-SQL type such as numeric(5,0), varchar(40), datetime, or an SQLite storage class.
    Public Sub New(name As String, declared As String)
        Me.Name = name
        Dim n1, n2 As Integer
        SqlValues.ParseType(declared, TypeName, n1, n2)
        Select Case TypeName
            Case "numeric", "decimal"
                Precision = If(n1 > 0, Math.Min(n1, 38), 18)
                Scale = Math.Max(n2, 0)
            Case "integer", "int" : TypeName = "int"
            Case "bigint", "smallint", "tinyint", "bit", "float", "real", "money", "smallmoney", "datetime", "smalldatetime", "date"
            ' datetime2 and datetimeoffset columns are reported as plain datetime here, while SQL
            ' Server reports them as their own types with their own precision and, for
            ' datetimeoffset, the offset.
            Case "datetime2", "datetimeoffset" : TypeName = "datetime"
            Case "double" : TypeName = "float"
            Case "char", "nchar", "binary" : Length = If(n1 > 0, n1, 1)
            ' A varchar, nvarchar or varbinary declared without a length is reported with the
            ' maximum length here, whereas SQL Server takes such a column declaration as length 1;
            ' text, ntext and image are reported as the variable-length types rather than as
            ' themselves.
            Case "varchar", "text" : TypeName = "varchar" : Length = If(n1 > 0, Math.Min(n1, 8000), 8000)
            Case "nvarchar", "ntext" : TypeName = "nvarchar" : Length = If(n1 > 0, Math.Min(n1, 4000), 4000)
            Case "varbinary", "image", "blob" : TypeName = "varbinary" : Length = If(n1 > 0, Math.Min(n1, 8000), 8000)
            ' Any declared type not listed above, including an empty one, is reported as
            ' nvarchar(4000) instead of failing or keeping its type.
            Case Else : TypeName = "nvarchar" : Length = 4000
        End Select
    End Sub
End Class

Friend Class StatementResult
    Public Kind As Integer            ' DONE CurCmd: &HC1 SELECT, &HC3 INSERT, &HC4 DELETE, &HC5 UPDATE
    Public Columns As List(Of ColumnInfo)
    Public Rows As New List(Of Object())
    Public RowCount As Long
    Public HasCount As Boolean
    Public NoCount As Boolean
End Class

Friend Class BatchResult
    Public Statements As New List(Of StatementResult)
    Public ErrorNumber As Integer
    Public ErrorMessage As String
    Public NoCount As Boolean?
End Class

Friend Class SqlFailure
    Inherits Exception
    Public ReadOnly Number As Integer

    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Friend Class SqlEngine

    Private ReadOnly _conn As SqliteConnection
    Private ReadOnly _lock As New Object
    Friend ReadOnly Translator As New SqlTranslator
    ' table → column → declared T-SQL type
    Friend ColumnTypes As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(dbPath As String, schemaPath As String)
        Dim isNew = Not File.Exists(dbPath) OrElse New FileInfo(dbPath).Length = 0
        If isNew Then
            File.Delete(dbPath & "-wal")
            File.Delete(dbPath & "-shm")
        End If
        _conn = New SqliteConnection("Data Source=" & dbPath & ";Pooling=False")
        _conn.Open()
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = "PRAGMA journal_mode=WAL; PRAGMA synchronous=NORMAL"
            cmd.ExecuteNonQuery()
        End Using
        SqlFunctions.Register(_conn)
        If isNew AndAlso schemaPath IsNot Nothing Then
            Console.WriteLine("new database: running " & schemaPath)
            SchemaScript.Run(Me, ReadScript(schemaPath))
        End If
        LoadColumnTypes()
    End Sub

    ' Closes the database (at exit), so the write-ahead log is folded into the file.
    Public Sub Close()
        SyncLock _lock
            _conn.Close()
        End SyncLock
    End Sub

    Friend ReadOnly Property Connection As SqliteConnection
        Get
            Return _conn
        End Get
    End Property

    ' UTF-8 or UTF-16 with a byte order mark, UTF-8, or else Shift_JIS.
    Private Shared Function ReadScript(path As String) As String
        Dim bytes = File.ReadAllBytes(path)
        If bytes.Length >= 2 AndAlso ((bytes(0) = &HFF AndAlso bytes(1) = &HFE) OrElse (bytes(0) = &HFE AndAlso bytes(1) = &HFF)) Then Return File.ReadAllText(path)
        Try
            Return New UTF8Encoding(False, True).GetString(bytes).TrimStart(ChrW(&HFEFF))
        Catch ex As DecoderFallbackException
            Return SqlValues.ShiftJis.GetString(bytes)
        End Try
    End Function

    Friend Sub LoadColumnTypes()
        Dim types As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Dim names As New List(Of String)
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite_%'"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    names.Add(r.GetString(0))
                End While
            End Using
        End Using
        Translator.TextColumns.Clear()
        For Each name In names
            Dim cols As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using cmd = _conn.CreateCommand()
                cmd.CommandText = "PRAGMA table_info(""" & name.Replace("""", """""") & """)"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim col = r.GetString(1)
                        Dim type = If(r.IsDBNull(2), "", r.GetString(2))
                        cols(col) = type
                        If SqlValues.IsTextType(type) Then Translator.TextColumns.Add(col)
                    End While
                End Using
            End Using
            types(name) = cols
        Next
        ColumnTypes = types
    End Sub

    ' Runs a batch. Statements run in order until one fails; the failure is reported in
    ' the result as SQL Server's error number and message.
    Public Function Execute(sql As String, params As Dictionary(Of String, Object), noCount As Boolean) As BatchResult
        Dim result As New BatchResult
        SyncLock _lock
            Try
                For Each stmt In SplitStatements(Lex(sql))
                    Dim first = stmt(0)
                    If first.IsWord("SET") AndAlso stmt.Count >= 3 AndAlso stmt(1).IsWord("NOCOUNT") Then
                        noCount = stmt(2).IsWord("ON")
                        result.NoCount = noCount
                    End If
                    Dim res As StatementResult
                    ' Transaction control (BEGIN, COMMIT, ROLLBACK, SAVE), USE, PRINT and every
                    ' SET except NOCOUNT are only logged and return an empty result, so nothing
                    ' here opens or undoes a transaction, switches database or sends a message,
                    ' unlike SQL Server.
                    If first.IsWord("SET", "USE", "PRINT", "BEGIN", "COMMIT", "ROLLBACK", "SAVE") Then
                        Log("-- skipped: " & String.Join(" ", stmt))
                        res = New StatementResult
                    Else
                        res = RunStatement(stmt, params)
                    End If
                    res.NoCount = noCount
                    result.Statements.Add(res)
                Next
            Catch ex As SqlFailure
                result.ErrorNumber = ex.Number
                result.ErrorMessage = ex.Message
            Catch ex As SqliteException
                ' Any SQLite error that MapError does not recognise keeps the generic number 50000
                ' and SQLite's own message, where SQL Server would raise its specific error number
                ' and text.
                result.ErrorNumber = 50000
                result.ErrorMessage = ex.Message
                MapError(ex.Message, result)
            Catch ex As Exception
                result.ErrorNumber = 50000
                result.ErrorMessage = ex.Message
            End Try
        End SyncLock
        If result.ErrorMessage IsNot Nothing Then Console.Error.WriteLine("error " & result.ErrorNumber & ": " & result.ErrorMessage & vbLf & "  in: " & sql)
        Return result
    End Function

    Private Shared Sub MapError(message As String, result As BatchResult)
        Dim m = System.Text.RegularExpressions.Regex.Match(message, "'(UNIQUE|NOT NULL) constraint failed: (\w+)\.(\w+)")
        If m.Success AndAlso m.Groups(1).Value = "UNIQUE" Then
            result.ErrorNumber = 2627
            result.ErrorMessage = "Violation of PRIMARY KEY constraint 'PK_" & m.Groups(2).Value & "'. Cannot insert duplicate key in object 'dbo." & m.Groups(2).Value & "'."
        ElseIf m.Success Then
            result.ErrorNumber = 515
            result.ErrorMessage = "Cannot insert the value NULL into column '" & m.Groups(3).Value & "', table 'PaiderNew.dbo." & m.Groups(2).Value & "'; column does not allow nulls."
        ElseIf message.Contains("no such table") Then
            result.ErrorNumber = 208
            result.ErrorMessage = "Invalid object name (" & message & ")."
        ElseIf message.Contains("no such column") Then
            result.ErrorNumber = 207
            result.ErrorMessage = "Invalid column name (" & message & ")."
        ElseIf message.Contains("syntax error") Then
            result.ErrorNumber = 102
            result.ErrorMessage = "Incorrect syntax (" & message & ")."
        End If
    End Sub

    ' A value from the wire as SQLite stores it: whole decimals as integers, others as reals.
    Private Shared Function ToSqlite(v As Object) As Object
        If TypeOf v Is Decimal Then
            Dim d = CDec(v)
            If d = Decimal.Truncate(d) AndAlso d >= Long.MinValue AndAlso d <= Long.MaxValue Then Return CLng(d)
            Return CDbl(d)
        End If
        If v Is Nothing Then Return DBNull.Value
        Return v
    End Function

    Friend Function RunStatement(stmt As List(Of Tok), params As Dictionary(Of String, Object)) As StatementResult
        Dim res As New StatementResult
        Using cmd = _conn.CreateCommand()
            Translator.TextParams.Clear()
            For Each k In stmt
                If k.Kind = TokKind.Param AndAlso Not k.Text.StartsWith("@@") AndAlso Not cmd.Parameters.Contains(k.Text) Then
                    Dim v As Object = Nothing
                    If Not params.TryGetValue(k.Text, v) Then Throw New SqlFailure(137, "Must declare the scalar variable """ & k.Text & """.")
                    cmd.Parameters.AddWithValue(k.Text, ToSqlite(v))
                    If TypeOf v Is String Then Translator.TextParams.Add(k.Text)
                End If
            Next
            cmd.CommandText = Translator.Translate(stmt)
            Log("-- " & cmd.CommandText)
            Dim first = stmt(0)
            If first.IsWord("SELECT", "WITH") OrElse first.IsSym("(") Then
                res.Kind = &HC1
                Using r = cmd.ExecuteReader()
                    Dim names As New List(Of String)
                    Dim declared = Describe(r, stmt, names)
                    While r.Read()
                        Dim row(r.FieldCount - 1) As Object
                        r.GetValues(row)
                        res.Rows.Add(row)
                    End While
                    res.Columns = New List(Of ColumnInfo)
                    For i = 0 To names.Count - 1
                        res.Columns.Add(New ColumnInfo(names(i), If(declared(i), ValueType(res.Rows, i))))
                    Next
                End Using
                res.RowCount = res.Rows.Count
                res.HasCount = True
            Else
                Dim n = cmd.ExecuteNonQuery()
                If first.IsWord("INSERT") Then res.Kind = &HC3
                If first.IsWord("DELETE") Then res.Kind = &HC4
                If first.IsWord("UPDATE") Then res.Kind = &HC5
                res.HasCount = res.Kind <> 0
                res.RowCount = Math.Max(n, 0)
                If first.IsWord("CREATE", "ALTER", "DROP") Then LoadColumnTypes()
            End If
        End Using
        Return res
    End Function

    ' Column names and T-SQL types of a result: the type of the table column each one reads,
    ' else from the select-list expression (COUNT → int, MAX(col) → col's type); Nothing
    ' leaves it to the values.
    Private Function Describe(r As SqliteDataReader, stmt As List(Of Tok), names As List(Of String)) As List(Of String)
        Dim types As New List(Of String)
        Dim schema = r.GetSchemaTable()
        Dim items = SelectItems(stmt)
        For i = 0 To r.FieldCount - 1
            Dim name = r.GetName(i)
            ' An expression without a name of its own gets none, as in SQL Server.
            names.Add(If(System.Text.RegularExpressions.Regex.IsMatch(name, "^[\p{L}_#@][\w#@$]*$"), name, ""))
            Dim declared As String = Nothing
            Dim srow = schema.Rows(i)
            Dim baseTable = TryCast(srow("BaseTableName"), String)
            Dim baseColumn = TryCast(srow("BaseColumnName"), String)
            Dim tableCols As Dictionary(Of String, String) = Nothing
            If baseTable IsNot Nothing AndAlso baseColumn IsNot Nothing AndAlso ColumnTypes.TryGetValue(baseTable, tableCols) Then
                tableCols.TryGetValue(baseColumn, declared)
            End If
            If String.IsNullOrEmpty(declared) AndAlso items IsNot Nothing AndAlso items.Count = r.FieldCount Then declared = ExpressionType(items(i), stmt)
            types.Add(If(String.IsNullOrEmpty(declared), Nothing, declared))
        Next
        Return types
    End Function

    ' The select list of a SELECT statement, one token list per item.
    Private Shared Function SelectItems(stmt As List(Of Tok)) As List(Of List(Of Tok))
        If Not stmt(0).IsWord("SELECT") Then Return Nothing
        Dim items As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        Dim i = 1
        If i < stmt.Count AndAlso stmt(i).IsWord("DISTINCT", "ALL") Then i += 1
        If i < stmt.Count AndAlso stmt(i).IsWord("TOP") Then
            i += 1
            If stmt(i).IsSym("(") Then i = CloseParen(stmt, i, stmt.Count)
            i += 1
            If i < stmt.Count AndAlso stmt(i).IsWord("PERCENT") Then i += 1
        End If
        While i < stmt.Count
            Dim k = stmt(i)
            If k.IsSym("(") Then depth += 1
            If k.IsSym(")") Then depth -= 1
            If depth = 0 AndAlso (k.IsWord("FROM", "WHERE", "ORDER", "GROUP", "UNION", "HAVING")) Then Exit While
            If depth = 0 AndAlso k.IsSym(",") Then
                items.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(k)
            End If
            i += 1
        End While
        items.Add(cur)
        Return items
    End Function

    Private Function ExpressionType(item As List(Of Tok), stmt As List(Of Tok)) As String
        If item.Count = 0 Then Return Nothing
        Dim f = item(0)
        If f.IsWord("COUNT") Then Return "int"
        If f.IsWord("SCOPE_IDENTITY") OrElse f.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then Return "numeric(38,0)"
        If f.IsWord("GETDATE", "DATEADD") Then Return "datetime"
        If f.IsWord("DATEDIFF", "DATEPART", "YEAR", "MONTH", "DAY", "LEN", "CHARINDEX") Then Return "int"
        If f.IsWord("CONVERT", "CAST") AndAlso item.Count > 2 AndAlso item(1).IsSym("(") Then
            Dim close = CloseParen(item, 1, item.Count)
            If f.IsWord("CONVERT") Then
                Dim args = SplitArgs(item, 2, close)
                Return SqlTranslator.RawText(item, args(0)(0), args(0)(1))
            End If
            Dim asAt = item.FindLastIndex(close, Function(x) x.IsWord("AS"))
            If asAt > 1 Then Return SqlTranslator.RawText(item, asAt + 1, close)
        End If
        ' A decimal literal is typed with precision 38 and only its scale taken from the digits,
        ' while SQL Server gives it the precision of its digit count, so 1.5 is numeric(2,1) there
        ' and numeric(38,1) here.
        If f.Kind = TokKind.Num Then Return If(f.Text.Contains("."), "numeric(38," & (f.Text.Length - f.Text.IndexOf("."c) - 1) & ")", "int")
        If f.Kind = TokKind.Str Then Return "varchar(" & Math.Max(1, f.Text.Length - 2) & ")"
        Dim isSum = f.IsWord("SUM", "AVG")
        ' The first word of the expression that names a column of a table the statement uses.
        For Each k In item
            If k.Kind <> TokKind.Word Then Continue For
            Dim found = ColumnType(k.Name, stmt)
            If found IsNot Nothing Then
                If isSum Then
                    Dim n As String = Nothing, p, s As Integer
                    SqlValues.ParseType(found, n, p, s)
                    ' SUM and AVG over numeric both keep the column's scale here; SQL Server's AVG
                    ' over decimal(p,s) uses scale max(s,6).
                    If n = "numeric" OrElse n = "decimal" Then Return "numeric(38," & Math.Max(s, 0) & ")"
                End If
                Return found
            End If
        Next
        Return Nothing
    End Function

    Private Function ColumnType(column As String, stmt As List(Of Tok)) As String
        Dim type As String = Nothing
        For Each k In stmt
            Dim cols As Dictionary(Of String, String) = Nothing
            If k.Kind = TokKind.Word AndAlso ColumnTypes.TryGetValue(k.Name, cols) AndAlso cols.TryGetValue(column, type) Then Return type
        Next
        Return Nothing
    End Function

    Private Shared Function ValueType(rows As List(Of Object()), i As Integer) As String
        For Each row In rows
            Dim v = row(i)
            If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
            If TypeOf v Is Long Then Return If(CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue, "int", "bigint")
            If TypeOf v Is Double Then Return "float"
            If TypeOf v Is Byte() Then Return "varbinary(8000)"
            Dim d As DateTime
            If DateTime.TryParseExact(CStr(v), SqlValues.DateFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return "datetime"
            Return "nvarchar(4000)"
        Next
        ' SQL Server types a column from its expression; here a column with no declared type takes
        ' the type of its first non-null value, and int when there are no rows or every value is
        ' null.
        Return "int"
    End Function

End Class
