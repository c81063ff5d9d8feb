' Lists payment transfer headers in a spreadsheet grid, filtered by a payment category and an
' optional pay-date range, and lets the user open, create or delete them. GetTitleData is the
' single reload path; it runs on load, activation, visibility changes, search and after each
' dialog or delete. SelectionChanged saves the top visible row and the selected ranges into form
' fields, so each reload can scroll back and reselect them. The nHeadKbn field and SihaKubun.Tag
' hold the same category value and are updated together. Delete reads that value, while the reload
' filters by the tag.
Imports GrapeCity.Win.Editors.Fields
Imports GrapeCity.Win.Editors
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Public Class PaidFuriTitleForm

    ''' <summary>
    ''' Column positions in the grid. Only BAN is read in code, as column 0, to get a row's header
    ''' number.
    ''' </summary>
    Private Enum ENUM_MEISAI
        BAN = 0
        BK_NAME
        BL_NAME
        IRAIDAY
        PAYDAY
        TEKIYO
        FURIKIN
        FURISU
        SBNAME
        BTNAME
        TONAME
    End Enum

    ''' <summary>
    ''' Saved by SelectionChanged and used by GetTitleData to scroll the grid back to the same top
    ''' row after a reload.
    ''' </summary>
    Dim nTopRow As Integer
    Dim cr As FarPoint.Win.Spread.Model.CellRange
    ''' <summary>
    ''' Holds CellRange objects copied from the last selection. It is cleared and refilled on each
    ''' selection change and replayed after every reload.
    ''' </summary>
    Dim selModel As New ArrayList()
    ''' <summary>
    ''' Set just before the detail dialog is shown: 0 for a new entry, or the clicked row's number
    ''' when editing.
    ''' </summary>
    Public nHeadBan As Integer
    Public nHeadKbn As Integer
    ''' <summary>
    ''' This reloads every time the form becomes active, including when it returns from the detail
    ''' dialog. Mono raises no Activated without a window manager, so showing the form again runs it too.
    ''' </summary>
    Private Sub PaidFuriTitleForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.VisibleChanged
        '再描画の内容のためのコールド
        Call GetTitleData()
    End Sub
    '-----　Ｌｏａｄイベント　-----------------------------------------------------------------------
    Private Sub PaidFuriTitleForm_Load(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles MyBase.Load
        'ウィンドウを最大化
        Me.WindowState = FormWindowState.Maximized
        With FpSpread1_Sheet1
            .RowCount = 0
        End With
        ButtonDelete.Enabled = False
        Call WinInit()

        Call GetTitleData()

    End Sub
    '-----　新規処理　******************************************************************************
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' Setting Visible back to True raises VisibleChanged, which already reloads, so the
        ' explicit reload below runs as well.
        nHeadBan = 0
        Me.Visible = False
        PaidFuriMeisaiForm.ShowDialog()
        Me.Visible = True
        Call GetTitleData()
    End Sub
    '-----　選択ヘッダーＲｏｗ処理　*****************************************************************
    Private Sub FpSpread1_SelectionChanged(ByVal sender As Object, _
                                           ByVal e As FarPoint.Win.Spread.SelectionChangedEventArgs) Handles FpSpread1.SelectionChanged
        Dim i, v As Integer
        '選択されたデータを配列に設定する
        '最上段データのpositionを退避
        nTopRow = FpSpread1.GetViewportTopRow(0)

        selModel.Clear()
        v = e.View.Sheets(0).SelectionCount
        For i = 0 To v - 1
            cr = e.View.Sheets(0).GetSelection(i)
            selModel.Add(cr)
        Next i
        'ボタンを使用可能にする
        ButtonDelete.Enabled = True
    End Sub

    Private Sub FpSpread1_CellDoubleClick(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles FpSpread1.CellDoubleClick
        '****ダブルクリック処理*****
        If e.ColumnHeader Then Exit Sub
        ' The header number comes from column 0 of the clicked row, not from the current
        ' selection.
        nHeadBan = FpSpread1_Sheet1.Cells(e.Row, ENUM_MEISAI.BAN).Value
        Me.Visible = False
        PaidFuriMeisaiForm.ShowDialog()
        Me.Visible = True
    End Sub

    Private Sub FuriHead_Style()
        Dim HeadBan As New GeneralCellType()
        ' Pads the header number to eight digits, so 123 shows as 00000123.
        HeadBan.FormatString = "00000000"
        FpSpread1_Sheet1.Columns(0).CellType = HeadBan


        '年月日形式(gg yy年MM月dd日(ddd))
        Dim DateYMD As New DateTimeCellType()
        DateYMD.Calendar = New System.Globalization.JapaneseCalendar()
        ' Columns 3 and 4 (request and pay dates) show as Japanese-era dates with the weekday.
        DateYMD.DateTimeFormat = CellType.DateTimeFormat.JapanCalendar
        DateYMD.UserDefinedFormat = "gg yy年MM月dd日(ddd)"
        FpSpread1_Sheet1.Columns(3).CellType = DateYMD
        FpSpread1_Sheet1.Columns(4).CellType = DateYMD

        '金額形式(###,###,###)
        Dim DataKin As New GeneralCellType()
        ' Formats the amount column, so 1234567 shows as 1,234,567円.
        DataKin.FormatString = "###,###,###円"
        FpSpread1_Sheet1.Columns(6).CellType = DataKin

        '件数形式(###,###(件))
        Dim DataKensu As New GeneralCellType()
        ' Formats the count column, so 1234 shows as 1,234件.
        DataKensu.FormatString = "#,###件"
        FpSpread1_Sheet1.Columns(7).CellType = DataKensu
    End Sub
    '-----　メニューボタン処理　******************************************************************************
    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        'メニューに戻る
        Me.Close()
    End Sub

    '-----　削除処理　*****************************************************************************************
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim PaidHeadAdp As New PaiderNewDataSetTableAdapters.PAIDHEADTableAdapter
        Dim PaidMeisaiAdp As New PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter
        Dim cnt As Object
        Dim nBan As Integer
        Dim nSndBan As Integer
        Dim nRow As Integer
        Dim PaidSendHeadAdp As New PaiderNewDataSetTableAdapters.PAIDSENDHEADTableAdapter
        Dim PaidSendMeisaiAdp As New PaiderNewDataSetTableAdapters.PAIDSENDMEISAITableAdapter

        Dim ans As Object

        ans = MsgBox("削除しますか？", MsgBoxStyle.OkCancel)

        If ans <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        Dim PaiderDataSet As New PaiderNewDataSet()
        ' Only the top row of the first selected range is deleted, even when several rows are
        ' selected.
        cr = FpSpread1.ActiveSheet.GetSelection(0)
        nRow = cr.Row
        nBan = FpSpread1_Sheet1.Cells(nRow, ENUM_MEISAI.BAN).Value
        nSndBan = 0

        'PAIDMEISAIを読む、持込されていればデリートを中止する
        cnt = PaidMeisaiAdp.FillByMiSyonin(PaiderDataSet.PAIDMEISAI, nHeadKbn, nBan, 1)
        ' A nonzero count means detail rows for this header were already handed over. The user
        ' must confirm again, and the send number is taken from the first such row. Val turns a
        ' non-numeric value into 0, which skips the send-table deletes.
        If cnt <> 0 Then
            ans = MsgBox("削除対象のデータは既に持込処理されています。削除しますか?", MsgBoxStyle.OkCancel)
            If ans <> MsgBoxResult.Ok Then
                Exit Sub
            End If
            nSndBan = Val(PaiderDataSet.PAIDMEISAI.Rows(0)("SndBan").ToString())
        End If

        'PaidHeadをデリート処理
        Try
            ' Deletes run header, details, send header, send details. A failure shows the message
            ' and stops, and earlier deletes stay done.
            PaidHeadAdp.DeleteQuery(nHeadKbn, nBan)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        'PaidMeisaiをデリート処理
        Try
            PaidMeisaiAdp.DeleteQuery(nHeadKbn, nBan)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' Send tables are cleared by send number, which is only known when the first check found
        ' handed-over rows.
        If nSndBan <> 0 Then
            'PaidSendHeadをデリート処理
            Try
                PaidSendHeadAdp.DeleteQuerySndBan(nSndBan)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            'PaidSendMeisaiをデリート処理
            Try
                PaidSendMeisaiAdp.DeleteQuerySndBan(nSndBan)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try


        End If

        '再描画
        Call GetTitleData()

    End Sub

    Private Sub cmdSerch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSerch.Click
        Call GetTitleData()
    End Sub

    '****処理区分初期化*****
    Private Sub WinInit()

        Call EnterKey_Proc(FpSpread1)

        Call CodeList_Init()

        ' A date Number of 0 means no bound, so the first load is unfiltered by date.
        Me.PayDay_Start.Number = 0
        Me.PayDay_End.Number = 0

        '****処理区分＝総合振込　処理区分コンボセット*****
        nHeadKbn = 1
        SihaKubun.Tag = 1
        Call GetKubunInf(Me.PaiderNewDataSet, 21, 1)

        ' Shows the name from the first PAIDKUBUN row, which GetKubunInf has just filled for
        ' category 1.
        SihaKubun.Text = Me.PaiderNewDataSet.PAIDKUBUN.Rows(0).Item("Name")
    End Sub

    '****支払区分リスト作成*****
    Private Sub CodeList_Init()

        ' The combo list must exist before WinInit sets its text and tag.
        GcKubunList_Make(Me.SihaKubun, 21, Me.PaiderNewDataSet)

    End Sub


    '選択した処理区分をもとにTagProperty更新
    Private Sub SihaKubun_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SihaKubun.DropDownClosed
        ' Tag and nHeadKbn change only when the user actually picked a new entry, so closing the
        ' list without a change keeps the old category.
        If SihaKubun.Modified = True Then
            'タグに項目値セット
            SihaKubun.Tag = GcCombo_FindList(SihaKubun, SihaKubun.Text, 0, 1)
            nHeadKbn = SihaKubun.Tag
        End If
    End Sub

    Private Sub SihaKubun_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SihaKubun.Validated
        ' Category 2 does not allow new entries. Any category change also empties the grid and
        ' disables delete until the next reload.
        If nHeadKbn = 2 Then
            cmdNew.Enabled = False
        Else
            cmdNew.Enabled = True
        End If
        ButtonDelete.Enabled = False
        FpSpread1_Sheet1.RowCount = 0
    End Sub

    Private Sub GetTitleData()
        Dim cr As FarPoint.Win.Spread.Model.CellRange
        Dim i, p, v, w As Integer
        Dim da, db As DateTime

        ' An empty bound is replaced by a far date. For example, with only an end date set, the
        ' range is 1900/01/01 to that date.
        If PayDay_Start.Number <> 0 Then
            da = CDate(PayDay_Start.Value)
        Else
            da = CDate("1900/01/01 12:00:00")
        End If

        If PayDay_End.Number <> 0 Then
            db = CDate(PayDay_End.Value)
        Else
            db = CDate("2099/12/31 12:00:00")
        End If

        ' FillByHead is used when at least one bound is set. The returned row count drives the
        ' delete button below.
        If PayDay_Start.Number = 0 And PayDay_End.Number = 0 Then
            i = Me.PAIDHEADTableAdapter.FillByAll(Me.PaiderNewDataSet.PAIDHEAD, SihaKubun.Tag)
        Else
            i = Me.PAIDHEADTableAdapter.FillByHead(Me.PaiderNewDataSet.PAIDHEAD, da, db, SihaKubun.Tag)
        End If
        '見出し作成
        Call PaidHead_Style(FpSpread1, FpSpread1_Sheet1)
        FuriHead_Style()

        '選択されていた行を選択させる
        If selModel.Count <> 0 Then
            With FpSpread1
                .ShowRow(0, nTopRow, VerticalPosition.Top)
                For v = 0 To selModel.Count - 1
                    cr = CType(selModel(v), FarPoint.Win.Spread.Model.CellRange)
                    p = cr.Row

                    If p >= .ActiveSheet.RowCount Then
                        p = .ActiveSheet.RowCount - 1
                    End If

                    w = cr.RowCount

                    .ActiveSheet.Models.Selection.SetSelection( _
                        p, 0, w, .ActiveSheet.ColumnCount)
                Next v
            End With
        End If
        ' With no rows there is nothing to delete. A nonzero count leaves the button state
        ' unchanged.
        If i = 0 Then
            ButtonDelete.Enabled = False
        End If

    End Sub

End Class
