' Stand-in for Microsoft SQL Server (see Program.vb): rewrites one T-SQL statement for SQLite.
' [brackets], @parameters and most expressions pass unchanged; rewritten are dbo. prefixes,
' N'..' strings, GETDATE(), ISNULL, LEN, SUBSTRING, CHARINDEX, LEFT/RIGHT, CONVERT and CAST to
' dates (tsql_* functions in SqlFunctions.vb), DATEADD/DATEDIFF/DATEPART/YEAR/MONTH/DAY,
' TOP n (to LIMIT n), SCOPE_IDENTITY()/@@IDENTITY, WITH (NOLOCK), "+" joining text, and
' INSERT/DELETE without INTO/FROM.

Friend Class SqlTranslator

    ' Names of char/varchar/nchar/nvarchar columns, for telling text "+" from numeric "+".
    Public TextColumns As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    ' Parameters of the current statement that hold text.
    Public TextParams As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' DATALENGTH becomes SQLite length(), which counts the characters of text: N'abc' gives 3
    ''' here, where SQL Server gives 6 bytes.
    ''' </summary>
    Private Shared ReadOnly Renamed As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"ISNULL", "ifnull"}, {"LEN", "tsql_len"}, {"SUBSTRING", "substr"}, {"CHARINDEX", "tsql_charindex"},
        {"LEFT", "tsql_left"}, {"RIGHT", "tsql_right"}, {"REPLICATE", "tsql_replicate"}, {"SPACE", "tsql_space"},
        {"SCOPE_IDENTITY", "last_insert_rowid"}, {"GETDATE", "tsql_now"}, {"SYSDATETIME", "tsql_now"},
        {"CEILING", "tsql_ceiling"}, {"FLOOR", "tsql_floor"}, {"DATALENGTH", "length"}}

    Private Shared ReadOnly TextFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SUBSTRING", "LTRIM", "RTRIM", "UPPER", "LOWER", "REPLACE", "LEFT", "RIGHT", "REPLICATE", "SPACE", "STR"}

    Private Shared ReadOnly EndsConcat As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "AND", "OR", "FROM", "WHERE", "AS", "THEN", "ELSE", "WHEN", "END", "ON", "SET", "VALUES", "LIKE",
        "ORDER", "GROUP", "BY", "IN", "IS", "NOT", "SELECT", "CASE", "BETWEEN", "HAVING"}

    Private Shared ReadOnly NotAlias As String() = {"WHERE", "INNER", "LEFT", "RIGHT", "JOIN", "ON", "CROSS", "FULL", "OUTER", "GROUP", "ORDER"}

    Public Function Translate(t As List(Of Tok)) As String
        If t.Count > 0 AndAlso t(0).IsWord("DELETE") Then t = DeleteJoin(t)
        Return Emit(t, 0, t.Count)
    End Function

    ' T-SQL's DELETE target FROM sources WHERE cond (target a table or an alias in sources)
    ' becomes DELETE FROM table WHERE rowid IN (SELECT target.rowid FROM sources WHERE cond).
    Private Shared Function DeleteJoin(t As List(Of Tok)) As List(Of Tok)
        Dim i = If(t.Count > 1 AndAlso t(1).IsWord("FROM"), 2, 1)
        Dim from2 = -1
        Dim depth = 0
        For j = i To t.Count - 1
            If t(j).IsSym("(") Then depth += 1
            If t(j).IsSym(")") Then depth -= 1
            If depth = 0 AndAlso t(j).IsWord("FROM") Then
                from2 = j
                Exit For
            End If
        Next
        If from2 < 0 Then Return t
        Dim target = t(from2 - 1).Name
        Dim table = target
        For p = from2 + 1 To t.Count - 1
            If t(p).Kind = TokKind.Word AndAlso t(p).Name.Equals(target, StringComparison.OrdinalIgnoreCase) AndAlso Not (p + 1 < t.Count AndAlso t(p + 1).IsSym(".")) Then
                If t(p - 1).IsWord("AS") Then
                    table = t(p - 2).Name
                ElseIf t(p - 1).Kind = TokKind.Word AndAlso Not t(p - 1).IsWord("FROM", "JOIN") Then
                    table = t(p - 1).Name
                ElseIf p + 2 < t.Count AndAlso t(p + 1).IsWord("AS") Then
                    target = t(p + 2).Name
                ElseIf p + 1 < t.Count AndAlso t(p + 1).Kind = TokKind.Word AndAlso Not t(p + 1).IsWord(NotAlias) Then
                    target = t(p + 1).Name
                End If
                Exit For
            End If
        Next
        Dim result = Lex("DELETE FROM [" & table & "] WHERE rowid IN (SELECT [" & target & "].rowid FROM")
        result.AddRange(t.GetRange(from2 + 1, t.Count - from2 - 1))
        result.Add(New Tok(TokKind.Sym, ")"))
        Return result
    End Function

    Private Function Emit(t As List(Of Tok), a As Integer, b As Integer) As String
        Dim sb As New StringBuilder
        Dim depth = 0
        Dim limits As New List(Of KeyValuePair(Of Integer, String))   ' TOP n waiting for the end of its SELECT
        Dim textOperand = False    ' the last operand written was text
        Dim concat = False         ' inside a chain of text joined with "+"
        Dim i = a
        While i < b
            Dim k = t(i)
            Dim nxt = If(i + 1 < b, t(i + 1), Nothing)
            Dim callOpen = nxt IsNot Nothing AndAlso nxt.IsSym("(") AndAlso k.Kind = TokKind.Word AndAlso Not k.Quoted
            Dim isText = False
            Dim piece As String = Nothing

            If k.Kind = TokKind.Word AndAlso nxt IsNot Nothing AndAlso nxt.IsSym(".") AndAlso i + 3 < b AndAlso IsDbo(t(i + 2)) AndAlso t(i + 3).IsSym(".") Then
                ' Only the schema dbo is dropped, and the database name goes with it, so any
                ' database named reaches the same SQLite table rather than that database.
                i += 4                                   ' PaiderNew.dbo.TABLE
                Continue While
            ElseIf IsDbo(k) AndAlso nxt IsNot Nothing AndAlso nxt.IsSym(".") Then
                i += 2
                Continue While
            ElseIf k.IsWord("CURRENT_TIMESTAMP") Then
                piece = "tsql_now()"
            ElseIf callOpen AndAlso k.IsWord("CONVERT") Then
                Dim close = CloseParen(t, i + 1, b)
                Dim args = SplitArgs(t, i + 2, close)
                Dim type = RawText(t, args(0)(0), args(0)(1))
                piece = "tsql_convert('" & type & "', " & Emit(t, args(1)(0), args(1)(1))
                If args.Count > 2 Then piece &= ", " & Emit(t, args(2)(0), args(2)(1))
                piece &= ")"
                isText = SqlValues.IsTextType(type)
                i = close
            ElseIf callOpen AndAlso k.IsWord("CAST") Then
                Dim close = CloseParen(t, i + 1, b)
                Dim asAt = close - 1
                While asAt > i + 2 AndAlso Not t(asAt).IsWord("AS")
                    asAt -= 1
                End While
                Dim type = RawText(t, asAt + 1, close)
                Dim inner = Emit(t, i + 2, asAt)
                If SqlValues.IsDateType(type) OrElse type.StartsWith("numeric", StringComparison.OrdinalIgnoreCase) OrElse type.StartsWith("decimal", StringComparison.OrdinalIgnoreCase) Then
                    piece = "tsql_convert('" & type & "', " & inner & ")"
                Else
                    ' SQLite's CAST keeps only the type's affinity, so CAST('abcdef' AS
                    ' varchar(3)) stays 'abcdef' here, where SQL Server gives 'abc'.
                    piece = "CAST(" & inner & " AS " & type.Replace("(max)", "") & ")"
                    isText = SqlValues.IsTextType(type)
                End If
                i = close
            ElseIf callOpen AndAlso k.IsWord("DATEADD", "DATEDIFF", "DATEPART", "DATENAME") Then
                Dim close = CloseParen(t, i + 1, b)
                Dim args = SplitArgs(t, i + 2, close)
                piece = "tsql_" & k.Text.ToLowerInvariant() & "('" & RawText(t, args(0)(0), args(0)(1)).Trim("'"c) & "'"
                For j = 1 To args.Count - 1
                    piece &= ", " & Emit(t, args(j)(0), args(j)(1))
                Next
                piece &= ")"
                i = close
            ElseIf callOpen AndAlso k.IsWord("YEAR", "MONTH", "DAY") Then
                Dim close = CloseParen(t, i + 1, b)
                piece = "tsql_datepart('" & k.Text.ToLowerInvariant() & "', " & Emit(t, i + 2, close) & ")"
                i = close
            ElseIf callOpen AndAlso Renamed.ContainsKey(k.Text) Then
                piece = Renamed(k.Text)
                isText = TextFunctions.Contains(k.Text)
                If isText Then
                    Dim close = CloseParen(t, i + 1, b)
                    piece &= "(" & Emit(t, i + 2, close) & ")"
                    i = close
                End If
            ElseIf callOpen AndAlso TextFunctions.Contains(k.Text) Then
                Dim close = CloseParen(t, i + 1, b)
                piece = k.Text & "(" & Emit(t, i + 2, close) & ")"
                isText = True
                i = close
            ElseIf k.Kind = TokKind.Param AndAlso k.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                ' After a trigger ends, last_insert_rowid() no longer shows rows the trigger
                ' inserted, while SQL Server's @@IDENTITY includes them.
                piece = "last_insert_rowid()"
            ElseIf k.Kind = TokKind.Param AndAlso k.Text.Equals("@@ROWCOUNT", StringComparison.OrdinalIgnoreCase) Then
                ' changes() counts only rows written by the last INSERT, UPDATE or DELETE; SQL
                ' Server's @@ROWCOUNT also counts the rows a SELECT returned.
                piece = "changes()"
            ElseIf k.Kind = TokKind.Num AndAlso k.Text.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then
                piece = "X'" & k.Text.Substring(2) & "'"
            ElseIf k.IsWord("SELECT") Then
                piece = "SELECT"
                Dim j = i + 1
                If j < b AndAlso t(j).IsWord("DISTINCT", "ALL") Then
                    piece &= " " & t(j).Text
                    j += 1
                End If
                If j < b AndAlso t(j).IsWord("TOP") Then
                    Dim limit As String
                    If j + 1 < b AndAlso t(j + 1).IsSym("(") Then
                        Dim close = CloseParen(t, j + 1, b)
                        limit = Emit(t, j + 2, close)
                        j = close + 1
                    Else
                        limit = t(j + 1).Text
                        j += 2
                    End If
                    ' With PERCENT the limit is dropped, and WITH TIES is skipped, so all rows or
                    ' exactly n rows come back, where SQL Server returns n percent of the rows or
                    ' adds the rows tied with the last one.
                    If j < b AndAlso t(j).IsWord("PERCENT") Then
                        j += 1
                        limit = Nothing
                    End If
                    If j + 1 < b AndAlso t(j).IsWord("WITH") AndAlso t(j + 1).IsWord("TIES") Then j += 2
                    If limit IsNot Nothing Then limits.Add(New KeyValuePair(Of Integer, String)(depth, limit))
                End If
                i = j - 1
            ElseIf k.IsWord("WITH") AndAlso nxt IsNot Nothing AndAlso nxt.IsSym("(") AndAlso i + 2 < b AndAlso t(i + 2).IsWord("NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "TABLOCK", "TABLOCKX", "READUNCOMMITTED", "NOWAIT", "PAGLOCK", "XLOCK") Then
                ' Table hints are dropped, so NOLOCK and the others change no locking or reading
                ' here.
                i = CloseParen(t, i + 1, b) + 1
                Continue While
            ElseIf k.IsWord("INSERT") AndAlso nxt IsNot Nothing AndAlso Not nxt.IsWord("INTO") Then
                piece = "INSERT INTO"
            ElseIf k.IsWord("DELETE") AndAlso i = a AndAlso nxt IsNot Nothing AndAlso Not nxt.IsWord("FROM") Then
                piece = "DELETE FROM"
            ElseIf k.IsSym("(") Then
                depth += 1
                concat = False
            ElseIf k.IsSym(")") Then
                For j = limits.Count - 1 To 0 Step -1
                    If limits(j).Key >= depth Then
                        sb.Append(" LIMIT ").Append(limits(j).Value)
                        limits.RemoveAt(j)
                    End If
                Next
                depth -= 1
            ElseIf k.IsSym("+") Then
                Dim nextText = nxt IsNot Nothing AndAlso (nxt.Kind = TokKind.Str OrElse (nxt.Kind = TokKind.Param AndAlso TextParams.Contains(nxt.Text)) OrElse (nxt.Kind = TokKind.Word AndAlso TextColumns.Contains(nxt.Name) AndAlso Not (i + 2 < b AndAlso t(i + 2).IsSym("."))) OrElse
                                                         (nxt.Kind = TokKind.Word AndAlso TextFunctions.Contains(nxt.Text)) OrElse (nxt.IsWord("CONVERT", "CAST") AndAlso ConvertsToText(t, i + 1, b)))
                ' If no operand is seen as text, "+" stays, and SQLite adds text as numbers ('ab'
                ' + 'cd' gives 0), where SQL Server joins the two strings.
                If textOperand OrElse concat OrElse nextText Then
                    piece = "||"
                    concat = True
                End If
            ElseIf k.Kind = TokKind.Str OrElse (k.Kind = TokKind.Param AndAlso TextParams.Contains(k.Text)) Then
                isText = True
            ElseIf k.Kind = TokKind.Word AndAlso TextColumns.Contains(k.Name) AndAlso Not (nxt IsNot Nothing AndAlso nxt.IsSym(".")) Then
                isText = True
            ElseIf k.IsSym(",") OrElse k.IsSym("=") OrElse k.IsSym("<>") OrElse k.IsSym("<") OrElse k.IsSym(">") OrElse k.IsSym("<=") OrElse k.IsSym(">=") OrElse k.IsSym("!=") OrElse (k.Kind = TokKind.Word AndAlso Not k.Quoted AndAlso EndsConcat.Contains(k.Text)) Then
                concat = False
            End If

            If piece Is Nothing Then piece = k.Text
            If sb.Length > 0 Then sb.Append(" "c)
            sb.Append(piece)
            If Not k.IsSym("+") AndAlso Not k.IsSym(".") Then textOperand = isText
            i += 1
        End While
        For j = limits.Count - 1 To 0 Step -1
            sb.Append(" LIMIT ").Append(limits(j).Value)
        Next
        Return sb.ToString()
    End Function

    Private Shared Function IsDbo(k As Tok) As Boolean
        Return k.Kind = TokKind.Word AndAlso k.Name.Equals("dbo", StringComparison.OrdinalIgnoreCase)
    End Function

    ' Does the CONVERT or CAST at index i produce text?
    Private Shared Function ConvertsToText(t As List(Of Tok), i As Integer, b As Integer) As Boolean
        If i + 2 >= b Then Return False
        If t(i).IsWord("CONVERT") Then Return SqlValues.IsTextType(t(i + 2).Name)
        Dim close = CloseParen(t, i + 1, b)
        Dim asAt = close - 1
        While asAt > i + 2 AndAlso Not t(asAt).IsWord("AS")
            asAt -= 1
        End While
        Return SqlValues.IsTextType(RawText(t, asAt + 1, close))
    End Function

    ' Tokens joined without spaces (a type such as varchar(8)).
    Public Shared Function RawText(t As List(Of Tok), a As Integer, b As Integer) As String
        Dim sb As New StringBuilder
        For i = a To b - 1
            sb.Append(t(i).Name)
        Next
        Return sb.ToString()
    End Function

End Class
