' Stand-in for ActiveReports (DataDynamics.ActiveReports): the report controls (Label, TextBox, Shape) and
' their border, written from BankPaider's reports. Each control draws itself onto a page of the document.
Imports System.ComponentModel
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    ''' <summary>
    ''' This stub has only three line styles, while the ActiveReports enumeration also has dotted,
    ''' double and thick styles.
    ''' </summary>
    Public Enum BorderLineStyle
        None
        Solid
        Dash
    End Enum

    Public Enum TextAlignment
        Left
        Center
        Right
    End Enum

    Public Enum VerticalTextAlignment
        Top
        Middle
        Bottom
    End Enum

    ''' <summary>
    ''' The ActiveReports ShapeType also has RoundRect, which this stub lacks.
    ''' </summary>
    Public Enum ShapeType
        Rectangle
        Ellipse
    End Enum

    Public Enum PictureAlignment
        TopLeft
        Center
    End Enum

    ''' <summary>
    ''' The ActiveReports SizeModes also has Zoom, which this stub lacks.
    ''' </summary>
    Public Enum SizeModes
        Clip
        Stretch
    End Enum

    ''' <summary>A control placed in a section; positions and sizes are in inches from the section's corner.</summary>
    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property Tag As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Adds what the control shows now to the page, its section's corner being at (x, y).</summary>
        Friend MustOverride Sub Render(ByVal page As Page, ByVal x As Single, ByVal y As Single, ByVal normal As Dictionary(Of String, String))
    End Class

    Public Class Border
        Public Property TopStyle As BorderLineStyle
        Public Property LeftStyle As BorderLineStyle
        Public Property RightStyle As BorderLineStyle
        Public Property BottomStyle As BorderLineStyle
        Public Property TopColor As Color = Color.Black
        Public Property LeftColor As Color = Color.Black
        Public Property RightColor As Color = Color.Black
        Public Property BottomColor As Color = Color.Black
    End Class

    ''' <summary>
    ''' A box of text. Its look is kept as CSS properties (the Style string); Font, Alignment and
    ''' VerticalAlignment read and write the same properties. What is not set comes from the report's
    ''' "Normal" style-sheet rule.
    ''' </summary>
    Public MustInherit Class TextControl
        Inherits ARControl

        Private ReadOnly mCss As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Property Text As String
        Public Property Border As New Border
        Public Property WordWrap As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean

        Public Property Style As String
            Get
                Dim parts As New List(Of String)
                For Each kv In mCss
                    parts.Add(kv.Key & ": " & kv.Value & "; ")
                Next
                Return String.Concat(parts)
            End Get
            Set(ByVal value As String)
                mCss.Clear()
                Css.Parse(value, mCss)
            End Set
        End Property

        Public Property Font As Font
            Get
                Dim st As FontStyle = If(Css.IsBold(mCss), FontStyle.Bold, FontStyle.Regular) Or If(Css.IsItalic(mCss), FontStyle.Italic, FontStyle.Regular)
                Return New Font(Css.FontName(mCss, "MS UI Gothic"), Css.FontSize(mCss, 10.0!), st)
            End Get
            Set(ByVal value As Font)
                mCss("font-family") = If(value.OriginalFontName, value.Name)
                mCss("font-size") = value.SizeInPoints.ToString(Globalization.CultureInfo.InvariantCulture) & "pt"
                mCss("font-weight") = If(value.Bold, "bold", "normal")
                mCss("font-style") = If(value.Italic, "italic", "normal")
            End Set
        End Property

        Public Property Alignment As TextAlignment
            Get
                Return Css.Align(mCss)
            End Get
            Set(ByVal value As TextAlignment)
                mCss("text-align") = value.ToString.ToLowerInvariant
            End Set
        End Property

        Public Property VerticalAlignment As VerticalTextAlignment
            Get
                Return Css.VAlign(mCss)
            End Get
            Set(ByVal value As VerticalTextAlignment)
                mCss("vertical-align") = value.ToString.ToLowerInvariant
            End Set
        End Property

        Friend Overrides Sub Render(ByVal page As Page, ByVal x As Single, ByVal y As Single, ByVal normal As Dictionary(Of String, String))
            Dim look As New Dictionary(Of String, String)(normal, StringComparer.OrdinalIgnoreCase)
            For Each kv In mCss
                look(kv.Key) = kv.Value
            Next
            Dim it As New PageItem With {
                .Kind = PageItemKind.Text, .Bounds = New RectangleF(x + Left, y + Top, Width, Height), .Text = Text,
                .FontName = Css.FontName(look, "MS UI Gothic"), .FontSize = Css.FontSize(look, 10.0!),
                .Bold = Css.IsBold(look), .Italic = Css.IsItalic(look), .Align = Css.Align(look), .VAlign = Css.VAlign(look),
                .ForeColor = Css.ColorOf(look, "color", Color.Black), .BackColor = Css.ColorOf(look, "background-color", Color.Empty),
                .WordWrap = WordWrap, .ControlName = Name}
            it.BorderStyles = New BorderLineStyle() {Border.TopStyle, Border.LeftStyle, Border.RightStyle, Border.BottomStyle}
            it.BorderColors = New Color() {Border.TopColor, Border.LeftColor, Border.RightColor, Border.BottomColor}
            page.Items.Add(it)
        End Sub
    End Class

    Public Class Label
        Inherits TextControl
        Public Property HyperLink As String
    End Class

    ''' <summary>
    ''' A text box shows Text. Setting Value (which the run does from the field named by DataField before
    ''' the section's Format event) also sets Text, formatted with OutputFormat.
    ''' </summary>
    Public Class TextBox
        Inherits TextControl

        Private mValue As Object
        Public Property DataField As String
        Public Property OutputFormat As String

        Public Property Value As Object
            Get
                Return mValue
            End Get
            Set(ByVal v As Object)
                mValue = v
                If v Is Nothing OrElse TypeOf v Is DBNull Then
                    Text = ""
                ElseIf Not String.IsNullOrEmpty(OutputFormat) AndAlso TypeOf v Is IFormattable AndAlso Not TypeOf v Is String Then
                    Text = Strings.Format(v, OutputFormat)
                Else
                    Text = v.ToString
                End If
            End Set
        End Property
    End Class

    Public Class Shape
        Inherits ARControl

        Public Property Style As ShapeType
        Public Property BackColor As Color

        Friend Overrides Sub Render(ByVal page As Page, ByVal x As Single, ByVal y As Single, ByVal normal As Dictionary(Of String, String))
            page.Items.Add(New PageItem With {
                .Kind = If(Style = ShapeType.Ellipse, PageItemKind.Ellipse, PageItemKind.Rectangle),
                .Bounds = New RectangleF(x + Left, y + Top, Width, Height), .BackColor = BackColor, .ForeColor = Color.Black, .ControlName = Name})
        End Sub
    End Class

    ''' <summary>Reads the CSS text of Style properties and style-sheet rules ("name: value; ...").</summary>
    Friend Module Css
        Friend Sub Parse(ByVal text As String, ByVal into As Dictionary(Of String, String))
            If text Is Nothing Then Return
            For Each part In text.Split(";"c)
                Dim i = part.IndexOf(":"c)
                If i > 0 Then into(part.Substring(0, i).Trim) = part.Substring(i + 1).Trim
            Next
        End Sub

        Private Function GetOr(ByVal css As Dictionary(Of String, String), ByVal key As String) As String
            Dim v As String = Nothing
            If css.TryGetValue(key, v) Then Return v.Trim.ToLowerInvariant
            Return ""
        End Function

        Friend Function FontName(ByVal css As Dictionary(Of String, String), ByVal dflt As String) As String
            Dim v As String = Nothing
            If css.TryGetValue("font-family", v) AndAlso v.Trim <> "" Then Return v.Trim.Trim(""""c, "'"c)
            Return dflt
        End Function

        Friend Function FontSize(ByVal css As Dictionary(Of String, String), ByVal dflt As Single) As Single
            Dim v = GetOr(css, "font-size").Replace("pt", "")
            Dim f As Single
            If Single.TryParse(v, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, f) AndAlso f > 0 Then Return f
            Return dflt
        End Function

        Friend Function IsBold(ByVal css As Dictionary(Of String, String)) As Boolean
            Return GetOr(css, "font-weight") = "bold"
        End Function

        Friend Function IsItalic(ByVal css As Dictionary(Of String, String)) As Boolean
            Return GetOr(css, "font-style") = "italic"
        End Function

        Friend Function Align(ByVal css As Dictionary(Of String, String)) As TextAlignment
            Select Case GetOr(css, "text-align")
                Case "center" : Return TextAlignment.Center
                Case "right" : Return TextAlignment.Right
                Case Else : Return TextAlignment.Left
            End Select
        End Function

        Friend Function VAlign(ByVal css As Dictionary(Of String, String)) As VerticalTextAlignment
            Select Case GetOr(css, "vertical-align")
                Case "middle" : Return VerticalTextAlignment.Middle
                Case "bottom" : Return VerticalTextAlignment.Bottom
                Case Else : Return VerticalTextAlignment.Top
            End Select
        End Function

        Friend Function ColorOf(ByVal css As Dictionary(Of String, String), ByVal key As String, ByVal dflt As Color) As Color
            Dim v = GetOr(css, key)
            If v = "" Then Return dflt
            Try
                Return ColorTranslator.FromHtml(v)
            Catch ex As Exception
                Return dflt
            End Try
        End Function
    End Module

End Namespace
