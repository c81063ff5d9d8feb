' Stand-in for Microsoft SQL Server (see Program.vb): builds the token stream of a reply
' (ENVCHANGE, LOGINACK, COLMETADATA, ROW, DONE, ERROR). Column types come from the
' declared T-SQL type of each column; varchar data goes out in Shift_JIS with the
' Japanese collation so that SqlClient decodes it with code page 932.
Imports System.Globalization
Imports System.IO
Imports System.Numerics

Friend Class TdsWriter

    Private ReadOnly _ms As New MemoryStream

    Public Function ToArray() As Byte()
        Return _ms.ToArray()
    End Function

    Public Sub Byte1(b As Integer)
        _ms.WriteByte(CByte(b And &HFF))
    End Sub

    Public Sub Bytes(b As Byte(), Optional offset As Integer = 0, Optional count As Integer = -1)
        If count < 0 Then count = b.Length - offset
        _ms.Write(b, offset, count)
    End Sub

    Public Sub UInt16(v As Integer)
        Byte1(v)
        Byte1(v >> 8)
    End Sub

    Public Sub UInt16BE(v As Integer)
        Byte1(v >> 8)
        Byte1(v)
    End Sub

    Public Sub Int32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub Int64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Private Sub BVarChar(s As String)
        Byte1(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub USVarChar(s As String)
        UInt16(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' A token with a USHORT length: the body is built first to learn its length.
    Private Sub LengthToken(token As Integer, body As TdsWriter)
        Dim b = body.ToArray()
        Byte1(token)
        UInt16(b.Length)
        Bytes(b)
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Dim body As New TdsWriter
        body.Byte1(type)
        body.BVarChar(newValue)
        body.BVarChar(oldValue)
        LengthToken(&HE3, body)
    End Sub

    Public Sub EnvChangeCollation()
        Dim body As New TdsWriter
        body.Byte1(7)
        body.Byte1(SqlValues.Collation.Length)
        body.Bytes(SqlValues.Collation)
        body.Byte1(0)
        LengthToken(&HE3, body)
    End Sub

    ' LOGINACK: TDS 7.4, server "Microsoft SQL Server" version 11.0.3128.
    Public Sub LoginAck()
        Dim body As New TdsWriter
        body.Byte1(1)
        body.Bytes(New Byte() {&H74, 0, 0, 4})
        body.BVarChar("Microsoft SQL Server")
        body.Bytes(New Byte() {11, 0, &HC, &H38})
        LengthToken(&HAD, body)
    End Sub

    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        Byte1(token)
        UInt16(status)
        UInt16(curCmd)
        Int64(count)
    End Sub

    Public Sub ErrorToken(number As Integer, severity As Integer, message As String)
        Dim body As New TdsWriter
        body.Int32(number)
        ' State 1, line number 1, an empty procedure name and the server name SqlServerStandIn are
        ' written for every error. SQL Server reports the real state, procedure and line, and its
        ' own instance name.
        body.Byte1(1)
        body.Byte1(severity)
        body.USVarChar(message)
        body.BVarChar("SqlServerStandIn")
        body.BVarChar("")
        body.Int32(1)
        LengthToken(&HAA, body)
    End Sub

    Public Sub ColMetadata(columns As List(Of ColumnInfo))
        Byte1(&H81)
        UInt16(columns.Count)
        For Each c In columns
            Int32(0)           ' user type
            UInt16(&H9)        ' nullable, updatable unknown
            TypeInfo(c)
            BVarChar(c.Name)
        Next
    End Sub

    Private Sub TypeInfo(c As ColumnInfo)
        Select Case c.TypeName
            Case "numeric", "decimal"
                ' Every decimal column and value uses the 17-byte form whatever its precision. SQL
                ' Server sends 5, 9, 13 or 17 bytes depending on the precision.
                Byte1(&H6C) : Byte1(17) : Byte1(c.Precision) : Byte1(c.Scale)
            Case "int", "integer" : Byte1(&H26) : Byte1(4)
            Case "bigint" : Byte1(&H26) : Byte1(8)
            Case "smallint" : Byte1(&H26) : Byte1(2)
            Case "tinyint" : Byte1(&H26) : Byte1(1)
            Case "bit" : Byte1(&H68) : Byte1(1)
            Case "float" : Byte1(&H6D) : Byte1(8)
            Case "real" : Byte1(&H6D) : Byte1(4)
            Case "money" : Byte1(&H6E) : Byte1(8)
            Case "smallmoney" : Byte1(&H6E) : Byte1(4)
            Case "datetime" : Byte1(&H6F) : Byte1(8)
            Case "smalldatetime" : Byte1(&H6F) : Byte1(4)
            Case "date" : Byte1(&H28)
            Case "char" : Byte1(&HAF) : UInt16(c.Length) : Bytes(SqlValues.Collation)
            Case "varchar" : Byte1(&HA7) : UInt16(c.Length) : Bytes(SqlValues.Collation)
            Case "nchar" : Byte1(&HEF) : UInt16(c.Length * 2) : Bytes(SqlValues.Collation)
            Case "nvarchar" : Byte1(&HE7) : UInt16(c.Length * 2) : Bytes(SqlValues.Collation)
            Case "binary" : Byte1(&HAD) : UInt16(c.Length)
            ' Any type name not listed above, such as datetime2, time, uniqueidentifier, text or
            ' xml, is described as varbinary here, and its value goes out as UTF-8 text bytes. SQL
            ' Server sends each of these with its own type.
            Case Else : Byte1(&HA5) : UInt16(c.Length)   ' varbinary
        End Select
    End Sub

    Public Sub Row(columns As List(Of ColumnInfo), values As Object())
        Byte1(&HD1)
        For i = 0 To columns.Count - 1
            Value(columns(i), values(i))
        Next
    End Sub

    Private Sub Value(c As ColumnInfo, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.TypeName
            Case "numeric", "decimal"
                If isNull Then Byte1(0) : Return
                Dim d = Math.Round(ToDecimal(v, c), c.Scale, MidpointRounding.AwayFromZero)
                Dim mag = BigInteger.Abs(New BigInteger(d * CDec(Math.Pow(10, c.Scale))))
                Dim b = mag.ToByteArray(isUnsigned:=True, isBigEndian:=False)
                Byte1(17)
                Byte1(If(d < 0, 0, 1))
                Dim fixed(15) As Byte
                Buffer.BlockCopy(b, 0, fixed, 0, Math.Min(b.Length, 16))
                Bytes(fixed)
            Case "int", "integer", "bigint", "smallint", "tinyint", "bit"
                If isNull Then Byte1(0) : Return
                Dim n = CLng(ToDecimal(v, c))
                Select Case c.TypeName
                    Case "bigint" : Byte1(8) : Int64(n)
                    Case "smallint" : Byte1(2) : UInt16(CInt(n))
                    Case "tinyint", "bit" : Byte1(1) : Byte1(If(c.TypeName = "bit" AndAlso n <> 0, 1, CInt(n)))
                    Case Else : Byte1(4) : Int32(CInt(n))
                End Select
            Case "float", "real"
                If isNull Then Byte1(0) : Return
                Dim f = CDbl(ToDecimal(v, c))
                If c.TypeName = "real" Then
                    Byte1(4) : Bytes(BitConverter.GetBytes(CSng(f)))
                Else
                    Byte1(8) : Bytes(BitConverter.GetBytes(f))
                End If
            Case "money", "smallmoney"
                If isNull Then Byte1(0) : Return
                Dim units = CLng(Math.Round(ToDecimal(v, c) * 10000D))
                If c.TypeName = "smallmoney" Then
                    Byte1(4) : Int32(CInt(units))
                Else
                    Byte1(8) : Int32(CInt(units >> 32)) : Bytes(BitConverter.GetBytes(CUInt(units And &HFFFFFFFFL)))
                End If
            Case "datetime", "smalldatetime", "date"
                Dim d As DateTime
                If isNull OrElse Not SqlValues.TryParseDate(v, d) Then
                    If Not isNull Then Throw New SqlFailure(241, "Conversion failed when converting date and/or time from character string: " & Convert.ToString(v))
                    Byte1(0) : Return
                End If
                If c.TypeName = "date" Then
                    Dim days = (d.Date - New DateTime(1, 1, 1)).Days
                    Byte1(3) : Byte1(days) : Byte1(days >> 8) : Byte1(days >> 16)
                ElseIf c.TypeName = "smalldatetime" Then
                    Dim rounded = d.AddSeconds(30)
                    Byte1(4) : UInt16((rounded.Date - SqlValues.BaseDate).Days) : UInt16(CInt(Math.Floor(rounded.TimeOfDay.TotalMinutes)))
                Else
                    Dim days, ticks As Integer
                    SqlValues.ToSqlDateTime(d, days, ticks)
                    Byte1(8) : Int32(days) : Int32(ticks)
                End If
            Case "char", "varchar", "nchar", "nvarchar"
                If isNull Then UInt16(&HFFFF) : Return
                Dim s = If(TypeOf v Is Byte(), SqlValues.ShiftJis.GetString(CType(v, Byte())), Convert.ToString(v, CultureInfo.InvariantCulture))
                Dim b As Byte()
                If c.TypeName.StartsWith("n") Then
                    If c.TypeName = "nchar" AndAlso s.Length < c.Length Then s = s.PadRight(c.Length)
                    b = Encoding.Unicode.GetBytes(s)
                Else
                    b = SqlValues.ShiftJis.GetBytes(s)
                    If c.TypeName = "char" AndAlso b.Length < c.Length Then b = SqlValues.ShiftJis.GetBytes(s & New String(" "c, c.Length - b.Length))
                End If
                UInt16(b.Length)
                Bytes(b)
            Case Else
                If isNull Then UInt16(&HFFFF) : Return
                Dim b = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.UTF8.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture)))
                UInt16(b.Length)
                Bytes(b)
        End Select
    End Sub

    Private Shared Function ToDecimal(v As Object, c As ColumnInfo) As Decimal
        If TypeOf v Is Long Then Return CDec(CLng(v))
        If TypeOf v Is Double Then Return CDec(CDbl(v))
        If TypeOf v Is Decimal Then Return CDec(v)
        Dim d As Decimal
        Dim s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim()
        If Decimal.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
        Throw New SqlFailure(8114, "Error converting data type varchar to " & c.TypeName & " (column " & c.Name & ", value '" & s & "').")
    End Function

End Class
