' Stand-in for Microsoft SQL Server (see Program.vb): reads the parts of a client message,
' above all the typed parameter values of an RPC (TYPE_INFO followed by the value).
Imports System.Numerics

Friend Class TdsReader

    Private ReadOnly _data As Byte()
    Private _pos As Integer

    Public Sub New(data As Byte(), start As Integer)
        _data = data
        _pos = start
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return _pos >= _data.Length
        End Get
    End Property

    Public Function Peek() As Byte
        Return _data(_pos)
    End Function

    Public Function Byte1() As Byte
        _pos += 1
        Return _data(_pos - 1)
    End Function

    Public Function UInt16() As Integer
        _pos += 2
        Return BitConverter.ToUInt16(_data, _pos - 2)
    End Function

    Public Function Int32() As Integer
        _pos += 4
        Return BitConverter.ToInt32(_data, _pos - 4)
    End Function

    Public Function Bytes(count As Integer) As Byte()
        Dim b(count - 1) As Byte
        Buffer.BlockCopy(_data, _pos, b, 0, count)
        _pos += count
        Return b
    End Function

    Public Function UnicodeChars(count As Integer) As String
        Dim s = Encoding.Unicode.GetString(_data, _pos, count * 2)
        _pos += count * 2
        Return s
    End Function

    ' TYPE_INFO and value of one parameter, as a value SQLite can bind: Long, Decimal,
    ' Double, String (dates in SqlValues' text form) or Byte(); DBNull for NULL.
    Public Function TypedValue() As Object
        Dim type = Byte1()
        Select Case type
            Case &H1F : Return DBNull.Value                                  ' NULLTYPE
            Case &H30 : Return CLng(Byte1())                                 ' TINYINT
            Case &H32 : Return CLng(Byte1())                                 ' BIT
            Case &H34 : Return CLng(BitConverter.ToInt16(Bytes(2), 0))       ' SMALLINT
            Case &H38 : Return CLng(Int32())                                 ' INT
            Case &H7F : Return BitConverter.ToInt64(Bytes(8), 0)             ' BIGINT
            Case &H3E : Return BitConverter.ToDouble(Bytes(8), 0)            ' FLOAT
            Case &H3B : Return CDbl(BitConverter.ToSingle(Bytes(4), 0))      ' REAL
            Case &H3D : Return DateValue(8)                                  ' DATETIME
            Case &H3A : Return DateValue(4)                                  ' SMALLDATETIME
            Case &H3C : Return MoneyValue(8)                                 ' MONEY
            Case &H7A : Return MoneyValue(4)                                 ' SMALLMONEY
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24                          ' INTN BITN FLTN MONEYN DATETIMN GUID
                Byte1()
                Dim len = Byte1()
                If len = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26, &H68
                        Dim b = Bytes(len)
                        Select Case len
                            Case 1 : Return CLng(b(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H6D
                        If len = 4 Then Return CDbl(BitConverter.ToSingle(Bytes(4), 0))
                        Return BitConverter.ToDouble(Bytes(8), 0)
                    Case &H6E : Return MoneyValue(len)
                    Case &H6F : Return DateValue(len)
                    ' The GUID is kept as text, so ORDER BY sorts it as a string, not in SQL
                    ' Server's uniqueidentifier order, which compares the last six bytes first.
                    Case Else : Return New Guid(Bytes(16)).ToString()
                End Select
            Case &H6A, &H6C                                                  ' DECIMALN NUMERICN
                Byte1()
                Byte1()
                Dim scale = Byte1()
                Dim len = Byte1()
                If len = 0 Then Return DBNull.Value
                Dim sign = Byte1()
                ' A magnitude past Decimal's range, about 7.9e28, makes CDec throw
                ' OverflowException, though SQL Server's decimal holds up to 38 digits.
                Dim mag = New BigInteger(Bytes(len - 1), isUnsigned:=True, isBigEndian:=False)
                Dim value = CDec(mag) / CDec(Math.Pow(10, scale))
                Return If(sign = 0, -value, value)
            Case &H28                                                        ' DATEN
                Dim len = Byte1()
                If len = 0 Then Return DBNull.Value
                Dim b = Bytes(3)
                Return SqlValues.FormatDate(New DateTime(1, 1, 1).AddDays(CInt(b(0)) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)))
            Case &H2A                                                        ' DATETIME2N
                Dim scale = Byte1()
                Dim len = Byte1()
                If len = 0 Then Return DBNull.Value
                Dim b = Bytes(len)
                Dim units As Long = 0
                For i = len - 4 To 0 Step -1
                    units = (units << 8) Or b(i)
                Next
                Dim days = CInt(b(len - 3)) Or (CInt(b(len - 2)) << 8) Or (CInt(b(len - 1)) << 16)
                Dim ticks = units * CLng(Math.Pow(10, 7 - scale))
                ' FormatDate rounds to datetime's 1/300 s steps. For example, 12:00:00.0015 is
                ' 43200001.5 ms; times 0.3 plus 0.5 gives 12960000.95, floored to 12960000 ticks,
                ' which reads back as 12:00:00.000, where SQL Server's datetime2 keeps .0015.
                Return SqlValues.FormatDate(New DateTime(1, 1, 1).AddDays(days).AddTicks(ticks))
            Case &HA7, &HAF, &HE7, &HEF                                      ' VARCHAR CHAR NVARCHAR NCHAR
                Dim maxLen = UInt16()
                Dim collation = Bytes(5)
                Dim raw = If(maxLen = &HFFFF, Plp(), Short16())
                If raw Is Nothing Then Return DBNull.Value
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(raw)
                Return SqlValues.CodePageOf(collation).GetString(raw)
            Case &HA5, &HAD                                                  ' VARBINARY BINARY
                Dim maxLen = UInt16()
                Dim raw = If(maxLen = &HFFFF, Plp(), Short16())
                If raw Is Nothing Then Return DBNull.Value
                Return raw
            Case &H23, &H63, &H22                                            ' TEXT NTEXT IMAGE
                Int32()
                Dim collation = If(type = &H22, Nothing, Bytes(5))
                Dim len = Int32()
                If len = -1 Then Return DBNull.Value
                Dim raw = Bytes(len)
                If type = &H22 Then Return raw
                If type = &H63 Then Return Encoding.Unicode.GetString(raw)
                Return SqlValues.CodePageOf(collation).GetString(raw)
            Case Else
                ' Types not listed, such as TIMEN, DATETIMEOFFSETN, XML, sql_variant or
                ' table-valued parameters, end here with NotSupportedException, where SQL Server
                ' accepts them.
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported by the stand-in")
        End Select
    End Function

    Private Function Short16() As Byte()
        Dim len = UInt16()
        If len = &HFFFF Then Return Nothing
        Return Bytes(len)
    End Function

    ' Partially length-prefixed value: total length, then chunks until a zero length.
    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(Bytes(8), 0)
        If total = UInt64.MaxValue Then Return Nothing
        Dim ms As New IO.MemoryStream
        Do
            Dim n = Int32()
            If n = 0 Then Exit Do
            ms.Write(_data, _pos, n)
            _pos += n
        Loop
        Return ms.ToArray()
    End Function

    Private Function DateValue(len As Integer) As Object
        Dim b = Bytes(len)
        If len = 4 Then
            Return SqlValues.FormatDate(SqlValues.BaseDate.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
        End If
        Return SqlValues.FormatDate(SqlValues.FromSqlDateTime(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4)))
    End Function

    Private Function MoneyValue(len As Integer) As Object
        Dim b = Bytes(len)
        Dim units As Long
        If len = 4 Then
            units = BitConverter.ToInt32(b, 0)
        Else
            units = (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)
        End If
        Return CDec(units) / 10000D
    End Function

End Class
