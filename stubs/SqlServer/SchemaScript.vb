' Stand-in for Microsoft SQL Server (see Program.vb): runs the project's T-SQL schema script
' on a new SQLite database. Batches are split at GO lines. CREATE TABLE (with PRIMARY KEY,
' DEFAULT, IDENTITY, ALTER TABLE ... ADD DEFAULT/PRIMARY KEY), CREATE INDEX, CREATE VIEW and
' CREATE TRIGGER ... AFTER DELETE/INSERT/UPDATE are turned into SQLite's forms; INSERTs and
' other statements go through SqlTranslator. Tables are made first, the rest after them in
' script order. USE, SET, database, login and permission statements are left out.
Imports System.Text.RegularExpressions

Friend Module SchemaScript

    Private Class ColumnDef
        Public Name As String
        Public Type As String
        Public NotNull As Boolean
        Public DefaultSql As String
        Public Identity As Boolean
        Public PrimaryKey As Boolean
        Public Unique As Boolean
    End Class

    Private Class TableDef
        Public Name As String
        Public Columns As New List(Of ColumnDef)
        Public PrimaryKey As New List(Of String)
        Public Uniques As New List(Of List(Of String))

        Public Function Find(column As String) As ColumnDef
            Return Columns.Find(Function(c) c.Name.Equals(column, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    Public Sub Run(engine As SqlEngine, script As String)
        Dim tables As New List(Of TableDef)
        Dim later As New List(Of Object)   ' token lists to translate, or SQLite text ready to run
        For Each batch In Regex.Split(script, "^\s*GO\s*;?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            For Each stmt In SplitStatements(Lex(batch))
                Dim w0 = stmt(0)
                Dim w1 = If(stmt.Count > 1, stmt(1), New Tok(TokKind.Sym, ""))
                If w0.IsWord("CREATE") AndAlso w1.IsWord("TABLE") Then
                    tables.Add(ParseTable(stmt, engine.Translator))
                ElseIf w0.IsWord("ALTER") AndAlso w1.IsWord("TABLE") Then
                    AlterTable(stmt, tables, engine.Translator)
                ElseIf w0.IsWord("CREATE") AndAlso stmt.Exists(Function(k) k.IsWord("INDEX")) AndAlso Not w1.IsWord("TRIGGER", "VIEW", "PROCEDURE", "PROC", "FUNCTION") Then
                    later.Add(IndexSql(stmt))
                ElseIf w0.IsWord("CREATE") AndAlso w1.IsWord("TRIGGER") Then
                    later.Add(stmt)
                ElseIf w0.IsWord("CREATE") AndAlso w1.IsWord("VIEW") Then
                    Dim asAt = stmt.FindIndex(Function(k) k.IsWord("AS"))
                    later.Add("CREATE VIEW [" & LastName(stmt, 2, asAt) & "] AS " & engine.Translator.Translate(stmt.GetRange(asAt + 1, stmt.Count - asAt - 1)))
                ElseIf w0.IsWord("INSERT", "UPDATE", "DELETE") Then
                    later.Add(stmt)
                Else
                    ' CREATE PROCEDURE and CREATE FUNCTION batches also end up here, so unlike SQL
                    ' Server no procedure or function is created.
                    Log("schema: left out: " & String.Join(" ", stmt.Take(8)))
                End If
            Next
        Next

        Exec(engine, "BEGIN")
        For Each t In tables
            Dim sql = TableSql(t)
            Try
                Exec(engine, sql)
                For Each c In t.Columns
                    If c.Identity AndAlso Not IsRowId(t, c) Then
                        ' Unlike SQL Server's identity counter, which never hands out a value
                        ' again, this trigger takes MAX + 1 after each insert. A deleted highest
                        ' value is therefore reused: with rows 1 to 5, deleting 5 makes the next
                        ' insert get 5 again.
                        sql = "CREATE TRIGGER [" & t.Name & "_identity_" & c.Name & "] AFTER INSERT ON [" & t.Name & "] FOR EACH ROW WHEN NEW.[" & c.Name & "] IS NULL BEGIN " &
                              "UPDATE [" & t.Name & "] SET [" & c.Name & "] = (SELECT IFNULL(MAX([" & c.Name & "]), 0) + 1 FROM [" & t.Name & "]) WHERE rowid = NEW.rowid; END"
                        Exec(engine, sql)
                    End If
                Next
            Catch ex As Exception
                Console.Error.WriteLine("schema: failed: " & sql & vbLf & "  " & ex.Message)
            End Try
        Next
        engine.LoadColumnTypes()
        Dim noParams As New Dictionary(Of String, Object)
        For Each item In later
            Try
                If TypeOf item Is String Then
                    Exec(engine, CStr(item))
                Else
                    Dim stmt = CType(item, List(Of Tok))
                    If stmt(0).IsWord("CREATE") Then
                        For Each sql In TriggerSql(stmt, engine)
                            Exec(engine, sql)
                        Next
                    Else
                        engine.RunStatement(stmt, noParams)
                    End If
                End If
            Catch ex As Exception
                Console.Error.WriteLine("schema: failed: " & If(TypeOf item Is String, CStr(item), String.Join(" ", CType(item, List(Of Tok)))) & vbLf & "  " & ex.Message)
            End Try
        Next
        Exec(engine, "COMMIT")
        engine.LoadColumnTypes()
        Console.WriteLine("schema: " & tables.Count & " tables created")
    End Sub

    Private Sub Exec(engine As SqlEngine, sql As String)
        Log("schema: " & sql)
        Using cmd = engine.Connection.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' The last name of a dotted name such as [dbo].[PAIDTORI] between a and b.
    Private Function LastName(t As List(Of Tok), a As Integer, b As Integer) As String
        Dim name As String = Nothing
        For i = a To Math.Min(b, t.Count) - 1
            If t(i).Kind <> TokKind.Word Then Continue For
            name = t(i).Name
            If i + 1 >= t.Count OrElse Not t(i + 1).IsSym(".") Then Exit For
        Next
        Return name
    End Function

    ' Column names inside the parentheses that open at index open (ASC/DESC dropped).
    Private Function NameList(t As List(Of Tok), open As Integer) As List(Of String)
        Dim names As New List(Of String)
        Dim close = CloseParen(t, open, t.Count)
        For i = open + 1 To close - 1
            If t(i).Kind = TokKind.Word AndAlso Not t(i).IsWord("ASC", "DESC") Then names.Add(t(i).Name)
        Next
        Return names
    End Function

    Private Function ParseTable(stmt As List(Of Tok), translator As SqlTranslator) As TableDef
        Dim open = stmt.FindIndex(Function(k) k.IsSym("("))
        Dim table As New TableDef With {.Name = LastName(stmt, 2, open)}
        Dim close = CloseParen(stmt, open, stmt.Count)
        For Each part In SplitArgs(stmt, open + 1, close)
            AddItem(table, stmt, part(0), part(1), translator)
        Next
        Return table
    End Function

    ' One column definition or table constraint between a and b.
    Private Sub AddItem(table As TableDef, t As List(Of Tok), a As Integer, b As Integer, translator As SqlTranslator)
        Dim j = a
        If t(j).IsWord("CONSTRAINT") Then j += 2
        If t(j).IsWord("PRIMARY") Then
            table.PrimaryKey = NameList(t, t.FindIndex(j, Function(k) k.IsSym("(")))
            Return
        ElseIf t(j).IsWord("UNIQUE") Then
            table.Uniques.Add(NameList(t, t.FindIndex(j, Function(k) k.IsSym("("))))
            Return
        ElseIf t(j).IsWord("FOREIGN", "CHECK", "INDEX") OrElse j > a Then
            Return
        End If
        Dim col As New ColumnDef With {.Name = t(a).Name}
        j = a + 1
        col.Type = t(j).Name
        j += 1
        If j < b AndAlso t(j).IsSym("(") Then
            Dim c = CloseParen(t, j, b)
            col.Type &= "(" & SqlTranslator.RawText(t, j + 1, c).Replace(",", ", ") & ")"
            j = c + 1
        End If
        While j < b
            Dim k = t(j)
            If k.IsWord("IDENTITY") Then
                col.Identity = True
                ' The seed and increment of IDENTITY(seed, increment) are skipped, so numbering
                ' starts at 1 and steps by 1 whatever the script asks for.
                If j + 1 < b AndAlso t(j + 1).IsSym("(") Then j = CloseParen(t, j + 1, b)
            ElseIf k.IsWord("NOT") AndAlso j + 1 < b AndAlso t(j + 1).IsWord("NULL") Then
                col.NotNull = True
                j += 1
            ElseIf k.IsWord("CONSTRAINT", "COLLATE") Then
                j += 1
            ElseIf k.IsWord("DEFAULT") Then
                Dim e = j + 1
                If e < b AndAlso (t(e).IsSym("-") OrElse t(e).IsSym("+")) Then e += 1
                If e < b AndAlso t(e).IsSym("(") Then
                    e = CloseParen(t, e, b)
                ElseIf e + 1 < b AndAlso t(e + 1).IsSym("(") Then
                    e = CloseParen(t, e + 1, b)
                End If
                col.DefaultSql = "(" & translator.Translate(t.GetRange(j + 1, e - j)) & ")"
                j = e
            ElseIf k.IsWord("PRIMARY") Then
                col.PrimaryKey = True
            ElseIf k.IsWord("UNIQUE") Then
                col.Unique = True
            ElseIf k.IsWord("CHECK") OrElse k.IsSym("(") Then
                j = CloseParen(t, If(k.IsSym("("), j, j + 1), b)
            End If
            j += 1
        End While
        table.Columns.Add(col)
    End Sub

    Private Sub AlterTable(stmt As List(Of Tok), tables As List(Of TableDef), translator As SqlTranslator)
        Dim addAt = stmt.FindIndex(Function(k) k.IsWord("ADD"))
        If addAt < 0 Then Return
        Dim name = LastName(stmt, 2, addAt)
        Dim table = tables.Find(Function(x) x.Name.Equals(name, StringComparison.OrdinalIgnoreCase))
        If table Is Nothing Then
            Log("schema: left out ALTER TABLE of unknown table " & name)
            Return
        End If
        Dim j = addAt + 1
        If stmt(j).IsWord("CONSTRAINT") Then j += 2
        If stmt(j).IsWord("DEFAULT") Then
            Dim forAt = stmt.FindLastIndex(Function(k) k.IsWord("FOR"))
            Dim col = table.Find(stmt(forAt + 1).Name)
            If col IsNot Nothing Then col.DefaultSql = "(" & translator.Translate(stmt.GetRange(j + 1, forAt - j - 1)) & ")"
        Else
            AddItem(table, stmt, addAt + 1, stmt.Count, translator)
        End If
    End Sub

    Private Function IsRowId(t As TableDef, c As ColumnDef) As Boolean
        Return c.Identity AndAlso (c.PrimaryKey OrElse (t.PrimaryKey.Count = 1 AndAlso t.PrimaryKey(0).Equals(c.Name, StringComparison.OrdinalIgnoreCase)))
    End Function

    Private Function TableSql(t As TableDef) As String
        Dim parts As New List(Of String)
        Dim rowIdUsed = False
        For Each c In t.Columns
            Dim s = "[" & c.Name & "] "
            If IsRowId(t, c) Then
                s &= "INTEGER PRIMARY KEY AUTOINCREMENT"
                rowIdUsed = True
            Else
                s &= Regex.Replace(c.Type, "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
                If c.NotNull AndAlso Not c.Identity Then s &= " NOT NULL"
                If c.PrimaryKey Then s &= " PRIMARY KEY"
                If c.Unique Then s &= " UNIQUE"
            End If
            If c.DefaultSql IsNot Nothing Then s &= " DEFAULT " & c.DefaultSql
            If SqlValues.IsTextType(c.Type) Then s &= " COLLATE RTRIM"
            parts.Add(s)
        Next
        If t.PrimaryKey.Count > 0 AndAlso Not rowIdUsed Then parts.Add("PRIMARY KEY (" & String.Join(", ", t.PrimaryKey.Select(Function(n) "[" & n & "]")) & ")")
        For Each u In t.Uniques
            parts.Add("UNIQUE (" & String.Join(", ", u.Select(Function(n) "[" & n & "]")) & ")")
        Next
        Return "CREATE TABLE [" & t.Name & "] (" & String.Join(", ", parts) & ")"
    End Function

    Private Function IndexSql(stmt As List(Of Tok)) As String
        Dim indexAt = stmt.FindIndex(Function(k) k.IsWord("INDEX"))
        Dim onAt = stmt.FindIndex(indexAt, Function(k) k.IsWord("ON"))
        Dim open = stmt.FindIndex(onAt, Function(k) k.IsSym("("))
        Dim table = LastName(stmt, onAt + 1, open)
        Dim unique = If(stmt.Take(indexAt).Any(Function(k) k.IsWord("UNIQUE")), "UNIQUE ", "")
        ' The table name goes in front of the index name because SQLite needs index names to be
        ' unique across the whole database. SQL Server only needs them unique per table.
        Return "CREATE " & unique & "INDEX [" & table & "_" & stmt(indexAt + 1).Name & "] ON [" & table & "] (" &
               String.Join(", ", NameList(stmt, open).Select(Function(n) "[" & n & "]")) & ")"
    End Function

    ' CREATE TRIGGER name ON table AFTER|FOR DELETE[, INSERT, UPDATE] AS [BEGIN] ... [END]:
    ' one SQLite row trigger per event; the deleted/inserted tables become a one-row
    ' subquery over OLD/NEW.
    Private Function TriggerSql(stmt As List(Of Tok), engine As SqlEngine) As List(Of String)
        Dim result As New List(Of String)
        Dim onAt = stmt.FindIndex(Function(k) k.IsWord("ON"))
        Dim name = LastName(stmt, 2, onAt)
        Dim timing = stmt.FindIndex(onAt, Function(k) k.IsWord("AFTER", "FOR", "INSTEAD"))
        Dim table = LastName(stmt, onAt + 1, timing)
        Dim asAt = stmt.FindIndex(timing, Function(k) k.IsWord("AS"))
        If stmt(timing).IsWord("INSTEAD") Then Throw New NotSupportedException("INSTEAD OF triggers are not supported by the stand-in")
        Dim events = stmt.GetRange(timing + 1, asAt - timing - 1).Where(Function(k) k.IsWord("DELETE", "INSERT", "UPDATE")).Select(Function(k) k.Text.ToUpperInvariant()).ToList()
        Dim body = stmt.GetRange(asAt + 1, stmt.Count - asAt - 1)
        If body.Count >= 2 AndAlso body(0).IsWord("BEGIN") AndAlso body(body.Count - 1).IsWord("END") Then body = body.GetRange(1, body.Count - 2)
        Dim columns = engine.ColumnTypes(table).Keys.ToList()
        Dim statements As New StringBuilder
        For Each s In SplitStatements(body)
            ' Trigger statements other than INSERT, UPDATE, DELETE and SELECT (IF, DECLARE, SET,
            ' RAISERROR, ROLLBACK and so on) are dropped silently, whereas SQL Server would run
            ' them.
            If Not s(0).IsWord("INSERT", "UPDATE", "DELETE", "SELECT") Then Continue For
            statements.Append(engine.Translator.Translate(PseudoTables(s, columns))).Append("; ")
        Next
        If statements.Length = 0 Then Return result
        For Each ev In events
            ' Each trigger fires FOR EACH ROW, with deleted and inserted holding the single OLD or
            ' NEW row. SQL Server fires a trigger once per statement, with those tables holding
            ' every row the statement touched.
            result.Add("CREATE TRIGGER [" & name & "_" & ev.ToLowerInvariant() & "] AFTER " & ev & " ON [" & table & "] FOR EACH ROW BEGIN " & statements.ToString() & "END")
        Next
        Return result
    End Function

    Private Function PseudoTables(s As List(Of Tok), columns As List(Of String)) As List(Of Tok)
        Dim out As New List(Of Tok)
        For i = 0 To s.Count - 1
            Dim k = s(i)
            Dim pseudo = k.Kind = TokKind.Word AndAlso (k.Name.Equals("deleted", StringComparison.OrdinalIgnoreCase) OrElse k.Name.Equals("inserted", StringComparison.OrdinalIgnoreCase))
            Dim inFrom = i > 0 AndAlso (s(i - 1).IsWord("FROM", "JOIN") OrElse s(i - 1).IsSym(","))
            Dim qualifier = i + 1 < s.Count AndAlso s(i + 1).IsSym(".")
            If pseudo AndAlso inFrom AndAlso Not qualifier Then
                Dim row = If(k.Name.Equals("deleted", StringComparison.OrdinalIgnoreCase), "OLD", "NEW")
                Dim sql = "(SELECT " & String.Join(", ", columns.Select(Function(c) row & ".[" & c & "] AS [" & c & "]")) & ")"
                Dim nxt = If(i + 1 < s.Count, s(i + 1), Nothing)
                Dim hasAlias = nxt IsNot Nothing AndAlso (nxt.IsWord("AS") OrElse (nxt.Kind = TokKind.Word AndAlso Not nxt.IsWord("WHERE", "INNER", "LEFT", "RIGHT", "JOIN", "ON", "GROUP", "ORDER", "CROSS", "FULL", "OUTER", "UNION")))
                If Not hasAlias Then sql &= " AS " & k.Name
                out.AddRange(Lex(sql))
            Else
                out.Add(k)
            End If
        Next
        Return out
    End Function

End Module
