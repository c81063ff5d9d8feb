''' <summary>
''' Lets a user approve or stop pending transfer send batches for the transfer number and kind
''' chosen on PaidFuriMeisaiForm. SndMeisaiGet fills PAIDMEISAI in PaiderDS and collapses its rows
''' into one _stSndHead entry per send in arSndHead, and SndMeisaiSet shows entry n as spreadsheet
''' row n. Checkbox and evidence edits reach datamodel_Changed only after an edit-mode event has set
''' Edit_Flg, and they are written back into arSndHead. The update button copies those states onto
''' the PAIDMEISAI rows, deletes send records for stopped batches, saves PAIDMEISAI and reloads
''' everything.
''' </summary>
Public Class PaidSyouninForm
    Inherits System.Windows.Forms.Form

    Private ROW_MAX = 999                                       '画面表示行
    Private nMode As Integer                                    '処理モード

    ''' <summary>
    ''' Set by the EditModeOn and EditModeOff events and cleared by datamodel_Changed, so a cell
    ''' change is processed only when an edit-mode event has set it since the last handled change.
    ''' </summary>
    Private Edit_Flg As Boolean                                 'スプレッド更新区分
    ''' <summary>
    ''' Keeps the PAIDMEISAI rows loaded by SndMeisaiGet between calls, so MeisaiStateSet edits
    ''' those same rows and SyoninProc saves them.
    ''' </summary>
    Private PaiderDS As PaiderNewDataSet = New PaiderNewDataSet
    '**********************************************************************************
    '   メソッド名：PaidSyouninForm_Load
    '   機能：フォームロード時に実行
    '   備考：
    '**********************************************************************************
    Private Sub PaidSyouninForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Shared header styling is applied first, and MeisaiHead_Style then sets the per-column
        ' cell types.
        CommonModule.PaidHead_Style(FpSpread1, FpSpread1_Sheet1)
        CommonModule.PaidHead_Styl2(FpSpread1, FpSpread1_Sheet1)
        FpSpread1.ActiveSheet.RowHeader.Columns(0).VisualStyles = FarPoint.Win.VisualStyles.Off

        '明細初期設定
        MeisaiHead_Style()
        '更新ボタンを使用不能
        ButtonKosin.Enabled = False
        ' MeisaiInit fills and shows the rows before datamodel is assigned, so datamodel_Changed
        ' is not yet hooked during this first fill.
        MeisaiInit()
        ' Assigning the sheet's data model to the WithEvents field is what connects
        ' datamodel_Changed; from here on cell value changes raise it.
        datamodel = FpSpread1.ActiveSheet.Models.Data

    End Sub
    '**********************************************************************************
    '   メソッド名：ButtonKosin_Click
    '   機能：更新ボタンがクリックされた時の処理（DataGride用）
    '   備考：
    '**********************************************************************************
    Private Sub ButtonKosin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKosin.Click

        Dim mess As MsgBoxResult

        ' Anything other than OK leaves the data and the grid untouched.
        mess = MsgBox("実行しますか？", MsgBoxStyle.OkCancel)

        If mess <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        ' The order matters: MeisaiStateSet copies the choices from arSndHead onto the PAIDMEISAI
        ' rows, SyoninProc then deletes send records for stopped entries and saves those rows, and
        ' MeisaiInit clears arSndHead and reloads from the database, so the grid shows what was
        ' saved.
        Call MeisaiStateSet()

        Call SyoninProc()

        Call MeisaiInit()               '明細初期処理

    End Sub
    '**********************************************************************************
    '   メソッド名：ButtonMenu_Click
    '   機能：メニューボタンがクリックされた時の処理（スプレッドシート用）
    '   備考：
    '**********************************************************************************
    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        '画面を閉じる
        Me.Close()
    End Sub
    '**********************************************************************************
    '   メソッド名：FpSpread1_EditModeOff
    '   機能：EditMode Offイベント
    '   備考：スプレッド更新区分セット
    '**********************************************************************************
    Private Sub FpSpread1_EditModeOff(ByVal sender As Object, ByVal e As System.EventArgs) Handles FpSpread1.EditModeOff
        ' Either edit-mode event arms the change handler for the next cell change.
        Edit_Flg = True             'スプレッド更新区分
    End Sub
    '**********************************************************************************
    '   メソッド名：FpSpread1_EditModeOn
    '   機能：EditMode Onイベント
    '   備考：スプレッド更新区分セット
    '**********************************************************************************
    Private Sub FpSpread1_EditModeOn(ByVal sender As Object, ByVal e As System.EventArgs) Handles FpSpread1.EditModeOn
        Edit_Flg = True             'スプレッド更新区分
    End Sub
    '**********************************************************************************
    '   メソッド名：FpSpread1_LeaveCell
    '   機能：行変更LeaveCellイベント
    '   備考：行マーカー制御
    '**********************************************************************************
    Private Sub FpSpread1_LeaveCell(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles FpSpread1.LeaveCell

        ' Passes both the row being left and the row being entered, so the shared row marker
        ' follows the active row.
        CommonModule.RowIndicater(FpSpread1, e.Row, e.NewRow)

    End Sub
    '**********************************************************************************
    '   メソッド名：FpSpread1_SubEditorOpening
    '   機能：編集モードへの移行時にセル型に基づきエディタをキャンセル
    '   備考：
    '**********************************************************************************
    Private Sub FpSpread1_SubEditorOpening(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SubEditorOpeningEventArgs) Handles FpSpread1.SubEditorOpening

        ' Date and number cells never open their popup sub-editor, such as a calendar or
        ' calculator; other cell types open theirs as usual.
        If TypeOf (FpSpread1.ActiveSheet.GetCellType(e.Row, e.Column)) Is FarPoint.Win.Spread.CellType.DateTimeCellType Then
            e.Cancel = True
        ElseIf TypeOf (FpSpread1.ActiveSheet.GetCellType(e.Row, e.Column)) Is FarPoint.Win.Spread.CellType.NumberCellType Then
            e.Cancel = True
        End If

    End Sub
    '**********************************************************************************
    '   メソッド名：datamodel_Changed
    '   機能：入力値（文字列以外）の入力チェック
    '   備考：
    '**********************************************************************************
    Private Sub datamodel_Changed(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs) Handles datamodel.Changed

        Dim nVal As Object                      '入力された値チェック用

        Dim strSndHead As New _stSndHead
        Dim arIndex As Integer

        '更新区分
        If e.Column < 0 Then
            ' A negative column means the change does not concern a single cell, so it is ignored
            ' and the flag is reset.
            Edit_Flg = False            'スプレッド更新区分
            Exit Sub
        End If
        '更新区分
        If Edit_Flg = False Then
            ' Value changes with no preceding edit-mode event, such as those written by code, stop
            ' here.
            Exit Sub
        End If

        nVal = FpSpread1.ActiveSheet.Cells(e.Row, e.Column).Text

        ' The grid row index equals the arSndHead index because SndMeisaiSet fills row n from
        ' entry n. _stSndHead is a structure, so this is a copy, which is why it is stored back at
        ' the end.
        strSndHead = arSndHead.Item(e.Row)
        With FpSpread1.ActiveSheet
            Select Case e.Column
                Case ENUM_MEISAI.EVIDENCE
                    strSndHead.Evidence = CStr(nVal)
                Case ENUM_MEISAI.SYONIN
                    ' A ticked checkbox reads "True". Ticking approval sets SYOUNIN and locks the
                    ' stop box, so a row cannot be both approved and stopped. Unticking returns it
                    ' to MISOUSIN and unlocks the stop box. For example, ticking row 2 gives
                    ' arSndHead(2).State = SYOUNIN and locks row 2's stop box.
                    If (.Cells(e.Row, e.Column).Text = "True") Then
                        nVal = ENUM_STATE.SYOUNIN
                        .Cells(e.Row, ENUM_MEISAI.TORIYAME).Locked = True
                    Else
                        nVal = ENUM_STATE.MISOUSIN
                        .Cells(e.Row, ENUM_MEISAI.TORIYAME).Locked = False
                    End If
                    strSndHead.State = CDec(nVal)
                Case ENUM_MEISAI.TORIYAME
                    ' This mirrors the approval case: ticking stop sets TORIYAME and locks the
                    ' approval box, and unticking restores MISOUSIN.
                    If (.Cells(e.Row, e.Column).Text = "True") Then
                        nVal = ENUM_STATE.TORIYAME
                        .Cells(e.Row, ENUM_MEISAI.SYONIN).Locked = True
                    Else
                        nVal = ENUM_STATE.MISOUSIN
                        .Cells(e.Row, ENUM_MEISAI.SYONIN).Locked = False
                    End If
                    strSndHead.State = CDec(nVal)

                ' Changes to any other column carry no state, so nothing is stored and the update
                ' button stays as it was.
                Case Else
                    '更新区分
                    Edit_Flg = False            'スプレッド更新区分
                    Exit Sub
            End Select

        End With

        ' Without this write-back the edited copy would be lost and the ArrayList entry would keep
        ' its old State and Evidence.
        arSndHead.Item(e.Row) = strSndHead          '変更をセット

        '更新ボタン使用可能セット
        ButtonKosin.Enabled = True

        Edit_Flg = False            'スプレッド更新区分
    End Sub
    '**********************************************************************************
    '   メソッド名：SndMeisaiGet
    '   機能：送信表データ取得
    '   備考：
    '**********************************************************************************
    Private Sub SndMeisaiGet()

        Dim nCnt As Integer
        Dim nKensu As Integer                       '取得件数

        Dim nFuriBan As Integer                     '選択された振込依頼番号をセット
        Dim nFuriKbn As Integer                     '振込区分 1:都度 2:定例
        Dim nMiSyonin As Integer                    '0:未承認込み 1:未承認のみ

        Dim PaidMeisaiTableAdapter As PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter = New PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter
        Dim PaidSendHeadTableAdapter As PaiderNewDataSetTableAdapters.PAIDSENDHEADTableAdapter = New PaiderNewDataSetTableAdapters.PAIDSENDHEADTableAdapter

        ' Clearing first means a reload after an update rebuilds the list, and with it the grid
        ' rows, from scratch.
        arSndHead.Clear()

        '前画面データ引継ぎ
        nFuriBan = PaidFuriMeisaiForm.GetFuriBan
        nFuriKbn = PaidFuriMeisaiForm.GetFuriKbn
        nMiSyonin = 1           '0:未承認込み 1:未承認のみ

        ' Replaces the contents of PAIDMEISAI with the detail rows for the chosen transfer kind
        ' and number, filtered by nMiSyonin.
        nKensu = PaidMeisaiTableAdapter.FillByMiSyonin(PaiderDS.PAIDMEISAI, nFuriKbn, nFuriBan, nMiSyonin)

        ' Each detail row builds its key in the class-level strSndHead. Detail rows of the same
        ' send share SndBan and TuBan, so only the first becomes an arSndHead entry, carrying that
        ' row's state and evidence.
        For nCnt = 0 To (PaiderDS.PAIDMEISAI.Rows.Count - 1)
            With PaiderDS.PAIDMEISAI.Rows(nCnt)
                '送信番号
                strSndHead.SndBan = .Item("SndBan")
                'データ修正時の送信番号の明細をセット
                strSndHead.SndKaisu = .Item("SndKaisu")
                strSndHead.SndDay = .Item("SndDay")
                strSndHead.TuBan = .Item("TuBan")
                strSndHead.State = .Item("S_State")
                strSndHead.Evidence = .Item("CT_Evidence").ToString
                ' FillByOne reloads PAIDSENDHEAD with this send's header, and the totals come from
                ' its first row. Val on ToString turns a DBNull into 0.
                PaidSendHeadTableAdapter.FillByOne(PaiderDS.PAIDSENDHEAD, strSndHead.SndBan, strSndHead.SndKaisu, strSndHead.TuBan)
                strSndHead.FuriKin = Val(PaiderDS.PAIDSENDHEAD.Rows(0).Item("FuriKin").ToString)
                strSndHead.FuriKen = Val(PaiderDS.PAIDSENDHEAD.Rows(0).Item("FuriKen").ToString)
                ' The structure is passed by value, so reusing strSndHead on the next row does not
                ' alter entries already stored.
                Call AraySndHeadSet(strSndHead)
            End With
        Next
    End Sub
    '**********************************************************************************
    '   メソッド名：MeisaiStateSet
    '   機能：明細データに選択された処理区分をセット
    '   備考：
    '**********************************************************************************
    Private Sub MeisaiStateSet()

        Dim nCnt As Integer
        Dim stSndWork As _stSndHead
        Dim nIndex As Integer

        ' Every PAIDMEISAI row is visited, not every grid row, so all detail rows sharing a send's
        ' key take the choice made on that one grid row. For example, three detail rows of one
        ' send all receive SYOUNIN when its single grid row is ticked.
        For nCnt = 0 To (PaiderDS.PAIDMEISAI.Rows.Count - 1)
            With PaiderDS.PAIDMEISAI.Rows(nCnt)
                '送信番号
                strSndHead.SndBan = .Item("SndBan")
                'データ修正時の送信番号の明細をセット
                strSndHead.SndKaisu = .Item("SndKaisu")
                strSndHead.SndDay = .Item("SndDay")
                strSndHead.TuBan = .Item("TuBan")
                ' The lookup matches SndBan, SndKaisu, SndDay and TuBan; a result of -1 leaves
                ' this detail row unchanged.
                nIndex = AraySndHeadGet(strSndHead)
                If nIndex > -1 Then
                    stSndWork = arSndHead.Item(nIndex)
                    ' MISOUSIN and any other state fall through to Case Else and leave the row as
                    ' it was loaded.
                    Select Case stSndWork.State
                        Case ENUM_STATE.SYOUNIN           '承認
                            .Item("S_State") = stSndWork.State
                            .Item("CT_Evidence") = stSndWork.Evidence
                            '情報設定されているものは取消されるもの
                            If Val(.Item("Fg_Torikesi").ToString) = 1 Then
                                'すでに送信されているデータを取消
                                Call TorikesiDataDelete(stSndWork, Val(.Item("TuGyo").ToString))
                                ' TuGyo has already been read as the argument of the delete call
                                ' above before it is cleared here. Nulling the send number,
                                ' counters, day and flags detaches this detail row from the
                                ' cancelled send.
                                .Item("S_State") = Convert.DBNull
                                .Item("SndBan") = Convert.DBNull
                                .Item("SndKaisu") = Convert.DBNull
                                .Item("SndDay") = Convert.DBNull
                                .Item("TuBan") = Convert.DBNull
                                .Item("TuGyo") = Convert.DBNull
                                .Item("Fg_Tourok") = Convert.DBNull
                                .Item("Fg_Saiso") = Convert.DBNull
                                .Item("Fg_Torikesi") = Convert.DBNull
                            End If
                        Case ENUM_STATE.TORIYAME              '取止
                            ' A stopped row is detached from its send by nulling the same columns,
                            ' including S_State. The send header and detail records themselves are
                            ' deleted later, in SyoninProc.
                            .Item("S_State") = Convert.DBNull
                            .Item("SndBan") = Convert.DBNull
                            .Item("SndKaisu") = Convert.DBNull
                            .Item("SndDay") = Convert.DBNull
                            .Item("TuBan") = Convert.DBNull
                            .Item("TuGyo") = Convert.DBNull
                            .Item("Fg_Tourok") = Convert.DBNull
                            .Item("Fg_Saiso") = Convert.DBNull
                            .Item("Fg_Torikesi") = Convert.DBNull
                        Case Else
                    End Select
                End If
            End With
        Next nCnt
    End Sub
    '**********************************************************************************
    '   メソッド名：SndMeisaiSet
    '   機能：送信表データDataGrideセット
    '   備考：
    '**********************************************************************************
    Private Sub SndMeisaiSet()

        Dim nCnt As Integer
        Dim strSndHead As New _stSndHead

        Dim sel As New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim SheetWork As FarPoint.Win.Spread.SheetView

        ' An empty list writes nothing; MeisaiInit has already set the row count to zero.
        If arSndHead.Count <> 0 Then
            For nCnt = 0 To (arSndHead.Count - 1)
                'データセット
                strSndHead = arSndHead(nCnt)
                SheetWork = FpSpread1.ActiveSheet
                With SheetWork
                    ' SNDDAY and SNDTIME both receive SndDay; the cell types from MeisaiHead_Style
                    ' show its date and its time of day.
                    .Cells(nCnt, ENUM_MEISAI.SNDDAY).Value = strSndHead.SndDay
                    .Cells(nCnt, ENUM_MEISAI.SNDTIME).Value = strSndHead.SndDay
                    .Cells(nCnt, ENUM_MEISAI.TUBAN).Value = strSndHead.TuBan
                    .Cells(nCnt, ENUM_MEISAI.SNDKAISU).Value = strSndHead.SndKaisu
                    .Cells(nCnt, ENUM_MEISAI.FURIKEN).Value = strSndHead.FuriKen
                    .Cells(nCnt, ENUM_MEISAI.FURIKIN).Value = strSndHead.FuriKin
                    .Cells(nCnt, ENUM_MEISAI.EVIDENCE).Value = strSndHead.Evidence
                    ' Entries that are already SYOUNIN show ticked with both checkboxes locked, so
                    ' they cannot be changed here. All other entries start unticked and editable.
                    If strSndHead.State = ENUM_STATE.SYOUNIN Then
                        .Cells(nCnt, ENUM_MEISAI.SYONIN).Text = "True"
                        .Cells(nCnt, ENUM_MEISAI.SYONIN).Locked = True
                        .Cells(nCnt, ENUM_MEISAI.TORIYAME).Locked = True
                    Else
                        .Cells(nCnt, ENUM_MEISAI.SYONIN).Text = Nothing
                        .Cells(nCnt, ENUM_MEISAI.SYONIN).Locked = False
                        .Cells(nCnt, ENUM_MEISAI.TORIYAME).Locked = False
                    End If
                    ' The stop box always starts unticked, whatever the entry's State.
                    .Cells(nCnt, ENUM_MEISAI.TORIYAME).Text = Nothing
                    ' Locks columns 0 to 5, from SNDDAY to FURIKIN, and leaves evidence and the
                    ' two checkboxes to the rules above.
                    Call Sheet1CellLock(nCnt, True)
                End With
            Next nCnt
        End If
    End Sub
    '**********************************************************************************
    '   メソッド名：AraySndHeadSet
    '   機能：
    '   備考：配列に同信番号、通番が無い時は新しい項目を追加する
    '**********************************************************************************
    Private Sub AraySndHeadSet(ByVal st As _stSndHead)

        ' The duplicate test uses only SndBan and TuBan. A match drops the new entry rather than
        ' merging it, and an empty list always takes the new entry.
        Dim bFg As Boolean = False
        Dim nCnt As Integer
        Dim strSndHead As New _stSndHead

        If arSndHead.Count <> 0 Then
            For nCnt = 0 To (arSndHead.Count - 1)
                'データセット
                strSndHead = arSndHead(nCnt)
                If st.SndBan = strSndHead.SndBan And st.TuBan = strSndHead.TuBan Then
                    bFg = True
                    Exit For
                End If
            Next nCnt
        End If
        If bFg = False Then
            arSndHead.Add(st)
        End If
    End Sub
    '**********************************************************************************
    '   メソッド名：AraySndHeadGet
    '   機能：
    '   備考：配列に同信番号、送信回数、送信日、通番が存在するか検索する
    '**********************************************************************************
    Private Function AraySndHeadGet(ByVal st As _stSndHead)

        ' Returns the index of the first entry that matches all four key fields, or -1 when none
        ' matches or the list is empty.
        Dim nCnt As Integer
        Dim strSndHead As New _stSndHead

        If arSndHead.Count <> 0 Then
            For nCnt = 0 To (arSndHead.Count - 1)
                'データセット
                strSndHead = arSndHead(nCnt)
                If st.SndBan = strSndHead.SndBan And st.SndKaisu = strSndHead.SndKaisu And st.SndDay = strSndHead.SndDay And _
                    st.TuBan = strSndHead.TuBan Then
                    Return (nCnt)
                End If
            Next nCnt
        End If

        Return (-1)
    End Function
    '**********************************************************************************
    '   メソッド名：MeisaiHead_Style
    '   機能：明細項目のフォーマット定義
    '   備考：
    '**********************************************************************************
    Private Sub MeisaiHead_Style()

        Dim style_col0 As New FarPoint.Win.Spread.CellType.DateTimeCellType
        Dim style_col1 As New FarPoint.Win.Spread.CellType.DateTimeCellType
        Dim kaisu As New FarPoint.Win.Spread.CellType.GeneralCellType       '回
        Dim ken As New FarPoint.Win.Spread.CellType.GeneralCellType         '件
        Dim kin As New FarPoint.Win.Spread.CellType.GeneralCellType         '円
        Dim style_col6 As New FarPoint.Win.Spread.CellType.TextCellType
        Dim sel As New FarPoint.Win.Spread.CellType.CheckBoxCellType()

        ''送信日
        style_col0.Calendar = New Globalization.JapaneseCalendar()
        style_col0.DateTimeFormat = FarPoint.Win.Spread.CellType.DateTimeFormat.UserDefined
        ' The JapaneseCalendar makes "gg" print the era name and "yy" the year within the era,
        ' followed by month, day and the weekday in brackets.
        style_col0.UserDefinedFormat = "gg yy年MM月dd日(ddd)"
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.SNDDAY).CellType = style_col0

        ''送信時間
        style_col1.DateTimeFormat = FarPoint.Win.Spread.CellType.DateTimeFormat.UserDefined
        ' No calendar is set here, because only hours and minutes are shown.
        style_col1.UserDefinedFormat = "HH時mm分"
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.SNDTIME).CellType = style_col1

        '送信回数
        kaisu.FormatString = "#,###回"
        ' Thousands separators with a unit suffix, so 1234 appears as "1,234回"; the count and
        ' amount columns below follow the same pattern.
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.SNDKAISU).CellType = kaisu

        '件数
        ken.FormatString = "#,###件"
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.FURIKEN).CellType = ken

        '金額
        kin.FormatString = "###,###,###円"
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.FURIKIN).CellType = kin

        '確認書番号
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.EVIDENCE).CellType = style_col6

        '承認
        sel.TextAlign = FarPoint.Win.ButtonTextAlign.TextBottomPictTop
        ' One CheckBoxCellType instance serves both the approval and the stop columns.
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.SYONIN).CellType = sel
        '取止
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.TORIYAME).CellType = sel
    End Sub

    '**********************************************************************************
    '   メソッド名：Sheet1CellLock
    '   機能：引数の行のセルをロックする
    '   備考：
    '**********************************************************************************
    Private Sub Sheet1CellLock(ByVal nVal As Integer, ByVal bState As Boolean)

        Dim nCnt As Integer
        Dim SheetWork As FarPoint.Win.Spread.SheetView

        SheetWork = FpSpread1.ActiveSheet
        ' The fixed range 0 to 5 matches ENUM_MEISAI from SNDDAY to FURIKIN, so reordering the
        ' enum changes which columns are locked.
        For nCnt = 0 To 5
            SheetWork.Cells(nVal, nCnt).Locked = bState
        Next nCnt

    End Sub
    '**********************************************************************************
    '   メソッド名：SyoninProc
    '   機能：承認処理
    '**********************************************************************************
    Private Sub SyoninProc()
        Dim nCnt As Integer
        Dim cnt As Integer
        Dim PAIDMEISAITA As PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter = New PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter
        Dim PAIDSENDHEADTA As PaiderNewDataSetTableAdapters.PAIDSENDHEADTableAdapter = New PaiderNewDataSetTableAdapters.PAIDSENDHEADTableAdapter
        Dim PAIDSENDMEISAITA As PaiderNewDataSetTableAdapters.PAIDSENDMEISAITableAdapter = New PaiderNewDataSetTableAdapters.PAIDSENDMEISAITableAdapter
        Dim stSndWork As _stSndHead

        ' Only TORIYAME entries delete database records here. Approvals reach the database solely
        ' through the PAIDMEISAI update below.
        If arSndHead.Count <> 0 Then
            For nCnt = 0 To (arSndHead.Count - 1)
                stSndWork = arSndHead.Item(nCnt)
                If stSndWork.State = ENUM_STATE.TORIYAME Then
                    Try                     '送信ヘッダレコード削除
                        ' The header delete uses four keys, including SndDay. The detail delete in
                        ' Finally uses three keys and runs even if the header delete throws. Each
                        ' error is only shown, so the loop continues with the next entry.
                        cnt = PAIDSENDHEADTA.DeleteQuery(stSndWork.SndBan, stSndWork.SndKaisu, stSndWork.SndDay, stSndWork.TuBan)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally                 '送信明細レコード削除
                        Try
                            cnt = PAIDSENDMEISAITA.DeleteQuery(stSndWork.SndBan, stSndWork.SndKaisu, stSndWork.TuBan)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End Try
                End If
            Next nCnt
        End If
        '明細レコードを更新する
        Try
            ' The TableAdapter writes the rows that MeisaiStateSet changed. A failure is only
            ' shown in a message box, and ButtonKosin_Click still reloads afterwards.
            cnt = PAIDMEISAITA.Update(PaiderDS.PAIDMEISAI)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '**********************************************************************************
    '   メソッド名：MeisaiInit
    '   機能：送信表データ情報初期設定
    '   備考：
    '**********************************************************************************
    Private Sub MeisaiInit()

        ' SndMeisaiGet has to run first, because the row count and the cell contents both come
        ' from the rebuilt arSndHead.
        Call SndMeisaiGet()

        ' Matching RowCount to the entry count empties the grid when nothing is pending, and in
        ' that case SndMeisaiSet is skipped.
        FpSpread1.ActiveSheet.RowCount = arSndHead.Count
        If arSndHead.Count <> 0 Then
            Call SndMeisaiSet()
        End If
    End Sub
    '**********************************************************************************
    '   メソッド名：TorikesiDataDelete
    '   機能：すでに送信されている送信明細のデータを削除する
    '   備考：
    '**********************************************************************************
    Private Sub TorikesiDataDelete(ByVal st As _stSndHead, ByVal nTugyo As Integer)

        Dim PAIDSENDMEISAITA As PaiderNewDataSetTableAdapters.PAIDSENDMEISAITableAdapter = New PaiderNewDataSetTableAdapters.PAIDSENDMEISAITableAdapter
        Dim cnt As Integer

        Try                     '送信明細レコード削除
            ' Removes only the single send detail line identified by SndBan, SndKaisu, TuBan and
            ' line number nTugyo. Errors are shown and swallowed, so the caller clears the columns
            ' either way.
            cnt = PAIDSENDMEISAITA.DeleteQueryTuGyo(st.SndBan, st.SndKaisu, st.TuBan, nTugyo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "宣言columns"


#Region "列挙体"


    ''' <summary>
    ''' 列挙体（明細部列）
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ENUM_MEISAI

        ''' <summary>
        ''' The values are grid column indices starting at 0. The cell types, the lock range in
        ''' Sheet1CellLock and the Select Case in datamodel_Changed all depend on this order.
        ''' </summary>
        SNDDAY = 0                                                                  '送信日
        SNDTIME                                                                     '送信時間
        TUBAN                                                                       '通番
        SNDKAISU                                                                    '送信回数
        FURIKEN                                                                     '振込件数
        FURIKIN                                                                     '振込金額
        EVIDENCE                                                                    '確認書番号
        SYONIN                                                                      '承認
        TORIYAME                                                                    '取止
    End Enum


#End Region
#End Region

#Region "共有変数・定数"
    ''' <summary>
    ''' Holds one grid row's send. SndBan, SndKaisu, SndDay and TuBan form the key, FuriKin and
    ''' FuriKen come from PAIDSENDHEAD, State holds an ENUM_STATE code and Evidence holds the edited
    ''' text. Being a value type, it is copied on every read from or write to arSndHead.
    ''' </summary>
    Private Structure _stSndHead
        Dim SndBan As Decimal           '送信番号
        Dim SndKaisu As Decimal         '送信回数 Identity
        Dim SndDay As Date              '送信年月日
        Dim TuBan As Decimal            '通番
        Dim FuriKin As Decimal          '合計金額（合計振込金額）
        Dim FuriKen As Decimal          '合計件数（明細の件数）
        Dim State As Decimal            '状態コード
        Dim Evidence As String          '確認書番号
    End Structure
    ''' <summary>
    ''' Scratch key shared by SndMeisaiGet and MeisaiStateSet and rewritten for each PAIDMEISAI row;
    ''' datamodel_Changed and SndMeisaiSet use their own local of the same name.
    ''' </summary>
    Private strSndHead As _stSndHead
    ''' <summary>
    ''' Boxed _stSndHead entries in grid order; entry n always backs spreadsheet row n.
    ''' </summary>
    Private arSndHead As New ArrayList

    ''' <summary>
    ''' Stays unassigned until the end of the Load handler, so datamodel_Changed is not connected
    ''' before then.
    ''' </summary>
    Private WithEvents datamodel As FarPoint.Win.Spread.Model.DefaultSheetDataModel

#End Region
End Class
