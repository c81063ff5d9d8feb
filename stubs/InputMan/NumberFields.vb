' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors.Fields): the edit and display fields of
' GcNumber, written from BankPaider's designers. They hold settings; GcNumber renders them.
Namespace GrapeCity.Win.Editors.Fields

    Public Class NumberIntegerPartField
        Public Property MaxDigits() As Integer = 10
        Public Property MinDigits() As Integer = 1
        Public Property GroupSizes() As Integer() = New Integer() {3}
        Public Property GroupSeparator() As Char = ","c
    End Class

    Public Class NumberDecimalPartField
        Public Property MaxDigits() As Integer = 2
        Public Property MinDigits() As Integer = 0
    End Class

    Public Class NumberSignField
        Public Property NegativePattern() As String = ""
        Public Property PositivePattern() As String = ""
    End Class

    ' GcNumber.Fields: how the number is shown while it is edited.
    Public Class NumberFieldCollection
        Private ReadOnly _integerPart As New NumberIntegerPartField()
        Private ReadOnly _decimalPart As New NumberDecimalPartField()
        Private ReadOnly _signPrefix As New NumberSignField() With {.NegativePattern = "-"}
        Private ReadOnly _signSuffix As New NumberSignField()

        Public ReadOnly Property IntegerPart() As NumberIntegerPartField
            Get
                Return _integerPart
            End Get
        End Property

        Public ReadOnly Property DecimalPart() As NumberDecimalPartField
            Get
                Return _decimalPart
            End Get
        End Property

        Public ReadOnly Property SignPrefix() As NumberSignField
            Get
                Return _signPrefix
            End Get
        End Property

        Public ReadOnly Property SignSuffix() As NumberSignField
            Get
                Return _signSuffix
            End Get
        End Property

        Friend Function Format(ByVal v As Decimal) As String
            Dim neg = v < 0
            Dim a = Math.Round(Math.Abs(v), Math.Min(28, Math.Max(0, _decimalPart.MaxDigits)), MidpointRounding.AwayFromZero)
            Dim s = If(neg, _signPrefix.NegativePattern, _signPrefix.PositivePattern)
            s &= NumberText.IntegerText(a, _integerPart.MinDigits, _integerPart.GroupSizes, _integerPart.GroupSeparator)
            s &= NumberText.DecimalText(a, _decimalPart.MinDigits, _decimalPart.MaxDigits)
            Return s & If(neg, _signSuffix.NegativePattern, _signSuffix.PositivePattern)
        End Function
    End Class

    ' GcNumber.DisplayFields: how the number is shown while the box is not being edited.
    Public MustInherit Class NumberDisplayField
        Friend MustOverride Function Render(ByVal v As Decimal) As String
    End Class

    Public Class NumberSignDisplayField
        Inherits NumberDisplayField

        Public Property NegativePattern() As String = "-"
        Public Property PositivePattern() As String = ""

        Friend Overrides Function Render(ByVal v As Decimal) As String
            Return If(v < 0, NegativePattern, PositivePattern)
        End Function
    End Class

    Public Class NumberIntegerPartDisplayField
        Inherits NumberDisplayField

        Public Property MinDigits() As Integer = 1
        Public Property GroupSizes() As Integer() = New Integer() {3}
        Public Property GroupSeparator() As Char = ","c

        Friend Overrides Function Render(ByVal v As Decimal) As String
            Return NumberText.IntegerText(Math.Round(Math.Abs(v), 0, MidpointRounding.AwayFromZero), MinDigits, GroupSizes, GroupSeparator)
        End Function
    End Class

    Public Class NumberDisplayFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of NumberDisplayField)

        Public Sub AddRange(ByVal fields As NumberDisplayField())
            For Each f In fields
                Add(f)
            Next
        End Sub

        Friend Function Format(ByVal v As Decimal) As String
            Dim sb As New System.Text.StringBuilder()
            For Each f In Me
                sb.Append(f.Render(v))
            Next
            Return sb.ToString()
        End Function
    End Class

    Friend Module NumberText

        ' The integer digits of a (a >= 0), padded to minDigits (0 shows nothing for zero) and
        ' grouped from the right: sizes {3, 3, 0} makes two groups of three, {3} repeats, {0} none.
        Friend Function IntegerText(ByVal a As Decimal, ByVal minDigits As Integer, ByVal sizes As Integer(), ByVal sep As Char) As String
            Dim digits = Decimal.Truncate(a).ToString("0", Globalization.CultureInfo.InvariantCulture)
            If digits = "0" Then digits = ""
            If digits.Length < minDigits Then digits = digits.PadLeft(minDigits, "0"c)
            If sizes Is Nothing OrElse sizes.Length = 0 OrElse sep = ChrW(0) Then Return digits
            Dim parts As New List(Of String)
            Dim rest = digits
            Dim i = 0
            Do
                Dim size = sizes(Math.Min(i, sizes.Length - 1))
                If size <= 0 OrElse rest.Length <= size Then Exit Do
                parts.Insert(0, rest.Substring(rest.Length - size))
                rest = rest.Substring(0, rest.Length - size)
                i += 1
            Loop
            parts.Insert(0, rest)
            Return String.Join(sep.ToString(), parts.ToArray())
        End Function

        ' "." and the fraction digits of a, at most maxDigits and at least minDigits of them.
        Friend Function DecimalText(ByVal a As Decimal, ByVal minDigits As Integer, ByVal maxDigits As Integer) As String
            If maxDigits <= 0 Then Return ""
            Dim f = a - Decimal.Truncate(a)
            Dim s = f.ToString("0." & New String("#"c, maxDigits), Globalization.CultureInfo.InvariantCulture)
            Dim frac = If(s.Contains("."), s.Substring(s.IndexOf("."c) + 1), "")
            If frac.Length < minDigits Then frac = frac.PadRight(minDigits, "0"c)
            Return If(frac.Length = 0, "", "." & frac)
        End Function

    End Module

End Namespace
