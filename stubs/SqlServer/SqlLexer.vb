' Stand-in for Microsoft SQL Server (see Program.vb): splits T-SQL text into tokens and a
' batch into statements (at semicolons, and where a new statement keyword begins, since
' T-SQL does not need semicolons between statements).

Friend Enum TokKind
    Word    ' keyword or name; [bracketed] and "quoted" names too
    Str     ' 'text' (an N prefix is dropped)
    Num
    Param   ' @name, @@name
    Sym
End Enum

Friend Class Tok
    Public Kind As TokKind
    Public Text As String
    Public Quoted As Boolean

    Public Sub New(kind As TokKind, text As String, Optional quoted As Boolean = False)
        Me.Kind = kind
        Me.Text = text
        Me.Quoted = quoted
    End Sub

    ' The name without brackets or quotes.
    Public ReadOnly Property Name As String
        Get
            If Quoted Then Return Text.Substring(1, Text.Length - 2).Replace("]]", "]").Replace("""""", """")
            Return Text
        End Get
    End Property

    ' An unquoted keyword, compared without case.
    Public Function IsWord(ParamArray words As String()) As Boolean
        If Kind <> TokKind.Word OrElse Quoted Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsSym(s As String) As Boolean
        Return Kind = TokKind.Sym AndAlso Text = s
    End Function

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

Friend Module SqlLexer

    Public Function Lex(sql As String) As List(Of Tok)
        Dim toks As New List(Of Tok)
        Dim i = 0
        Dim n = sql.Length
        While i < n
            Dim c = sql(i)
            Dim c2 = If(i + 1 < n, sql(i + 1), ChrW(0))
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso c2 = "-"c Then
                While i < n AndAlso sql(i) <> ChrW(10)
                    i += 1
                End While
            ElseIf c = "/"c AndAlso c2 = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso c2 = "'"c) Then
                Dim start = If(c = "'"c, i, i + 1)
                Dim j = start + 1
                While j < n
                    If sql(j) = "'"c Then
                        If j + 1 < n AndAlso sql(j + 1) = "'"c Then
                            j += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    j += 1
                End While
                ' An unclosed string runs to the end of the text and still becomes a token, where
                ' SQL Server rejects the batch for an unclosed quotation mark.
                toks.Add(New Tok(TokKind.Str, sql.Substring(start, Math.Min(j, n - 1) - start + 1)))
                i = j + 1
            ElseIf c = "["c OrElse c = """"c Then
                ' Double-quoted text is always a name here, as if QUOTED_IDENTIFIER were ON; with
                ' that setting OFF, SQL Server reads it as a string literal.
                Dim close = If(c = "["c, "]"c, """"c)
                Dim j = i + 1
                While j < n
                    If sql(j) = close Then
                        If j + 1 < n AndAlso sql(j + 1) = close Then
                            j += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    j += 1
                End While
                toks.Add(New Tok(TokKind.Word, sql.Substring(i, Math.Min(j, n - 1) - i + 1), True))
                i = j + 1
            ElseIf c = "@"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_@#$".IndexOf(sql(j)) >= 0)
                    j += 1
                End While
                toks.Add(New Tok(TokKind.Param, sql.Substring(i, j - i)))
                i = j
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(c2)) Then
                Dim j = i
                If c = "0"c AndAlso (c2 = "x"c OrElse c2 = "X"c) Then
                    j += 2
                    While j < n AndAlso Uri.IsHexDigit(sql(j))
                        j += 1
                    End While
                Else
                    While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                        j += 1
                    End While
                    If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(sql(j))
                            j += 1
                        End While
                    End If
                End If
                toks.Add(New Tok(TokKind.Num, sql.Substring(i, j - i)))
                i = j
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_#$@".IndexOf(sql(j)) >= 0)
                    j += 1
                End While
                toks.Add(New Tok(TokKind.Word, sql.Substring(i, j - i)))
                i = j
            Else
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = ">=" OrElse two = "<=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                    toks.Add(New Tok(TokKind.Sym, two))
                    i += 2
                Else
                    toks.Add(New Tok(TokKind.Sym, c.ToString()))
                    i += 1
                End If
            End If
        End While
        Return toks
    End Function

    ' Index of the ")" that closes the "(" at index open (or stop when unbalanced).
    Public Function CloseParen(t As List(Of Tok), open As Integer, stop_ As Integer) As Integer
        Dim depth = 0
        For i = open To stop_ - 1
            If t(i).IsSym("(") Then depth += 1
            If t(i).IsSym(")") Then
                depth -= 1
                If depth = 0 Then Return i
            End If
        Next
        Return stop_
    End Function

    ' Start and end of each comma-separated part of t(a..b-1) at the top level.
    Public Function SplitArgs(t As List(Of Tok), a As Integer, b As Integer) As List(Of Integer())
        Dim parts As New List(Of Integer())
        Dim depth = 0
        Dim start = a
        For i = a To b - 1
            If t(i).IsSym("(") Then depth += 1
            If t(i).IsSym(")") Then depth -= 1
            If depth = 0 AndAlso t(i).IsSym(",") Then
                parts.Add({start, i})
                start = i + 1
            End If
        Next
        If b > a Then parts.Add({start, b})
        Return parts
    End Function

    ' Statements of a batch. CREATE TRIGGER/PROCEDURE/VIEW/FUNCTION takes the whole batch.
    Public Function SplitStatements(t As List(Of Tok)) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok))
        If t.Count >= 2 AndAlso t(0).IsWord("CREATE", "ALTER") AndAlso t(1).IsWord("TRIGGER", "PROCEDURE", "PROC", "VIEW", "FUNCTION") Then
            result.Add(t)
            Return result
        End If
        Dim cur As New List(Of Tok)
        Dim depth = 0
        For i = 0 To t.Count - 1
            Dim k = t(i)
            If k.IsSym("(") Then depth += 1
            If k.IsSym(")") Then depth -= 1
            If depth = 0 AndAlso k.IsSym(";") Then
                If cur.Count > 0 Then result.Add(cur)
                cur = New List(Of Tok)
                Continue For
            End If
            ' Without a semicolon, a new statement is guessed from this keyword and the token
            ' before it. So "DECLARE @x int SELECT @x = 1" stays one statement here, where SQL
            ' Server's parser sees two.
            If depth = 0 AndAlso cur.Count > 0 AndAlso StartsStatement(cur, k, t(i - 1)) Then
                result.Add(cur)
                cur = New List(Of Tok)
            End If
            cur.Add(k)
        Next
        If cur.Count > 0 Then result.Add(cur)
        Return result
    End Function

    Private Function StartsStatement(cur As List(Of Tok), k As Tok, prev As Tok) As Boolean
        Dim first = cur(0)
        If first.IsWord("SET") AndAlso cur.Count >= 3 AndAlso k.IsWord("INSERT", "UPDATE", "DELETE", "SELECT", "SET", "IF", "DECLARE", "EXEC") Then Return True
        If prev.IsWord("ON", "FOR", "AFTER", "OF", "INSTEAD", "UNION", "ALL", "EXCEPT", "INTERSECT", "AS") OrElse prev.IsSym(",") Then Return False
        If k.IsWord("INSERT", "DELETE", "DECLARE", "PRINT", "RETURN", "EXEC", "EXECUTE", "TRUNCATE", "DROP", "USE", "IF", "WHILE", "GRANT") Then Return True
        If k.IsWord("CREATE", "ALTER") Then Return True
        If k.IsWord("UPDATE") Then Return True
        If k.IsWord("SELECT") Then
            If first.IsWord("INSERT") Then Return cur.Exists(Function(x) x.IsWord("VALUES"))
            Return Not first.IsWord("CREATE", "ALTER", "DECLARE", "IF", "WHILE")
        End If
        If k.IsWord("SET") Then Return Not first.IsWord("UPDATE", "ALTER")
        Return False
    End Function

End Module
