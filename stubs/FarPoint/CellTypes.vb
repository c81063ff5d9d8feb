' Stand-in for FarPoint Spread for Windows Forms (namespace FarPoint.Win.Spread.CellType): the cell
' types BankPaider puts on its sheets. Each turns a value into the text shown, turns edited text
' back into a value and paints a cell. Written from BankPaider's calls.
Imports System.Globalization

Namespace FarPoint.Win.Spread.CellType

    Public Enum EditorValue
        [String]
        Index
        ItemData
    End Enum

    Public Enum CharacterSet
        Ascii
        AllIME
    End Enum

    Public Enum DateTimeFormat
        ShortDate
        UserDefined
        JapanCalendar
    End Enum

    ''' <summary>What every cell type shares: format, parse and paint.</summary>
    <Serializable()> Public MustInherit Class BaseCellType

        ''' <summary>The text a value shows as.</summary>
        Friend Overridable Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>The value a typed text stands for.</summary>
        Friend Overridable Function Parse(ByVal text As String) As Object
            If String.IsNullOrEmpty(text) Then Return Nothing
            Return text
        End Function

        ''' <summary>True when the cell type forbids editing.</summary>
        Friend Overridable ReadOnly Property NoEdit As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>Where text goes when the appearance leaves it to the cell type.</summary>
        Friend Overridable Function DefaultAlignment(ByVal value As Object) As CellHorizontalAlignment
            Return CellHorizontalAlignment.Left
        End Function

        Public Overridable Sub PaintCell(ByVal g As Graphics, ByVal r As Rectangle, ByVal appearance As Appearance, ByVal value As Object, ByVal isSelected As Boolean, ByVal isLocked As Boolean, ByVal zoomFactor As Single)
            If appearance Is Nothing Then appearance = New Appearance()
            If appearance.BackColor.A > 0 Then
                Using b As New SolidBrush(appearance.BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            Dim text = Format(value)
            If text.Length = 0 Then Return
            Dim h = appearance.HorizontalAlignment
            If h = CellHorizontalAlignment.General Then h = DefaultAlignment(value)
            Dim flags = TextFormatFlags.NoPrefix Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
            Select Case h
                Case CellHorizontalAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                Case CellHorizontalAlignment.Right : flags = flags Or TextFormatFlags.Right
                Case Else : flags = flags Or TextFormatFlags.Left
            End Select
            Select Case appearance.VerticalAlignment
                Case CellVerticalAlignment.Top : flags = flags Or TextFormatFlags.Top
                Case CellVerticalAlignment.Bottom : flags = flags Or TextFormatFlags.Bottom
                Case Else : flags = flags Or TextFormatFlags.VerticalCenter
            End Select
            If text.Contains(vbLf) OrElse appearance.WordWrap Then flags = flags And Not TextFormatFlags.SingleLine Or TextFormatFlags.WordBreak
            Dim inner = Rectangle.Inflate(r, -2, 0)
            Dim fore = If(appearance.ForeColor.A > 0, appearance.ForeColor, SystemColors.WindowText)
            TextRenderer.DrawText(g, text, If(appearance.Font, Control.DefaultFont), inner, fore, flags)
        End Sub

        Friend Shared Function IsNumber(ByVal value As Object) As Boolean
            Return TypeOf value Is Double OrElse TypeOf value Is Decimal OrElse TypeOf value Is Integer OrElse
                   TypeOf value Is Long OrElse TypeOf value Is Short OrElse TypeOf value Is Single OrElse
                   TypeOf value Is Byte
        End Function

        ''' <summary>A number from a value or numeric text, or Nothing.</summary>
        Friend Shared Function ToNumber(ByVal value As Object) As Object
            If IsNumber(value) Then Return Convert.ToDouble(value)
            Dim s = TryCast(value, String)
            If s Is Nothing Then Return Nothing
            Dim d As Double
            If Double.TryParse(s.Trim().Replace(",", ""), NumberStyles.Float, CultureInfo.CurrentCulture, d) Then Return d
            Return Nothing
        End Function
    End Class

    ''' <summary>Shows a value as it is, or through FormatString when the value is a number.</summary>
    <Serializable()> Public Class GeneralCellType
        Inherits BaseCellType

        Public Property FormatString As String = ""

        Friend Overrides Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If Not String.IsNullOrEmpty(FormatString) Then
                If TypeOf value Is Date Then Return CDate(value).ToString(FormatString)
                Dim n = ToNumber(value)
                If n IsNot Nothing Then
                    If TypeOf value Is Decimal Then Return CDec(value).ToString(FormatString)
                    Return CDbl(n).ToString(FormatString)
                End If
            End If
            Return MyBase.Format(value)
        End Function

        Friend Overrides Function Parse(ByVal text As String) As Object
            If String.IsNullOrEmpty(text) Then Return Nothing
            Dim d As Double
            If Double.TryParse(text, NumberStyles.Float, CultureInfo.CurrentCulture, d) Then Return d
            Return text
        End Function

        Friend Overrides Function DefaultAlignment(ByVal value As Object) As CellHorizontalAlignment
            Return If(IsNumber(value), CellHorizontalAlignment.Right, CellHorizontalAlignment.Left)
        End Function
    End Class

    <Serializable()> Public Class TextCellType
        Inherits BaseCellType

        ''' <summary>The most characters the editor takes; 0 for no limit.</summary>
        Public Property MaxLength As Integer
        Public Property CharacterSet As CharacterSet = CharacterSet.Ascii
        Public Property [ReadOnly] As Boolean
        ''' <summary>When set, the text shows (and is edited) as this character repeated.</summary>
        Public Property PasswordChar As Char

        Friend Overrides ReadOnly Property NoEdit As Boolean
            Get
                Return [ReadOnly]
            End Get
        End Property

        Public Overrides Sub PaintCell(ByVal g As Graphics, ByVal r As Rectangle, ByVal appearance As Appearance, ByVal value As Object, ByVal isSelected As Boolean, ByVal isLocked As Boolean, ByVal zoomFactor As Single)
            If PasswordChar <> Nothing AndAlso value IsNot Nothing Then value = New String(PasswordChar, Format(value).Length)
            MyBase.PaintCell(g, r, appearance, value, isSelected, isLocked, zoomFactor)
        End Sub
    End Class

    ''' <summary>A number kept as Double, held within MinimumValue..MaximumValue and rounded to
    ''' DecimalPlaces (-1, the default, keeps every decimal).</summary>
    <Serializable()> Public Class NumberCellType
        Inherits BaseCellType

        Public Property DecimalPlaces As Integer = -1
        Public Property MinimumValue As Double = -99999999999999.0
        Public Property MaximumValue As Double = 99999999999999.0
        Public Property ShowSeparator As Boolean
        Public Property [ReadOnly] As Boolean

        Friend Overrides ReadOnly Property NoEdit As Boolean
            Get
                Return [ReadOnly]
            End Get
        End Property

        Friend Overrides Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim n = ToNumber(value)
            If n Is Nothing Then Return MyBase.Format(value)
            Dim d = CDbl(n)
            If DecimalPlaces >= 0 Then
                Return d.ToString(If(ShowSeparator, "N", "F") & DecimalPlaces.ToString(), CultureInfo.CurrentCulture)
            End If
            Return d.ToString(If(ShowSeparator, "#,##0.###############", "0.###############"), CultureInfo.CurrentCulture)
        End Function

        Friend Overrides Function Parse(ByVal text As String) As Object
            If text Is Nothing OrElse text.Trim().Length = 0 Then Return Nothing
            Dim n = ToNumber(text)
            If n Is Nothing Then Return Nothing
            Dim d = Math.Min(MaximumValue, Math.Max(MinimumValue, CDbl(n)))
            If DecimalPlaces >= 0 Then d = Math.Round(d, Math.Min(DecimalPlaces, 15), MidpointRounding.AwayFromZero)
            Return d
        End Function

        Friend Overrides Function DefaultAlignment(ByVal value As Object) As CellHorizontalAlignment
            Return CellHorizontalAlignment.Right
        End Function

        ''' <summary>Whether ch may be typed into the editor.</summary>
        Friend Function Accepts(ByVal ch As Char) As Boolean
            Return Char.IsDigit(ch) OrElse ch = "-"c OrElse ch = ","c OrElse
                   (ch = "."c AndAlso DecimalPlaces <> 0) OrElse Char.IsControl(ch)
        End Function
    End Class

    ''' <summary>A date and time, shown by DateTimeFormat (UserDefined and JapanCalendar use
    ''' UserDefinedFormat; JapanCalendar and a set Calendar format with that calendar).</summary>
    <Serializable()> Public Class DateTimeCellType
        Inherits BaseCellType

        Public Property DateTimeFormat As DateTimeFormat = DateTimeFormat.ShortDate
        Public Property UserDefinedFormat As String = ""
        Public Property Calendar As Calendar
        Public Property CalendarSurroundingDaysColor As Color
        Public Property DateDefault As Date
        Public Property TimeDefault As Date

        Private Function Culture() As CultureInfo
            Dim ci = CType(CultureInfo.CurrentCulture.Clone(), CultureInfo)
            Dim cal = Calendar
            If cal Is Nothing AndAlso DateTimeFormat = DateTimeFormat.JapanCalendar Then cal = New JapaneseCalendar()
            If cal IsNot Nothing AndAlso Not TypeOf cal Is GregorianCalendar Then
                Try
                    Dim ja = CType(New CultureInfo("ja-JP").Clone(), CultureInfo)
                    ja.DateTimeFormat.Calendar = cal
                    ci = ja
                Catch ex As Exception
                    ' the calendar is not available here; the current culture's is used
                End Try
            End If
            Return ci
        End Function

        Private Function Pattern() As String
            If DateTimeFormat <> DateTimeFormat.ShortDate AndAlso Not String.IsNullOrEmpty(UserDefinedFormat) Then Return UserDefinedFormat
            Return "d"
        End Function

        Friend Overrides Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim d As Date
            If TypeOf value Is Date Then
                d = CDate(value)
            ElseIf Not (TypeOf value Is String AndAlso Date.TryParse(CStr(value), d)) Then
                Return MyBase.Format(value)
            End If
            Try
                Return d.ToString(Pattern(), Culture())
            Catch ex As Exception
                Return d.ToString(Pattern())
            End Try
        End Function

        Friend Overrides Function Parse(ByVal text As String) As Object
            If text Is Nothing OrElse text.Trim().Length = 0 Then Return Nothing
            Dim d As Date
            Dim ci = Culture()
            If Date.TryParseExact(text.Trim(), Pattern(), ci, DateTimeStyles.None, d) Then Return d
            If Date.TryParse(text.Trim(), ci, DateTimeStyles.None, d) Then Return d
            If Date.TryParse(text.Trim(), d) Then Return d
            Return Nothing
        End Function
    End Class

    ''' <summary>A list to choose from. EditorValue says what the cell keeps: the item text, its
    ''' index, or its ItemData entry.</summary>
    <Serializable()> Public Class ComboBoxCellType
        Inherits BaseCellType

        Public Property Items As String() = New String() {}
        Public Property ItemData As String() = New String() {}
        Public Property EditorValue As EditorValue = EditorValue.String
        Public Property Editable As Boolean
        ''' <summary>The most characters an editable combo takes; 0 for no limit.</summary>
        Public Property MaxLength As Integer
        ''' <summary>Width of the drop-down list; 0 for the cell's width.</summary>
        Public Property ListWidth As Integer

        Public Sub Clear()
            Items = New String() {}
            ItemData = New String() {}
        End Sub

        ''' <summary>The list index a value stands for, or -1.</summary>
        Friend Function IndexOfValue(ByVal value As Object) As Integer
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse Items Is Nothing Then Return -1
            Select Case EditorValue
                Case EditorValue.Index
                    If BaseCellType.IsNumber(value) Then
                        Dim i = Convert.ToInt32(value)
                        If i >= 0 AndAlso i < Items.Length Then Return i
                    End If
                    Return -1
                Case EditorValue.ItemData
                    If ItemData Is Nothing Then Return -1
                    Dim s = Convert.ToString(value)
                    For i = 0 To Math.Min(ItemData.Length, Items.Length) - 1
                        If ItemData(i) = s Then Return i
                    Next
                    Dim n = ToNumber(value)
                    If n IsNot Nothing Then
                        For i = 0 To Math.Min(ItemData.Length, Items.Length) - 1
                            Dim m = ToNumber(ItemData(i))
                            If m IsNot Nothing AndAlso CDbl(m) = CDbl(n) Then Return i
                        Next
                    End If
                    Return -1
                Case Else
                    Return Array.IndexOf(Items, Convert.ToString(value))
            End Select
        End Function

        ''' <summary>The value the item at index stands for.</summary>
        Friend Function ValueOfIndex(ByVal index As Integer) As Object
            If index < 0 OrElse Items Is Nothing OrElse index >= Items.Length Then Return Nothing
            Select Case EditorValue
                Case EditorValue.Index : Return index
                Case EditorValue.ItemData : Return If(ItemData IsNot Nothing AndAlso index < ItemData.Length, ItemData(index), Nothing)
                Case Else : Return Items(index)
            End Select
        End Function

        Friend Overrides Function Format(ByVal value As Object) As String
            Dim i = IndexOfValue(value)
            If i >= 0 Then Return Items(i)
            Return MyBase.Format(value)
        End Function

        Friend Overrides Function Parse(ByVal text As String) As Object
            If String.IsNullOrEmpty(text) Then Return Nothing
            Dim i = If(Items Is Nothing, -1, Array.IndexOf(Items, text))
            If i >= 0 Then Return ValueOfIndex(i)
            ' Text that is not in the list is kept as typed (an editable combo) or dropped.
            If EditorValue = EditorValue.String OrElse Editable Then Return text
            Return Nothing
        End Function
    End Class

    ''' <summary>A check box holding True or False; a click toggles it.</summary>
    <Serializable()> Public Class CheckBoxCellType
        Inherits BaseCellType

        Public Property TextAlign As ButtonTextAlign = ButtonTextAlign.TextRightPictLeft

        Friend Shared Function IsChecked(ByVal value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            If TypeOf value Is Boolean Then Return CBool(value)
            If IsNumber(value) Then Return Convert.ToDouble(value) <> 0
            Dim s = Convert.ToString(value).Trim()
            Return String.Equals(s, "True", StringComparison.OrdinalIgnoreCase) OrElse s = "1"
        End Function

        Friend Overrides Function Format(ByVal value As Object) As String
            Return If(IsChecked(value), "True", "False")
        End Function

        Friend Overrides Function Parse(ByVal text As String) As Object
            Return IsChecked(text)
        End Function

        ''' <summary>
        ''' Only the box is drawn here, centred in the cell, and TextAlign is never read, whereas
        ''' FarPoint's check box cell can also show caption text placed beside the box as TextAlign
        ''' sets.
        ''' </summary>
        Public Overrides Sub PaintCell(ByVal g As Graphics, ByVal r As Rectangle, ByVal appearance As Appearance, ByVal value As Object, ByVal isSelected As Boolean, ByVal isLocked As Boolean, ByVal zoomFactor As Single)
            If appearance IsNot Nothing AndAlso appearance.BackColor.A > 0 Then
                Using b As New SolidBrush(appearance.BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            Dim size = Math.Max(6, Math.Min(13, Math.Min(r.Width, r.Height) - 4))
            Dim box As New Rectangle(r.Left + (r.Width - size) \ 2, r.Top + (r.Height - size) \ 2, size, size)
            Dim state = If(IsChecked(value), ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat
            If isLocked Then state = state Or ButtonState.Inactive
            ControlPaint.DrawCheckBox(g, box, state)
        End Sub
    End Class

End Namespace
