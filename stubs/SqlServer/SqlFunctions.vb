' Stand-in for Microsoft SQL Server (see Program.vb): T-SQL functions SQLite lacks, added to
' the SQLite connection as tsql_* functions (SqlTranslator rewrites the calls to them).
Imports System.Globalization
Imports Microsoft.Data.Sqlite

Friend Module SqlFunctions

    Public Sub Register(conn As SqliteConnection)
        conn.CreateFunction(Of Object)("tsql_now", Function(a As Object()) SqlValues.FormatDate(DateTime.Now), False)
        conn.CreateFunction(Of Object)("tsql_convert", AddressOf ConvertTo, False)
        conn.CreateFunction(Of Object)("tsql_dateadd", AddressOf DateAdd, False)
        conn.CreateFunction(Of Object)("tsql_datediff", AddressOf DateDiff, False)
        conn.CreateFunction(Of Object)("tsql_datepart", Function(a As Object()) DatePart(a, False), False)
        ' DATENAME returns the number as text, so month and weekday give "1" rather than the name
        ' SQL Server returns, such as January.
        conn.CreateFunction(Of Object)("tsql_datename", Function(a As Object()) DatePart(a, True), False)
        conn.CreateFunction(Of Object)("tsql_len", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(CLng(Text(a(0)).TrimEnd(" "c).Length))), False)
        conn.CreateFunction(Of Object)("tsql_charindex", AddressOf CharIndex, False)
        ' A negative length gives an empty string for LEFT and RIGHT here, while SQL Server raises
        ' an invalid length error; REPLICATE and SPACE with a negative count likewise give an
        ' empty string here instead of SQL Server's NULL.
        conn.CreateFunction(Of Object)("tsql_left", Function(a As Object()) If(IsNull(a(0)) OrElse IsNull(a(1)), Nothing, CObj(Left(Text(a(0)), CInt(Number(a(1)))))), False)
        conn.CreateFunction(Of Object)("tsql_right", Function(a As Object()) If(IsNull(a(0)) OrElse IsNull(a(1)), Nothing, CObj(Right(Text(a(0)), CInt(Number(a(1)))))), False)
        conn.CreateFunction(Of Object)("tsql_replicate", Function(a As Object()) If(IsNull(a(0)) OrElse IsNull(a(1)), Nothing, CObj(String.Concat(Enumerable.Repeat(Text(a(0)), Math.Max(0, CInt(Number(a(1)))))))), False)
        conn.CreateFunction(Of Object)("tsql_space", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(New String(" "c, Math.Max(0, CInt(Number(a(0))))))), False)
        conn.CreateFunction(Of Object)("tsql_ceiling", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(Math.Ceiling(Number(a(0))))), False)
        conn.CreateFunction(Of Object)("tsql_floor", Function(a As Object()) If(IsNull(a(0)), Nothing, CObj(Math.Floor(Number(a(0))))), False)
    End Sub

    Private Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Private Function Text(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("0.############", CultureInfo.InvariantCulture)
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Private Function Number(v As Object) As Double
        If TypeOf v Is Long Then Return CLng(v)
        If TypeOf v Is Double Then Return CDbl(v)
        Dim d As Double
        If Double.TryParse(Text(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
        Throw New SqlFailure(245, "Conversion failed when converting the value '" & Text(v) & "' to a number.")
    End Function

    Private Function Left(s As String, n As Integer) As String
        Return s.Substring(0, Math.Max(0, Math.Min(n, s.Length)))
    End Function

    Private Function Right(s As String, n As Integer) As String
        n = Math.Max(0, Math.Min(n, s.Length))
        Return s.Substring(s.Length - n)
    End Function

    Private Function ToDate(v As Object) As DateTime
        Dim d As DateTime
        If Not SqlValues.TryParseDate(v, d) Then Throw New SqlFailure(241, "Conversion failed when converting date and/or time from character string '" & Text(v) & "'.")
        Return d
    End Function

    ' CONVERT(type, value [, style]); CAST to a date type comes here too.
    Private Function ConvertTo(a As Object()) As Object
        Dim value = a(1)
        If IsNull(value) Then Return Nothing
        Dim style = If(a.Length > 2 AndAlso Not IsNull(a(2)), CInt(Number(a(2))), -1)
        Dim name As String = Nothing, n1, n2 As Integer
        SqlValues.ParseType(Text(a(0)), name, n1, n2)
        Select Case name
            Case "date"
                Return SqlValues.FormatDate(ToDate(value).Date)
            Case "datetime", "smalldatetime", "datetime2"
                Return SqlValues.FormatDate(ToDate(value))
            ' A string such as '1.5' is parsed as a number and truncated to 1 here; SQL Server
            ' refuses to convert that string to int.
            Case "int", "bigint", "smallint", "tinyint", "bit"
                Dim n = Number(value)
                If name = "bit" Then Return If(n <> 0, 1L, 0L)
                Return CLng(Math.Truncate(n))
            Case "numeric", "decimal", "money", "smallmoney"
                Dim n = Math.Round(Number(value), Math.Max(If(name.EndsWith("money"), 4, n2), 0), MidpointRounding.AwayFromZero)
                If n = Math.Truncate(n) Then Return CLng(n)
                Return n
            Case "float", "real"
                Return Number(value)
            Case Else
                Dim s As String
                Dim d As DateTime
                If style >= 0 AndAlso TypeOf value Is String AndAlso SqlValues.TryParseDate(value, d) Then
                    s = FormatStyle(d, style)
                Else
                    s = Text(value)
                End If
                ' With no length given, the text is never truncated here, while SQL Server's CAST
                ' and CONVERT to varchar without a length cut it to 30 characters.
                If n1 > 0 AndAlso s.Length > n1 Then s = s.Substring(0, n1)
                Return s
        End Select
    End Function

    Private Function FormatStyle(d As DateTime, style As Integer) As String
        Dim f As String
        Select Case style
            Case 1 : f = "MM/dd/yy"
            Case 101 : f = "MM/dd/yyyy"
            Case 2 : f = "yy.MM.dd"
            Case 102 : f = "yyyy.MM.dd"
            Case 3 : f = "dd/MM/yy"
            Case 103 : f = "dd/MM/yyyy"
            Case 8, 108 : f = "HH:mm:ss"
            Case 11 : f = "yy/MM/dd"
            Case 111 : f = "yyyy/MM/dd"
            Case 12 : f = "yyMMdd"
            Case 112 : f = "yyyyMMdd"
            Case 20, 120 : f = "yyyy-MM-dd HH:mm:ss"
            Case 23 : f = "yyyy-MM-dd"
            Case 126 : f = "yyyy-MM-ddTHH:mm:ss.fff"
            ' An unknown style number falls back to the default date format here instead of
            ' raising SQL Server's invalid style error.
            Case Else : f = SqlValues.DateFormat
        End Select
        Return d.ToString(f, CultureInfo.InvariantCulture)
    End Function

    Private Function Part(p As Object) As String
        Select Case Text(p).ToLowerInvariant()
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "day", "dd", "d" : Return "day"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw", "w" : Return "weekday"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
            Case Else : Throw New SqlFailure(155, "'" & Text(p) & "' is not a recognized datepart option.")
        End Select
    End Function

    Private Function DateAdd(a As Object()) As Object
        If IsNull(a(1)) OrElse IsNull(a(2)) Then Return Nothing
        Dim d = ToDate(a(2))
        Dim n = CInt(Math.Truncate(Number(a(1))))
        Select Case Part(a(0))
            Case "year" : d = d.AddYears(n)
            Case "quarter" : d = d.AddMonths(3 * n)
            Case "month" : d = d.AddMonths(n)
            Case "week" : d = d.AddDays(7 * n)
            Case "hour" : d = d.AddHours(n)
            Case "minute" : d = d.AddMinutes(n)
            Case "second" : d = d.AddSeconds(n)
            Case "millisecond" : d = d.AddMilliseconds(n)
            Case Else : d = d.AddDays(n)
        End Select
        Return SqlValues.FormatDate(d)
    End Function

    ' DATEDIFF counts the boundaries crossed, as SQL Server does.
    Private Function DateDiff(a As Object()) As Object
        If IsNull(a(1)) OrElse IsNull(a(2)) Then Return Nothing
        Dim x = ToDate(a(1))
        Dim y = ToDate(a(2))
        Select Case Part(a(0))
            Case "year" : Return CLng(y.Year - x.Year)
            Case "quarter" : Return CLng((y.Year - x.Year) * 4 + (y.Month - 1) \ 3 - (x.Month - 1) \ 3)
            Case "month" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
            Case "week" : Return CLng((y.Date.AddDays(-y.DayOfWeek) - x.Date.AddDays(-x.DayOfWeek)).Days \ 7)
            Case "hour" : Return CLng(Math.Floor((y - x.Date).TotalHours) - Math.Floor((x - x.Date).TotalHours))
            Case "minute" : Return CLng(Math.Floor((y - x.Date).TotalMinutes) - Math.Floor((x - x.Date).TotalMinutes))
            Case "second" : Return CLng(Math.Floor((y - x.Date).TotalSeconds) - Math.Floor((x - x.Date).TotalSeconds))
            Case "millisecond" : Return CLng((y - x).TotalMilliseconds)
            Case Else : Return CLng((y.Date - x.Date).Days)
        End Select
    End Function

    Private Function DatePart(a As Object(), asName As Boolean) As Object
        If IsNull(a(1)) Then Return Nothing
        Dim d = ToDate(a(1))
        Dim v As Long
        Select Case Part(a(0))
            Case "year" : v = d.Year
            Case "quarter" : v = (d.Month - 1) \ 3 + 1
            Case "month" : v = d.Month
            Case "dayofyear" : v = d.DayOfYear
            Case "week" : v = (d.DayOfYear + CInt(New DateTime(d.Year, 1, 1).DayOfWeek) - 1) \ 7 + 1
            ' Sunday counts as 1 whatever the DATEFIRST setting, which SQL Server matches only
            ' under its default of 7.
            Case "weekday" : v = CInt(d.DayOfWeek) + 1
            Case "hour" : v = d.Hour
            Case "minute" : v = d.Minute
            Case "second" : v = d.Second
            Case "millisecond" : v = d.Millisecond
            Case Else : v = d.Day
        End Select
        If asName Then Return v.ToString(CultureInfo.InvariantCulture)
        Return v
    End Function

    Private Function CharIndex(a As Object()) As Object
        If IsNull(a(0)) OrElse IsNull(a(1)) Then Return Nothing
        Dim start = If(a.Length > 2 AndAlso Not IsNull(a(2)), Math.Max(1, CInt(Number(a(2)))), 1)
        Dim s = Text(a(1))
        If start > s.Length Then Return 0L
        ' The search ignores case whatever the collation, while SQL Server follows the collation
        ' of its arguments.
        Return CLng(s.IndexOf(Text(a(0)), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
    End Function

End Module
