' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors): GcDate, a TextBox holding a DateTime
' Value (Nothing when empty). While it is edited the box shows the value through Fields (e.g.
' 平成20年11月01日), otherwise through DisplayFields (e.g. 平成20年11月01日土), in the Japanese
' calendar of the ja-JP culture. Typed text is read back into Value when the box is left or
' validated: an era name or letter (平成, H, R...) and the numbers of the fields, or a Gregorian
' date such as 2008/11/01 or 20081101. Text that is no date leaves the old value.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports GrapeCity.Win.Editors.Fields

Namespace GrapeCity.Win.Editors

    Public Class GcDate
        Inherits TextBox
        Implements ISupportInitialize, IShortcutTarget

        Private _value As Date?
        Private _internal As Boolean    ' the box itself is rewriting its text
        Private _dirty As Boolean       ' typed text not yet read into Value
        Private _editing As Boolean     ' between Enter and Leave
        Private _modified As Boolean
        Private ReadOnly _fields As New DateFieldCollection()
        Private ReadOnly _displayFields As DateDisplayFieldCollection
        Private ReadOnly _sideButtons As SideButtonCollection

        Public Event ValueChanged As EventHandler

        Public Sub New()
            _displayFields = New DateDisplayFieldCollection(Me)
            _sideButtons = New SideButtonCollection(Me)
            ConvertValueBindings(Me, Function(v) CType(Convert.ToDateTime(v), Date?))
            FollowRow(Me, Sub() Return)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        <Bindable(True)>
        Public Property Value() As Date?
            Get
                Commit()
                Return _value
            End Get
            Set(ByVal value As Date?)
                _dirty = False
                SetValue(value)
                _modified = False
            End Set
        End Property

        ' The value as the number yyyyMMddHHmmss; 0 when empty. Setting 0 empties the box, and
        ' yyyyMMdd or yyyyMMddHHmmss numbers set the date.
        Public Property Number() As Long
            Get
                Dim v = Value
                If Not v.HasValue Then Return 0
                Return CLng(v.Value.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture))
            End Get
            Set(ByVal value As Long)
                Dim d As Date
                If value = 0 Then
                    Me.Value = Nothing
                ElseIf Date.TryParseExact(value.ToString(), New String() {"yyyyMMddHHmmss", "yyyyMMdd"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then
                    Me.Value = d
                End If
            End Set
        End Property

        Public Property RecommendedValue() As Date?

        ' Text set by code is read as a date, the same way typed text is.
        Public Overrides Property Text() As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If _sideButtons Is Nothing Then ' still in the base constructor
                    MyBase.Text = value
                    Return
                End If
                Dim ok As Boolean
                Dim d = Parse(value, ok)
                _dirty = False
                SetValue(If(ok, d, Nothing))
                _modified = False
            End Set
        End Property

        Public Shadows Property Modified() As Boolean
            Get
                Return _modified
            End Get
            Set(ByVal value As Boolean)
                _modified = value
            End Set
        End Property

        Public ReadOnly Property Fields() As DateFieldCollection
            Get
                Return _fields
            End Get
        End Property

        Public ReadOnly Property DisplayFields() As DateDisplayFieldCollection
            Get
                Return _displayFields
            End Get
        End Property

        Public ReadOnly Property SideButtons() As SideButtonCollection
            Get
                Return _sideButtons
            End Get
        End Property

        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Private Sub SetValue(ByVal v As Date?)
            Dim changed = Not Nullable.Equals(_value, v)
            _value = v
            ShowText()
            If changed Then OnValueChanged(EventArgs.Empty)
        End Sub

        Private Sub ShowText()
            Dim sb As New System.Text.StringBuilder()
            If _value.HasValue Then
                If _editing OrElse _displayFields.Count = 0 Then
                    For Each f In _fields
                        sb.Append(f.Render(_value.Value))
                    Next
                    If _fields.Count = 0 Then sb.Append(_value.Value.ToString("d"))
                Else
                    For Each f In _displayFields
                        sb.Append(f.Render(_value.Value))
                    Next
                End If
            End If
            _internal = True
            Try
                MyBase.Text = sb.ToString()
            Finally
                _internal = False
            End Try
        End Sub

        ' Reads typed text into Value; the text itself is redrawn when the box is left.
        Private Sub Commit()
            If Not _dirty Then Return
            _dirty = False
            Dim ok As Boolean
            Dim v = Parse(MyBase.Text, ok)
            If ok AndAlso Not Nullable.Equals(_value, v) Then
                _value = v
                OnValueChanged(EventArgs.Empty)
            End If
        End Sub

        ' The parts the fields edit, in their order (era and literals aside).
        Private Function NumberParts() As List(Of DatePart)
            Dim parts As New List(Of DatePart)
            If _fields.Count > 0 Then
                For Each f In _fields
                    parts.Add(f.Part)
                Next
            Else
                For Each f In _displayFields
                    parts.Add(f.Part)
                Next
            End If
            parts.RemoveAll(Function(p) p = DatePart.Literal OrElse p = DatePart.Era OrElse p = DatePart.Weekday)
            If parts.Count = 0 Then parts.AddRange(New DatePart() {DatePart.Year, DatePart.Month, DatePart.Day})
            Return parts
        End Function

        Private Function Parse(ByVal text As String, ByRef ok As Boolean) As Date?
            ok = True
            If text Is Nothing Then Return Nothing
            Dim sb As New System.Text.StringBuilder()
            For Each c In text
                If c >= "０"c AndAlso c <= "９"c Then c = ChrW(AscW(c) - AscW("０"c) + AscW("0"c))
                If c >= "Ａ"c AndAlso c <= "Ｚ"c Then c = ChrW(AscW(c) - AscW("Ａ"c) + AscW("A"c))
                If c >= "ａ"c AndAlso c <= "ｚ"c Then c = ChrW(AscW(c) - AscW("ａ"c) + AscW("a"c))
                sb.Append(c)
            Next
            Dim s = sb.ToString().Trim()
            If s = "" Then Return Nothing
            ok = False
            Dim parts = NumberParts()
            Dim eraLength = 0
            Dim era = DateText.FindEra(s, eraLength)
            If era > 0 Then s = s.Substring(eraLength)
            Dim nums As New List(Of String)
            For Each m As Match In Regex.Matches(s, "[0-9]+")
                nums.Add(m.Value)
            Next
            If nums.Count = 0 Then Return Nothing
            Dim gregorian = era < 0 AndAlso (Not parts.Contains(DatePart.EraYear) OrElse nums(0).Length = 4 OrElse (nums.Count = 1 AndAlso nums(0).Length = 8))
            ' One run of digits is cut into the parts: 2 digits each, 4 for a Gregorian year.
            If nums.Count = 1 AndAlso parts.Count > 1 Then
                Dim run = nums(0)
                nums.Clear()
                For Each p In parts
                    Dim w = If((p = DatePart.Year OrElse p = DatePart.EraYear) AndAlso gregorian, 4, 2)
                    If run.Length < w Then Exit For
                    nums.Add(run.Substring(0, w))
                    run = run.Substring(w)
                Next
                If run <> "" Then Return Nothing
            End If
            If nums.Count > parts.Count Then Return Nothing
            Dim basis = If(_value, New Date(1900, 1, 1))
            If parts.Contains(DatePart.Year) OrElse parts.Contains(DatePart.EraYear) OrElse parts.Contains(DatePart.Day) Then
                basis = If(_value, Date.Today).Date
            End If
            Dim year = basis.Year, month = basis.Month, day = basis.Day, hour = 0, minute = 0
            Dim eraYear = -1
            If Not parts.Contains(DatePart.Hour) Then hour = 0 Else hour = basis.Hour
            If parts.Contains(DatePart.Minute) Then minute = basis.Minute
            Try
                For i = 0 To nums.Count - 1
                    Dim n = Integer.Parse(nums(i))
                    Select Case parts(i)
                        Case DatePart.Year, DatePart.EraYear
                            If gregorian Then year = n Else eraYear = n
                        Case DatePart.Month
                            month = n
                        Case DatePart.Day
                            day = n
                        Case DatePart.Hour
                            hour = n
                        Case DatePart.Minute
                            minute = n
                    End Select
                Next
                Dim d As Date
                If eraYear >= 0 Then
                    If era < 0 Then era = DateText.Calendar.GetEra(If(_value, Date.Today))
                    d = DateText.Calendar.ToDateTime(eraYear, month, day, hour, minute, 0, 0, era)
                Else
                    If year < 100 Then year += 2000
                    d = New Date(year, month, day, hour, minute, 0)
                End If
                ok = True
                Return d
            Catch ex As ArgumentException
                Return Nothing
            Catch ex As FormatException
                Return Nothing
            Catch ex As OverflowException
                Return Nothing
            End Try
        End Function

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _internal Then
                _dirty = True
                _modified = True
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            Commit()
            _editing = True
            ShowText()
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            Commit()
            MyBase.OnLeave(e)
            _editing = False
            If Not _dirty Then ShowText()
        End Sub

        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            Commit()
            MyBase.OnValidating(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowText()
        End Sub

        ' The current date and time, cut to the parts the fields show.
        Private Function NowForFields() As Date
            Dim n = Date.Now
            Dim parts = NumberParts()
            If Not parts.Contains(DatePart.Hour) Then Return n.Date
            Return New Date(n.Year, n.Month, n.Day, n.Hour, If(parts.Contains(DatePart.Minute), n.Minute, 0), 0)
        End Function

        Private Function DoShortcut(ByVal action As String) As Boolean Implements IShortcutTarget.DoShortcut
            If [ReadOnly] Then Return False
            Select Case action
                Case "ShortcutClear"
                    SetValue(Nothing)
                Case "SetNow"
                    SetValue(NowForFields())
                Case "ApplyRecommendedValue"
                    SetValue(If(RecommendedValue, NowForFields()))
                Case Else
                    Return False
            End Select
            _dirty = False
            _modified = True
            Return True
        End Function
    End Class

End Namespace
