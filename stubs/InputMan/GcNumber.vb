' Stand-in for GrapeCity InputMan (GrapeCity.Win.Editors): GcNumber, a TextBox holding a Decimal
' Value (Nothing when empty). While it is edited the box shows the number through Fields; otherwise
' through DisplayFields when the designer gave any. Typed text is read back into Value when the box
' is left or validated, kept within the digits Fields allows.
Imports System.ComponentModel
Imports GrapeCity.Win.Editors.Fields

Namespace GrapeCity.Win.Editors

    Public Class GcNumber
        Inherits TextBox
        Implements ISupportInitialize, IShortcutTarget

        Private _value As Decimal?
        Private _internal As Boolean    ' the box itself is rewriting its text
        Private _dirty As Boolean       ' typed text not yet read into Value
        Private _editing As Boolean     ' between Enter and Leave
        Private _modified As Boolean
        Private _filling As Boolean     ' a binding is setting Value or Text from the data source
        Private _alignment As System.Drawing.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Private ReadOnly _fields As New NumberFieldCollection()
        Private ReadOnly _displayFields As New NumberDisplayFieldCollection()
        Private ReadOnly _sideButtons As SideButtonCollection

        Public Event ValueChanged As EventHandler

        Public Sub New()
            _sideButtons = New SideButtonCollection(Me)
            TextAlign = HorizontalAlignment.Right
            ConvertValueBindings(Me, Function(v) CType(Convert.ToDecimal(v), Decimal?))
            FollowRow(Me, Sub() _filling = True)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        <Bindable(True)>
        Public Property Value() As Decimal?
            Get
                Commit()
                Return _value
            End Get
            Set(ByVal value As Decimal?)
                _dirty = False
                SetValue(value)
                _modified = False
            End Set
        End Property

        ' Text set by code is read as a number, the same way typed text is.
        Public Overrides Property Text() As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If _sideButtons Is Nothing Then ' still in the base constructor
                    MyBase.Text = value
                    Return
                End If
                _dirty = False
                SetValue(Parse(value))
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

        Public ReadOnly Property Fields() As NumberFieldCollection
            Get
                Return _fields
            End Get
        End Property

        Public ReadOnly Property DisplayFields() As NumberDisplayFieldCollection
            Get
                Return _displayFields
            End Get
        End Property

        Public Property ContentAlignment() As System.Drawing.ContentAlignment
            Get
                Return _alignment
            End Get
            Set(ByVal value As System.Drawing.ContentAlignment)
                _alignment = value
                TextAlign = ToHorizontal(value)
            End Set
        End Property

        ''' <summary>
        ''' The flag is only stored in this stub and no tip is ever shown, whereas InputMan shows a
        ''' tip with the text when it does not fit in the box.
        ''' </summary>
        Public Property ShowOverflowTip() As Boolean

        Public ReadOnly Property SideButtons() As SideButtonCollection
            Get
                Return _sideButtons
            End Get
        End Property

        Public Shadows Sub Clear()
            Value = Nothing
        End Sub

        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Private Sub SetValue(ByVal v As Decimal?)
            Dim changed = Not Nullable.Equals(_value, v)
            _value = v
            ShowText()
            If changed Then OnValueChanged(EventArgs.Empty)
            WriteBack(Me, changed, _filling, "Value", "Text")
        End Sub

        Private Sub ShowText()
            Dim s As String = ""
            If _value.HasValue Then
                If _editing OrElse _displayFields.Count = 0 Then
                    s = _fields.Format(_value.Value)
                Else
                    s = _displayFields.Format(_value.Value)
                End If
            End If
            _internal = True
            Try
                MyBase.Text = s
            Finally
                _internal = False
            End Try
        End Sub

        ' Reads typed text into Value; the text itself is redrawn when the box is left.
        Private Sub Commit()
            If Not _dirty Then Return
            _dirty = False
            Dim v = Parse(MyBase.Text)
            If Not Nullable.Equals(_value, v) Then
                _value = v
                OnValueChanged(EventArgs.Empty)
            End If
        End Sub

        ' Digits, a minus sign and one decimal point are read; anything else (separators, the
        ' sign patterns) is skipped. A minus counts only when Fields shows negatives apart from
        ' positives. The result is kept within the digits Fields allows.
        Private Function Parse(ByVal s As String) As Decimal?
            If s Is Nothing Then Return Nothing
            Dim sb As New System.Text.StringBuilder()
            Dim neg = False
            Dim point = False
            For Each c In s
                If c >= "０"c AndAlso c <= "９"c Then c = ChrW(AscW(c) - AscW("０"c) + AscW("0"c))
                If Char.IsDigit(c) AndAlso c <= "9"c Then
                    sb.Append(c)
                ElseIf (c = "-"c OrElse c = "－"c OrElse c = "▲"c) AndAlso _fields.SignPrefix.NegativePattern & _fields.SignSuffix.NegativePattern <> _fields.SignPrefix.PositivePattern & _fields.SignSuffix.PositivePattern Then
                    neg = True
                ElseIf (c = "."c OrElse c = "．"c) AndAlso Not point AndAlso _fields.DecimalPart.MaxDigits > 0 Then
                    point = True
                    sb.Append("."c)
                End If
            Next
            Dim t = sb.ToString()
            If t.Replace(".", "") = "" Then Return Nothing
            Dim v As Decimal
            If Not Decimal.TryParse(t, Globalization.NumberStyles.AllowDecimalPoint, Globalization.CultureInfo.InvariantCulture, v) Then Return _value
            v = Math.Round(v, Math.Min(28, Math.Max(0, _fields.DecimalPart.MaxDigits)), MidpointRounding.AwayFromZero)
            Dim maxInt = _fields.IntegerPart.MaxDigits
            If maxInt > 0 AndAlso maxInt < 28 Then
                Dim limit = CDec(10 ^ maxInt) - 1D
                If v > limit Then v = limit
            End If
            Return If(neg, -v, v)
        End Function

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _internal Then
                _dirty = True
                _modified = True
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim c = e.KeyChar
            If Not [ReadOnly] AndAlso Not Char.IsControl(c) AndAlso Not Char.IsDigit(c) AndAlso "-.,－．".IndexOf(c) < 0 Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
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

        Private Function DoShortcut(ByVal action As String) As Boolean Implements IShortcutTarget.DoShortcut
            If [ReadOnly] Then Return False
            Select Case action
                Case "ShortcutClear"
                    SetValue(Nothing)
                Case "SetZero"
                    SetValue(0D)
                Case Else
                    Return False
            End Select
            _dirty = False
            _modified = True
            Return True
        End Function
    End Class

End Namespace
