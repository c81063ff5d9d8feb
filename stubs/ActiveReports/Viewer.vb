' Stand-in for ActiveReports' viewer control (DataDynamics.ActiveReports.Viewer): shows a report's
' document on screen, one page at a time, with buttons to move between pages.
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports.Viewer

    Public Class Viewer
        Inherits UserControl

        Private mDocument As Global.DataDynamics.ActiveReports.Document.Document
        Private mPageIndex As Integer
        Private mZoom As Single = 1.0!
        ''' <summary>
        ''' This bar holds only the two page-stepping buttons and a page label, while the
        ''' ActiveReports viewer's own toolbar also offers printing and zoom.
        ''' </summary>
        Private ReadOnly mBar As New Panel With {.Dock = DockStyle.Top, .Height = 32}
        Private ReadOnly mPrev As New Button With {.Text = "前頁", .Left = 4, .Top = 4, .Width = 60, .Height = 24}
        Private ReadOnly mNext As New Button With {.Text = "次頁", .Left = 68, .Top = 4, .Width = 60, .Height = 24}
        Private ReadOnly mInfo As New System.Windows.Forms.Label With {.Left = 136, .Top = 8, .Width = 200, .Height = 20}
        Private ReadOnly mArea As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.DimGray}
        Private ReadOnly mPicture As New PictureBox With {.Left = 8, .Top = 8, .SizeMode = PictureBoxSizeMode.AutoSize}

        Public Sub New()
            mBar.Controls.AddRange(New Control() {mPrev, mNext, mInfo})
            mArea.Controls.Add(mPicture)
            Controls.Add(mArea)
            Controls.Add(mBar)
            AddHandler mPrev.Click, Sub() PageIndex -= 1
            AddHandler mNext.Click, Sub() PageIndex += 1
            ShowPage()
        End Sub

        ''' <summary>The document shown; setting it shows its first page.</summary>
        Public Property Document As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return mDocument
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                mDocument = value
                mPageIndex = 0
                ShowPage()
            End Set
        End Property

        ''' <summary>The page shown, from 0.</summary>
        Public Property PageIndex As Integer
            Get
                Return mPageIndex
            End Get
            Set(ByVal value As Integer)
                If mDocument Is Nothing OrElse value < 0 OrElse value >= mDocument.Pages.Count Then Return
                mPageIndex = value
                ShowPage()
            End Set
        End Property

        ''' <summary>1 shows pages at 96 dots to the inch.</summary>
        Public Property Zoom As Single
            Get
                Return mZoom
            End Get
            Set(ByVal value As Single)
                mZoom = Math.Max(0.1!, value)
                ShowPage()
            End Set
        End Property

        Private Sub ShowPage()
            Dim old = mPicture.Image
            Dim count = If(mDocument Is Nothing, 0, mDocument.Pages.Count)
            If count = 0 Then
                mPicture.Image = Nothing
                mInfo.Text = "頁なし"
            Else
                mPicture.Image = mDocument.Pages(mPageIndex).ToBitmap(96 * mZoom)
                mInfo.Text = String.Format("{0} / {1} 頁", mPageIndex + 1, count)
            End If
            If old IsNot Nothing Then old.Dispose()
            mPrev.Enabled = mPageIndex > 0
            mNext.Enabled = mPageIndex < count - 1
        End Sub
    End Class

End Namespace
