' Lets the user view and edit the PAIDYOKIN table in a FarPoint Spread grid where each record
' takes a pair of grid rows. The even row holds code, kana name, kana short name, category and
' RNO, the record's position in the table; the odd row holds name and short name. Load fills the
' table, builds the grid from FpSpread1_Sheet2 and only then hooks datamodel, whose Changed
' handler copies each edited cell into the table row at RNO. Typing into the last pair, marked ◆,
' appends a table row and a fresh blank pair. Deleting renumbers RNO, removes the pair and
' rebuilds the layout with datamodel detached; the update button saves and resets RNO to grid
' order.
Imports System

Public Class PaidYokinForm
    ''' <summary>
    ''' Declared WithEvents so its Changed event drives the write-back; setting it to Nothing
    ''' detaches that handler, which the delete path relies on while it rebuilds the grid.
    ''' </summary>
    Private WithEvents datamodel As FarPoint.Win.Spread.Model.DefaultSheetDataModel

    ''' <summary>
    ''' Most record pairs the grid shows: Init_MasterLayout stops at this many, and the Changed
    ''' handler stops growing the grid here.
    ''' </summary>
    Private ROW_MAX As Object = 99

#Region " Enume "
    ''' <summary>
    ''' RNO (index 4) is only filled on the even row of each pair.
    ''' </summary>
    Private Enum ENUM_SHEET1 ' スプレッドカラムのインデックスを列挙する
        CODE = 0
        NAME
        RYAKU
        KUBUN
        RNO
    End Enum
    ''' <summary>
    ''' These indexes are used both to read FpSpread1_Sheet2 and, through Item(index), to write the
    ''' PAIDYOKIN table, so their order must match the table's columns.
    ''' </summary>
    Private Enum ENUM_SHEET2 ' データを格納するテーブルのカラムのインデックスを列挙
        CODE = 0
        KANA
        NAME
        RKANA
        RNAME
        RCODE
    End Enum
#End Region


    Private nMode As Integer


    Private Sub PaidYokinForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim iRet As Object

        ' Clearing first keeps a reload from stacking fresh rows on top of old ones.
        If Me.PaiderNewDataSet.Tables.Contains("PAIDYOKIN") Then
            Me.PaiderNewDataSet.Tables("PAIDYOKIN").Clear()
        End If
        ' Fill returns the number of rows loaded, which Init_MasterLayout takes as the record
        ' count.
        iRet = Me.PaidyokinTableAdapter.Fill(Me.PaiderNewDataSet.PAIDYOKIN)

        Me.FpSpread1.ActiveSheet.RowHeader.Columns(ENUM_SHEET1.CODE).VisualStyles = FarPoint.Win.VisualStyles.Off

        ' 画面初期構築
        Call WinInit()
        ' WinInit must run first: Init_MasterLayout calls GetKikanName, which reads the category
        ' combo list that CodeList_Make sets up.
        Call Init_MasterLayout(iRet, True)

        ' セルの基本設定
        Call Master_Style2(Me.FpSpread1, Me.FpSpread1_Sheet1)

        ' Hooked only after the grid is filled, so the cell writes made while building the layout
        ' are not copied back into the table.
        datamodel = CType(Me.FpSpread1.ActiveSheet.Models.Data, FarPoint.Win.Spread.Model.DefaultSheetDataModel)

    End Sub


    Private Sub ButtonKosin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKosin.Click
        Dim uRet As Object
        Dim nRet As Integer
        Dim nRows As Integer

        uRet = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)

        If uRet <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        Try 'Catch文でエラーが発生した時の処理を指定できる。
            ' Update returns the number of rows saved; on an exception the RNO values and button
            ' state are left untouched.
            nRet = Me.PaidyokinTableAdapter.Update(Me.PaiderNewDataSet.PAIDYOKIN)
            ' 行インデックスを再設定
            For nRows = 0 To Me.FpSpread1_Sheet2.RowCount - 1
                ' After saving, pair n points at table row n, so RNO follows grid order again; the
                ' third pair (grid row 4) gets 2.
                Me.FpSpread1.ActiveSheet.Cells(nRows * 2, ENUM_SHEET1.RNO).Value = nRows
            Next
            Me.ButtonKosin.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Maps each edited grid cell to a table row and column and writes the value there; edits in
    ''' the ◆ pair first create a new table row and a new blank pair below it.
    ''' </summary>
    Private Sub datamodel_Changed(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs) Handles datamodel.Changed
        Dim sName As Object
        Static nFlg As Integer
        ' Static, so it survives between events: it holds the grid row where entry began while the
        ' handler waits for the row-count change it caused.
        Static nStopFlg As Integer
        Dim nKeyData As Integer
        Dim nRno As Integer

        ' カラムの追加時は処理しない
        If e.Column < 0 Then
            ' 行の追加
            If nStopFlg <> 0 Then
                ' 行を追加
                Call NewRowAdd_Sheet1(Fix(nStopFlg / 2))
                ' Rows.Count taken before NewRowAdd_Sheet2 is the index the new DataRow will get;
                ' with 3 rows the RNO becomes 3.
                Me.FpSpread1.ActiveSheet.Cells(Fix(nStopFlg / 2) * 2, ENUM_SHEET1.RNO).Value = Me.PaiderNewDataSet.Tables("PAIDYOKIN").Rows.Count
                Call NewRowAdd_Sheet2()
                nStopFlg = 0
            Else
                ' With no pending entry, a row-count change at pair ROW_MAX - 1 still numbers that
                ' pair and gives it an RNO.
                If Fix(e.Row / 2) = (ROW_MAX - 1) Then
                    ' 行を追加
                    Call NewRowAdd_Sheet1(Fix(e.Row / 2) - 1)
                    Me.FpSpread1.ActiveSheet.Cells(Fix(e.Row / 2) * 2, ENUM_SHEET1.RNO).Value = Me.PaiderNewDataSet.Tables("PAIDYOKIN").Rows.Count
                End If
            End If
            Exit Sub
        End If

        '最終行はスキップ
        If e.Column = ENUM_SHEET1.RNO Then
            Exit Sub
        End If

        ' ２度しない
        If nFlg <> 0 Then
            ' A Changed event that arrives while the flag is set is skipped once and clears the
            ' flag.
            nFlg = 0
            Exit Sub
        End If

        ' A pair index past the record count means the edit is in the ◆ pair; with 3 records,
        ' typing at grid row 6 gives 3 + 1 = 4 > 3.
        If (Fix(e.Row / 2) + 1) > Me.FpSpread1_Sheet2.RowCount Then
            If Me.FpSpread1_Sheet2.RowCount + 1 < ROW_MAX Then
                If nStopFlg = 0 Then
                    nStopFlg = e.Row
                    ' Growing the grid raises a row-count change, which is handled by the e.Column
                    ' < 0 branch above with nStopFlg set, so that branch numbers the pair and adds
                    ' the table row.
                    Me.FpSpread1.ActiveSheet.RowCount += 2
                    ' 行を追加
                    If Me.FpSpread1_Sheet2.RowCount = 0 Then
                        ' When FpSpread1_Sheet2 has no rows, the pair and table row are set up
                        ' here directly and the pending flag is cleared at once.
                        Call NewRowAdd_Sheet1(Fix(nStopFlg / 2))
                        Me.FpSpread1.ActiveSheet.Cells(Fix(nStopFlg / 2) * 2, ENUM_SHEET1.RNO).Value = Me.PaiderNewDataSet.Tables("PAIDYOKIN").Rows.Count
                        Call NewRowAdd_Sheet2()
                        nStopFlg = 0
                    End If
                End If
            Else
                ' At capacity the grid does not grow: the entry pair is numbered and given a table
                ' row in place, and no new ◆ pair follows.
                Me.FpSpread1.ActiveSheet.RowHeader.Cells(Fix(e.Row / 2) * 2, ENUM_SHEET1.CODE).Text = Fix(e.Row / 2) + 1
                Me.FpSpread1.ActiveSheet.Cells(Fix(e.Row / 2) * 2, ENUM_SHEET1.RNO).Value = Me.PaiderNewDataSet.Tables("PAIDYOKIN").Rows.Count
                Call NewRowAdd_Sheet2()
            End If
        End If

        nFlg = e.Column

        sName = Me.datamodel.GetValue(e.Row, e.Column)

        If e.Row Mod 2 = 0 Then
            ' RNO sits on the even row, so an edit on the odd row reads it one row up.
            nRno = CInt(Me.datamodel.GetValue(e.Row, ENUM_SHEET1.RNO))
        Else
            nRno = CInt(Me.datamodel.GetValue(e.Row - 1, ENUM_SHEET1.RNO))
        End If

        ' Column plus row parity chooses the table column: NAME on the even row goes to KANA, on
        ' the odd row to NAME; RYAKU likewise goes to RKANA or RNAME.
        Select Case e.Column

            ' コード
            Case ENUM_SHEET1.CODE
                nKeyData = ENUM_SHEET2.CODE

                ' 預金名
            Case ENUM_SHEET1.NAME
                If e.Row Mod 2 = 0 Then
                    nKeyData = ENUM_SHEET2.KANA
                Else
                    nKeyData = ENUM_SHEET2.NAME
                End If

                ' 略称
            Case ENUM_SHEET1.RYAKU
                If e.Row Mod 2 = 0 Then
                    nKeyData = ENUM_SHEET2.RKANA
                Else
                    nKeyData = ENUM_SHEET2.RNAME
                End If

                ' 預貯金名
            Case ENUM_SHEET1.KUBUN
                nKeyData = ENUM_SHEET2.RCODE

            Case ENUM_SHEET1.RNO
                Exit Sub
        End Select


        Try

            ' nRno is a position in the PAIDYOKIN table, taken from RNO, and not a grid row;
            ' NewRow_Reno keeps these positions in step after a delete.
            Me.PaiderNewDataSet.PAIDYOKIN.Rows(nRno).Item(nKeyData) = sName

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' In Finally, so the update button is enabled even when the write fails.
            Me.ButtonKosin.Enabled = True
        End Try

        nFlg = 0
    End Sub


    Private Sub FpSpread1_LeaveCell(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles FpSpread1.LeaveCell

        Dim nLastRow As Integer
        Dim nNewRow As Integer
        Dim nRow As Integer

        ' Even index of the ◆ pair; with RowCount 8 this is (4 - 1) * 2 = 6.
        nLastRow = CInt((Fix(Me.FpSpread1.ActiveSheet.RowCount / 2) - 1) * 2)

        If e.NewRow Mod 2 = 1 Then
            nNewRow = e.NewRow - 1
        Else
            nNewRow = e.NewRow
        End If

        If e.Row Mod 2 = 1 Then
            nRow = e.Row - 1
        Else
            nRow = e.Row
        End If

        ' Leaving a pair without a code is refused and focus returns to its code cell, except on
        ' the ◆ pair, which may stay blank.
        If (Me.FpSpread1.ActiveSheet.Cells(nRow, ENUM_SHEET1.CODE).Text = Nothing And Not (nRow = nLastRow)) Then
            MsgBox("コードを設定して下さい。")
            Me.FpSpread1.ActiveSheet.SetActiveCell(nRow, ENUM_SHEET1.CODE, False)
            e.Cancel = True
            Exit Sub
        End If

        ' 各行の背景色を戻す
        Call RowIndicater(Me.FpSpread1, nRow, nNewRow)
    End Sub

    Private Sub SpreadRowDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpreadRowDelete.Click
        Dim nNotRow As Integer
        Dim nRecordMax As Object

        nNotRow = Me.FpSpread1.ActiveSheet.ActiveCell.Row.Index

        If nNotRow Mod 2 = 1 Then
            nNotRow = nNotRow - 1
        End If

        ' 行インデックスを再設定
        Call NewRow_Reno(nNotRow)

        ' NewRow_Reno must run before the removal because it reads RNO from the pair about to be
        ' removed.
        Me.FpSpread1_Sheet1.RemoveRows(nNotRow, 2)

        ' 既存の行からの移動なら次の行へ
        If (nNotRow + 2) < Me.FpSpread1_Sheet1.RowCount Then
            ' After removal the next pair has moved up to nNotRow; otherwise focus goes to the
            ' previous pair when the removed pair was last, or stays on nNotRow.
            Call RowIndicater(Me.FpSpread1, nNotRow + 2, nNotRow)
        Else
            ' 最終行以外は前の行へ
            If nNotRow >= Me.FpSpread1_Sheet1.RowCount Then
                Call RowIndicater(Me.FpSpread1, nNotRow - 2, nNotRow - 2)
            Else
                ' 最終行は選択行を更新
                Call RowIndicater(Me.FpSpread1, nNotRow, nNotRow)
            End If
        End If


        ' Grid rows to record index: grid row 4 is record 2 in FpSpread1_Sheet2.
        nNotRow = CInt(Fix(nNotRow / 2))
        Me.FpSpread1_Sheet2.RemoveRows(nNotRow, 1)

        nRecordMax = Me.FpSpread1_Sheet2.RowCount

        ' Detaching stops the Changed handler from copying the rebuilt cells back into the table;
        ' RNO values are kept because bRet is False.
        datamodel = Nothing
        Call Init_MasterLayout(nRecordMax, False)
        datamodel = CType(Me.FpSpread1.ActiveSheet.Models.Data, FarPoint.Win.Spread.Model.DefaultSheetDataModel)

        Me.ButtonKosin.Enabled = True

    End Sub


    Private Sub ContextMenuStrip1_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        Me.FpSpread1.ActiveSheet.OperationMode = FarPoint.Win.Spread.OperationMode.Normal
    End Sub

    Private Sub ContextMenuStrip1_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Opened
        Dim nNotRow As Integer

        ' メニューが開かれた時の処理
        Me.FpSpread1.ActiveSheet.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode

        ' 現在行を行選択にする
        nNotRow = Me.FpSpread1.ActiveSheet.ActiveCell.Row.Index

        If nNotRow Mod 2 = 1 Then
            nNotRow = nNotRow - 1
        End If

        ' Highlights both rows of the pair so the user sees the whole record being acted on.
        Me.FpSpread1.ActiveSheet.AddSelection(nNotRow, -1, 2, Me.FpSpread1.ActiveSheet.ColumnCount - 1)

        ' インジケータの表示を消す
        Call RowIndicaterOff(Me.FpSpread1, nNotRow, CInt(ENUM_SHEET1.CODE))
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim nNotRow As Integer

        nNotRow = Me.FpSpread1.ActiveSheet.ActiveCell.Row.Index

        ' No active cell, so there is no pair to delete.
        If nNotRow < 0 Then
            e.Cancel = True
        End If

        ' The ◆ entry pair has no record behind it, so the menu is not shown there.
        If Fix(nNotRow / 2) = Me.FpSpread1_Sheet2.RowCount Then
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    Private Sub WinInit()

        Call EnterKey_Proc(FpSpread1)

        Me.ButtonKosin.Enabled = False

        ' コンボボックスの項目データ定義
        Call CodeList_Make()


    End Sub

    ''' <summary>
    ''' Builds the paired-row layout for iRet records plus the ◆ entry pair; bRet is True only on
    ''' first load, when RNO is set to each pair's position.
    ''' </summary>
    Private Sub Init_MasterLayout(ByVal iRet As Integer, ByVal bRet As Boolean)
        Dim iLoop As Integer

        With FpSpread1.ActiveSheet
            ' スプレッドの行数を設定
            If iRet < ROW_MAX Then
                ' With 3 records: (3 + 1) * 2 = 8 grid rows, records in rows 0 to 5 and the ◆ pair
                ' in rows 6 and 7.
                .RowCount = (iRet + 1) * 2
            Else
                .RowCount = iRet * 2
            End If

            ' レコードからスプレッドへデータを表示
            For iLoop = 0 To CInt(iRet)

                If iLoop = ROW_MAX Then
                    Exit For
                End If

                .RowHeader.Cells(iLoop * 2, ENUM_SHEET1.CODE).RowSpan = 2

                ' 行インデックスを設定
                If bRet = True Then
                    .Cells(iLoop * 2, ENUM_SHEET1.RNO).Value = iLoop
                End If


                ' The pass with iLoop = iRet is the entry pair and gets only the ◆ marker and
                ' formatting.
                If iLoop <> iRet Then
                    '' スプレッド行へ行番号を表示
                    .RowHeader.Cells(CInt(iLoop * 2), ENUM_SHEET1.CODE).Text = CStr(iLoop + 1)

                    ' スプレッドへ値を設定
                    .Cells(iLoop * 2, ENUM_SHEET1.CODE).Value = Me.FpSpread1_Sheet2.GetValue(iLoop, ENUM_SHEET2.CODE)
                    .Cells(iLoop * 2, ENUM_SHEET1.NAME).Value = Me.FpSpread1_Sheet2.GetValue(iLoop, ENUM_SHEET2.KANA)
                    .Cells(iLoop * 2 + 1, ENUM_SHEET1.NAME).Value = Me.FpSpread1_Sheet2.GetValue(iLoop, ENUM_SHEET2.NAME)
                    .Cells(iLoop * 2, ENUM_SHEET1.RYAKU).Value = Me.FpSpread1_Sheet2.GetValue(iLoop, ENUM_SHEET2.RKANA)
                    .Cells(iLoop * 2 + 1, ENUM_SHEET1.RYAKU).Value = Me.FpSpread1_Sheet2.GetValue(iLoop, ENUM_SHEET2.RNAME)
                    .Cells(iLoop * 2, ENUM_SHEET1.KUBUN).Text = CStr(GetKikanName(CDec(Me.FpSpread1_Sheet2.GetValue(iLoop, ENUM_SHEET2.RCODE))))

                Else
                    .RowHeader.Cells(iLoop * 2, ENUM_SHEET1.CODE).Text = "◆"
                End If

                'セル高さ調整
                .Rows(iLoop * 2).Height = 14

                ' スプレッドの行間をマージ
                .Cells(iLoop * 2, ENUM_SHEET1.CODE).RowSpan = 2
                .Cells(iLoop * 2, ENUM_SHEET1.KUBUN).RowSpan = 2

            Next
        End With

    End Sub

    ''' <summary>
    ''' Numbers pair i in the row header and sets up pair i + 1 as the new ◆ entry pair with merged
    ''' cells, height and borders.
    ''' </summary>
    Private Sub NewRowAdd_Sheet1(ByVal i As Integer)
        Dim TempRow As Integer

        TempRow = i

        With FpSpread1.ActiveSheet

            .RowHeader.Cells((TempRow + 1) * 2, ENUM_SHEET1.CODE).RowSpan = 2
            .RowHeader.Cells(TempRow * 2, ENUM_SHEET1.CODE).Text = CStr(TempRow + 1)

            .RowHeader.Cells((TempRow + 1) * 2, ENUM_SHEET1.CODE).Text = "◆"

            'セル高さ調整
            .Rows((TempRow + 1) * 2).Height = 14

            'スプレッドの行間をマージ
            .Cells((TempRow + 1) * 2, ENUM_SHEET1.CODE).RowSpan = 2
            .Cells((TempRow + 1) * 2, ENUM_SHEET1.KUBUN).RowSpan = 2

            'Border
            Call CellBorder_Style2((TempRow + 1) * 2, FpSpread1)

        End With
    End Sub

    Private Sub NewRowAdd_Sheet2()
        Dim drow As DataRow

        With Me.PaiderNewDataSet

            drow = .Tables("PAIDYOKIN").NewRow()

            ' 行を追加
            ' ALLOWDBNULL対応
            drow.Table.Columns("CODE").AllowDBNull = True
            ' CODE was set to allow nulls just before, so this blank row can be added before any
            ' code is typed.
            .Tables("PAIDYOKIN").Rows.Add(drow)
        End With

    End Sub

    ''' <summary>
    ''' When the pair's table row is still Added, every RNO above its position drops by one. An
    ''' Added row leaves the Rows collection when deleted, while other rows stay there marked
    ''' Deleted until saved, so only this case shifts later positions.
    ''' </summary>
    Private Sub NewRow_Reno(ByVal nRow As Integer)
        Dim nRowReal As Integer
        Dim nRows As Integer
        Dim nState As Object

        nRowReal = CInt(Me.datamodel.GetValue(nRow, ENUM_SHEET1.RNO))

        nState = Me.PaiderNewDataSet.PAIDYOKIN.Rows(nRowReal).RowState
        ' 追加行以外の時は処理しない
        If nState <> DataRowState.Added Then
            Exit Sub
        End If

        With FpSpread1.ActiveSheet
            ' 行総数分ループ
            For nRows = 0 To .RowCount - 1 Step 2

                ' 行インデックスの再設定
                If .Cells(nRows, ENUM_SHEET1.RNO).Value > nRowReal Then
                    ' Column 4 is RNO.
                    .Cells(nRows, 4).Value -= 1
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Finds the combo item in the category column whose ItemData equals nCode (compared as Double)
    ''' and returns its display text, or Nothing when none matches.
    ''' </summary>
    Private Function GetKikanName(ByVal nCode As Decimal) As Object
        ' ******************************************************************************
        '   機能：区分名を返す関数
        '   返値：区分名
        '   備考：
        '
        ' [ 改定履歴 ]
        '   YYYY/MM/DD  機能修正内容
        '
        ' ******************************************************************************

        Dim cCell As FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim i As Integer

        cCell = New FarPoint.Win.Spread.CellType.ComboBoxCellType()
        cCell = CType(Me.FpSpread1_Sheet1.Columns(CInt(ENUM_SHEET1.KUBUN)).CellType, FarPoint.Win.Spread.CellType.ComboBoxCellType)

        ' ComboBoxの項目数分ループ
        For i = 0 To cCell.Items.Length - 1
            ' データが一致したら一致したインデックスのItemsイテムを返す
            If CDbl(cCell.ItemData(i)) = Convert.ToDouble(nCode) Then
                Return cCell.Items(i)
            End If
        Next i

        ' 戻り値を初期化
        GetKikanName = Nothing

    End Function

    Private Sub CodeList_Make()

        ' The category column becomes a combo list; its ItemData values are what GetKikanName
        ' matches stored codes against.
        FpSpread1_Sheet1.Columns(ENUM_SHEET1.KUBUN).CellType = KubunList_Make(1, Me.PaiderNewDataSet, Me.PaidkubunTableAdapter)

    End Sub

End Class
