' Stand-in for ActiveReports (DataDynamics.ActiveReports.Document): the document of pages a report run
' produces, each page a list of what was put on it (text boxes, shapes, the watermark), in inches. Pages
' are drawn with System.Drawing; Print is a printer stand-in that writes each page as a PNG file.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System.IO
Imports System.Linq

Namespace DataDynamics.ActiveReports.Document

    Public Enum PageOrientation
        [Default]
        Portrait
        Landscape
    End Enum

    Public Enum PageItemKind
        Text
        Rectangle
        Ellipse
        Image
    End Enum

    ''' <summary>One thing on a page; Bounds is in inches from the paper's top-left corner.</summary>
    Public Class PageItem
        Public Kind As PageItemKind
        Public Bounds As RectangleF
        Public ControlName As String
        Public Text As String
        Public FontName As String
        Public FontSize As Single
        Public Bold As Boolean
        Public Italic As Boolean
        Public Align As TextAlignment
        Public VAlign As VerticalTextAlignment
        Public WordWrap As Boolean
        Public ForeColor As Color
        Public BackColor As Color
        ''' <summary>Top, left, right, bottom.</summary>
        Public BorderStyles As BorderLineStyle()
        Public BorderColors As Color()
        Public Image As Image

        Public Overrides Function ToString() As String
            Return String.Format(Globalization.CultureInfo.InvariantCulture, "{0} {1} @({2:0.00},{3:0.00} {4:0.00}x{5:0.00}in) {6}",
                                 Kind, ControlName, Bounds.X, Bounds.Y, Bounds.Width, Bounds.Height, Text)
        End Function
    End Class

    Public Class Page
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Public ReadOnly Property Items As New List(Of PageItem)

        Public Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        ''' <summary>The page drawn at dpi dots per inch on white.</summary>
        Public Function ToBitmap(ByVal dpi As Single) As Bitmap
            Dim bmp As New Bitmap(CInt(Math.Ceiling(Width * dpi)), CInt(Math.Ceiling(Height * dpi)))
            bmp.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                Draw(g, dpi)
            End Using
            Return bmp
        End Function

        ''' <summary>Draws the page in pixels, dpi pixels to the inch, from the graphics' origin.</summary>
        Public Sub Draw(ByVal g As Graphics, ByVal dpi As Single)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = TextRenderingHint.AntiAlias
            For Each it In Items
                Dim r As New RectangleF(it.Bounds.X * dpi, it.Bounds.Y * dpi, it.Bounds.Width * dpi, it.Bounds.Height * dpi)
                Select Case it.Kind
                    Case PageItemKind.Image
                        g.DrawImage(it.Image, r)
                    Case PageItemKind.Rectangle, PageItemKind.Ellipse
                        Using pen As New Pen(it.ForeColor, Math.Max(1.0!, dpi / 96))
                            If it.Kind = PageItemKind.Ellipse Then
                                If Visible(it.BackColor) Then g.FillEllipse(New SolidBrush(it.BackColor), r)
                                g.DrawEllipse(pen, r)
                            Else
                                If Visible(it.BackColor) Then g.FillRectangle(New SolidBrush(it.BackColor), r)
                                g.DrawRectangle(pen, r.X, r.Y, r.Width, r.Height)
                            End If
                        End Using
                    Case PageItemKind.Text
                        DrawText(g, it, r, dpi)
                End Select
            Next
        End Sub

        Private Shared Function Visible(ByVal c As Color) As Boolean
            Return Not c.IsEmpty AndAlso c.A <> 0
        End Function

        Private Shared Sub DrawText(ByVal g As Graphics, ByVal it As PageItem, ByVal r As RectangleF, ByVal dpi As Single)
            If Visible(it.BackColor) Then
                Using b As New SolidBrush(it.BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            If Not String.IsNullOrEmpty(it.Text) Then
                Dim st = If(it.Bold, FontStyle.Bold, FontStyle.Regular) Or If(it.Italic, FontStyle.Italic, FontStyle.Regular)
                Using f As New Font(Fonts.Resolve(it.FontName), it.FontSize * dpi / 72, st, GraphicsUnit.Pixel),
                      sf As New StringFormat, b As New SolidBrush(it.ForeColor)
                    sf.Alignment = If(it.Align = TextAlignment.Center, StringAlignment.Center, If(it.Align = TextAlignment.Right, StringAlignment.Far, StringAlignment.Near))
                    sf.LineAlignment = If(it.VAlign = VerticalTextAlignment.Middle, StringAlignment.Center, If(it.VAlign = VerticalTextAlignment.Bottom, StringAlignment.Far, StringAlignment.Near))
                    If Not it.WordWrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                    Dim pad = dpi * 0.02!
                    Dim inner As New RectangleF(r.X + pad, r.Y, Math.Max(1, r.Width - 2 * pad), r.Height)
                    Dim clip = g.Clip
                    g.SetClip(r)
                    g.DrawString(it.Text, f, b, inner, sf)
                    g.Clip = clip
                End Using
            End If
            If it.BorderStyles Is Nothing Then Return
            Dim pts = {New PointF(r.Left, r.Top), New PointF(r.Right, r.Top), New PointF(r.Left, r.Top), New PointF(r.Left, r.Bottom),
                       New PointF(r.Right, r.Top), New PointF(r.Right, r.Bottom), New PointF(r.Left, r.Bottom), New PointF(r.Right, r.Bottom)}
            For side = 0 To 3
                If it.BorderStyles(side) = BorderLineStyle.None Then Continue For
                Using pen As New Pen(it.BorderColors(side), Math.Max(1.0!, dpi / 96))
                    If it.BorderStyles(side) = BorderLineStyle.Dash Then pen.DashStyle = DashStyle.Dash
                    g.DrawLine(pen, pts(side * 2), pts(side * 2 + 1))
                End Using
            Next
        End Sub

        ''' <summary>The texts on the page, top to bottom and left to right, one "name: text" a line (for a quick look at what was computed).</summary>
        Public Function Texts() As String
            Dim sb As New System.Text.StringBuilder
            For Each it In Items.Where(Function(i) i.Kind = PageItemKind.Text AndAlso Not String.IsNullOrEmpty(i.Text)).
                                 OrderBy(Function(i) Math.Round(i.Bounds.Y, 2)).ThenBy(Function(i) i.Bounds.X)
                sb.AppendLine(it.ControlName & ": " & it.Text)
            Next
            Return sb.ToString
        End Function
    End Class

    ''' <summary>The pages of one report run.</summary>
    Public Class Document
        Public Property Name As String = "Report"
        Public ReadOnly Property Pages As New List(Of Page)

        ''' <summary>
        ''' The printer stand-in's folder: environment variable AR_PRINTER_DIR, or else
        ''' "ActiveReportsPrinter" under the temp directory.
        ''' </summary>
        Public Shared Function PrinterFolder() As String
            Dim dir = Environment.GetEnvironmentVariable("AR_PRINTER_DIR")
            If String.IsNullOrEmpty(dir) Then dir = Path.Combine(Path.GetTempPath(), "ActiveReportsPrinter")
            Return dir
        End Function

        ''' <summary>
        ''' Prints every page: writes each as a 150 dpi PNG, &lt;Name&gt;_&lt;time&gt;_p001.png, into PrinterFolder.
        ''' Returns the files written.
        ''' </summary>
        Public Function Print() As List(Of String)
            Dim dir = PrinterFolder()
            Directory.CreateDirectory(dir)
            Dim stamp = DateTime.Now.ToString("yyyyMMdd_HHmmss_fff")
            Dim files As New List(Of String)
            For i = 0 To Pages.Count - 1
                Dim file = Path.Combine(dir, String.Format("{0}_{1}_p{2:000}.png", Name, stamp, i + 1))
                Using bmp = Pages(i).ToBitmap(150)
                    bmp.Save(file, ImageFormat.Png)
                End Using
                files.Add(file)
            Next
            Return files
        End Function
    End Class

    ''' <summary>Maps the reports' Windows font names to an installed font that has Japanese glyphs.</summary>
    Friend Module Fonts
        Private mInstalled As HashSet(Of String)

        Friend Function Resolve(ByVal name As String) As String
            If mInstalled Is Nothing Then
                mInstalled = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                Using fc As New InstalledFontCollection
                    For Each ff In fc.Families
                        mInstalled.Add(ff.Name)
                    Next
                End Using
            End If
            If Not String.IsNullOrEmpty(name) AndAlso mInstalled.Contains(name) Then Return name
            Dim proportional = name IsNot Nothing AndAlso (name.Contains("Ｐ") OrElse name.Contains(" P") OrElse name.Contains("UI"))
            Dim mincho = name IsNot Nothing AndAlso (name.Contains("明朝") OrElse name.IndexOf("Mincho", StringComparison.OrdinalIgnoreCase) >= 0)
            Dim wanted = If(mincho, If(proportional, {"IPAPMincho", "IPAMincho"}, {"IPAMincho", "IPAPMincho"}),
                                    If(proportional, {"IPAPGothic", "IPAGothic"}, {"IPAGothic", "IPAPGothic"}))
            For Each w In wanted.Concat({"IPAPGothic", "IPAGothic", "IPAexGothic"})
                If mInstalled.Contains(w) Then Return w
            Next
            Return FontFamily.GenericSansSerif.Name
        End Function
    End Module

End Namespace
