' Handles the buttons and input events of a form that creates or edits one PAIDYOSIHEAD header and
' its PAIDYOSIMEISAI detail rows, which are shown in FpSpread1 with Sheet1 as the visible grid and
' Sheet2 kept in step with it. Load picks the mode from PaidYosiTitleForm.nHeadBan: a nonzero
' number loads that header for editing (nMode 0), and zero adds a new header numbered one past the
' highest (nMode -1). The shared nYosiBan then keys every later FillBy. Each save, print or row
' change ends by rebuilding the grid through Init_MasterLayout or Init_MasterLayoutDM and
' resetting the buttons through ButtonInit with the resulting row count.
Option Explicit On

Imports FarPoint
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType


Partial Public Class PaidYosiMeisaiForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so any Handles clause on it only receives events while it points at the
    ''' sheet's data model; Load and ButtonHead_Click set it only after the layout has been rebuilt.
    ''' </summary>
    Private WithEvents datamodel As FarPoint.Win.Spread.Model.DefaultSheetDataModel

    Private Sub PaidYosiMeisaiForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Me.Activated

    End Sub


    Private Sub PaidYosiMeisaiForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '============================================
        Me.PAIDYOSIHEADTableAdapter.Fill(Me.PaiderNewDataSet.PAIDYOSIHEAD)
        '============================================
        Dim RtnYosi As Integer
        ' Number of header rows in the database before the tables are cleared, used only to decide
        ' whether MaxBanQuery can be asked for a highest number.
        Dim RtnVal As Integer

        Edit_Flg = False
        ' Detaching the data model here stops its events from being handled while the grid is
        ' rebuilt during Load.
        datamodel = Nothing
        RtnVal = Me.PaiderNewDataSet.PAIDYOSIHEAD.Rows.Count


        FpSpread1.ActiveSheet.RowCount = 0
        WindowState = FormWindowState.Maximized

        If Me.PaiderNewDataSet.Tables.Contains("PAIDYOSIHEAD") = True Then
            Me.PaiderNewDataSet.Tables("PAIDYOSIHEAD").Clear()
        End If
        If Me.PaiderNewDataSet.Tables.Contains("PAIDYOSIMEISAI") = True Then
            Me.PaiderNewDataSet.Tables("PAIDYOSIMEISAI").Clear()
        End If

        ' Nonzero means an existing header was chosen on the title form; zero means a new one is
        ' to be registered.
        nYosiBan = PaidYosiTitleForm.nHeadBan

        If nYosiBan <> 0 Then
            Me.PAIDYOSIHEADTableAdapter.FillBy(Me.PaiderNewDataSet.PAIDYOSIHEAD, nYosiBan)
            Mode.Text = "修　正"
            nMode = 0


        Else
            If RtnVal <> 0 Then
                ' Example: if the highest stored number is 12, the new header becomes 13; with an
                ' empty table it becomes 1.
                nYosiBan = Convert.ToInt32(Me.PAIDYOSIHEADTableAdapter.MaxBanQuery())
            Else
                nYosiBan = 0
            End If

            nYosiBan = nYosiBan + 1

            Dim YOSIHEADrow As DataRow = Me.PaiderNewDataSet.Tables("PAIDYOSIHEAD").NewRow()

            '抜ける場合があるから完全に自動採番はむりだな・・・
            YOSIHEADrow.Table.Columns("Code").AllowDBNull = True
            ' The code columns are allowed to be null so the new, still blank header row can be
            ' added and bound before the user fills them in.
            YOSIHEADrow.Table.Columns("TbCode").AllowDBNull = True
            YOSIHEADrow.Table.Columns("SbCode").AllowDBNull = True
            YOSIHEADrow.Table.Columns("BtCode").AllowDBNull = True
            YOSIHEADrow.Table.Columns("ToCode").AllowDBNull = True


            Me.PaiderNewDataSet.Tables("PAIDYOSIHEAD").Rows.Add(YOSIHEADrow)

            ' The table was cleared above, so the row just added is the only row and Rows(0) is
            ' always the new header.
            Me.PaiderNewDataSet.Tables("PAIDYOSIHEAD").Rows(0).Item("Code") = nYosiBan
            Mode.Text = "登　録"
            nMode = -1
        End If
        '各コード・名称リスト作成
        Call CodeList_Init()
        ' The code and name lists are built before the grid styles and layout, which come next.
        Call CodeList_Make()


        PaidHead_Style(FpSpread1, FpSpread1_Sheet1)             'セル結合　他
        Call PaidHead_Styl2(FpSpread1, FpSpread1_Sheet1)

        FpSpread1.ActiveSheet.RowHeader.Columns(0).VisualStyles = FarPoint.Win.VisualStyles.On

        '明細の内容検索
        If nMode = 0 Then
            ' Only an existing header has details to load; in register mode RtnYosi stays at its
            ' default of 0, so the layout starts with no detail rows.
            RtnYosi = Me.PAIDYOSIMEISAITableAdapter.FillBy(Me.PaiderNewDataSet.PAIDYOSIMEISAI, nYosiBan)

        End If
        '表の設定
        Call Init_MasterLayout(RtnYosi, True)
        '初期イベント
        Call WinInit()
        'ボタンの制御
        Call ButtonInit(RtnYosi)                'ボタン変更



        '----------------------------------------------------------------
        Me.Refresh()
        ' Reattached last, once the grid and buttons are ready.
        datamodel = CType(FpSpread1.ActiveSheet.Models.Data, FarPoint.Win.Spread.Model.DefaultSheetDataModel)


    End Sub
    ''' <summary>
    ''' Saves only the header; on success it switches to edit mode, so a newly registered header is
    ''' from then on handled like an existing one, and reloads its details.
    ''' </summary>
    Private Sub ButtonHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHead.Click

        Dim Rtn As Object
        Rtn = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)

        ' Anything other than OK, including closing the box, leaves without saving.
        If Rtn <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        Try
            '新しい行が編集されて表示される仕組み・・・？
            Me.PAIDYOSIHEADBindingSource.EndEdit()
            '更新処理実行 登録＆修正
            Me.PAIDYOSIHEADTableAdapter.Update(Me.PaiderNewDataSet.PAIDYOSIHEAD)

        Catch ex As Exception
            MsgBox(ex.Message)
            ' On a failed save the mode and grid are left as they were.
            Exit Sub
        End Try

        Mode.Text = "修　正"
        nMode = 0

        Dim RtnYosi As Object
        RtnYosi = Me.PAIDYOSIMEISAITableAdapter.FillBy(Me.PaiderNewDataSet.PAIDYOSIMEISAI, nYosiBan)

        Call Init_MasterLayout(RtnYosi, True)
        Call WinInit()


        Call ButtonInit(RtnYosi)                'ボタン変更

        datamodel = CType(FpSpread1.ActiveSheet.Models.Data, FarPoint.Win.Spread.Model.DefaultSheetDataModel)

    End Sub
    ''' <summary>
    ''' Saves the header first, then the details, each in its own Try, so a header failure returns
    ''' before the details are written. Afterwards both tables are reloaded from the database and
    ''' the grid is rebuilt with the stored rows.
    ''' </summary>
    Private Sub ButtonKosin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKosin.Click
        '======================================
        Dim Rtn As Object
        Rtn = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)

        If Rtn <> MsgBoxResult.Ok Then
            Exit Sub
        End If


        Try
            '新しい行が編集されて表示される仕組み・・・？
            Me.PAIDYOSIHEADBindingSource.EndEdit()
            '更新処理実行 登録＆修正
            Me.PAIDYOSIHEADTableAdapter.Update(Me.PaiderNewDataSet.PAIDYOSIHEAD)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try



        Try
            '新しい行が編集されて表示される仕組み・・・？
            Me.PAIDYOSIMEISAIBindingSource.EndEdit()
            '更新処理実行 登録＆修正
            Me.PAIDYOSIMEISAITableAdapter.Update(Me.PaiderNewDataSet.PAIDYOSIMEISAI)

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try


        '確認用 
        Call PAIDYOSIHEADTableAdapter.FillBy(PaiderNewDataSet.PAIDYOSIHEAD, nYosiBan)


        Dim RtnYosi As Integer
        ' FillBy returns the number of rows loaded, which becomes the row count for the layout and
        ' the buttons.
        RtnYosi = Me.PAIDYOSIMEISAITableAdapter.FillBy(Me.PaiderNewDataSet.PAIDYOSIMEISAI, nYosiBan)

        Call Init_MasterLayout(RtnYosi, True)


        Call ButtonInit(RtnYosi)                'ボタン変更

    End Sub
    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        Me.Close()                                                  'メニュー戻る
    End Sub

    ''' <summary>
    ''' Hides this form while PaidYosiReadForm runs modally, then rebuilds the layout from the
    ''' current Sheet2 row count rather than reloading from the database.
    ''' </summary>
    Private Sub ButtonRyuyo_Click(sender As Object, e As EventArgs) Handles ButtonRyuyo.Click
        Dim RtnYosi As Object
        Me.Visible = False
        PaidYosiReadForm.ShowDialog()
        Me.Visible = True


        RtnYosi = FpSpread1_Sheet2.RowCount
        Call Init_MasterLayout(RtnYosi, True)
        Call ButtonInit(RtnYosi)      '画面上やること

    End Sub

    ''' <summary>
    ''' Data is saved through HeadMeisaiKosin before the preview, so the printout matches the
    ''' database; both tables are then reloaded and the grid rebuilt.
    ''' </summary>
    Private Sub cmdTestPrint_Click(sender As Object, e As EventArgs) Handles cmdTestPrint.Click
        Dim Rtn As Object
        Rtn = MsgBox("印刷しますか？", MsgBoxStyle.OkCancel)

        If Rtn <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        Call HeadMeisaiKosin()          '印刷時にデータを更新　20160126

        Call PreviewPrint()
        Dim RtnYosi As Integer
        Me.PAIDYOSIHEADTableAdapter.FillBy(Me.PaiderNewDataSet.PAIDYOSIHEAD, nYosiBan)
        RtnYosi = Me.PAIDYOSIMEISAITableAdapter.FillBy(Me.PaiderNewDataSet.PAIDYOSIMEISAI, nYosiBan)
        Call Init_MasterLayout(RtnYosi, True)
    End Sub

    ''' <summary>
    ''' Deletes the active grid row, moves the focus marker, shifts the matching Sheet2 data and
    ''' drops Sheet2's last row, renumbers the rows and rebuilds the layout from Sheet2's new count.
    ''' </summary>
    Private Sub SpreadRowDelete_Click(sender As Object, e As EventArgs) Handles SpreadRowDelete.Click
        Dim nGyo As Integer            '手形を削除後のインデックス
        Dim RtnYosi As Object
        nGyo = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        Call NewRow_Reno(nGyo)

        ' Per the inline note, the Sheet1 row must go before the Sheet2 shift, or the delete does
        ' not complete.
        Call FpSpread1_Sheet1.RemoveRows(nGyo, 1)         '行の削除 末尾移動より前にしないと削除仕切れない

        ' When a row still follows, the marker moves from that row to the deleted position; on the
        ' last row it stays on nGyo.
        If (nGyo + 1) < FpSpread1_Sheet1.RowCount Then Call RowIndicater(FpSpread1, nGyo + 1, nGyo) Else Call RowIndicater(FpSpread1, nGyo, nGyo)
        Call Sheet2MoveRange(nGyo)
        FpSpread1_Sheet2.RemoveRows(FpSpread1_Sheet2.RowCount - 1, 1)

        '通番変更

        Call SheetGyo_Reno()

        RtnYosi = FpSpread1_Sheet2.RowCount
        Call Init_MasterLayoutDM(RtnYosi, False)

        Call ButtonInit(RtnYosi)                'ボタン変更
    End Sub

    Private Sub SpreadRowInsert_Click(sender As Object, e As EventArgs) Handles SpreadRowInsert.Click
        Dim nGyo As Integer
        Dim RtnYosi As Object
        Dim nSubGyo As Integer

        nGyo = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        ' ROW_MAX caps the number of detail rows; at the cap the insert is silently ignored.
        If FpSpread1_Sheet2.RowCount >= ROW_MAX Then Exit Sub

        '行挿入
        FpSpread1_Sheet1.Rows.Add(nGyo, 1)
        ' The blank row pushes the active row down to nGyo + 1.
        Call NewRowIns_Sheet1(nGyo)

        Call RowIndicater(FpSpread1, nGyo + 1, nGyo)
        With FpSpread1.ActiveSheet

            ' The new row takes over the number of the row it pushed down; example: inserting at
            ' grid row 3 whose RNO is 4 gives the new row 4, and the loop below turns the old row
            ' into 5.
            .Cells(nGyo, ENUM_MEISAI.RNO).Value = .Cells(nGyo + 1, ENUM_MEISAI.RNO).Value

            ' This RNO is later used directly as a zero-based row index into PAIDYOSIMEISAI.
            nSubGyo = .Cells(nGyo, ENUM_MEISAI.RNO).Value

        End With
        '第2シート新行追加
        Call NewRowIns_Sheet2()
        '振出入力から第2シート移動
        '操作中の行から第2シートの末尾行に移動
        Call Sheet2Move(nGyo)

        '第2シート通番修正 （選択 番号以降を１内容）

        Dim SubLoop As Integer
        ' The first two columns of that detail row are kept and all later columns are cleared,
        ' leaving an empty entry for the inserted line.
        With PaiderNewDataSet.PAIDYOSIMEISAI
            For SubLoop = 2 To .Columns.Count - 1
                .Rows(nSubGyo).Item(SubLoop) = DBNull.Value
            Next
        End With

        With FpSpread1.ActiveSheet
            ' Every row below the inserted one moves up by one number, so the numbers stay unique
            ' and consecutive.
            For SubLoop = nGyo + 1 To .Rows.Count - 1
                .Cells(SubLoop, ENUM_MEISAI.RNO).Value = .Cells(SubLoop, ENUM_MEISAI.RNO).Value + 1
            Next
        End With

        RtnYosi = FpSpread1_Sheet2.RowCount
        Call Init_MasterLayoutDM(RtnYosi, False)

        ' An insert leaves unsaved changes, so the save button is enabled directly instead of
        ' through ButtonInit.
        ButtonKosin.Enabled = True
    End Sub

    Private Sub FolderBtn_Click(sender As Object, e As EventArgs) Handles FolderBtn.Click
        'ファイル選択ダイアログ
        Dim ofd As New OpenFileDialog()

        Dim result As System.Windows.Forms.DialogResult
        result = ofd.ShowDialog()

        ' The chosen path goes into YosiLeioutFile; DoEvents lets the text box repaint before the
        ' handler returns.
        If result = Windows.Forms.DialogResult.OK Then
            YosiLeioutFile.Text = ofd.FileName
            Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' Looks up the payee code typed into TbCode and, if found, copies its code into the header row
    ''' and fills the bank, branch, deposit type and account fields. Each Tag holds a code and each
    ''' Text the matching name.
    ''' </summary>
    Private Sub TbCode_Validated(sender As Object, e As EventArgs) Handles TbCode.Validated
        Dim RtnVal As Integer

        ' Runs only when the text was edited, so leaving the box unchanged does not repeat the
        ' lookups.
        If TbCode.Modified = False Then Exit Sub


        With Me.PaiderNewDataSet


            If .Tables.Contains("PAIDTORI") Then
                .Tables("PAIDTORI").Clear()
            End If

            ' Val gives 0 for text that is not a number, so such input is looked up as code 0.
            RtnVal = Me.PAIDTORITableAdapter.FillBy(.PAIDTORI, Val(TbCode.Text))

            ' When no payee matches, the header and the displayed fields keep their previous
            ' values.
            If RtnVal <> 0 Then
                .Tables("PAIDYOSIHEAD").Rows(0).Item("TbCode") = .PAIDTORI.Rows(0).Item("Code")
                TbkName.Tag = .PAIDTORI.Rows(0).Item("BK_CODE")

                '銀行支店名の表示===========================
                CommonModule.GetBankInf(Me.PaiderNewDataSet, Val(TbkName.Tag.ToString))

                ' Reads the first row of PAIDGINKO, which CommonModule.GetBankInf is expected to
                ' have filled for this bank code.
                TbkName.Text = .PAIDGINKO.Rows(0).Item("NAME")
                TbsName.Tag = .PAIDTORI.Rows(0).Item("BL_CODE")

                ' The branch lookup needs both the bank code and the branch code.
                CommonModule.GetBLanchInf(Me.PaiderNewDataSet, Val(TbkName.Tag.ToString), Val(TbsName.Tag.ToString))
                TbsName.Text = .PAIDSITEN.Rows(0).Item("NAME")


                TbyName.Tag = .PAIDTORI.Rows(0).Item("Y_CODE")

                CommonModule.GetYokinInf(Me.PaiderNewDataSet, Val(TbyName.Tag.ToString))
                TbyName.Text = .PAIDYOKIN.Rows(0).Item("NAME")

                TbKozaNo.Text = .PAIDTORI.Rows(0).Item("KOZANO")
                TbKozaName.Text = .PAIDTORI.Rows(0).Item("KOZANAME")
                TbKozaName.Tag = .PAIDTORI.Rows(0).Item("KOZAKANA")         '口座カナ  最終手形Name


            End If
        End With

    End Sub
    Private Sub Mei_Gyo_Validated(sender As Object, e As EventArgs) Handles Mei_Gyo.Validated
        ' Total = lines × columns, recomputed when either box is left; example: 5 lines and 3
        ' columns give 15, and non-numeric text counts as 0.
        Mei_Sosu.Value = Val(Mei_Gyo.Text) * Val(Mei_Ret.Text)
    End Sub
    Private Sub Mei_Ret_Validated(sender As Object, e As EventArgs) Handles Mei_Ret.Validated
        Mei_Sosu.Value = Val(Mei_Gyo.Text) * Val(Mei_Ret.Text)
    End Sub

    Private Sub SbName_DropDownClosed(sender As Object, e As EventArgs) Handles SbName.DropDownClosed
        If SbName.Modified = False Then Exit Sub
        ' Stores in Tag the value CommonModule.GcCombo_FindList returns for the chosen text, with
        ' column arguments 0 and 1, as every DropDownClosed handler here does.
        SbName.Tag = CommonModule.GcCombo_FindList(SbName, SbName.Text, 0, 1)

    End Sub
    Private Sub BtName_DropDownClosed(sender As Object, e As EventArgs) Handles BtName.DropDownClosed
        If BtName.Modified = False Then Exit Sub
        BtName.Tag = CommonModule.GcCombo_FindList(BtName, BtName.Text, 0, 1)
        '受取人種別個人以外は口座名を選択　個人の場合は次

        If BtName.Tag <> 1 Then
            ToName.Tag = 1
            ToName.Text = CommonModule.GcCombo_FindList(ToName, ToName.Tag.ToString, 1, 0)
            ToName.Enabled = False
        Else
            ToName.Enabled = True
        End If

    End Sub
    Private Sub ToName_DropDownClosed(sender As Object, e As EventArgs) Handles ToName.DropDownClosed
        If ToName.Modified = False Then Exit Sub
        ToName.Tag = CommonModule.GcCombo_FindList(ToName, ToName.Text, 0, 1)

    End Sub
    Private Sub SndTaniKbn_DropDownClosed(sender As Object, e As EventArgs) Handles SndTaniKbn.DropDownClosed
        If SndTaniKbn.Modified = False Then Exit Sub
        SndTaniKbn.Tag = CommonModule.GcCombo_FindList(SndTaniKbn, SndTaniKbn.Text, 0, 1)
    End Sub

    Private Sub SndGyoKbn_DropDownClosed(sender As Object, e As EventArgs) Handles SndGyoKbn.DropDownClosed
        If SndGyoKbn.Modified = False Then Exit Sub
        SndGyoKbn.Tag = CommonModule.GcCombo_FindList(SndGyoKbn, SndGyoKbn.Text, 0, 1)
    End Sub
    ''' <summary>
    ''' Returns the grid to normal cell editing once the menu closes.
    ''' </summary>
    Private Sub ContextMenuStrip1_Closed(sender As Object, e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        FpSpread1.ActiveSheet.OperationMode = OperationMode.Normal
    End Sub

    Private Sub ContextMenuStrip1_Opened(sender As Object, e As EventArgs) Handles ContextMenuStrip1.Opened
        Dim cell As Integer
        FpSpread1.ActiveSheet.OperationMode = OperationMode.RowMode

        cell = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        ' Selects the whole active row across the columns while the menu is open, so the insert
        ' and delete commands act on a visibly selected row.
        FpSpread1.ActiveSheet.AddSelection(cell, -1, 1, FpSpread1.ActiveSheet.ColumnCount - 1)
        Call RowIndicaterOff(FpSpread1, cell, 0)

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim cell As Integer
        cell = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        ' No menu without an active row, or on the row whose index equals Sheet2's row count,
        ' which is just past the detail rows.
        If cell < 0 Then e.Cancel = True
        If cell = FpSpread1_Sheet2.RowCount Then e.Cancel = True
    End Sub

    Private Sub FpSpread1_LeaveCell(sender As Object, e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles FpSpread1.LeaveCell
        '行番号　表示
        'セルフォーカス　セルを外れる
        Call RowIndicater(FpSpread1, e.Row, e.NewRow)
    End Sub
    Private Sub FpSpread1_SubEditorOpening(sender As Object, e As FarPoint.Win.Spread.SubEditorOpeningEventArgs) Handles FpSpread1.SubEditorOpening

        ' Date and number cells have their popup sub-editor suppressed, so only direct typing is
        ' possible.
        If TypeOf (FpSpread1.ActiveSheet.GetCellType(e.Row, e.Column)) Is DateTimeCellType Then
            e.Cancel = True
        ElseIf TypeOf (FpSpread1.ActiveSheet.GetCellType(e.Row, e.Column)) Is NumberCellType Then
            e.Cancel = True
        End If

    End Sub

    Private Sub FpSpread1_ComboCloseUp(sender As Object, e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles FpSpread1.ComboCloseUp
        ' Keeps the combo editor that just closed in gCombo so other code can read its selection.
        gCombo = CType(e.EditingControl, FarPoint.Win.FpCombo)
    End Sub

End Class
