''' <summary>
''' Builds the fax report each time the form becomes visible, shows it in the viewer and lets the
''' user send its pages. The build is queued rather than run inside the visibility event, and
''' bRunning blocks both a second build and closing while the report runs; closing during a build
''' only sets the cancel flag. Each showing disposes the previous report and creates a new one,
''' which is released when the form closes. gPrintFlg is set only after the pages print without an
''' exception.
''' </summary>
Public Class PaidFaxARForm
    'FAX送信帳票（PaidFaxPrintReport）の作成・表示・送信
    '  gPrintProc : 0=送信 1=再送信
    '  gCanselFlg : 作成の中止（帳票側で参照）
    '  gPrintFlg  : 送信（出力）したらTrue（呼出し元で送信済の更新を行う）
    Dim rpt As PaidFaxPrintReport
    Dim bRunning As Boolean                 '帳票作成中

    Private Sub PaidFaxARForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        '表示される度に帳票を作成する（同じフォームが再表示される事がある）
        If Me.Visible = False Or bRunning = True Then
            Return
        End If
        ' BeginInvoke defers the build until the visibility change has finished, so the form
        ' appears before the long Run call starts.
        Me.BeginInvoke(New MethodInvoker(AddressOf ReportMake))
    End Sub

    '帳票の作成
    Private Sub ReportMake()
        gCanselFlg = False
        If gPrintProc = 1 Then
            Label1.Text = "ＦＡＸ再送信"
        Else
            Label1.Text = "ＦＡＸ送信"
        End If
        Me.Text = Label1.Text
        ButtonSend.Enabled = False
        ButtonEnd.Enabled = False
        ButtonCansel.Enabled = True
        Viewer1.Document = Nothing
        LblMes2.Text = "データを設定中です。しばらくお待ち下さい。"
        ' DoEvents lets the new title, button states and wait message paint before Run holds the
        ' UI thread.
        Application.DoEvents()

        bRunning = True
        Try
            If Not rpt Is Nothing Then
                ' The same form can be shown again, so the report from an earlier showing is
                ' released first.
                rpt.Dispose()
            End If
            rpt = New PaidFaxPrintReport
            rpt.Run()
            If gCanselFlg = True Then
                LblMes2.Text = "中止しました。"
            ElseIf rpt.Document.Pages.Count = 0 Then
                LblMes2.Text = "送信するデータがありません。"
            Else
                Viewer1.Document = rpt.Document
                LblMes2.Text = rpt.Document.Pages.Count & "頁を作成しました。送信ボタンで送信して下さい。"
                ButtonSend.Enabled = True
            End If
        Catch ex As Exception
            LblMes2.Text = "帳票の作成に失敗しました。"
            MsgBox(ex.Message)
        Finally
            ' Every path, including cancel and failure, re-enables End; only a successful build
            ' enables Send.
            bRunning = False
            ButtonCansel.Enabled = False
            ButtonEnd.Enabled = True
        End Try
    End Sub

    '送信（頁の出力）
    Private Sub ButtonSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSend.Click
        Dim files As List(Of String)
        Try
            ' Print returns one file per page, so its Count becomes the number of pages reported
            ' as sent.
            files = rpt.Document.Print()
        Catch ex As Exception
            MsgBox("送信できませんでした。" & vbCrLf & ex.Message)
            Return
        End Try
        gPrintFlg = True
        ButtonSend.Enabled = False
        LblMes2.Text = files.Count & "頁を送信しました。" & vbCrLf & "出力先：" & DataDynamics.ActiveReports.Document.Document.PrinterFolder
    End Sub

    '作成の中止
    Private Sub ButtonCansel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCansel.Click
        gCanselFlg = True
        LblMes2.Text = "中止しています。"
    End Sub

    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        Me.Close()
    End Sub

    Private Sub PaidFaxARForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '作成中は中止を指示して閉じない
        If bRunning = True Then
            gCanselFlg = True
            ' The form stays open; the user has to close it again once the build has stopped.
            e.Cancel = True
        End If
    End Sub

    Private Sub PaidFaxARForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The viewer is detached before the report is disposed, so it never holds a disposed
        ' document.
        Viewer1.Document = Nothing
        If Not rpt Is Nothing Then
            rpt.Dispose()
            rpt = Nothing
        End If
    End Sub
End Class
