' Edits the PAIDGINKO table of a typed dataset through a FarPoint spread in which each record
' takes a pair of rows on the active sheet, while Sheet2 is read one row per record. Load fills
' the table, builds the combo list, and then lays out the pairs with a trailing blank pair marked
' "◆" for new entries. Cell edits reach datamodel_Changed, which finds the table row through the
' RNO column, writes the value there, and adds table rows when the blank pair is used. Deleting a
' pair renumbers the RNO values and rebuilds the layout, and the update button saves the table
' through the table adapter.
Imports FarPoint.Win.Spread.Model
Public Class PaidGinkoForm


#Region "クラス定数定義"
    ''' <summary>
    ''' Columns of the active sheet. CODE and RNAME span both rows of a pair. NAME holds the kana on
    ''' the upper row and the full name on the lower row. RNO is set on the upper row only and holds
    ''' the record's row index in the PAIDGINKO table.
    ''' </summary>
    Private Enum ENUM_SHEET1
        CODE = 0
        NAME = 1
        RNAME = 2
        RNO = 3
    End Enum
    ''' <summary>
    ''' Columns read from Sheet2 for each record. datamodel_Changed writes edits back to table
    ''' columns 0 to 3 in this same order.
    ''' </summary>
    Private Enum ENUM_SHEET2
        CODE = 0
        KANA = 1
        NAME = 2
        RYAKU = 3
    End Enum
#End Region
#Region "変数定義"
    ''' <summary>
    ''' Caps the number of row pairs. Once the cap is reached, no further blank entry pair is laid
    ''' out.
    ''' </summary>
    Dim ROW_MAX As Object = 999 '最大行数
    Dim nMode As Integer
#End Region


    Private Sub PaidGinkoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim iRet As Object '戻り値
        'データセットのクリア
        With Me.PaiderNewDataSet
            If .Tables.Contains("PAIDGINKO") Then .Tables("PAIDGINKO").Clear()
        End With

        'テーブルアダプタからデータセットのテーブルへデータをロードする
        iRet = Me.PaidGinkoTableAdapter.Fill(Me.PaiderNewDataSet.PAIDGINKO)
        Me.FpSpread1.ActiveSheet.RowHeader.Columns(0).VisualStyles = FarPoint.Win.VisualStyles.Off
        'コンボボックスの設定
        WinInit()
        'スプレッド表示
        Init_MasterLayout(CInt(iRet), True)
        'スプレッドの罫線
        Master_Style2(Me.FpSpread1, FpSpread1_Sheet1)

        ' The data model is hooked last, so Changed events raised by the layout above are not
        ' handled and do not write back into the dataset.
        datamodel = CType(Me.FpSpread1.ActiveSheet.Models.Data, DefaultSheetDataModel)

    End Sub

    Private Sub ButtonKosin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKosin.Click
        Dim i As Object
        Dim retValue As Integer
        i = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)
        If i <> MsgBoxResult.Ok Then Exit Sub

        Try
            Dim state As Object = PaiderNewDataSet.PAIDGINKO.Rows(0).RowState
            retValue = PaidGinkoTableAdapter.Update(Me.PaiderNewDataSet.PAIDGINKO)
            ' Saving takes the deleted rows out of the table, so each record's table index is
            ' renumbered in sheet order.
            For nRow As Integer = 0 To FpSpread1_Sheet2.RowCount - 1
                FpSpread1.ActiveSheet.Cells(nRow * 2, ENUM_SHEET1.RNO).Value = nRow
            Next
            ' The button is disabled only after a successful save. On an exception the message is
            ' shown and the button stays enabled.
            ButtonKosin.Enabled = False
        Catch oExcept As Exception
            MsgBox(oExcept.Message)
        End Try
    End Sub

    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Draws the per-pair borders through CellBorder_Style, shows "連番" in the sheet corner, and
    ''' replaces the header borders. Sides passed as Nothing are left without a border object.
    ''' </summary>
    Private Sub Master_Style()
        'セルスタイルオブジェクトの作成
        Dim style As New FarPoint.Win.Spread.StyleInfo
        '外枠と内枠を点線にする
        style.Border = New FarPoint.Win.LineBorder(Color.Black, 1)
        FpSpread1.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        FpSpread1.BorderStyle = BorderStyle.FixedSingle
        Dim ComplexBorder As New FarPoint.Win.ComplexBorderSide(Color.Black, 1, Drawing2D.DashStyle.Custom, New Single() {2, 2}, New Single() {0, 0.33F, 0.66F, 1})
        Dim nRow As Integer

        '２行毎に１行罫線
        With FpSpread1.ActiveSheet
            ' With an even RowCount this is the last pair index; for example, 8 rows give pairs 0
            ' to 3.
            For nRow = 0 To CInt(.RowCount / 2 - 1)
                Call CellBorder_Style(nRow * 2)
            Next nRow
        End With

        '外枠2の設定
        Dim emptyBorderSide As New FarPoint.Win.ComplexBorderSide
        Dim cornerCell1 As New cornerCell()
        cornerCell1.Value = "連番"
        FpSpread1.ActiveSheet.SheetCornerStyle.CellType = cornerCell1
        FpSpread1_Sheet1.SheetCornerStyle.Border = New FarPoint.Win.ComplexBorder(Nothing, emptyBorderSide, emptyBorderSide, emptyBorderSide)

        With FpSpread1_Sheet1.ColumnHeader
            For nRow = 0 To .Columns.Count - 1
                .Columns(nRow).Border = New FarPoint.Win.ComplexBorder(Nothing, emptyBorderSide, emptyBorderSide, emptyBorderSide)
            Next nRow
        End With

        With FpSpread1_Sheet1.RowHeader
            For nRow = 0 To .Columns.Count - 1
                .Columns(nRow).Border = New FarPoint.Win.ComplexBorder(Nothing, Nothing, emptyBorderSide, emptyBorderSide)
            Next nRow
        End With
    End Sub
    ''' <summary>
    ''' Lays out iRet records as row pairs. Pair i takes rows i*2 and i*2+1, and one extra blank
    ''' pair follows the records while under ROW_MAX.
    ''' </summary>
    Private Sub Init_MasterLayout(ByVal iRet As Integer, ByVal bRet As Boolean)
        Dim i As Integer
        With FpSpread1.ActiveSheet
            ' For example, 3 records give (3+1)*2 = 8 rows: pairs 0 to 2 hold data and pair 3 is
            ' the blank "◆" entry.
            If iRet < ROW_MAX Then
                .RowCount = (iRet + 1) * 2
            Else
                .RowCount = iRet * 2
            End If
            ' The loop runs to iRet inclusive so that the blank pair is formatted too.
            For i = 0 To iRet
                If i = ROW_MAX Then Exit For

                .RowHeader.Cells(i * 2, 0).RowSpan = 2
                ' On first load, RNO is simply the pair index. A relayout after a delete passes
                ' False, which keeps the RNO values already adjusted by NewRow_Reno.
                If bRet Then
                    ' The blank pair gets RNO = iRet, the index that the next table row added will
                    ' receive.
                    .Cells(i * 2, ENUM_SHEET1.RNO).Value = i
                End If
                If i <> iRet Then
                    .RowHeader.Cells(i * 2, 0).Text = CStr(i + 1)
                    .Cells(i * 2, 0).Value = FpSpread1_Sheet2.GetValue(i, ENUM_SHEET2.CODE)
                    .Cells(i * 2, 1).Value = FpSpread1_Sheet2.GetValue(i, ENUM_SHEET2.KANA)
                    .Cells(i * 2 + 1, 1).Value = FpSpread1_Sheet2.GetValue(i, ENUM_SHEET2.NAME)
                    ' This depends on CodeList_Make having already set the RNAME combo, which is
                    ' why WinInit runs before this method.
                    .Cells(i * 2, 2).Text = CStr(GetKikanName(CDec(FpSpread1_Sheet2.GetValue(i, ENUM_SHEET2.RYAKU))))
                Else
                    .RowHeader.Cells(i * 2, 0).Text = "◆"
                End If
                .Rows(i * 2).Height = 14
                .Cells(i * 2, 0).RowSpan = 2
                .Cells(i * 2, 2).RowSpan = 2
            Next
        End With
    End Sub
    ''' <summary>
    ''' Sets the borders of the pair starting at row ix. Only the upper column-1 cell gets the
    ''' dashed side, which divides the kana line from the name line inside that column.
    ''' </summary>
    Private Sub CellBorder_Style(ByVal ix As Integer)
        'セルスタイルオブジェクトの作成
        Dim emptyBorderSide As New FarPoint.Win.ComplexBorderSide
        Dim ComplexBorder As New FarPoint.Win.ComplexBorderSide(Color.Black, 1, Drawing2D.DashStyle.Custom, New Single() {2, 2}, Nothing)
        With Me.FpSpread1.ActiveSheet
            .Cells(ix, 0).Border = New FarPoint.Win.ComplexBorder(emptyBorderSide, Nothing, emptyBorderSide, emptyBorderSide)
            .Cells(ix, 2).Border = New FarPoint.Win.ComplexBorder(emptyBorderSide, Nothing, emptyBorderSide, emptyBorderSide)
            .Cells(ix, 1).Border = New FarPoint.Win.ComplexBorder(emptyBorderSide, emptyBorderSide, emptyBorderSide, ComplexBorder)
            .Cells(ix + 1, 1).Border = New FarPoint.Win.ComplexBorder(emptyBorderSide, Nothing, emptyBorderSide, emptyBorderSide)
        End With
    End Sub

    Private WithEvents datamodel As DefaultSheetDataModel

    'イベント ハンドラによって使われるモデルの設定・取得を行います。
    Private Sub datamodel_Changed(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs) Handles datamodel.Changed
        ' Static, so both flags keep their values between events. nNewSelect_NewRowFlag holds the
        ' sheet row of a blank pair whose new record is still pending.
        Static nRowChange_Flag As Integer
        Static nNewSelect_NewRowFlag As Integer
        Dim nRno As Integer
        Dim val As Object
        Dim nCol As Integer
        ' A negative column is a row-level change rather than a cell edit. A pending new record is
        ' completed here.
        If e.Column < 0 Then
            If nNewSelect_NewRowFlag Then
                NewRowAdd_Sheet1(CInt(Fix(nNewSelect_NewRowFlag / 2)))
                ' The RNO is set before NewRowAdd_Sheet2 adds the table row, so Rows.Count is the
                ' new row's index. For example, with 3 table rows, pair 3 gets RNO 3.
                FpSpread1.ActiveSheet.Cells(CInt(Fix(nNewSelect_NewRowFlag / 2) * 2), ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDGINKO").Rows.Count
                NewRowAdd_Sheet2()
                nNewSelect_NewRowFlag = 0
            Else
                ' The pair just below the cap (index 998) is formatted as the blank entry through
                ' NewRowAdd_Sheet1 on the pair before it.
                If Fix(e.Row / 2) = ROW_MAX - 1 Then
                    NewRowAdd_Sheet1(CInt(Fix(e.Row / 2) - 1))
                    FpSpread1.ActiveSheet.Cells(CInt(Fix(e.Row / 2) * 2), ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDGINKO").Rows.Count
                End If
            End If
            Exit Sub
        End If
        ' RNO cells are written by this form itself and are not record data.
        If e.Column = ENUM_SHEET1.RNO Then Exit Sub
        ' A nonzero flag means a change from the previous write-back is still in progress. That
        ' change is skipped once and the flag is cleared.
        If nRowChange_Flag Then
            nRowChange_Flag = 0
            Exit Sub
        End If
        ' The edited pair lies past the existing records, which means it is the blank entry pair.
        If Fix(e.Row / 2) + 1 > FpSpread1_Sheet2.RowCount Then
            If Me.FpSpread1_Sheet2.RowCount + 1 < ROW_MAX Then
                If nNewSelect_NewRowFlag = 0 Then
                    nNewSelect_NewRowFlag = e.Row
                    ' Two rows are added for the next blank pair, and the record is marked pending
                    ' until a row-level change completes it.
                    FpSpread1.ActiveSheet.RowCount += 2
                    ' With no existing records, the new record is completed at once instead of
                    ' waiting.
                    If FpSpread1_Sheet2.RowCount = 0 Then
                        NewRowAdd_Sheet1(CInt(Fix(nNewSelect_NewRowFlag / 2)))
                        FpSpread1.ActiveSheet.Cells(CInt(Fix(nNewSelect_NewRowFlag / 2) * 2), ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDGINKO").Rows.Count
                        NewRowAdd_Sheet2()
                        nNewSelect_NewRowFlag = 0
                    End If
                End If
            Else
                ' At the cap, the pair is numbered and gets a table row, but no further blank pair
                ' is added.
                FpSpread1.ActiveSheet.RowHeader.Cells(CInt(Fix(e.Row / 2) * 2), 0).Text = CStr(Fix(e.Row / 2) + 1)
                FpSpread1.ActiveSheet.Cells(CInt(Fix(e.Row / 2) * 2), ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDGINKO").Rows.Count
                NewRowAdd_Sheet2()
            End If
        End If
        ' Raised during the write below so that any change it triggers is skipped.
        nRowChange_Flag = e.Column
        val = datamodel.GetValue(e.Row, e.Column)
        ' Only the upper row of a pair holds RNO, so an edit on the lower row reads it from the
        ' row above.
        If e.Row Mod 2 = 0 Then
            nRno = CInt(datamodel.GetValue(e.Row, ENUM_SHEET1.RNO))
        Else
            nRno = CInt(datamodel.GetValue(e.Row - 1, ENUM_SHEET1.RNO))
        End If
        ' This maps a sheet cell to a table column: CODE to 0, the upper NAME row to 1 (kana), the
        ' lower NAME row to 2 (name), and RNAME to 3.
        Select Case e.Column
            Case ENUM_SHEET1.CODE
                nCol = 0
            Case ENUM_SHEET1.NAME
                If e.Row Mod 2 = 0 Then
                    nCol = 1
                Else
                    nCol = 2
                End If
            Case ENUM_SHEET1.RNAME
                nCol = 3
            Case ENUM_SHEET1.RNO
                Exit Sub
        End Select

        Try
            Me.PaiderNewDataSet.PAIDGINKO.Rows(nRno).Item(nCol) = val
        Catch oExcept As Exception
            'エラーが起きた場合
            MsgBox(oExcept.Message)
        Finally
            ' The button is enabled even if the write fails.
            ButtonKosin.Enabled = True
        End Try
        nRowChange_Flag = 0
    End Sub

    ''' <summary>
    ''' The combo list must exist before Init_MasterLayout runs, because GetKikanName reads the
    ''' combo items that CodeList_Make installs.
    ''' </summary>
    Private Sub WinInit()
        EnterKey_Proc(FpSpread1)
        ButtonKosin.Enabled = False '更新ボタンを不使用とする
        CodeList_Make()
    End Sub

    '' *****************************************************************************
    '' 機能    スプレッドのリストファイル生成
    '' 
    '' 返り値  なし
    '' 機能説明
    '' 
    '' 備考
    '' *****************************************************************************
    Private Sub CodeList_Make()
        '科目リスト用
        FpSpread1_Sheet1.Columns(ENUM_SHEET1.RNAME).CellType = KikanList_Make(Me.PaiderNewDataSet)
    End Sub
    ''
    '' *****************************************************************************
    '' 機能    科目コードより科目名称を返す
    '' 
    '' 返り値  科目コード
    '' 機能説明
    ''         
    '' 
    '' 備考
    '' *****************************************************************************
    Private Function GetKikanName(ByVal nCode As Decimal) As Object
        ' Scans the RNAME combo for an item whose ItemData equals the code and returns its display
        ' text. If no item matches, it returns Nothing.
        Dim cmbType As New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim i As Integer
        cmbType = CType(FpSpread1_Sheet1.Columns(ENUM_SHEET1.RNAME).CellType, FarPoint.Win.Spread.CellType.ComboBoxCellType)
        For i = 0 To cmbType.Items.Length - 1
            If CDbl(cmbType.ItemData(i)) = CDbl(nCode) Then Return CType(cmbType.Items(i), String)
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' i is the pair that has just become a record. That pair is numbered i+1, and pair i+1, which
    ''' must already be inside RowCount, is formatted as the new "◆" blank entry.
    ''' </summary>
    Private Sub NewRowAdd_Sheet1(ByVal i As Integer)
        With FpSpread1.ActiveSheet
            .RowHeader.Cells(CInt(i + 1) * 2, 0).RowSpan = 2
            .RowHeader.Cells(CInt(i) * 2, 0).Text = CStr(i + 1)
            .RowHeader.Cells(CInt(i + 1) * 2, 0).Text = "◆"
            .Rows(CInt(i + 1) * 2).Height = 14
            .Cells(CInt(i + 1) * 2, 0).RowSpan = 2
            .Cells(CInt(i + 1) * 2, 2).RowSpan = 2
            CellBorder_Style2(CInt(i + 1) * 2, FpSpread1)
        End With
    End Sub
    Private Sub NewRowAdd_Sheet2()

        With Me.PaiderNewDataSet
            Try
                Dim drAdd As DataRow = .Tables("PAIDGINKO").NewRow()
                ' CODE is allowed to be null so that a row can be added before its code has been
                ' typed.
                drAdd.Table.Columns("CODE").AllowDBNull = True
                .Tables("PAIDGINKO").Rows.Add(drAdd)
            Catch oExcept As Exception
                'エラーが起きた場合
                MsgBox(oExcept.Message)
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Returns True when the cell's text also appears in another cell, and False for empty text.
    ''' The result is a Boolean held in an Object.
    ''' </summary>
    Private Function OverlapCheck(ByVal nRow As Integer, ByVal nCol As Integer) As Object
        Dim stText As String
        Dim bFlag As Boolean
        stText = FpSpread1.ActiveSheet.Cells(nRow, nCol).Text
        If stText = Nothing Then Return False
        bFlag = False
        Dim nIX As Integer
        Dim nIY As Integer
        Dim stRet As String
        ' The first search starts at the top left of sheet 0. If the first match is a different
        ' cell, the text is duplicated.
        stRet = FpSpread1.Search(0, stText, False, False, False, False, True, False, False, 0, 0, nIY, nIX)
        If stRet <> Nothing Then
            If nIX <> nCol Or nIY <> nRow Then
                bFlag = True
            Else
                ' If the first match was this same cell, the search restarts from the next row to
                ' look for a second occurrence.
                stRet = FpSpread1.Search(0, stText, False, False, False, False, True, False, False, nRow + 1, 0, nIY, nIX)
                If stRet <> Nothing Then
                    If nIX <> nCol Or nIY > nRow Then
                        bFlag = True
                    End If
                End If
            End If
        End If
        Return bFlag
    End Function
    ''' <summary>
    ''' Rows are normalised to the upper row of each pair. The user cannot leave a record with an
    ''' empty code, except for the last pair.
    ''' </summary>
    Private Sub FpSpread1_LeaveCell(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles FpSpread1.LeaveCell
        Dim nNewRow As Integer
        Dim nRow As Integer
        Dim nLastNo As Integer
        ' This is the upper row of the last pair. For example, 8 rows give (4-1)*2 = 6.
        nLastNo = CInt((Fix(FpSpread1.ActiveSheet.RowCount / 2) - 1) * 2)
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
        If FpSpread1.ActiveSheet.Cells(nRow, 0).Text = Nothing And Not nRow = nLastNo Then
            MsgBox("コードを設定して下さい。")
            FpSpread1.ActiveSheet.SetActiveCell(nRow, 0, False)
            e.Cancel = True
            Exit Sub
        End If
        RowIndicater(FpSpread1, nRow, nNewRow)
    End Sub

#Region "メニュー処理"

    Private Sub SpreadRowDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpreadRowDelete.Click
        Dim nRow As Integer
        Dim iRet As Object
        nRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If nRow Mod 2 = 1 Then
            nRow -= 1
        End If
        ' This must run before the rows are removed, because it reads the RNO of the pair being
        ' deleted.
        NewRow_Reno(nRow)
        FpSpread1_Sheet1.RemoveRows(nRow, 2)
        ' Picks the rows passed to RowIndicater depending on whether a pair still follows the
        ' removed one, the removed pair was the last one, or neither is true.
        If nRow + 2 < FpSpread1_Sheet1.RowCount Then
            RowIndicater(FpSpread1, nRow + 2, nRow)
        ElseIf nRow >= FpSpread1_Sheet1.RowCount Then
            RowIndicater(FpSpread1, nRow - 2, nRow - 2)
        Else
            RowIndicater(FpSpread1, nRow, nRow)
        End If
        nRow = CInt(Fix(nRow / 2))
        ' Sheet2 has one row per pair, so the pair index is the Sheet2 row to remove.
        FpSpread1_Sheet2.RemoveRows(nRow, 1)
        iRet = FpSpread1_Sheet2.RowCount
        ' The handler is detached during the relayout so the Changed events it raises do not
        ' write back into the dataset.
        datamodel = Nothing
        Init_MasterLayout(CInt(iRet), False)
        datamodel = CType(Me.FpSpread1.ActiveSheet.Models.Data, DefaultSheetDataModel)
        ButtonKosin.Enabled = True
    End Sub

    Private Sub ContextMenuStrip1_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        Me.FpSpread1.ActiveSheet.OperationMode = FarPoint.Win.Spread.OperationMode.Normal
    End Sub

    ''' <summary>
    ''' Switches to row mode and selects both rows of the active pair, so the menu acts on the whole
    ''' record.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Opened
        Me.FpSpread1.ActiveSheet.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Dim nRow As Integer
        '選択セル取得
        nRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If nRow Mod 2 = 1 Then
            nRow -= 1
        End If
        FpSpread1.ActiveSheet.AddSelection(nRow, -1, 2, FpSpread1.ActiveSheet.ColumnCount - 1)
        RowIndicaterOff(FpSpread1, nRow, 0)
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim nRow As Integer
        '選択セル取得
        nRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If nRow < 0 Then
            e.Cancel = True
        End If
        ' The menu is cancelled on the blank entry pair, whose pair index equals Sheet2's row
        ' count.
        If Fix(nRow / 2) = FpSpread1_Sheet2.RowCount Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the RNO values in line with the table when an unsaved row is deleted. For example,
    ''' RNOs 0, 1, 2, 3 with Added row 1 deleted become 0, 1, 1, 2, and the deleted pair itself then
    ''' leaves the sheet.
    ''' </summary>
    Private Sub NewRow_Reno(ByVal nRow As Integer)
        Dim nRowMax As Integer
        Dim nRowNo As Integer
        Dim i As Integer
        Dim state As Object
        i = CInt(datamodel.GetValue(nRow, ENUM_SHEET1.RNO))
        state = PaiderNewDataSet.PAIDGINKO.Rows(i).RowState
        ' Only rows in the Added state shift later indexes. This matches ADO.NET, where deleting
        ' an Added row removes it from the table at once, while other rows stay, marked deleted,
        ' until the update.
        If state <> DataRowState.Added Then Exit Sub
        With FpSpread1.ActiveSheet
            nRowMax = .RowCount - 1
            ' The loop steps by 2 because RNO is stored only on the upper row of each pair.
            For nRowNo = 0 To nRowMax Step 2
                If .Cells(nRowNo, ENUM_SHEET1.RNO).Value > i Then
                    .Cells(nRowNo, ENUM_SHEET1.RNO).Value -= 1
                End If
            Next
        End With
    End Sub
#End Region
End Class
