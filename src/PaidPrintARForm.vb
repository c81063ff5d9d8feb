''' <summary>
''' Builds the report afresh each time the form is shown, then offers it in the viewer and prints it
''' on request. The rpt field holds the single live report: ReportMake disposes any earlier one
''' before running a new one, printing reads it, and closing detaches the viewer and disposes it.
''' </summary>
Public Class PaidPrintARForm
    '総合振込依頼書（PaidPrintReport）の作成・表示・印刷
    Dim rpt As PaidPrintReport

    Private Sub PaidPrintARForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        '表示される度に帳票を作成する（同じフォームが再表示される事がある）
        If Me.Visible = False Then
            Return
        End If
        ' Posting ReportMake runs it after this handler returns, not inside the visibility change.
        Me.BeginInvoke(New MethodInvoker(AddressOf ReportMake))
    End Sub

    '帳票の作成
    Private Sub ReportMake()
        ' Print stays off unless a run yields pages, including when the run throws.
        ButtonPrint.Enabled = False
        ' The viewer is detached before the old report is disposed below.
        Viewer1.Document = Nothing
        CommonModule.WaitMessage(LblMes)
        Try
            If Not rpt Is Nothing Then
                rpt.Dispose()
            End If
            rpt = New PaidPrintReport
            rpt.Run()
            If rpt.Document.Pages.Count = 0 Then
                LblMes.Text = "印刷するデータがありません。"
            Else
                Viewer1.Document = rpt.Document
                LblMes.Text = rpt.Document.Pages.Count & "頁を作成しました。印刷ボタンで印刷して下さい。"
                ButtonPrint.Enabled = True
            End If
        Catch ex As Exception
            LblMes.Text = "帳票の作成に失敗しました。"
            MsgBox(ex.Message)
        End Try
    End Sub

    '印刷
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        Dim files As List(Of String)
        Try
            ' The returned list's count is reported as the number of pages printed.
            files = rpt.Document.Print()
        Catch ex As Exception
            MsgBox("印刷できませんでした。" & vbCrLf & ex.Message)
            Return
        End Try
        LblMes.Text = files.Count & "頁を印刷しました。（出力先：" & DataDynamics.ActiveReports.Document.Document.PrinterFolder & "）"
    End Sub

    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        Me.Close()
    End Sub

    Private Sub PaidPrintARForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Viewer1.Document = Nothing
        If Not rpt Is Nothing Then
            rpt.Dispose()
            rpt = Nothing
        End If
    End Sub
End Class
