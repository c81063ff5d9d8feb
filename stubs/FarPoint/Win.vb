' Stand-in for FarPoint Spread for Windows Forms (namespace FarPoint.Win): borders, the combo box
' a combo cell edits with, and the small enums BankPaider sets. Written from BankPaider's calls.
Imports System.Drawing.Drawing2D

Namespace FarPoint.Win

    Public Enum VisualStyles
        Auto
        [On]
        Off
    End Enum

    Public Enum ButtonTextAlign
        TextRightPictLeft
        TextBottomPictTop
    End Enum

    ''' <summary>One side of a border. New ComplexBorderSide() is a thin black solid line.</summary>
    Public Class ComplexBorderSide
        Public Property Color As Color = Color.Black
        Public Property Width As Integer = 1
        Public Property DashStyle As DashStyle = DashStyle.Solid
        Public Property DashPattern As Single()
        Public Property CompoundArray As Single()

        Public Sub New()
        End Sub

        Public Sub New(ByVal color As Color, ByVal width As Integer, ByVal dashStyle As DashStyle, ByVal dashPattern As Single(), ByVal compoundArray As Single())
            Me.Color = color
            Me.Width = width
            Me.DashStyle = dashStyle
            Me.DashPattern = dashPattern
            Me.CompoundArray = compoundArray
        End Sub

        Friend Function MakePen() As Pen
            Dim p As New Pen(Color, Math.Max(1, Width))
            If DashStyle = DashStyle.Custom Then
                If DashPattern IsNot Nothing AndAlso DashPattern.Length > 0 Then p.DashPattern = DashPattern
            Else
                p.DashStyle = DashStyle
            End If
            Return p
        End Function
    End Class

    ''' <summary>A border given side by side; a side left Nothing draws nothing.</summary>
    Public Class ComplexBorder
        Public ReadOnly Property Left As ComplexBorderSide
        Public ReadOnly Property Top As ComplexBorderSide
        Public ReadOnly Property Right As ComplexBorderSide
        Public ReadOnly Property Bottom As ComplexBorderSide

        Public Sub New(ByVal left As ComplexBorderSide, ByVal top As ComplexBorderSide, ByVal right As ComplexBorderSide, ByVal bottom As ComplexBorderSide)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub

        ''' <summary>Draws the sides on the cell rectangle r (the lines lie on r's right and bottom edges).</summary>
        Friend Sub Paint(ByVal g As Graphics, ByVal r As Rectangle)
            DrawSide(g, Left, r.Left, r.Top, r.Left, r.Bottom - 1)
            DrawSide(g, Top, r.Left, r.Top, r.Right - 1, r.Top)
            DrawSide(g, Right, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1)
            DrawSide(g, Bottom, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
        End Sub

        Private Shared Sub DrawSide(ByVal g As Graphics, ByVal s As ComplexBorderSide, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
            If s Is Nothing OrElse s.Color.A = 0 Then Return
            Using p As Pen = s.MakePen()
                g.DrawLine(p, x1, y1, x2, y2)
            End Using
        End Sub
    End Class

    ''' <summary>The same line on all four sides.</summary>
    Public Class LineBorder
        Inherits ComplexBorder

        Public Sub New(ByVal color As Color, ByVal thickness As Integer)
            MyBase.New(New ComplexBorderSide(color, thickness, DashStyle.Solid, Nothing, Nothing),
                       New ComplexBorderSide(color, thickness, DashStyle.Solid, Nothing, Nothing),
                       New ComplexBorderSide(color, thickness, DashStyle.Solid, Nothing, Nothing),
                       New ComplexBorderSide(color, thickness, DashStyle.Solid, Nothing, Nothing))
        End Sub
    End Class

    ''' <summary>The combo box a combo cell is edited with; ItemData runs alongside Items.</summary>
    Public Class FpCombo
        Inherits ComboBox

        Public Property ItemData As String() = New String() {}
    End Class

End Namespace
