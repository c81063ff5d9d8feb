' Stand-in for Microsoft SQL Server (see Program.vb): how values are kept in SQLite and
' converted to and from the wire. Dates are stored as text "yyyy-MM-dd HH:mm:ss.fff",
' rounded to SQL Server datetime precision (1/300 s) so that equality checks on values the
' client read back keep matching.
Imports System.Globalization

Friend Module SqlValues

    Public ReadOnly BaseDate As New DateTime(1900, 1, 1)
    Public Const DateFormat = "yyyy-MM-dd HH:mm:ss.fff"

    ' Japanese_CI_AS: LCID 0x0411, ignore case, kana type and width; code page 932.
    Public ReadOnly Collation As Byte() = {&H11, &H4, &HD0, 0, 0}

    Private _shiftJis As Encoding

    Public ReadOnly Property ShiftJis As Encoding
        Get
            If _shiftJis Is Nothing Then _shiftJis = Encoding.GetEncoding(932)
            Return _shiftJis
        End Get
    End Property

    ' Code page of a collation sent with a varchar parameter; Shift_JIS unless it names another.
    Public Function CodePageOf(collation As Byte()) As Encoding
        Dim lcid = collation(0) Or (CInt(collation(1)) << 8) Or ((CInt(collation(2)) And &HF) << 16)
        If lcid = 0 OrElse lcid = &H411 OrElse collation(4) <> 0 Then Return ShiftJis
        Try
            Return Encoding.GetEncoding(New CultureInfo(lcid).TextInfo.ANSICodePage)
        Catch ex As Exception
            Return ShiftJis
        End Try
    End Function

    Public Sub ToSqlDateTime(d As DateTime, ByRef days As Integer, ByRef ticks As Integer)
        days = (d.Date - BaseDate).Days
        ticks = CInt(Math.Floor(d.TimeOfDay.Ticks / TimeSpan.TicksPerMillisecond * 0.3 + 0.5))
        If ticks >= 300 * 86400 Then
            days += 1
            ticks = 0
        End If
    End Sub

    Public Function FromSqlDateTime(days As Integer, ticks As Integer) As DateTime
        Dim ms = Math.Floor(ticks / 0.3 + 0.5)
        Return BaseDate.AddDays(days).AddTicks(CLng(ms) * TimeSpan.TicksPerMillisecond)
    End Function

    Public Function FormatDate(d As DateTime) As String
        Dim days, ticks As Integer
        ToSqlDateTime(d, days, ticks)
        Return FromSqlDateTime(days, ticks).ToString(DateFormat, CultureInfo.InvariantCulture)
    End Function

    Private ReadOnly DateFormats As String() = {
        DateFormat, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy/MM/dd HH:mm:ss.fff",
        "yyyy/MM/dd HH:mm:ss", "yyyy/MM/dd HH:mm", "yyyy/MM/dd", "yyyy/M/d H:mm:ss", "yyyy/M/d", "yyyyMMdd",
        "yyyyMMdd HH:mm:ss", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.fff", "yyyy-MM-dd HH:mm:ss.FFFFFFF"}

    ' A stored or literal date in any of the usual text forms.
    Public Function TryParseDate(value As Object, ByRef d As DateTime) As Boolean
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
        If TypeOf value Is DateTime Then
            d = CType(value, DateTime)
            Return True
        End If
        Dim s = Convert.ToString(value, CultureInfo.InvariantCulture).Trim()
        If DateTime.TryParseExact(s, DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return True
        Return DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d)
    End Function

    ' A declared column type split into its name and its numbers: "numeric(5,2)" gives
    ' numeric, 5, 2; "varchar(max)" gives varchar with length -1.
    Public Sub ParseType(declared As String, ByRef name As String, ByRef n1 As Integer, ByRef n2 As Integer)
        Dim t = declared.Trim().ToLowerInvariant().Replace("[", "").Replace("]", "")
        n1 = -1
        n2 = -1
        Dim p = t.IndexOf("("c)
        If p < 0 Then
            name = t
            Return
        End If
        name = t.Substring(0, p).Trim()
        Dim args = t.Substring(p + 1).TrimEnd(")"c, " "c).Split(","c)
        Integer.TryParse(args(0).Trim(), n1)
        If args.Length > 1 Then Integer.TryParse(args(1).Trim(), n2)
        If args(0).Trim() = "max" Then n1 = -1
    End Sub

    Public Function IsTextType(declared As String) As Boolean
        Dim name As String = Nothing, a, b As Integer
        ParseType(declared, name, a, b)
        Return name.Contains("char") OrElse name = "text" OrElse name = "ntext"
    End Function

    Public Function IsDateType(declared As String) As Boolean
        Dim name As String = Nothing, a, b As Integer
        ParseType(declared, name, a, b)
        Return name = "datetime" OrElse name = "smalldatetime" OrElse name = "date" OrElse name = "datetime2"
    End Function

End Module
