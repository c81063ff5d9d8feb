' Edits the PAIDSITEN rows of one bank code through a spread whose first sheet shows each record
' as a pair of rows and whose second sheet is read back as one row per record. Entering a bank
' code fills the table with FillBy, and Init_MasterLayout lays out the pairs, numbering each
' pair's RNO cell with its table row index and ending with a blank "◆" pair for new input. Cell
' edits reach datamodel_Changed, which writes the value into the table row named by the pair's RNO
' and appends sheet and table rows when the ◆ pair is used. The datamodel handler is detached
' while layout code rewrites cells, and the update button saves the table through the adapter.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports GrapeCity.Win.Editors
Public Class PaidSitenForm
    Private ROW_MAX = 999

    ''' <summary>
    ''' Columns of the display sheet: CODE and RNO sit on a pair's even row, NAME spans both rows,
    ''' and RNO holds the index of the pair's PAIDSITEN row.
    ''' </summary>
    Private Enum ENUM_SHEET1
        CODE = 0
        NAME
        RNO
    End Enum

    ''' <summary>
    ''' Column order of the second sheet and the PAIDSITEN table; Init_MasterLayout reads NAME by
    ''' its number 3.
    ''' </summary>
    Private Enum ENUM_SHEET2
        BKCODE = 0
        CODE
        KANA
        NAME
    End Enum

    Private nMode As Integer    '0:追加モード, 1:更新モード, 2: 検索中
    ''' <summary>
    ''' m holds the column being written while datamodel_Changed updates the table, so a nested
    ''' Changed event that arrives with m nonzero is swallowed; n holds the sheet row that started
    ''' an append until the row-count change finishes it.
    ''' </summary>
    Dim m As Integer
    Dim n As Integer
    ''' <summary>
    ''' Set to Nothing around relayouts so their cell writes raise no Changed events, then
    ''' reattached to the active sheet's data model.
    ''' </summary>
    Private WithEvents datamodel As FarPoint.Win.Spread.Model.DefaultSheetDataModel

    Private Sub PaidSitenForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Styling comes before WinInit, and focus starts on the bank code, which must be entered
        ' before any rows are loaded.
        Call Master_Style2(FpSpread1, FpSpread1_Sheet1)
        Call WinInit()


        Code.Focus()

    End Sub

    Private Sub ButtonKosin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKosin.Click
        Dim iRet As Integer
        Dim MR As Object

        MR = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)
        If MR <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        Try
            ' After saving, the loop sets each pair's RNO to its position (0, 1, 2...), counting
            ' pairs by the second sheet's rows, so RNO follows the row order again.
            iRet = PaidsitenTableAdapter.Update(Me.PaiderNewDataSet.PAIDSITEN)
            Dim i As Integer
            For i = 0 To FpSpread1_Sheet2.RowCount - 1
                FpSpread1.ActiveSheet.Cells(i * 2, ENUM_SHEET1.RNO).Value = i
            Next i
            ButtonKosin.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maps a change on the pair layout to the table: the pair's even row gives RNO, the row index
    ''' in PAIDSITEN, and the column picks the field. A code edit goes to CODE and also stamps
    ''' BKCODE with the chosen bank code, and a name goes to KANA on the even row or NAME on the odd
    ''' row. A negative column is handled as a row change.
    ''' </summary>
    Private Sub datamodel_Changed(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs) Handles datamodel.Changed

        Dim icol As Integer
        Dim iRowH As Integer = 0           'ROW header Value
        Dim val As Object

        If e.Column < 0 Then
            ' Second half of an append: the RowCount += 2 below comes back here with a negative
            ' column while n holds the edited row. For n = 6 with three records, pair 3 is
            ' numbered 4 and pair 4 becomes ◆. RNO at row 6 gets Rows.Count, 3, which is the index
            ' NewRowAdd_Sheet2 then gives the new table row.
            If n <> 0 Then                          'シリアル番号再採番時

                Call NewRowAdd_Sheet1(Fix(n / 2))                '追加可能行数に従った行追加
                FpSpread1.ActiveSheet.Cells(Fix(n / 2) * 2, ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDSITEN").Rows.Count     'sheet1 Codeカラムに追加
                Call NewRowAdd_Sheet2()                 'sheet2行追加
                n = 0
                Exit Sub
            End If
            ' At pair 998, the last within the cap, NewRowAdd_Sheet1 runs for the pair before it,
            ' which marks pair 998 as ◆, and that pair's RNO gets the table's row count.
            If Fix(e.Row / 2) = ROW_MAX - 1 Then        '999行目より上段だけ追加
                Call NewRowAdd_Sheet1(Fix(e.Row / 2) - 1)
                FpSpread1.ActiveSheet.Cells(Fix(e.Row / 2) * 2, ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDSITEN").Rows.Count
                Exit Sub
            End If
        Else
            If e.Column = ENUM_SHEET1.RNO Then Exit Sub           'シリアル番号カラムなら処理終了
            If m <> 0 Then                                      'ナレーションコード採番カラム
                m = 0
                Exit Sub
            End If

            ' The edit is on the trailing ◆ pair, which has no table row yet. Below the cap, two
            ' sheet rows are added and n keeps the edit's row; with an empty second sheet the
            ' append is done inline and n is cleared at once. At the cap, the ◆ pair only gets its
            ' number, RNO and a table row, and no new ◆ pair follows.
            If Fix(e.Row / 2) + 1 > FpSpread1_Sheet2.RowCount Then
                If (FpSpread1_Sheet2.RowCount + 1) < ROW_MAX Then
                    If n = 0 Then                                 'INSERT処理でなく追加処理において
                        n = e.Row                                 '無限ループになるため
                        FpSpread1.ActiveSheet.RowCount += 2
                        If FpSpread1_Sheet2.RowCount = 0 Then
                            Call NewRowAdd_Sheet1(Fix(n / 2))             '追加可能行数に従った行追加
                            FpSpread1.ActiveSheet.Cells(Fix(n / 2) * 2, ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDSITEN").Rows.Count        'sheet1 Codeカラムに追加 検索した時
                            Call NewRowAdd_Sheet2()                       'sheet2行追加
                            n = 0                                         'n=0にここで行かないと終わらない、999行目でも
                        End If
                    End If
                Else
                    FpSpread1.ActiveSheet.RowHeader.Cells(Fix(e.Row / 2) * 2, 0).Text = Fix(e.Row / 2) + 1
                    FpSpread1.ActiveSheet.Cells(Fix(e.Row / 2) * 2, ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDSITEN").Rows.Count        'sheet1 Codeカラムに追加  １行にした時
                    Call NewRowAdd_Sheet2()
                End If
            End If

            m = e.Column
            val = datamodel.GetValue(e.Row, e.Column)

            ' RNO lives only on the even row, so an odd-row edit reads it from the row above.
            If (e.Row) Mod 2 = 0 Then           'e.column=1 TEXTカラムの時　文字情報は下にある
                iRowH = datamodel.GetValue(e.Row, ENUM_SHEET1.RNO)
            Else
                iRowH = datamodel.GetValue(e.Row - 1, ENUM_SHEET1.RNO)
            End If
            Select Case e.Column
                Case ENUM_SHEET1.CODE
                    icol = ENUM_SHEET2.CODE
                    PaiderNewDataSet.PAIDSITEN.Rows.Item(iRowH)(ENUM_SHEET2.BKCODE) = Conversion.Val(Code.Text)
                Case ENUM_SHEET1.NAME
                    If e.Row Mod 2 = 0 Then
                        icol = ENUM_SHEET2.KANA
                    Else
                        icol = ENUM_SHEET2.NAME
                    End If
                Case ENUM_SHEET1.RNO
                    Exit Sub
            End Select
            Try
                ' A failed write only shows its message; the update button is enabled either way.
                PaiderNewDataSet.PAIDSITEN.Rows.Item(iRowH)(icol) = val  '更新対象のスプレッドの真下の行、SHEET2
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ButtonKosin.Enabled = True
            End Try
            m = 0
        End If
    End Sub


    Private Sub FpSpread1_LeaveCell(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles FpSpread1.LeaveCell
        Dim iRow As Integer
        Dim iRow2 As Integer
        Dim iNewRow As Integer
        Dim iNewRow2 As Integer

        ' Even row of the last pair, the ◆ pair; for example, 8 sheet rows give 6. Leaving any
        ' other pair with an empty code cell is refused, and the cursor goes back to that code
        ' cell.
        iRow = (Fix(FpSpread1.ActiveSheet.RowCount / 2) - 1) * 2
        If e.NewRow Mod 2 = 1 Then
            iNewRow = e.NewRow - 1                             'コードは下の行にあるので上にする
        Else
            iNewRow = e.NewRow
        End If

        If e.Row Mod 2 = 1 Then                       'コードは下の行にあるので上にする
            iRow2 = e.Row - 1
        Else
            iRow2 = e.Row
        End If

        If FpSpread1.ActiveSheet.Cells(iRow2, 0).Text = Nothing And iRow2 <> iRow Then
            MsgBox("コードを設定して下さい。")
            FpSpread1.ActiveSheet.SetActiveCell(iRow2, 0, False)
            e.Cancel = True
            Exit Sub
        End If
        Call RowIndicater(FpSpread1, iRow2, iNewRow)
    End Sub

    Private Sub SpreadRowDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpreadRowDelete.Click
        Dim iRow As Integer
        Dim LastCount As Object

        ' Deletes the active record as its two sheet rows and its one second-sheet row.
        ' NewRow_Reno runs first, while the pair's RNO can still be read.
        iRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If iRow Mod 2 = 1 Then          ' 奇数row番号の時
            iRow = iRow - 1
        End If
        Call NewRow_Reno(iRow)          '行幅追加後の行を削除
        FpSpread1_Sheet1.RemoveRows(iRow, 2)

        If iRow + 2 < FpSpread1_Sheet1.RowCount Then
            Call RowIndicater(FpSpread1, iRow + 2, iRow)
        Else
            If iRow >= FpSpread1_Sheet1.RowCount Then
                Call RowIndicater(FpSpread1, iRow - 2, iRow - 2)
            Else
                Call RowIndicater(FpSpread1, iRow, iRow)
            End If
        End If

        ' Sheet row pairs map to second-sheet rows by halving, so sheet rows 4 and 5 are record 2.
        iRow = Fix(iRow / 2)
        FpSpread1_Sheet2.RemoveRows(iRow, 1)

        LastCount = FpSpread1_Sheet2.RowCount
        ' bRet False keeps the existing RNO values that NewRow_Reno already adjusted. The handler
        ' is detached so the relayout is not written back into the dataset.
        datamodel = Nothing
        Call Init_MasterLayout(LastCount, False)
        datamodel = FpSpread1.ActiveSheet.Models.Data
        ButtonKosin.Enabled = True
    End Sub

    Private Sub ContextMenuStrip1_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        FpSpread1.ActiveSheet.OperationMode = FarPoint.Win.Spread.OperationMode.Normal
    End Sub

    Private Sub ContextMenuStrip1_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Opened
        Dim iRow As Integer

        FpSpread1.ActiveSheet.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        iRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If iRow Mod 2 = 1 Then          ' 奇数row番号の時
            iRow = iRow - 1
        End If
        ' Selects both rows of the pair in row mode so the menu acts on the whole record; the
        ' Closed handler restores normal mode.
        FpSpread1.ActiveSheet.AddSelection(iRow, -1, 2, FpSpread1.ActiveSheet.ColumnCount - 1)
        Call RowIndicaterOff(FpSpread1, iRow, 0)
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim iRow As Integer

        iRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If iRow < 0 Then
            e.Cancel = True
        End If
        ' The trailing ◆ pair has an index equal to the second sheet's row count and no record to
        ' delete, so the menu is not opened for it; a negative active row also cancels.
        If Fix(iRow / 2) = FpSpread1_Sheet2.RowCount Then e.Cancel = True   '新規行の削除は認めない
    End Sub

    Private Sub Code_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Code.Validated

    End Sub

    Private Sub Code_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Code.Validating
        Dim sName As Object
        Dim iRet As Object

        ButtonKosin.Enabled = False

        sName = GcCombo_FindList(Code, Code.Text, 0, 1)

        ' Only a code that is listed whole is taken. An unknown code only shows a message, and an
        ' empty one none, so the form can be left before a bank is chosen. Validation is not
        ' cancelled, and the sheet keeps its old rows.
        If sName Is Nothing Then                       '銀行コードの存在チェック
            GinkoName.Text = Nothing
            If Code.Text <> Nothing Then MsgBox("銀行コードが未登録です。")
            Exit Sub
        End If
        ' The handler is detached so clearing, refilling and laying out the sheet write nothing
        ' back. FillBy returns the number of rows loaded, which sizes the layout, and bRet True
        ' numbers RNO from 0 upward.
        datamodel = Nothing
        GinkoName.Text = sName
        If PaiderNewDataSet.Tables.Contains("PAIDSITEN") Then PaiderNewDataSet.Tables("PAIDSITEN").Clear()

        iRet = PaidsitenTableAdapter.FillBy(Me.PaiderNewDataSet.PAIDSITEN, Val(Code.Text))
        FpSpread1.ActiveSheet.RowHeader.Columns(0).VisualStyles = FarPoint.Win.VisualStyles.Off 'RowHeaderのセルスタイルをスパンに適用
        Call Init_MasterLayout(iRet, True)

        Call Master_Style2(FpSpread1, FpSpread1_Sheet1)
        datamodel = FpSpread1.ActiveSheet.Models.Data

    End Sub


    Private Sub WinInit()
        Call EnterKey_Proc(FpSpread1)
        ' The bank code list is built once here, and the update button stays off until an edit
        ' enables it.
        Call CodeList_Init()
        ButtonKosin.Enabled = False
    End Sub

    '初期時にシートにデータをセットする
    Private Sub Init_MasterLayout(ByVal iRet As Integer, ByVal bRet As Boolean)
        '   FpSpread1_Sheet1.ROW_COUNTを設定
        '   コードをRowHeader下段にRowSpanを設定
        '   シートを見映え良い様に区分け(Rowheader)

        Dim i As Integer
        ' Makes one pair per record plus a trailing ◆ pair: iRet 3 gives 8 rows, with pairs 0-2
        ' filled from the second sheet and pair 3 blank. At the cap, iRet 999, only 1998 rows are
        ' made and the loop stops at i = 999, so no ◆ pair exists.
        With FpSpread1.ActiveSheet
            If (iRet < ROW_MAX) Then
                .RowCount = (iRet + 1) * 2
            Else
                .RowCount = (iRet) * 2
            End If

            For i = 0 To iRet
                If i = ROW_MAX Then Exit For
                .RowHeader.Cells(i * 2, 0).RowSpan = 2   'RowHeaderのセルをスパンにする
                ' With bRet False the RNO cells keep their current values.
                If bRet = True Then
                    .Cells(i * 2, ENUM_SHEET1.RNO).Value = i
                End If
                If i <> iRet Then
                    .RowHeader.Cells(i * 2, 0).Text = i + 1                              'Rowheader番号表示
                    .Cells(i * 2, 0).Value = FpSpread1_Sheet2.GetValue(i, ENUM_SHEET2.CODE)   'sheet1 Codeカラム
                    .Cells(i * 2, 1).Value = FpSpread1_Sheet2.GetValue(i, ENUM_SHEET2.KANA)   '金融機関名カラム
                    .Cells(i * 2 + 1, 1).Value = FpSpread1_Sheet2.GetValue(i, 3)   '金融機関名カラム
                Else
                    .RowHeader.Cells(i * 2, 0).Text = "◆"                              'Rowheader番号表示
                    .Cells(i * 2, 0).Value = System.Convert.DBNull                                 'sheet1 Codeカラム
                    .Cells(i * 2, 1).Value = Nothing
                    .Cells(i * 2 + 1, 1).Value = Nothing
                End If
                .Rows(i * 2).Height = 14                                                 'コード行高設定
                .Cells(i * 2, 0).RowSpan = 2
            Next i
        End With
    End Sub

    ''' <summary>
    ''' Gives pair i its row number and turns pair i+1, whose rows must already exist, into the new
    ''' ◆ pair with the span, height and border the layout uses.
    ''' </summary>
    Private Sub NewRowAdd_Sheet1(ByVal i As Integer)
        With FpSpread1.ActiveSheet
            .RowHeader.Cells((i + 1) * 2, 0).RowSpan = 2   'RowHeaderのセルをスパンにする
            .RowHeader.Cells(i * 2, 0).Text = i + 1                             'Rowheader番号表示
            .RowHeader.Cells((i + 1) * 2, 0).Text = "◆"                             'Rowheader番号表示
            .Rows((i + 1) * 2).Height = 14                                         'コード行高設定
            .Cells((i + 1) * 2, 0).RowSpan = 2
            Call CellBorder_Style2((i + 1) * 2, FpSpread1)                      '罫線引き
        End With
    End Sub

    Private Sub NewRowAdd_Sheet2()
        Dim _newRow As DataRow
        With PaiderNewDataSet
            _newRow = .Tables("PAIDSITEN").NewRow()
            ' The code columns are made nullable so an empty row can be added before a code is
            ' typed.
            _newRow.Table.Columns("BKCODE").AllowDBNull = True
            _newRow.Table.Columns("CODE").AllowDBNull = True
            .Tables("PAIDSITEN").Rows.Add(_newRow)
        End With                                    '初期値取得と行追加
    End Sub

    Private Sub NewRow_Reno(ByVal nRow As Integer)
        Dim state As Object
        Dim val As Integer
        Dim i As Integer
        ' Only a row in the Added state shifts the others: every pair whose RNO is above the
        ' deleted one drops by one, so deleting RNO 3 turns 4 and 5 into 3 and 4.
        val = datamodel.GetValue(nRow, ENUM_SHEET1.RNO)
        state = PaiderNewDataSet.PAIDSITEN.Rows.Item(val).RowState
        If state <> DataRowState.Added Then Exit Sub
        With FpSpread1.ActiveSheet
            For i = 0 To .RowCount - 1 Step 2
                If .Cells(i, ENUM_SHEET1.RNO).Value > val Then
                    .Cells(i, ENUM_SHEET1.RNO).Value -= 1
                End If
            Next
        End With
    End Sub
    Private Sub CodeList_Init()
        Dim str As String
        ' Code.Text is put back after GinkoList_Make refills the list, so a code already typed is
        ' kept.
        str = Code.Text
        Call GinkoList_Make(Code, PaiderNewDataSet)
        Code.Text = str
    End Sub
End Class
