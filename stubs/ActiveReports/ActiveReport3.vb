' Stand-in for ActiveReports (DataDynamics.ActiveReports.ActiveReport3), written from BankPaider's reports:
' a plain report engine. Run raises the report's events in order and lays the sections out, page by page,
' into Document (a document of pages that a viewer shows and Print writes out as images).
Imports System.ComponentModel
Imports System.Data
Imports System.Linq
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    Public Class ActiveReport3
        Inherits Component
        Implements ISupportInitialize

        Public Class FetchEventArgs
            Inherits EventArgs
            ''' <summary>True ends the run: this fetch brought no record.</summary>
            Public Property EOF As Boolean
        End Class

        Public Event ReportStart As EventHandler
        Public Event DataInitialize As EventHandler
        Public Event FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs)
        Public Event PageStart As EventHandler
        Public Event PageEnd As EventHandler
        Public Event ReportEnd As EventHandler
        ''' <summary>Never raised: this engine loads no layout files.</summary>
        Public Event LayoutLoaded As EventHandler

        Private Const MaxPages As Integer = 10000
        Private mDocument As Global.DataDynamics.ActiveReports.Document.Document
        Private mPage As Page
        Private mY As Single
        Private mBottom As Single
        Private mDetails As Integer
        Private mNormal As Dictionary(Of String, String)

        Public ReadOnly Property Sections As SectionCollection
        Public ReadOnly Property Fields As New FieldCollection
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property StyleSheet As New DDCssLib.StyleSheet
        ''' <summary>A DataTable, DataView or DataSet (its first table): each row is one record.</summary>
        Public Property DataSource As Object
        Public Property PrintWidth As Single
        Public Property MasterReport As Boolean
        Public Property Watermark As Image
        Public Property WatermarkAlignment As PictureAlignment
        Public Property WatermarkSizeMode As SizeModes

        Public Sub New()
            Sections = New SectionCollection With {.Owner = Me}
        End Sub

        ''' <summary>The pages of the last run.</summary>
        Public ReadOnly Property Document As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return mDocument
            End Get
        End Property

        Public Function CmToInch(ByVal cm As Single) As Single
            Return cm / 2.54!
        End Function

        ''' <summary>
        ''' Runs the report: ReportStart, DataInitialize, then FetchData once for each record until a fetch
        ''' sets EOF. Bound (DataSource set), a fetch comes with the next row in the fields whose names are
        ''' the columns', and EOF preset to whether the rows have run out. Unbound, the first fetch comes
        ''' with EOF False and the later ones with EOF True, so the report has one record unless FetchData
        ''' asks for more. Each record is the Detail section (Format, BeforePrint, AfterPrint), placed below
        ''' the last; a page is begun before the first (PageStart, then the PageHeader) and, when the next
        ''' one does not fit above the PageFooter, ended (the PageFooter, then PageEnd). Then ReportEnd.
        ''' A run with no record makes no page.
        ''' </summary>
        Public Sub Run()
            mDocument = New Global.DataDynamics.ActiveReports.Document.Document With {.Name = Me.GetType.Name}
            mPage = Nothing
            mNormal = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Css.Parse(StyleSheet.FullText("Normal"), mNormal)

            RaiseEvent ReportStart(Me, EventArgs.Empty)
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            Dim rows = SourceRows()
            If rows IsNot Nothing AndAlso rows.Count > 0 Then
                For Each col As DataColumn In rows(0).Table.Columns
                    Fields.Add(col.ColumnName)
                Next
            End If

            Dim n = 0
            Do
                Dim e As New FetchEventArgs
                If rows Is Nothing Then
                    e.EOF = n > 0
                ElseIf n < rows.Count Then
                    For Each col As DataColumn In rows(n).Table.Columns
                        Fields(col.ColumnName).Value = rows(n)(col)
                    Next
                Else
                    e.EOF = True
                End If
                n += 1
                RaiseEvent FetchData(Me, e)
                If e.EOF Then Exit Do
                PrintDetail()
            Loop
            If mPage IsNot Nothing Then EndPage()
            RaiseEvent ReportEnd(Me, EventArgs.Empty)
        End Sub

        Private Function SourceRows() As List(Of DataRow)
            Dim src = DataSource
            If TypeOf src Is DataSet Then src = If(CType(src, DataSet).Tables.Count > 0, CType(src, DataSet).Tables(0), Nothing)
            If TypeOf src Is DataTable Then
                Return CType(src, DataTable).Rows.Cast(Of DataRow).Where(Function(r) r.RowState <> DataRowState.Deleted).ToList
            ElseIf TypeOf src Is DataView Then
                Return CType(src, DataView).Cast(Of DataRowView).Select(Function(v) v.Row).ToList
            End If
            Return Nothing
        End Function

        Private Function SectionOf(Of T As Section)() As T
            Return Sections.OfType(Of T).FirstOrDefault
        End Function

        Private Sub PrintDetail()
            Dim d = SectionOf(Of Detail)()
            If mPage Is Nothing Then StartPage()
            If d Is Nothing OrElse Not d.Visible Then Return
            If mDetails > 0 AndAlso mY + d.Height > mBottom + 0.001! Then
                EndPage()
                StartPage()
            End If
            d.OnFormat()
            d.Print(mPage, PageSettings.Margins.Left, mY, mNormal)
            mY += d.Height
            mDetails += 1
        End Sub

        Private Sub StartPage()
            If mDocument.Pages.Count >= MaxPages Then Throw New InvalidOperationException(Me.GetType.Name & ": more than " & MaxPages & " pages.")
            Dim size = PageSettings.PageSize
            mPage = New Page(size.Width, size.Height)
            mDocument.Pages.Add(mPage)
            If Watermark IsNot Nothing Then
                Dim r As New RectangleF(0, 0, size.Width, size.Height)
                If WatermarkSizeMode = SizeModes.Clip Then
                    r.Size = New SizeF(Watermark.Width / Watermark.HorizontalResolution, Watermark.Height / Watermark.VerticalResolution)
                    If WatermarkAlignment = PictureAlignment.Center Then r.Location = New PointF((size.Width - r.Width) / 2, (size.Height - r.Height) / 2)
                End If
                mPage.Items.Add(New PageItem With {.Kind = PageItemKind.Image, .Bounds = r, .Image = Watermark, .ControlName = "Watermark"})
            End If
            RaiseEvent PageStart(Me, EventArgs.Empty)
            mY = PageSettings.Margins.Top
            mDetails = 0
            Dim h = SectionOf(Of PageHeader)()
            If h IsNot Nothing AndAlso h.Visible Then
                h.OnFormat()
                h.Print(mPage, PageSettings.Margins.Left, mY, mNormal)
                mY += h.Height
            End If
            Dim f = SectionOf(Of PageFooter)()
            mBottom = size.Height - PageSettings.Margins.Bottom - If(f IsNot Nothing AndAlso f.Visible, f.Height, 0)
        End Sub

        Private Sub EndPage()
            Dim f = SectionOf(Of PageFooter)()
            If f IsNot Nothing AndAlso f.Visible Then
                f.OnFormat()
                f.Print(mPage, PageSettings.Margins.Left, mBottom, mNormal)
            End If
            RaiseEvent PageEnd(Me, EventArgs.Empty)
            mPage = Nothing
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
