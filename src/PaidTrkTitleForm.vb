''' <summary>
''' Shows the PAIDTRKHEAD records in a spreadsheet grid, one row per record, with bank and branch
''' names looked up for each row, and lets the user open, create or delete a record. Every
''' activation or visibility change restyles the grid and reloads it through Gamen_Disp. Gamen_Disp
''' then reapplies the scroll position and selection that FpSpread1_SelectionChanged saved in
''' nTopRow and selModel. Opening or creating a record sets nHeadBan, hides this form and shows
''' PaidTrkMeisaiForm modally. Deleting removes the header and then its detail lines by the selected
''' row's code, then redraws.
''' </summary>
Public Class PaidTrkTitleForm


    ''' <summary>
    ''' Column positions in the grid; Gamen_Disp and TorihikiBank_Set write each cell by these
    ''' values, so reordering members moves data between columns.
    ''' </summary>
    Private Enum ENUM_MEISAI As Integer
        BAN
        BK_NAME
        BL_NAME
        YOSINAME
        SBNAME
        BTNAME
    End Enum

    ''' <summary>
    ''' Set to 0 by cmdNew_Click, or to the BAN cell of the double-clicked row, just before
    ''' PaidTrkMeisaiForm is shown.
    ''' </summary>
    Public nHeadBan As Integer

    ''' <summary>
    ''' Viewport top row and selected ranges captured on each selection change; Gamen_Disp uses them
    ''' to put the view back after a reload.
    ''' </summary>
    Private nTopRow As Integer
    Private cr As FarPoint.Win.Spread.Model.CellRange
    Private selModel As New ArrayList

    ''' <summary>
    ''' This runs on every activation, including the return from PaidTrkMeisaiForm, so edits made
    ''' there show up and the saved selection and scroll position are restored. Mono raises no
    ''' Activated without a window manager, so showing the form again runs it too.
    ''' </summary>
    Private Sub PaidTrkTitleForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.VisibleChanged
        Call PaidHead_Style(FpSpread1, FpSpread1_Sheet1)
        Call Head_Style()
        Call Gamen_Disp()
    End Sub

    Private Sub PaidTrkTitleForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FpSpread1_Sheet1.RowCount = 0
        ButtonDelete.Enabled = False
    End Sub

    Private Sub FpSpread1_SelectionChanged(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SelectionChangedEventArgs) Handles FpSpread1.SelectionChanged
        Dim row As Integer

        nTopRow = FpSpread1.GetViewportTopRow(0)

        ' Cleared rather than appended to, so only the latest selection is restored.
        selModel.Clear()

        For row = 0 To e.View.Sheets(0).SelectionCount - 1

            cr = e.View.Sheets(0).GetSelection(row)

            selModel.Add(cr)

        Next row

        ' Delete is enabled only here; Load and an empty reload disable it.
        ButtonDelete.Enabled = True

    End Sub

    Private Sub FpSpread1_CellDoubleClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles FpSpread1.CellDoubleClick
        ' A header double-click has no data row, so it is ignored.
        If e.ColumnHeader Then Exit Sub
        nHeadBan = FpSpread1_Sheet1.Cells(e.Row, ENUM_MEISAI.BAN).Value()
        Me.Visible = False
        ' ShowDialog blocks until the detail form closes; making this form visible again fires
        ' VisibleChanged, which reloads the list.
        PaidTrkMeisaiForm.ShowDialog()
        Me.Visible = True
    End Sub

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        nHeadBan = 0
        Me.Visible = False
        PaidTrkMeisaiForm.ShowDialog()
        Me.Visible = True
    End Sub

    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        Me.Close()
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim nKey As Integer
        Dim selectionrow As Integer
        Dim H_AdTr As New PaiderNewDataSetTableAdapters.PAIDTRKHEADTableAdapter
        Dim M_AdTr As New PaiderNewDataSetTableAdapters.PAIDTRKMEISAITableAdapter

        If (MsgBox("削除しますか？", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok) Then
            Exit Sub
        End If

        ' Only the first selected range is used, and only its top row is deleted even when the
        ' range spans several rows.
        cr = FpSpread1.ActiveSheet.GetSelection(0)

        selectionrow = cr.Row

        nKey = FpSpread1_Sheet1.Cells(selectionrow, ENUM_MEISAI.BAN).Value()

        Try
            H_AdTr.DeleteQuery(nKey)
            Try
                M_AdTr.DeleteQuery(nKey)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The detail lines are deleted only after the header delete succeeds; the list is
            ' redrawn even when a delete throws, because these steps run in Finally.

            Call PaidHead_Style(FpSpread1, FpSpread1_Sheet1)
            Call Head_Style()
            Call Gamen_Disp()
        End Try

    End Sub

    Private Sub Gamen_Disp()
        Dim row As Integer
        Dim cr As FarPoint.Win.Spread.Model.CellRange
        Dim datacount As Integer
        Dim disprowcount As Integer
        Dim selectionrow As Integer
        Dim selectioncount As Integer

        'PAIDTRKHEADテーブルデータセットのデータをクリアします。
        If PaiderNewDataSet.Tables.Contains("PAIDTRKHEAD") Then
            ' Emptied first so rows from the previous load do not remain alongside the new Fill.
            PaiderNewDataSet.Tables.Item("PAIDTRKHEAD").Clear()
        End If

        'PAIDTRKHEADテーブルデータセットにデータを取得します。
        datacount = Me.PAIDTRKHEADTableAdapter.Fill(Me.PaiderNewDataSet.PAIDTRKHEAD)

        'PAIDTRKHEADテーブルデータセットのデータ数を取得します。
        disprowcount = Me.PaiderNewDataSet.PAIDTRKHEAD.Rows.Count

        'データ表示エリアの行数を取得データ数に設定します。
        FpSpread1_Sheet1.RowCount = disprowcount

        ' An empty result leaves zero grid rows, disables delete and skips the selection restore;
        ' selModel is kept for a later reload.
        If datacount = 0 Then
            ButtonDelete.Enabled = False
        End If

        If datacount = 0 Then
            Exit Sub

        End If

        With Me.PaiderNewDataSet.PAIDTRKHEAD
            For row = 0 To disprowcount - 1

                'データの値を設定します。
                'PAIDTRKHEADテーブルデータセット各行のカラムの値を取得します。
                FpSpread1.ActiveSheet.Cells(row, ENUM_MEISAI.BAN).Value = .Rows(row)("Code")

                ' Fills the bank and branch name columns of this row, running one lookup query per
                ' grid row.
                Call TorihikiBank_Set(row)

                FpSpread1.ActiveSheet.Cells(row, ENUM_MEISAI.YOSINAME).Value = .Rows(row)("YosiName")
                FpSpread1.ActiveSheet.Cells(row, ENUM_MEISAI.SBNAME).Value = .Rows(row)("SbName")
                FpSpread1.ActiveSheet.Cells(row, ENUM_MEISAI.BTNAME).Value = .Rows(row)("BtName")

            Next row
        End With

        'スプレッドの選択状態を復帰する。

        If selModel.Count <> 0 Then

            With FpSpread1

                'スプレッドの縦スクロール値を再表示前のの値に戻します。
                .ShowRow(0, nTopRow, FarPoint.Win.Spread.VerticalPosition.Top)

                'スプレッドの選択状態を復帰します。
                For row = 0 To selModel.Count - 1
                    cr = selModel(row)

                    selectionrow = cr.Row

                    ' A saved row past the end moves to the last row. For example, saved row 5
                    ' becomes row 4 when a delete leaves rows 0 to 4. The saved row count is kept
                    ' and all columns are reselected.
                    If selectionrow >= .ActiveSheet.RowCount Then
                        selectionrow = .ActiveSheet.RowCount - 1
                    End If

                    selectioncount = cr.RowCount

                    .ActiveSheet.Models.Selection.SetSelection(selectionrow, 0, selectioncount, .ActiveSheet.ColumnCount)

                Next row
            End With

        End If

    End Sub
    Private Sub Head_Style()

        ' With this format, a code of 7 shows as 0007 in the BAN column.
        Dim style As New FarPoint.Win.Spread.CellType.GeneralCellType()
        '0パディング
        style.FormatString = "0000"

        'スタイルを設定する
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.BAN).CellType = style

    End Sub
    ''' <summary>
    ''' Writes bank and branch names for grid row iRow from the PAIDTORI record keyed by that header
    ''' row's TbCode.
    ''' </summary>
    Private Sub TorihikiBank_Set(ByVal iRow As Integer)
        Dim nDataCount As Integer

        Dim nBank As Integer
        Dim nBranch As Integer
        Dim nFindKey As Integer

        Dim M_AdTr As New PaiderNewDataSetTableAdapters.PAIDTORITableAdapter

        With PaiderNewDataSet

            If .Tables.Contains("PAIDTORI") Then
                ' Cleared on each call because the dataset's PAIDTORI table is reused for every
                ' grid row.
                .Tables.Item("PAIDTORI").Clear()
            End If

            ' Val turns a non-numeric TbCode into 0.
            nFindKey = Val(.PAIDTRKHEAD.Rows(iRow)("TbCode").ToString)

            nDataCount = M_AdTr.FillBy(.PAIDTORI, Val(nFindKey))

            ' Only the first returned PAIDTORI row is used. The names come from the first rows of
            ' PAIDGINKO and PAIDSITEN after GetBankInf and GetBLanchInf run. With no match, both
            ' name cells are set to Nothing, so names from an earlier load do not linger.
            If nDataCount <> 0 Then
                'データが取得出来た場合

                nBank = Val(.PAIDTORI.Rows(0)("BK_Code").ToString)

                Call GetBankInf(Me.PaiderNewDataSet, nBank)

                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BK_NAME).Text = .PAIDGINKO.Rows(0)("NAME")

                nBranch = Val(.PAIDTORI.Rows(0)("BL_Code").ToString)

                Call GetBLanchInf(Me.PaiderNewDataSet, nBank, nBranch)

                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BL_NAME).Text = .PAIDSITEN.Rows(0)("NAME")

            Else
                'データが取得出来なかった場合

                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BK_NAME).Text = Nothing
                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BL_NAME).Text = Nothing
            End If

        End With

    End Sub
End Class
