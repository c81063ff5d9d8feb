' Edits one transfer registration: a header record in PAIDTRKHEAD and its detail records in
' PAIDTRKMEISAI, shown in a FarPoint spread whose Sheet1 is the visible grid and whose Sheet2 is
' read with the ENUM_MEISAI2 column layout. Load picks register mode (nMode -1, new number from
' MaxBanQuery + 1) or update mode (nMode 0, the number passed in by PaidTrkTitleForm). WinInit
' then builds the lists and locks or unlocks fields, and Init_MasterLayout fills the grid. Each
' Sheet1 row keeps in its RNO column the index of its record in PAIDTRKMEISAI.Rows, and the
' insert, delete and change handlers keep that link and the Gyo numbers in step. User edits reach
' the table only through datamodel_Changed, gated by Edit_Flg, and the save buttons write the
' tables back through their adapters.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Public Class PaidTrkMeisaiForm
    Private CodeCombo As New ComboBoxCellType
    ''' <summary>
    ''' Editor of the last closed cell combo, captured in FpSpread1_ComboCloseUp so that
    ''' ComboBoxProc can read the chosen item when the cell change event arrives later; it stays
    ''' Nothing until a combo has been closed once.
    ''' </summary>
    Private gCombo As FarPoint.Win.FpCombo
    ''' <summary>
    ''' Default row limit; Load copies it into nRowMax, which TourokuMaxSet may then replace with
    ''' the client's own limit.
    ''' </summary>
    Private ROW_MAX = 999
    ''' <summary>
    ''' Visible Sheet1 columns in order. RNO is not a display value: it holds the index of the row's
    ''' record in PAIDTRKMEISAI.Rows, and every handler that reads or writes the table reaches the
    ''' record through it.
    ''' </summary>
    Private Enum ENUM_MEISAI
        G_CODE
        F_NAME
        BK_NAME
        BL_NAME
        Y_NAME
        KOZANO
        F_CODE
        RNO
    End Enum
    ''' <summary>
    ''' Column positions shared by FpSpread1_Sheet2 and the PAIDTRKMEISAI items. CODE and GYO are
    ''' columns 0 and 1, which is why the record copy loops start at column 2 and leave the header
    ''' number and line number of each record in place.
    ''' </summary>
    Private Enum ENUM_MEISAI2
        CODE
        GYO
        G_CODE
        F_KUBUN
        F_CODE
    End Enum
    Private nMode As Integer               '0:更新　-1:登録
    Private Edit_Flg As Boolean            '更新のためのフラグ(false:未更新　true:更新)
    Private nTrkBan As Integer             '後更新用登録番号
    ''' <summary>
    ''' Init_MasterLayout adds the blank entry row only while the record count is below this value,
    ''' and the insert and change handlers add no new rows once it is reached.
    ''' </summary>
    Private nRowMax As Integer             '最大行数

    ''' <summary>
    ''' Changed events from this model drive datamodel_Changed. The layout routines set it to
    ''' Nothing while they write cells, which detaches the handler, and reattach it afterwards so
    ''' their own writes are not treated as user edits.
    ''' </summary>
    Dim WithEvents datamodel As Model.DefaultSheetDataModel

    '----------------------------------------------------------------------
    '　機能：初期処理
    '　引数：
    '     Arg1  -  sender As System.Object      :ボタンが無い場合使用
    '     Arg2  -  e As System.EventArgs        :同上
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub PaidTrkMeisaiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Maximized
        Edit_Flg = False
        ' Emptied so no rows from a previous state remain before the layout routines size the
        ' grid.
        FpSpread1.ActiveSheet.RowCount = 0
        nRowMax = ROW_MAX

        ' Non-zero selects an existing record for editing; zero means a new registration.
        nTrkBan = PaidTrkTitleForm.nHeadBan

        '================================================================
        ' メインデータセットの設定
        '================================================================

        PAIDTRKHEADTableAdapter.Fill(PaiderNewDataSet.PAIDTRKHEAD)

        Dim nHead As Integer
        Dim nMeisai As Integer

        ' Counted before the clear below; the count only tells the register branch whether any
        ' header exists, so MaxBanQuery is not called on an empty table.
        nHead = PaiderNewDataSet.PAIDTRKHEAD.Rows.Count

        'テーブル初期化
        If PaiderNewDataSet.Tables.Contains("PAIDTRKHEAD") = True Then
            PaiderNewDataSet.Tables("PAIDTRKHEAD").Clear()
        End If
        If PaiderNewDataSet.Tables.Contains("PAIDTRKMEISAI") = True Then
            PaiderNewDataSet.Tables("PAIDTRKMEISAI").Clear()
        End If

        CommonModule.WaitMessage(LblMes)

        If nTrkBan <> 0 Then            'データ選択時
            ' Reloads just the selected header, so Rows(0) below is that record.
            PAIDTRKHEADTableAdapter.FillBy(PaiderNewDataSet.PAIDTRKHEAD, nTrkBan)

            '取引コード設定
            TbCode.Text = PaiderNewDataSet.PAIDTRKHEAD.Rows(0)("TbCode")

            Mode.Text = "修　正"
            nMode = 0
            If nMeisai = 0 Then
                ButtonRyuyo.Enabled = True
            Else
                ButtonRyuyo.Enabled = False
            End If

            ' Header saving belongs to register mode; HeaderEnabledSet applies the same rule again
            ' during WinInit.
            ButtonHead.Enabled = False

        Else                            'データ登録時
            If nHead <> 0 Then
                ' Queried only when headers exist; otherwise nTrkBan is still zero and becomes 1
                ' below. Example: a highest existing number of 41 gives 42.
                nTrkBan = PAIDTRKHEADTableAdapter.MaxBanQuery
            End If
            nTrkBan = nTrkBan + 1

            '明細用行作成
            Dim row2 As DataRow = PaiderNewDataSet.Tables("PAIDTRKHEAD").NewRow()
            ' Relaxed so the blank header row can be added before these columns are filled by the
            ' user or by TorihikiBank_Set.
            row2.Table.Columns("Code").AllowDBNull = True
            row2.Table.Columns("TbCode").AllowDBNull = True
            row2.Table.Columns("SbCode").AllowDBNull = True
            row2.Table.Columns("BtCode").AllowDBNull = True
            PaiderNewDataSet.Tables("PAIDTRKHEAD").Rows.Add(row2)

            ' Rows(0) is the row just added, because the table was cleared above.
            PaiderNewDataSet.Tables("PAIDTRKHEAD").Rows(0).Item("Code") = nTrkBan
            PaiderNewDataSet.Tables("PAIDTRKHEAD").Rows(0).Item("BtCode") = 1
            PaiderNewDataSet.Tables("PAIDTRKHEAD").Rows(0).Item("BtName") = "FAX"
            Mode.Text = "登　録"
            nMode = -1
            TbCode.Text = Nothing

            ButtonRyuyo.Enabled = False     '取引先ボタンの使用不可
        End If

        CommonModule.PaidHead_Style(FpSpread1, FpSpread1_Sheet1)
        CommonModule.PaidHead_Styl2(FpSpread1, FpSpread1_Sheet1)
        FpSpread1.ActiveSheet.SetActiveCell(0, ENUM_MEISAI.RNO)

        FpSpread1.ActiveSheet.RowHeader.Columns.Get(0).VisualStyles = FarPoint.Win.VisualStyles.Off

        '================================================================
        'スプレッドの表示
        '================================================================

        '初期処理
        WinInit()

        '明細データ設定
        If nMode = 0 Then
            ' FillBy returns the number of detail records loaded; in register mode nMeisai stays
            ' 0, so the grid shows only the blank entry row.
            nMeisai = PAIDTRKMEISAITableAdapter.FillBy(PaiderNewDataSet.PAIDTRKMEISAI, nTrkBan)
        End If
        ' True sets RNO to 0..count-1, so grid row i points at table record i right after loading.
        Init_MasterLayout(nMeisai, True)

        If nMeisai <> 0 Then
            '取引先ボタン使用不可
            ButtonRyuyo.Enabled = False
        End If

        LblMes.Text = Nothing

        ' Attached last so the writes made while loading raise no Changed handling.
        datamodel = FpSpread1.ActiveSheet.Models.Data
    End Sub

    '----------------------------------------------------------------------
    '　機能：ヘッダー更新処理
    '　引数：
    '     Arg1  -  sender As System.Object          :ボタンのオブジェクト
    '     Arg2  -  e As System.EventArgs            :同上
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub ButtonHead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonHead.Click

        '更新確認
        Dim msg
        msg = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)
        If msg <> MsgBoxResult.Ok Then Exit Sub
        '登録時のみ再利用不可
        PAIDTRKHEADBindingSource.EndEdit()
        Try
            ' Saves the header alone; on failure the form stays in register mode with the grid
            ' disabled.
            PAIDTRKHEADTableAdapter.Update(PaiderNewDataSet.PAIDTRKHEAD)
            ' Reading details from the client list is offered only once the header exists.
            ButtonRyuyo.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        'モードチェンジ
        Mode.Text = "修　正"
        ' Switching to update mode and rerunning WinInit makes HeaderEnabledSet lock the header
        ' fields and enable the grid.
        nMode = 0
        WinInit()
    End Sub

    '----------------------------------------------------------------------
    '　機能：更新処理
    '　引数：
    '     Arg1  -  sender As System.Object           :ボタンのオブジェクト
    '     Arg2  -  e As System.EventArgs             :同上
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub ButtonKosin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonKosin.Click

        '更新確認
        Dim msg
        msg = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)

        If msg <> MsgBoxResult.Ok Then Exit Sub

        'ヘッダー
        Try
            PAIDTRKHEADBindingSource.EndEdit()
            ' The header is saved first; if it fails the detail records are not sent.
            PAIDTRKHEADTableAdapter.Update(PaiderNewDataSet.PAIDTRKHEAD)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        '明細
        Try
            PAIDTRKMEISAIBindingSource.EndEdit()
            ' Sends the added, modified and deleted rows of the detail table through its adapter.
            PAIDTRKMEISAITableAdapter.Update(PaiderNewDataSet.PAIDTRKMEISAI)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '----------------------------------------------------------------------
    '　機能：メニューボタン押下時処理
    '　引数：
    '     Arg1  -  sender As System.Object           :ボタンのオブジェクト
    '     Arg2  -  e As System.EventArgs             :同上
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub ButtonMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonMenu.Click
        ' The form is closed, then disposed (disposed first, Mono's ShowDialog leaves the list form disabled).
        Me.Close()
        Me.Dispose()
    End Sub

    '----------------------------------------------------------------------
    '　機能：取引先ボタン押下処理
    '　引数：
    '     Arg1  -  sender As System.Object         :ボタンのオブジェクト
    '     Arg2  -  e As System.EventArgs           :同上
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub ButtonRyuyo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonRyuyo.Click

        ' Asks for its own confirmation before filling the detail from the payee table.
        AllTorihiki_Read()

    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：行削除時処理　　
    '・引数　 ：Arg1 Object       ：この関数を呼び出しているオブジェクト。
    '         ：Arg2 EventArgs    ：Clickイベント(被呼び出し元)
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub SpreadRowDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpreadRowDelete.Click

        ' Order matters here: NewRow_Reno must read the RNO of the row before it is removed, the
        ' table records are shifted up by Sheet2MoveRange before the last Sheet2 row is dropped,
        ' and SheetGyo_Reno then renumbers RNO and Gyo from scratch.
        Dim nRow As Integer
        Dim nMeisai As Object

        '開始行位置を保持
        nRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        'RNO削除
        NewRow_Reno(nRow)

        'シート１行削除
        FpSpread1_Sheet1.RemoveRows(nRow, 1)

        '行インジケーター追加
        If nRow + 1 < FpSpread1_Sheet1.RowCount Then
            ' Called with old and new row, as FpSpread1_LeaveCell does; the old row is nRow + 1
            ' unless that lies past the end of the grid.
            CommonModule.RowIndicater(FpSpread1, nRow + 1, nRow)
        Else
            CommonModule.RowIndicater(FpSpread1, nRow, nRow)
        End If

        'シート2 レコードコピー
        Sheet2MoveRange(nRow)

        'シート２最終行削除
        With FpSpread1_Sheet2
            ' After the shift the last record duplicates its neighbour, so the last Sheet2 row is
            ' the one dropped.
            .RemoveRows(.RowCount - 1, 1)
        End With

        'シート2行No更新
        SheetGyo_Reno()

        nMeisai = FpSpread1_Sheet2.RowCount
        ' False keeps the RNO values just rewritten by SheetGyo_Reno; only row headers and the
        ' blank row marker are redone.
        Init_MasterLayoutDM(nMeisai, False)

        ButtonKosin.Enabled = True

        '明細０件
        If nMeisai = 0 Then
            ' With no records left, reading from the client list is allowed again and there is
            ' nothing to save.
            ButtonRyuyo.Enabled = True
            ButtonKosin.Enabled = False
        End If

    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：行挿入時処理　　
    '・引数　 ：Arg1 Object       ：この関数を呼び出しているオブジェクト。
    '         ：Arg2 EventArgs    ：Clickイベント(被呼び出し元)
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub SpreadRowInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpreadRowInsert.Click

        Dim i As Integer                        'カウンター
        Dim iRow As Integer
        Dim nMeisai As Object
        Dim nRno As Integer                     '行挿入RNO

        '開始行位置を保持
        iRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        ' No insert once the record count has reached the limit.
        If FpSpread1_Sheet2.RowCount >= nRowMax Then Exit Sub

        'シート1 新規行追加
        FpSpread1_Sheet1.Rows.Add(iRow, 1)
        ' Gives the inserted row its number and cell borders; unlike NewRowAdd_Sheet1 no blank
        ' marker is set, because the row sits above existing rows.
        NewRowIns_Sheet1(iRow)

        '行インジケーター追加
        CommonModule.RowIndicater(FpSpread1, iRow + 1, iRow)

        'RNO付加
        With FpSpread1.ActiveSheet
            ' The new row takes the RNO of the row it pushed down, so it points at the record slot
            ' opened by Sheet2Move; the rows below are incremented afterwards. Example: RNOs 0, 1,
            ' 2 with an insert at row 1 end as 0, 1, 2, 3 with the new row holding 1.
            .Cells(iRow, ENUM_MEISAI.RNO).Value = .Cells(iRow + 1, ENUM_MEISAI.RNO).Value
            nRno = .Cells(iRow, ENUM_MEISAI.RNO).Value
        End With

        'シート2 新規行追加
        NewRowIns_Sheet2()
        ' Shifts the data of the records from iRow down by one, opening a slot for the new line.
        Sheet2Move(iRow)
        With PaiderNewDataSet.PAIDTRKMEISAI
            ' Clears the data columns of the new row's record; Code and Gyo, columns 0 and 1, are
            ' kept.
            For i = 2 To .Columns.Count - 1
                .Rows(nRno).Item(i) = DBNull.Value
            Next
        End With

        'シート1行No更新
        With FpSpread1.ActiveSheet
            For i = iRow + 1 To .Rows.Count - 1
                .Cells(i, ENUM_MEISAI.RNO).Value += 1
            Next
        End With


        '新規データ追加
        nMeisai = FpSpread1_Sheet2.RowCount
        ' Rewrites only the row headers and the blank row marker; the RNO values adjusted above
        ' are left as they are.
        Init_MasterLayoutDM(nMeisai, False)

        ButtonKosin.Enabled = True
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：取引先プルダウン終了時
    '・引数　 ：Arg1 Object       ：この関数を呼び出しているオブジェクト。
    '         ：Arg2 EventArgs    ：イベント(被呼び出し元)
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub TbCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles TbCode.Validated
        '取引先銀行作成
        If TbCode.Modified Then
            ' Only a changed code reloads the client bank details and the row limit.
            TorihikiBank_Set()
            TourokuMaxSet()
        End If
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：銀行支店名選択処理
    '・引数　 ：Arg1 Object       ：この関数を呼び出しているオブジェクト。
    '         ：Arg2 EventArgs    ：イベント(被呼び出し元)
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub SbName_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles SbName.DropDownClosed

        If SbName.Modified = True Then
            ' Tag keeps the list value found for the shown text; AllTorihiki_Read later compares
            ' SbName.Tag with ENUM_SYUBET.ITUPPAN, and the limit is recomputed for the new type.
            SbName.Tag = CommonModule.GcCombo_FindList(SbName, SbName.Text, 0, 1)
            TourokuMaxSet()
        End If
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：媒体選択処理
    '・引数　 ：Arg1 Object       ：この関数を呼び出しているオブジェクト。
    '         ：Arg2 EventArgs    ：イベント(被呼び出し元)
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub BtName_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles BtName.DropDownClosed
        If BtName.Modified = True Then
            ' Tag keeps the list value found for the shown text.
            BtName.Tag = CommonModule.GcCombo_FindList(BtName, BtName.Text, 0, 1)
        End If
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：ポップアップメニュークローズイベント
    '         ：メニュー以外の場所をクリックした場合に閉じる 
    '・引数　 ：Arg1  Object                            ：オブジェクト
    '         ：Arg2  ToolStripDropDownClosedEventArgs  ：イベント
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub ContextMenuStrip1_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        ' Restores cell editing after the row selection mode set when the menu opened.
        FpSpread1.ActiveSheet.OperationMode = OperationMode.Normal
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：ポップアップメニュー選択コントロール動作時イベント    
    '         ：選択時に行を選択状態にする
    '・引数　 ：Arg1  Object              ：オブジェクト
    '         ：Arg2  EventArgs           ：イベント
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub ContextMenuStrip1_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Opened
        ' Row mode with the whole row selected shows which row the insert or delete will act on;
        ' the row indicator is switched off meanwhile.
        FpSpread1.ActiveSheet.OperationMode = OperationMode.RowMode

        '行インジケーター解除
        Dim iRow As Integer

        iRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        FpSpread1.ActiveSheet.AddSelection(iRow, -1, 1, FpSpread1.ActiveSheet.ColumnCount - 1)
        CommonModule.RowIndicaterOff(FpSpread1, iRow, 0)
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：ポップアップメニュー動作前イベント
    '        　：行範囲によりメニューを開くか制御する　
    '・引数　 ：Arg1  Object              ：オブジェクト
    '         ：Arg2  CancelEventArgs     ：イベント
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim iRow As Integer

        iRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        'ヘッダー行選択時いかなし
        If iRow < 0 Then
            ' No data row is active, as on the header, so no menu opens.
            e.Cancel = True
        End If

        '最終行のとき行追加はしない
        If iRow = FpSpread1_Sheet2.RowCount Then
            ' A row index equal to the record count is the trailing blank entry row, which has no
            ' record to delete or insert before. Example: with 3 records rows 0 to 2 hold data and
            ' row 3 is the blank row, so a right click on row 3 shows no menu.
            e.Cancel = True
        End If

    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：コンボボックスにてデータ選択した時
    '・引数　 ：Arg1 Object       ：この関数を呼び出しているオブジェクト。
    '         ：Arg2 EventArgs    ：イベント(被呼び出し元)
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub FpSpread1_ComboCloseUp(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles FpSpread1.ComboCloseUp
        ' Kept for ComboBoxProc, which runs later from datamodel_Changed and reads the selected
        ' item from this editor.
        gCombo = e.EditingControl
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：編集モード終了時処理　　
    '・引数　 ：Arg1 Object       ：この関数を呼び出しているオブジェクト。
    '         ：Arg2 EventArgs    ：EditModeOffイベント(被呼び出し元)
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub FpSpread1_EditModeOff(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FpSpread1.EditModeOff
        '更新フラグ設定処理
        Edit_Flg = True
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：編集モード開始時処理　　
    '・引数　 ：Arg1 Object       ：この関数を呼び出しているオブジェクト。
    '         ：Arg2 EventArgs    ：EditModeOnイベント(被呼び出し元)
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub FpSpread1_EditModeOn(ByVal sender As Object, ByVal e As System.EventArgs) Handles FpSpread1.EditModeOn
        '更新フラグ設定処理
        Edit_Flg = True
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：行移動時イベント
    '・引数　 ：Arg1  Object         -  この関数を呼び出しているｵﾌﾞｼﾞｪｸﾄ
    '         ：Arg2  LeaveCellEventArgs  - イベント
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub FpSpread1_LeaveCell(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles FpSpread1.LeaveCell
        '行インジケーター追加
        CommonModule.RowIndicater(FpSpread1, e.Row, e.NewRow)
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：サブボタンリスト設定
    '・引数　 ：Arg1  Object         -  この関数を呼び出しているｵﾌﾞｼﾞｪｸﾄ
    '         ：Arg2  SubEditorOpeningEventArgs  - イベント
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub FpSpread1_SubEditorOpening(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SubEditorOpeningEventArgs) Handles FpSpread1.SubEditorOpening
        '日付ボタンカット
        If TypeOf Me.FpSpread1.ActiveSheet.GetCellType(e.Row, e.Column) Is DateTimeCellType Then
            ' Cancels the popup calendar of date cells, so dates are typed in.
            e.Cancel = True

        '計算ボタンカット
        ElseIf TypeOf Me.FpSpread1.ActiveSheet.GetCellType(e.Row, e.Column) Is NumberCellType Then
            ' Cancels the popup calculator of number cells.
            e.Cancel = True
        End If
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：シート1データチェンジ処理　　
    '・引数　 ：Arg1 Object                    ：この関数を呼び出しているオブジェクト。
    '         ：Arg2 SheetDataModelEventArgs   ：Changedイベント(被呼び出し元)
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub datamodel_Changed(sender As Object, e As Model.SheetDataModelEventArgs) Handles datamodel.Changed

        ' Grid row waiting for its new record: set when typing into the blank row needs a further
        ' row and cleared once the record has been added. Static keeps it between events.
        Static nTmpRow As Integer       '一時行
        ' Set while this handler writes back a value; the next non-RNO cell event that arrives
        ' while it is set is skipped and the flag reset, so the handler's own writes are not
        ' processed again.
        Static nPrgCol As Integer       '表示切替用列変更フラグ
        Dim iNCol As Integer
        Dim iNum As Integer
        Dim sText As Object
        Dim nCode As Object

        '行挿入時新規行は無視
        If e.Column < 0 Then

            'データ無し時の新規行追加
            If nTmpRow <> 0 Then
                ' A row level event while a row is pending completes it: row number and blank
                ' marker, RNO set to the current record count, which is the index the record added
                ' just below receives, then the record itself. Example: 3 records give RNO 3 and
                ' the new record becomes Rows(3).
                NewRowAdd_Sheet1(nTmpRow)
                FpSpread1.ActiveSheet.Cells(nTmpRow, ENUM_MEISAI.RNO).Value = PaiderNewDataSet.Tables("PAIDTRKMEISAI").Rows.Count
                NewRowAdd_Sheet2()
                nTmpRow = 0
                Exit Sub
            End If

            '最大行数ではないとき、新規行作成
            If e.Row = nRowMax - 1 Then
                ' At the limit (e.Row = nRowMax - 1, 998 by default) the row before gets its
                ' number, e.Row gets the blank marker and an RNO, and no further row is added.
                NewRowAdd_Sheet1(e.Row - 1)
                FpSpread1.ActiveSheet.Cells(e.Row, ENUM_MEISAI.RNO).Value = PaiderNewDataSet.Tables("PAIDTRKMEISAI").Rows.Count
                Exit Sub
            End If
        Else

            'RNO格納列変更時は無視
            If e.Column = ENUM_MEISAI.RNO Then Exit Sub

            'ダブりチェック
            If nPrgCol <> 0 Then
                ' Skips the echo of this handler's own write; see nPrgCol.
                nPrgCol = 0
                Exit Sub
            End If

            '新規行追加
            If e.Row + 1 > FpSpread1_Sheet2.RowCount Then
                '行数オーバーーチェック
                If FpSpread1_Sheet2.RowCount + 1 < nRowMax Then
                    ' Typing into the blank row (e.Row equal to the record count) marks it as
                    ' pending and grows the grid by one for a new blank row.
                    If nTmpRow = 0 Then
                        nTmpRow = e.Row
                        FpSpread1.ActiveSheet.RowCount += 1
                        ' With no records yet the pending row is completed here at once.
                        If FpSpread1_Sheet2.RowCount = 0 Then
                            NewRowAdd_Sheet1(nTmpRow)
                            FpSpread1.ActiveSheet.Cells(nTmpRow, ENUM_MEISAI.RNO).Value = PaiderNewDataSet.Tables("PAIDTRKMEISAI").Rows.Count
                            NewRowAdd_Sheet2()
                            nTmpRow = 0
                        End If
                    End If
                Else
                    ' When one more record would reach the limit, the row is numbered and gets a
                    ' record, but no further blank row is added. Example: nRowMax 999 with 998
                    ' records: 999 is not below 999, so this row becomes the last data row.
                    FpSpread1.ActiveSheet.RowHeader.Cells(e.Row, 0).Text = e.Row + 1
                    FpSpread1.ActiveSheet.Cells(e.Row, ENUM_MEISAI.RNO).Value = PaiderNewDataSet.Tables("PAIDTRKMEISAI").Rows.Count
                    NewRowAdd_Sheet2()
                End If
            End If

            ' Edit_Flg is set only by EditModeOn and EditModeOff, so only changes made through the
            ' cell editor go on to the table; it is cleared before the writes below.
            If Edit_Flg = False Then Exit Sub

            nPrgCol = e.Column

            ' sText is the raw cell value; iNum, taken from the RNO column, picks the table
            ' record.
            sText = datamodel.GetValue(e.Row, e.Column)
            nCode = FpSpread1.ActiveSheet.Cells(e.Row, e.Column).Text
            iNum = datamodel.GetValue(e.Row, ENUM_MEISAI.RNO)
            Edit_Flg = False

            ' Only the code column and the payee combo column are written back; any other column
            ' is display only and ends here.
            Select Case e.Column
                Case ENUM_MEISAI.G_CODE
                    iNCol = ENUM_MEISAI2.G_CODE
                Case ENUM_MEISAI.F_NAME
                    iNCol = ENUM_MEISAI2.F_KUBUN
                    ' The payee name itself is not stored: the kubun item is cleared here and
                    ' ComboBoxProc then fills kubun and payee code from the chosen combo item.
                    sText = Nothing
                Case Else
                    nPrgCol = 0                         '表示切替列変更フラグ初期化
                    Exit Sub
            End Select

            Try
                ' A value equal to Nothing, which in Visual Basic comparison includes an empty
                ' string, is stored as DBNull.
                If sText = Nothing Then
                    sText = DBNull.Value
                End If
                PaiderNewDataSet.PAIDTRKMEISAI.Rows(iNum).Item(iNCol) = sText
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                '表示切替
                Call ComboBoxProc(iNum, e)
                ' Runs even after a failed write, so the combo choice is still applied and saving
                ' is offered; reading from the client list is locked because the detail now holds
                ' user data.
                ButtonKosin.Enabled = True
                ButtonRyuyo.Enabled = False     '取引先読込使用不可
            End Try

            nPrgCol = 0                         '表示切替用列変更フラグ初期化
        End If
    End Sub

    '-----------------------------------------------------------------------
    '　機能：コンボリスト作成処理
    '　引数：
    '     Arg1  -  なし
    '  戻値：なし
    '-----------------------------------------------------------------------
    Private Sub CodeList_Init()

        '銀行コンボリスト作成
        CommonModule.ToriGinList_Make(TbCode, PaiderToriDS)

        '区分コンボリスト作成
        CommonModule.GcKubunList_Make(SbName, 9, PaiderNewDataSet)
    End Sub

    '----------------------------------------------------------------------
    '　機能：実行時初期化処理
    '　引数：
    '     Arg1  -  なし
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub WinInit()

        'エンターキーをタブキーの役割にする
        EnterKey_Proc(FpSpread1)

        'コンボボックス作成
        CodeList_Init()
        ' Sets the detail column cell types, including the payee combo that FuriComboCreate builds
        ' from the header's SbCode, so the header row must already exist when WinInit runs.
        CodeList_Make()

        'ヘッダー部分
        GetJisyaInf(PaiderNewDataSet)
        '取引先銀行作成
        TorihikiBank_Set()

        'タイトルによってセット可能項目を制御
        HeaderEnabledSet()

    End Sub

    '----------------------------------------------------------------------
    '　機能：スプレッド明細部分設定
    '　引数：
    '     Arg1  -  明細行数
    '     Arg2  -  RNO設定フラグ
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub Init_MasterLayout(ByVal iRet As Integer, ByVal bRet As Boolean)

        Dim CellCombo As New ComboBoxCellType
        ' Detaches the Changed handler while cells are written; reattached at the end.
        datamodel = Nothing

        With FpSpread1.ActiveSheet

            '行数の設定 ⇒ 行数不足の時強制Rowを増やす
            If iRet < nRowMax Then
                ' Below the limit one extra row is kept as the blank entry row. Example: 3 records
                ' with nRowMax 999 give 4 rows, rows 0 to 2 filled and row 3 marked with the
                ' diamond; 999 records give 999 rows and no blank row.
                .RowCount = iRet + 1
            Else
                .RowCount = iRet
            End If

            ' Runs to iRet inclusive so that the blank row is reached; the check below ends the
            ' loop when iRet equals nRowMax.
            For i As Integer = 0 To iRet

                '行数がnRowMaxである時
                If i = nRowMax Then
                    Exit For
                End If

                'RNO値設定
                If bRet Then
                    ' True links grid row i to table record i, which holds right after a full
                    ' load, when grid and table order agree.
                    .Cells(i, ENUM_MEISAI.RNO).Value = i
                End If

                If i <> iRet Then
                    With FpSpread1_Sheet2
                        Call CommonModule.GetFuriInf(PaiderNewDataSet, .GetValue(i, ENUM_MEISAI2.F_KUBUN), .GetValue(i, ENUM_MEISAI2.F_CODE))
                    End With

                    '具体的な値を設定
                    .RowHeader.Cells(i, 0).Text = i + 1
                    ' Values come from Sheet2 by row index, so Sheet2 row i must hold the data of
                    ' grid row i.
                    .Cells(i, ENUM_MEISAI.G_CODE).Text = FpSpread1_Sheet2.GetValue(i, ENUM_MEISAI2.G_CODE)
                    Call FuriKozaInf_Get(i)

                    ' Set after FuriKozaInf_Get, so the payee code from Sheet2 is what stays
                    ' shown.
                    .Cells(i, ENUM_MEISAI.F_CODE).Value = FpSpread1_Sheet2.GetValue(i, ENUM_MEISAI2.F_CODE)
                Else
                    '空の項目
                    .RowHeader.Cells(i, 0).Text = "◆"
                End If

            Next
        End With

        datamodel = FpSpread1.ActiveSheet.Models.Data

    End Sub

    '----------------------------------------------------------------------
    '　機能：スプレッド明細部分設定処理
    '　引数：
    '     Arg1  -  明細行数
    '     Arg2  -  RNO設定フラグ
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub Init_MasterLayoutDM(ByVal iRet As Integer, ByVal bRet As Boolean)

        Dim CellCombo As New ComboBoxCellType
        datamodel = Nothing

        ' Same sizing and loop rules as Init_MasterLayout, but only row headers and, when bRet is
        ' True, RNO are written; cell data already in the grid stays.
        With FpSpread1.ActiveSheet

            '行数の設定 ⇒ 行数不足の時強制Rowを増やす
            If iRet < nRowMax Then
                .RowCount = iRet + 1
            Else
                .RowCount = iRet
            End If

            For i As Integer = 0 To iRet

                '行数がnRowMaxである時
                If i = nRowMax Then
                    Exit For
                End If

                'RNO値設定
                If bRet Then
                    .Cells(i, ENUM_MEISAI.RNO).Value = i
                End If

                If i <> iRet Then
                    '具体的な値を設定
                    .RowHeader.Cells(i, 0).Text = i + 1
                Else
                    '空の項目
                    .RowHeader.Cells(i, 0).Text = "◆"
                End If

            Next
        End With

        datamodel = FpSpread1.ActiveSheet.Models.Data

    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：シート1新規行追加(データ追加時)
    '・引数　 ：Arg1 Integer      ：行位置
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub NewRowAdd_Sheet1(ByVal i As Integer)

        With FpSpread1.ActiveSheet

            ' Row i becomes a numbered data row and i + 1 the new blank entry row with cell
            ' borders; the view then scrolls so the blank row shows at the bottom.
            .RowHeader.Cells(i, 0).Text = i + 1
            .RowHeader.Cells(i + 1, 0).Text = "◆"

            CommonModule.CellBorder_Style(i + 1, FpSpread1)

        End With

        FpSpread1.ShowRow(0, i + 1, VerticalPosition.Bottom)
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：シート2新規行追加(データ追加時)
    '・引数　 ：なし
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub NewRowAdd_Sheet2()

        ' Gyo is taken from the row header of the active cell's row, so that row must already be
        ' numbered; Val turns the diamond marker into 0.
        Dim iRow As Integer = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        With PaiderNewDataSet
            Dim row2 As DataRow = .Tables("PAIDTRKMEISAI").NewRow()
            ' Code links the record to the current header number.
            row2("Code") = nTrkBan
            row2("Gyo") = Val(FpSpread1.ActiveSheet.RowHeader.Cells(iRow, 0).Text)
            .Tables("PAIDTRKMEISAI").Rows.Add(row2)
        End With
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：行削除時のRNO更新(追加行のみ)
    '・引数　 ：Arg1 Integer      ：削除行位置
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub NewRow_Reno(ByVal nRow As Integer)

        Dim i As Integer
        Dim nState As Object
        ' RNO of the row being deleted, read while the row still exists.
        Dim iNum As Integer = datamodel.GetValue(nRow, ENUM_MEISAI.RNO)

        nState = PaiderNewDataSet.PAIDTRKMEISAI.Rows(iNum).RowState
        ' Only records added since the last load are renumbered here; for records loaded from the
        ' database nothing changes.
        If nState <> DataRowState.Added Then Exit Sub

        With FpSpread1.ActiveSheet
            For i = 0 To .RowCount - 1
                ' Closes the gap in record indexes: deleting RNO 5 turns 6 into 5 and 7 into 6.
                If .Cells(i, ENUM_MEISAI.RNO).Value > iNum Then
                    .Cells(i, ENUM_MEISAI.RNO).Value -= 1
                End If
            Next
        End With
    End Sub

    '----------------------------------------------------------------------
    '　機能：明細列セルタイプ設定処理
    '　引数：
    '     Arg1  -  なし
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub CodeList_Make()

        'コード列
        Dim CodeType As New GeneralCellType
        ' Codes are shown with four digits, so 7 appears as 0007.
        CodeType.FormatString = "0000"
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.G_CODE).CellType = CodeType

        '振込先名称列
        FuriComboCreate()

        '口座番号列
        Dim KozaType As New GeneralCellType
        ' Digit placeholders only, so account numbers are shown without leading zeros.
        KozaType.FormatString = "########"
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.KOZANO).CellType = KozaType

        '社内コード列
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.F_CODE).CellType = CodeType
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：コンボボックス選択値の明細反映処理
    '・引数　 ：Arg1 Integer                   ：明細テーブル行番号
    '         ：Arg2 SheetDataModelEventArgs   ：データチェンジイベント
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub ComboBoxProc(ByVal iRow As Integer, ByVal e As Model.SheetDataModelEventArgs)

        Dim nIndex As Integer
        Dim iNCol As Integer
        Dim oData As Object

        Try
            ' Throws while no combo has been closed yet and gCombo is Nothing; nothing is applied
            ' then.
            nIndex = gCombo.SelectedIndex
        Catch ex As Exception
            Exit Sub
        End Try

        ' -1 means no item is selected.
        If nIndex < 0 Then Exit Sub

        oData = gCombo.ItemData(nIndex)

        Dim nCode As Integer
        Dim nKubun As Integer
        With FpSpread1_Sheet1
            Select Case e.Column
                Case ENUM_MEISAI.F_NAME
                    '区分と振込先コードに分解
                    nKubun = CInt(Fix(Val(oData.ToString) / 1000000))
                    nCode = CInt(Val(oData.ToString) - nKubun * 1000000)
                    iNCol = ENUM_MEISAI2.F_CODE
                    ' Shows the code in the grid and stores kubun directly; the code is stored
                    ' below through iNCol.
                    .Cells(e.Row, ENUM_MEISAI.F_CODE).Value = nCode.ToString
                    PaiderNewDataSet.PAIDTRKMEISAI.Rows(iRow).Item(ENUM_MEISAI2.F_KUBUN) = nKubun
                    oData = nCode.ToString
                Case Else
                    Exit Sub
            End Select
        End With

        PaiderNewDataSet.PAIDTRKMEISAI.Rows(iRow).Item(iNCol) = oData

        '振込先情報表示
        If e.Column = ENUM_MEISAI.F_NAME Then
            ' Refreshes name, bank, branch, deposit type and account number from the record just
            ' written.
            FuriKozaInf_Get(iRow)
            FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.F_CODE).Value = FpSpread1_Sheet2.GetValue(iRow, ENUM_MEISAI2.F_CODE)
        End If

        If gCombo.SelectedItem <> Nothing Then
            ' Clearing the selection keeps a later event from applying the same item again.
            gCombo.SelectedIndex = -1
        End If
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：シート2新規行追加(行挿入後)
    '・引数　 ：なし
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub NewRowIns_Sheet2()

        Dim iRet As Integer

        'シートのRNOを利用した余分データ削除処理
        If DeleteGyoReject(PaiderNewDataSet.PAIDTRKMEISAI, iRet) = True Then
            ' When DeleteGyoReject returns True no record is appended.
            Exit Sub
        End If

        With PaiderNewDataSet
            Dim row2 As DataRow = .Tables("PAIDTRKMEISAI").NewRow()
            row2.Item("Code") = nTrkBan
            ' Gyo is the last Sheet1 index at this point, after the grid row has been inserted.
            row2.Item("Gyo") = FpSpread1_Sheet1.RowCount - 1
            .Tables("PAIDTRKMEISAI").Rows.Add(row2)
        End With
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：其の行以降のRNOデータを更新
    '・引数　 ：Arg1 Integer      ：更新する明細テーブル列
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub SheetGyo_Reno2(ByVal nCol As Integer)
        Dim iRows As Integer
        Dim iNum As Integer
        Dim i As Integer

        ' Sets how far the loop runs: RowCount - 2 normally, so the trailing blank row is left
        ' out, and RowCount - 1 when the grid is one row short of nRowMax. Example: 5 rows with
        ' the limit 999 update rows 0 to 3.
        If FpSpread1_Sheet1.RowCount = nRowMax - 1 Then
            i = 1
        Else
            i = 2
        End If

        With FpSpread1_Sheet1
            For iRows = 0 To .RowCount - i
                iNum = .GetValue(iRows, ENUM_MEISAI.RNO)
                Try
                    ' Each grid row writes its 1-based position into column nCol of the record its
                    ' RNO points to.
                    PaiderNewDataSet.PAIDTRKMEISAI.Rows(iNum).Item(nCol) = iRows + 1
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
        End With
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：指定行以降の行Noデータを更新
    '・引数　 ：Arg1 Integer      ：開始行位置
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub Sheet2Gyo_Reno(ByVal nRow As Integer)
        Dim iRows As Integer
        Dim iNum As Integer

        With FpSpread1_Sheet1
            ' Walks from the last grid row up to nRow and stores each row's 1-based position as
            ' Gyo of the record its RNO points to.
            For iRows = .RowCount - 1 To nRow Step -1
                iNum = .GetValue(iRows, ENUM_MEISAI.RNO)
                Try
                    PaiderNewDataSet.PAIDTRKMEISAI.Rows(iNum).Item(ENUM_MEISAI2.GYO) = iRows + 1
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
        End With
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：行Noデータを更新(シート１、シート2)
    '・引数　 ：なし
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub SheetGyo_Reno()
        Dim iRows As Integer

        'シート1連番更新
        With FpSpread1_Sheet1
            ' After a delete the grid and table are in the same order again, so RNO is reset to
            ' the plain index.
            For iRows = 0 To .RowCount - 1
                .SetValue(iRows, ENUM_MEISAI.RNO, iRows)
            Next
        End With

        With PaiderNewDataSet.PAIDTRKMEISAI
            ' Gyo becomes 1..N over the first N records, N being the Sheet2 row count. Example: 3
            ' records get 1, 2 and 3.
            For iRows = 0 To FpSpread1_Sheet2.RowCount - 1
                .Rows(iRows).Item(ENUM_MEISAI2.GYO) = iRows + 1
            Next
        End With
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：挿入行の行ヘッダーと罫線を設定 
    '・引数　 ：Arg1  行位置
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub NewRowIns_Sheet1(ByVal i As Integer)

        With FpSpread1.ActiveSheet
            ' Numbers the inserted row and draws its borders.
            .RowHeader.Cells(i, 0).Text = i + 1
            CommonModule.CellBorder_Style(i, FpSpread1)
        End With
    End Sub

    '-----------------------------------------------------------------------
    '・機能   ：データ複写処理(DB用)
    '・引数　 ：Arg1 Integer      ：複写開始行位置
    '・戻り値 ：無し
    '-----------------------------------------------------------------------
    Private Sub Sheet2MoveRange(ByVal nVal As Integer)
        Dim iRows As Integer
        Dim iCols As Integer

        With PaiderNewDataSet.PAIDTRKMEISAI
            ' The copy runs top-down, moving columns 2 onward of each following record up one
            ' place, starting at nVal. The last record then duplicates its neighbour until the
            ' caller removes it. Grid row order is taken to match the order of the table's
            ' undeleted records.
            Dim oRows As New System.Collections.Generic.List(Of DataRow)
            ' Deleted rows are left out, since their items can no longer be read or written.
            For Each oRow As DataRow In .Rows
                If oRow.RowState <> DataRowState.Deleted Then oRows.Add(oRow)
            Next
            ' Example: nVal 1 with 4 Sheet2 rows copies record 2 into 1 and record 3 into 2.
            For iRows = nVal To FpSpread1_Sheet2.RowCount - 2
                For iCols = 2 To .Columns.Count - 1
                    Try
                        oRows(iRows).Item(iCols) = oRows(iRows + 1).Item(iCols)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                Next
            Next
        End With
    End Sub

    '----------------------------------------------------------------------
    '　機能：コードに対応する銀行振込先情報を取得する
    '　引数：
    '     Arg1  -  行数
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub FuriKozaInf_Get(ByVal iRow As Integer)

        Dim nRet As Integer
        Dim nCode As Integer
        Dim nBlCode As Integer

        'PAIDFURIテーブルから検索条件にあったコード使って指定の値を検索
        With FpSpread1_Sheet2
            ' Looks up the payee by this row's kubun and code in Sheet2; a result of 1 means
            ' PAIDFURI.Rows(0) holds the match.
            nRet = GetFuriInf(PaiderNewDataSet, .GetValue(iRow, ENUM_MEISAI2.F_KUBUN), .GetValue(iRow, ENUM_MEISAI2.F_CODE))
        End With

        If nRet = 1 Then
            With FpSpread1.ActiveSheet
                .Cells(iRow, ENUM_MEISAI.F_NAME).Text = PaiderNewDataSet.PAIDFURI.Rows(0).Item("KozaName")

                '銀行名
                nCode = Val(PaiderNewDataSet.PAIDFURI.Rows(0).Item("BK_Code").ToString)
                ' Each lookup refills its own table, and its Rows(0) is read only when the lookup
                ' returns 1.
                nRet = GetBankInf(PaiderNewDataSet, nCode)
                If nRet = 1 Then
                    .Cells(iRow, ENUM_MEISAI.BK_NAME).Text = PaiderNewDataSet.PAIDGINKO.Rows(0).Item("Name")
                End If

                '支店名
                nBlCode = Val(PaiderNewDataSet.PAIDFURI.Rows(0).Item("BL_Code").ToString)
                ' nCode still holds the bank code here; it is reused for the deposit type only
                ' after this call.
                nRet = GetBLanchInf(PaiderNewDataSet, nCode, nBlCode)
                If nRet = 1 Then
                    .Cells(iRow, ENUM_MEISAI.BL_NAME).Text = PaiderNewDataSet.PAIDSITEN.Rows(0).Item("Name")
                End If

                '預金種別
                nCode = Val(PaiderNewDataSet.PAIDFURI.Rows(0).Item("Y_Code").ToString)
                nRet = GetYokinInf(PaiderNewDataSet, nCode)
                If nRet = 1 Then
                    .Cells(iRow, ENUM_MEISAI.Y_NAME).Text = PaiderNewDataSet.PAIDYOKIN.Rows(0).Item("RName")
                End If

                .Cells(iRow, ENUM_MEISAI.KOZANO).Value = PaiderNewDataSet.PAIDFURI(0).Item("KozaNo")
            End With

        End If
    End Sub

    '----------------------------------------------------------------------
    '　機能：取引先読込処理
    '　引数：
    '     Arg1  -  なし
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub AllTorihiki_Read()
        Dim msg
        msg = MsgBox("実行しますか？", MsgBoxStyle.OkCancel)
        If msg <> MsgBoxResult.Ok Then Exit Sub

        CommonModule.WaitMessage(LblMes)

        '取引先検索
        Dim sAdapter As New PaiderNewDataSetTableAdapters.PAIDFURITableAdapter

        'クリア
        If PaiderNewDataSet.Tables.Contains("PAIDFURI") = True Then
            ' Cleared so only the payees of this read are used.
            PaiderNewDataSet.Tables("PAIDFURI").Clear()
        End If

        '振込のみ
        If SbName.Tag = ENUM_SYUBET.ITUPPAN Then
            ' ITUPPAN reads every payee; any other type uses FillByAll with 2.
            sAdapter.Fill(PaiderNewDataSet.PAIDFURI)
        Else
            sAdapter.FillByAll(PaiderNewDataSet.PAIDFURI, 2)
        End If

        'レコード行数判断　⇒　登録最大数以上だったら登録最大数を代入
        Dim rowMax As Integer = PaiderNewDataSet.Tables("PAIDFURI").Rows.Count
        ' Capped at the row limit. Example: 1200 payees with nRowMax 999 give 999 records, and the
        ' grid then has no blank row.
        If rowMax > nRowMax Then
            rowMax = nRowMax
        End If

        Dim GCode As Integer
        Dim FKubun As Integer
        For row As Integer = 0 To rowMax - 1
            GCode = PaiderNewDataSet.Tables("PAIDFURI").Rows(row).Item("Code")
            FKubun = PaiderNewDataSet.Tables("PAIDFURI").Rows(row).Item("Kubun")

            '新しい行作成
            With PaiderNewDataSet
                Dim row2 As DataRow = .Tables("PAIDTRKMEISAI").NewRow()
                row2.Item("Code") = nTrkBan
                ' Gyo and G_Code both get the 1-based position; F_Kubun and F_Code keep the
                ' payee's kubun and code, so FuriKozaInf_Get can find the payee again when the
                ' grid is laid out.
                row2.Item("Gyo") = row + 1
                row2.Item("G_Code") = row + 1
                row2.Item("F_Kubun") = FKubun
                row2.Item("F_Code") = GCode
                .Tables("PAIDTRKMEISAI").Rows.Add(row2)
            End With
        Next


        'データ表示
        Call Init_MasterLayout(rowMax, True)

        '読込ボタン無効化
        ButtonRyuyo.Enabled = False
        '更新ボタン有効化
        ButtonKosin.Enabled = True

        LblMes.Text = Nothing

    End Sub

    '---------------------------------------------------------------------
    ' 機能：コード入力時の銀行情報対応処理
    ' 引数：なし
    ' 戻値：なし
    '---------------------------------------------------------------------
    Private Sub TorihikiBank_Set()

        Dim nRet As Integer                                                              '実行結果判断用

        '取引先情報取得用
        With PaiderNewDataSet
            ' Cleared first so Rows(0) can only be the client found now.
            If .Tables.Contains("PAIDTORI") = True Then
                .Tables("PAIDTORI").Clear()
            End If

            '初期設定
            nRet = PAIDTORITableAdapter.FillBy(.PAIDTORI, Val(TbCode.Text))
            ' FillBy returns the number of rows found; Val gives 0 for text that is not numeric.
            If nRet <> 0 Then
                '取引先コード(対外的に使うもの)
                .Tables("PAIDTRKHEAD").Rows(0).Item("TbCode") = .PAIDTORI.Rows(0).Item("Code")

                '読込された取引先銀行情報の表示
                TbkName.Tag = .PAIDTORI.Rows(0).Item("BK_CODE")
                ' Bank, branch and deposit lookups refill their tables; the branch lookup needs
                ' the bank code kept in TbkName.Tag.
                CommonModule.GetBankInf(PaiderNewDataSet, Val(TbkName.Tag.ToString))
                TbkName.Text = .PAIDGINKO.Rows(0).Item("NAME")

                TbsName.Tag = .PAIDTORI.Rows(0).Item("BL_CODE")
                CommonModule.GetBLanchInf(PaiderNewDataSet, Val(TbkName.Tag.ToString), Val(TbsName.Tag.ToString))
                TbsName.Text = .PAIDSITEN.Rows(0).Item("NAME")

                TbyName.Tag = .PAIDTORI.Rows(0).Item("Y_CODE")
                CommonModule.GetYokinInf(PaiderNewDataSet, Val(TbyName.Tag.ToString))
                TbyName.Text = .PAIDYOKIN.Rows(0).Item("NAME")

                TbKozaNo.Text = .PAIDTORI.Rows(0).Item("KOZANO")
                TbKozaName.Text = .PAIDTORI.Rows(0).Item("KOZANAME")
                ' Tags keep codes and the kana account name while Text shows names.
                TbKozaName.Tag = .PAIDTORI.Rows(0).Item("KOZAKANA")

                '読込された取引先銀行の上限数の設定　又はクリア
                TourokuMaxSet()
            Else
                ' No client found: the shown bank fields are emptied.
                TbkName.Tag = Nothing
                TbkName.Text = Nothing
                TbsName.Tag = Nothing
                TbsName.Text = Nothing
                TbyName.Tag = Nothing
                TbyName.Text = Nothing
                TbKozaNo.Text = Nothing
                TbKozaName.Text = Nothing
            End If
        End With
    End Sub

    '----------------------------------------------------------------------
    '　機能：支払名入力処理
    '　引数：
    '     Arg1  -  sender As System.Object
    '     Arg2  -  e As System.EventArgs
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub YosiName_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles YosiName.Validated
        '更新ボタン有効化
        If YosiName.Modified Then
            ' Only a real change offers saving.
            ButtonKosin.Enabled = True
        End If
    End Sub

    '----------------------------------------------------------------------
    '　機能：入力モードに応じたコントロール制御
    '　引数：
    '     Arg1  -  なし
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub HeaderEnabledSet()

        ' Register mode: header editable and grid disabled, so details can be entered only after
        ' the header is saved. Update mode: the reverse.
        If nMode = -1 Then
            'ヘッダー
            TbCode.Enabled = True
            SbName.Enabled = True
            BtName.Enabled = True
            ButtonHead.Enabled = True

            '更新無効
            FpSpread1.Enabled = False

            '取引先コード初期化
            TbCode.Text = Nothing
            TbCode.Focus()
        Else
            'ヘッダー
            TbCode.Enabled = False
            BtName.Enabled = False
            SbName.Enabled = False
            ButtonHead.Enabled = False

            FpSpread1.Enabled = True
            FpSpread1.Focus()
        End If

    End Sub

    '----------------------------------------------------------------------
    '　機能：手形、振込上限数設定処理
    '　引数：
    '     Arg1  -  なし
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub TourokuMaxSet()

        Dim nSyubet As Integer

        'サブ種別取得
        With PaiderNewDataSet.PAIDTRKHEAD.Rows(0)
            ' SbCode comes from the header row; 0 or blank means no type chosen yet and the limit
            ' stays as it is.
            nSyubet = Val(.Item("SbCode").ToString)
        End With

        If nSyubet = 0 Then
            Exit Sub
        End If

        ' Needs a client loaded by TorihikiBank_Set.
        If PaiderNewDataSet.PAIDTORI.Rows.Count = 0 Then
            Exit Sub
        End If

        '上限数取得
        With PaiderNewDataSet.PAIDTORI.Rows(0)
            ' Type 1 uses FX_SgTrkMax, any other type FX_KyTrkMax; a zero value keeps the current
            ' limit. Example: type 2 with FX_KyTrkMax 50 sets nRowMax to 50.
            If nSyubet = 1 Then
                If Val(.Item("FX_SgTrkMax").ToString) <> 0 Then
                    nRowMax = Val(.Item("FX_SgTrkMax").ToString)
                End If
            Else
                If Val(.Item("FX_KyTrkMax").ToString) <> 0 Then
                    nRowMax = Val(.Item("FX_KyTrkMax").ToString)
                End If
            End If
        End With

    End Sub

    '----------------------------------------------------------------------
    '　機能：振込依頼人コンボ作成
    '　引数：
    '     Arg1  -  なし
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub FuriComboCreate()

        Dim CellCombo As New ComboBoxCellType

        Dim Array As New ArrayList
        Dim nTmpKubun As Integer           '操作列振込区分保存用
        Dim nTmpSbCode As Integer          '選択中区分保存用

        With PaiderNewDataSet.PAIDTRKHEAD
            ' Kubun is fixed at 2, so only the Case 2 branch runs; both branches choose the list
            ' the same way.
            nTmpKubun = 2
            nTmpSbCode = Val(.Rows(0).Item("SbCode").ToString)
        End With

        Array.Clear()

        Select Case nTmpKubun
            Case 1
                Select Case nTmpSbCode
                    Case 1
                        CellCombo = CommonModule.FuriList_Make(PaiderNewDataSet)
                    Case Else
                        CellCombo = CommonModule.FuriList_MakeNew(PaiderNewDataSet, 2, Array)
                        CellCombo.Editable = False

                End Select


            Case 2

                ' SbCode 1 uses FuriList_Make; any other SbCode uses FuriList_MakeNew with 2 and a
                ' combo that allows no typing.
                Select Case nTmpSbCode
                    Case 1
                        CellCombo = CommonModule.FuriList_Make(PaiderNewDataSet)
                    Case Else
                        CellCombo = CommonModule.FuriList_MakeNew(PaiderNewDataSet, 2, Array)
                        CellCombo.Editable = False
                End Select

        End Select

        ' Typed text is limited to 64 characters.
        CellCombo.MaxLength = 64


        ' Column 1 is F_NAME, so picks from this list are handled by datamodel_Changed and
        ' ComboBoxProc.
        FpSpread1_Sheet1.Columns(1).CellType = CellCombo

    End Sub

    '----------------------------------------------------------------------
    '　機能：行追加用テーブル行コピー処理(Style用)
    '　引数：
    '     Arg1  -  行移動元位置
    '  戻値：なし
    '----------------------------------------------------------------------
    Private Sub Sheet2Move(ByVal nVal As Integer)
        Dim iRows As Integer
        Dim iCols As Integer

        With PaiderNewDataSet.PAIDTRKMEISAI
            ' Copies bottom-up so no record is overwritten before it has been copied. Example: 4
            ' Sheet2 rows and nVal 1 copy record 2 to 3, then 1 to 2, then clear the data columns
            ' of record 1.
            For iRows = FpSpread1_Sheet2.RowCount - 2 To nVal Step -1
                For iCols = 2 To .Columns.Count - 1
                    Try
                        .Rows(iRows + 1).Item(iCols) = .Rows(iRows).Item(iCols)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        ' A failed copy stops the whole shift, leaving the rows already copied as
                        ' they are and record nVal uncleared.
                        Exit Sub
                    End Try
                Next
            Next

            For iCols = 2 To .Columns.Count - 1
                .Rows(nVal).Item(iCols) = DBNull.Value
            Next
        End With
    End Sub
End Class
