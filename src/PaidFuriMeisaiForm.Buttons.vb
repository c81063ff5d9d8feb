' Loads one header record and its detail rows into PaiderNewDataSet, or prepares a new header with
' the next free number, and shows them in the FarPoint grids. Load takes the record key from
' PaidFuriTitleForm and sets nMode to 0 for an existing record or -1 for a new one, which decides
' whether details are fetched. Most button handlers ask for confirmation first, and several hide
' this form while a modal form runs. The handlers that reload all rebuild the grid with the same
' steps: FillBy, Init_MasterLayout, Master_Style2 on both spreads, GetGoukeiInf and ButtonInit.
' The combo handlers keep each combo's Tag in step with its displayed text, and the send handlers
' share gPaiderDS and gPrintFlg with the send routines.
Imports System.Data.SqlClient
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win
Imports GrapeCity.Win.Editors
Imports System.Data.OleDb
Partial Public Class PaidFuriMeisaiForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing until Load has filled and styled the grid, so any handler bound with Handles
    ''' datamodel gets no events from that first population; Load assigns it as its very last step.
    ''' </summary>
    Private WithEvents datamodel As DefaultSheetDataModel

    '############################################################
    Private Sub PaidFuriMeisaiForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    End Sub
    '#####################################################################################
    Private Sub PaidFuriMeisaiForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stays 0 for a new record because details are fetched only when nMode is 0, so
        ' Init_MasterLayout then builds an empty grid.
        Dim cnt As Integer

        Me.PAIDTORITableAdapter1.Fill(Me.PaiderToriDS.PAIDTORI)
        Edit_Flg = False
        datamodel = Nothing

        PAIDHEADTableAdapter.Fill(Me.PaiderNewDataSet.PAIDHEAD)
        ' Row count of the full, unfiltered header table; it only decides below whether
        ' MaxBanQuery needs calling, since the table is cleared next.
        Dim maxKey As Integer = PaiderNewDataSet.PAIDHEAD.Rows.Count

        Me.WindowState = FormWindowState.Maximized

        'DataSet内のデータ全クリア
        If (Me.PaiderNewDataSet.Tables.Contains("PAIDHEAD")) Then
            ' Clearing here makes Rows(0) below the record being edited, whether it comes from
            ' FillBy or from the new row added in the other branch.
            Me.PaiderNewDataSet.Tables("PAIDHEAD").Clear()
        End If

        If (Me.PaiderNewDataSet.Tables.Contains("PAIDMEISAI")) Then
            Me.PaiderNewDataSet.Tables("PAIDMEISAI").Clear()
        End If

        'スプレッドの行数クリア
        FpSpread1.ActiveSheet.RowCount = 0
        FpSpread1_Sheet2.RowCount = 0

        'フォームを閉じてからパラメーター取得
        nFuriBan = PaidFuriTitleForm.nHeadBan
        nFuriKbn = PaidFuriTitleForm.nHeadKbn
        '画面項目の外観設定、Validating処理実装
        LoadInit()

        '新規・修正モード判定及びデータ取得
        CommonModule.WaitMessage(LblMes)

        ' A zero nFuriBan from the title form means a new record; any other value selects an
        ' existing header by category and number.
        If nFuriBan <> 0 Then
            DayChangeProc()

            ' Rows(0) is read right after this fill, so the category and number passed in must
            ' match an existing header.
            PAIDHEADTableAdapter.FillBy(Me.PaiderNewDataSet.PAIDHEAD, nFuriKbn, nFuriBan)

            ' Category 2 opens the record labelled as reference; any other category is labelled as
            ' an edit. Both set nMode to 0.
            If nFuriKbn <> 2 Then
                Mode.Text = "修　正"
            Else
                Mode.Text = "参　照"
            End If
            nMode = 0

            '搬送先の初期値
            TbCode.Text = PaiderNewDataSet.PAIDHEAD.Rows(0).Item("TbCode").ToString()

        Else
            If maxKey <> 0 Then
                ' The new number is the current maximum plus one, for example 41 becomes 42; an
                ' empty table skips the query and starts at 1.
                nFuriBan = PAIDHEADTableAdapter.MaxBanQuery()
            Else
                nFuriBan = 0
            End If
            nFuriBan = nFuriBan + 1

            'データセットへの新規データ
            Dim UpdataRow As DataRow = Me.PaiderNewDataSet.Tables("PAIDHEAD").NewRow

            'データセットへのデフォルト値設定
            UpdataRow.Table.Columns("Ban").AllowDBNull = True
            ' The key and code columns are opened to nulls so the blank row can be added before
            ' its codes are chosen on screen; adding it would otherwise fail the column
            ' constraints.
            UpdataRow.Table.Columns("Kubn").AllowDBNull = True
            UpdataRow.Table.Columns("PayDay").AllowDBNull = True
            UpdataRow.Table.Columns("SbCode").AllowDBNull = True
            UpdataRow.Table.Columns("BtCode").AllowDBNull = True
            UpdataRow.Table.Columns("ToCode").AllowDBNull = True
            UpdataRow.Table.Columns("TbCode").AllowDBNull = True


            'TB更新
            Me.PaiderNewDataSet.Tables("PAIDHEAD").Rows.Add(UpdataRow)
            ' Rows(0) is the row just added, because the table was cleared above.
            Me.PaiderNewDataSet.Tables("PAIDHEAD").Rows(0).Item("Ban") = nFuriBan
            Me.PaiderNewDataSet.Tables("PAIDHEAD").Rows(0).Item("Kubn") = nFuriKbn
            Mode.Text = "登　録"
            ' -1 marks a new record, so the detail fill below is skipped.
            nMode = -1

        End If

        '画面項目の外観設定２、Validating処理実装２
        FpSpread1.ActiveSheet.RowHeader.Columns(0).VisualStyles = FarPoint.Win.VisualStyles.Off        ' 行ヘッダーのインジケータ
        WinInit()

        'モードに関係なくデータ取得
        If nMode = 0 Then
            If (Me.PaiderNewDataSet.Tables.Contains("PAIDMEISAI")) Then
                Me.PaiderNewDataSet.Tables("PAIDMEISAI").Clear()
            End If
            ' cnt takes the number of detail rows the fill returned, which sizes the grid in
            ' Init_MasterLayout.
            cnt = PAIDMEISAITableAdapter.FillBy(Me.PaiderNewDataSet.PAIDMEISAI, nFuriKbn, nFuriBan)
        End If

        '画面項目の外観設定３、Validating処理実装３
        Init_MasterLayout(cnt, True)

        CommonModule.Master_Style2(FpSpread1, FpSpread1_Sheet1)
        CommonModule.Master_Style2(FpSpread2, SheetView1)

        'Grid内の集計表示
        GetGoukeiInf()

        'ボタンの状態設定
        ButtonInit()

        LblMes.Text = vbNullString
        datamodel = FpSpread1.ActiveSheet.Models.Data

    End Sub
    '#######################################################################
    Private Sub ButtonKosin_Click(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles ButtonKosin.Click

        If MsgBox("更新しますか？", MsgBoxStyle.OkCancel, "Paider") <> MsgBoxResult.Ok Then
            Return
        End If

        Try
            ' EndEdit commits any pending bound edit into the dataset row first, so Update sees
            ' it.
            Me.PAIDHEADBindingSource.EndEdit()
            PAIDHEADTableAdapter.Update(PaiderNewDataSet.PAIDHEAD)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Returning here keeps the detail rows from being written when the header update
            ' fails.
            Return
        End Try

        Try
            Me.PAIDMEISAIBindingSource.EndEdit()
            PAIDMEISAITableAdapter.Update(PaiderNewDataSet.PAIDMEISAI)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    '###############################################################
    Private Sub ButtonMenu_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles ButtonMenu.Click
        Close()
        Dispose()
    End Sub

    '############################################################
    'ヘッダー更新　CLICK
    '############################################################
    Private Sub ButtonHead_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles ButtonHead.Click
        Dim cnt As Integer

        If MsgBox("更新しますか？", MsgBoxStyle.OkCancel, "Paider") <> MsgBoxResult.Ok Then
            Return
        End If

        Try
            Me.PAIDHEADBindingSource.EndEdit()
            ' Only the header is written here; the details are cleared and reloaded below instead
            ' of saved.
            PAIDHEADTableAdapter.Update(Me.PaiderNewDataSet.PAIDHEAD)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        End Try

        '新規・修正モード判定及びデータ取得
        CommonModule.WaitMessage(LblMes)
        Me.PaiderNewDataSet.Tables("PAIDMEISAI").Clear()
        PAIDHEADTableAdapter.FillBy(Me.PaiderNewDataSet.PAIDHEAD, nFuriKbn, nFuriBan)

        ' Runs before the detail FillBy below, so any rows stored by KyuyoMeisaiCreate or
        ' HeadMeisaiKosin are picked up by the reload.
        If Me.PaiderNewDataSet.PAIDHEAD.Rows(0).Item("ToCode") = ENUM_TOUROKU.TOUROKU Then
            Dim KyuKousiFlg As Integer
            KyuKousiFlg = PaidSihaReadForm.KyuyoMeisaiCreate()
            ' 給与明細有り
            If KyuKousiFlg <> 0 Then
                Call HeadMeisaiKosin()
            End If
        End If

        ' After a successful header save the screen switches to edit mode, which also turns a
        ' just-registered record into an existing one.
        Mode.Text = "修　正"
        nMode = 0

        WinInit()
        cnt = PAIDMEISAITableAdapter.FillBy(Me.PaiderNewDataSet.PAIDMEISAI, nFuriKbn, nFuriBan)

        Init_MasterLayout(cnt, True)
        CommonModule.Master_Style2(FpSpread1, FpSpread1_Sheet1)
        CommonModule.Master_Style2(FpSpread2, SheetView1)


        'Grid内の集計表示
        GetGoukeiInf()

        'ボタンの状態設定
        ButtonInit()

        LblMes.Text = vbNullString

    End Sub

    '#############################################################
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs)

    End Sub

    '#######################################################################
    Private Sub ButtonFaxSend_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles ButtonFaxSend.Click

        Dim YosiCode As Object
        Dim PAIDYOSIHEADTableAdapter As PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter

        If MsgBox("実行しますか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Return
        End If

        PAIDYOSIHEADTableAdapter = New PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter

        ' Val turns an empty or non-numeric BtCode into 0, so only a code of exactly 2 takes the
        ' FdSendProc path; every other value goes through the form lookup and the fax dialog.
        nBtType = Val(PaiderNewDataSet.PAIDHEAD(0).Item("BtCode").ToString())

        If nBtType <> 2 Then
            With PaiderNewDataSet.PAIDHEAD.Rows(0)
                ' Looks up the form code from the TbCode number and the Tags of the three combos;
                ' a Nothing result stops the send before any send data is built.
                YosiCode = PAIDYOSIHEADTableAdapter.GetYosiCode(Val(TbCode.Text), SbName.Tag, BtName.Tag, ToName.Tag)

                If YosiCode = Nothing Then
                    MsgBox("用紙が未設定のため処理できません")
                    Return
                End If
            End With
        End If

        HeadMeisaiKosin()
        ' Reset first, so SendHeadMeisaiKosin below runs only if the send path sets it back to
        ' True.
        gPrintFlg = False
        ' The shared send tables are emptied so ButtonFaxSendProc builds them from this record
        ' alone.
        If gPaiderDS.Tables.Contains("PAIDSENDHEAD") Then
            gPaiderDS.Tables("PAIDSENDHEAD").Clear()
        End If

        If gPaiderDS.Tables.Contains("PAIDSENDMEISAI") Then
            gPaiderDS.Tables("PAIDSENDMEISAI").Clear()
        End If
        'FAX送信用データ作成
        ButtonFaxSendProc()
        If nBtType <> 2 Then
            ' The fax dialog opens only when ButtonFaxSendProc produced at least one send header.
            If gPaiderDS.Tables("PAIDSENDHEAD").Rows.Count <> 0 Then
                ' 0 here and 1 in ButtonSaiso_Click tell the two paths apart before the same
                ' dialog opens.
                gPrintProc = 0
                Me.Visible = False

                PaidFaxARForm.ShowDialog()
                PaidFaxARForm.Dispose()
                Me.Visible = True
            End If
        Else
            FdSendProc()
        End If

        If gPrintFlg Then
            SendHeadMeisaiKosin()
        End If

    End Sub
    '#######################################################################
    Private Sub ButtonSaiso_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles ButtonSaiso.Click

        If MsgBox("実行しますか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Return
        End If

        HeadMeisaiKosin()
        gPrintFlg = False
        If gPaiderDS.Tables.Contains("PAIDSENDHEAD") Then
            gPaiderDS.Tables("PAIDSENDHEAD").Clear()
        End If

        If gPaiderDS.Tables.Contains("PAIDSENDMEISAI") Then
            gPaiderDS.Tables("PAIDSENDMEISAI").Clear()
        End If

        ' ButtonSaisoProc fills the send tables in place of ButtonFaxSendProc; this path runs no
        ' form-code lookup and opens the dialog without counting the send headers built.
        ButtonSaisoProc()

        nBtType = Val(PaiderNewDataSet.PAIDHEAD(0).Item("BtCode").ToString())

        If nBtType <> 2 Then
            gPrintProc = 1
            Me.Visible = False
            PaidFaxARForm.ShowDialog()
            Me.Visible = True
        Else
            FdSendProc()
        End If

        If gPrintFlg Then
            SendHeadMeisaiKosin()
        End If

    End Sub

    '#######################################################################
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles ButtonPrint.Click

        If MsgBox("実行しますか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Return
        End If

        ' HeadMeisaiKosin runs before the print dialog opens, as in the send handlers.
        HeadMeisaiKosin()
        Me.Visible = False
        PaidPrintARForm.ShowDialog()
        Me.Visible = True

    End Sub

    '######################################################################
    Private Sub ButtonRyuyo_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles ButtonRyuyo.Click

        Dim cnt As Object

        Me.Visible = False
        PaidSihaReadForm.ShowDialog()
        Me.Visible = True

        CommonModule.WaitMessage(LblMes)

        'スプレッドにデータセット
        cnt = FpSpread1_Sheet2.RowCount

        ' The count comes from FpSpread1_Sheet2.RowCount, not from a table-adapter fill, so the
        ' layout is sized by whatever that sheet holds once PaidSihaReadForm closes.
        Init_MasterLayout(cnt, True)
        CommonModule.Master_Style2(FpSpread1, FpSpread1_Sheet1)
        CommonModule.Master_Style2(FpSpread2, SheetView1)

        'Grid内の集計表示
        GetGoukeiInf()

        'ボタンの状態設定
        ButtonInit()

        LblMes.Text = vbNullString

    End Sub
    '##########################################################################
    Private Sub ButtonSKosin_Click(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles ButtonSKosin.Click

        Dim cnt As Integer

        If MsgBox("更新しますか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Return
        End If

        ' HeadMeisaiKosin runs before SihaKosinProc and both before the refill, so the reload
        ' reflects their changes.
        HeadMeisaiKosin()
        'データベース更新
        SihaKosinProc()

        CommonModule.WaitMessage(LblMes)
        ' Both sheets and the detail table are emptied before the refill so no stale rows remain
        ' when the new count is smaller.
        FpSpread1.ActiveSheet.RowCount = 0
        FpSpread1_Sheet2.RowCount = 0

        If (Me.PaiderNewDataSet.Tables.Contains("PAIDMEISAI")) Then
            Me.PaiderNewDataSet.Tables("PAIDMEISAI").Clear()
        End If

        PAIDHEADTableAdapter.FillBy(Me.PaiderNewDataSet.PAIDHEAD, nFuriKbn, nFuriBan)
        ' cnt decides the outcome: any rows rebuild the grid, while zero ends the dialog with
        ' Cancel and disposes the form.
        cnt = PAIDMEISAITableAdapter.FillBy(Me.PaiderNewDataSet.PAIDMEISAI, nFuriKbn, nFuriBan)

        'データがある場合
        If cnt <> 0 Then
            Init_MasterLayout(cnt, True)
            CommonModule.Master_Style2(FpSpread1, FpSpread1_Sheet1)
            CommonModule.Master_Style2(FpSpread2, SheetView1)

            'Grid内の集計表示
            GetGoukeiInf()

            'ボタンの状態設定
            ButtonInit()
        Else
            ' Ends the dialog as Close does on .NET, validating no box: Mono's Close validates each one,
            ' and SbName's and ToName's rebuild the payee list from the header just removed.
            DialogResult = DialogResult.Cancel
            Dispose()
        End If

        LblMes.Text = vbNullString

    End Sub

    '####################################################################
    Private Sub ButtonSyonin_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles ButtonSyonin.Click

        Dim cnt As Integer
        Dim row As Integer
        row = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        ' The row is rounded down to an even index, for example 5 becomes 4 and 4 stays, and the
        ' indicator is switched off on that row before the approval dialog opens.
        If (row Mod 2) = 1 Then
            row = row - 1
        End If

        CommonModule.RowIndicaterOff(FpSpread1, row, 0)

        Me.Visible = False
        PaidSyouninForm.ShowDialog()
        Me.Visible = True
        CommonModule.WaitMessage(LblMes)

        ' Header and details are refetched after PaidSyouninForm closes, so whatever it stored
        ' shows in the rebuilt grid.
        PAIDHEADTableAdapter.FillBy(Me.PaiderNewDataSet.PAIDHEAD, nFuriKbn, nFuriBan)
        cnt = PAIDMEISAITableAdapter.FillBy(Me.PaiderNewDataSet.PAIDMEISAI, nFuriKbn, nFuriBan)

        Init_MasterLayout(cnt, True)
        CommonModule.Master_Style2(FpSpread1, FpSpread1_Sheet1)
        CommonModule.Master_Style2(FpSpread2, SheetView1)

        'Grid内の集計表示
        GetGoukeiInf()

        'ボタンの状態設定
        ButtonInit()

        LblMes.Text = vbNullString

    End Sub

    Private Sub TbCode_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbCode.DropDownClosed

    End Sub

    Private Sub SbName_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles SbName.DropDownClosed
        ' The Tag is recomputed only when Modified is True; it is the code ButtonFaxSend_Click
        ' passes to GetYosiCode.
        If SbName.Modified = True Then
            SbName.Tag = CommonModule.GcCombo_FindList(SbName, SbName.Text, 0, 1)
        End If
    End Sub

    Private Sub SbName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles SbName.Validated
        '   送信者登録
        Call FuriComboCreate()
    End Sub

    Private Sub BtName_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtName.DropDownClosed
        If BtName.Modified = True Then
            BtName.Tag = CommonModule.GcCombo_FindList(BtName, BtName.Text, 0, 1)
            ' Any BtName code other than 1 forces ToName to code 1 and locks it; choosing 1
            ' unlocks ToName without changing its value.
            If BtName.Tag <> 1 Then
                ToName.Tag = 1
                ' The column arguments are swapped compared with the Tag lookups in this file,
                ' turning the code 1 back into the text shown in the box.
                ToName.Text = CommonModule.GcCombo_FindList(ToName, ToName.Tag.ToString(), 1, 0)
                ToName.Enabled = False
            Else
                ToName.Enabled = True
            End If
        End If

    End Sub

    Private Sub ToName_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToName.DropDownClosed
        If ToName.Modified = True Then
            ' Like SbName.Tag and BtName.Tag, this Tag holds the code found from the displayed
            ' text and is what GetYosiCode receives.
            ToName.Tag = CommonModule.GcCombo_FindList(ToName, ToName.Text, 0, 1)
        End If
    End Sub
    Private Sub ToName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToName.Validated
        ''   送信者登録
        Call FuriComboCreate()
    End Sub

    Private Sub TbCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbCode.Leave

    End Sub


End Class
