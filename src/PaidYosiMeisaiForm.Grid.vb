' Drives the detail grid of this form: it fills the combo lists, lays out grid rows from the
' values in FpSpread1_Sheet2, and writes each cell edit back into the PAIDYOSIMEISAI table of
' PaiderNewDataSet. A grid row is tied to a table row only through the index held in its
' ENUM_MEISAI.RNO column, so every write-back and renumbering routine reads that column instead of
' using the grid row number. CodeList_Make fills the combo fields VAlignCombo, AlignCombo,
' PageCombo and FonCombo, which Init_MasterLayout and the MeisaiKubun_Set routines then read, so
' it must have run before them, as WinInit arranges. While rows are laid out, the datamodel field
' is set to Nothing and then reassigned. The value in grid column 2 decides which of columns 7 to
' 12 a row may edit.
Imports GrapeCity.Win.Editors
Imports FarPoint.Win.Spread.CellType

Partial Public Class PaidYosiMeisaiForm
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------
    'セルテキスト編集モード終了ｲﾍﾞﾝﾄ
    '
    '   引数:   sender,e
    '   戻値:   なし
    '-------------------------------------------------------------------------------
    Private Sub FpSpread1_EditModeOff(ByVal sender As Object, ByVal e As System.EventArgs) Handles FpSpread1.EditModeOff
        ' Both edit-mode events set Edit_Flg to True. datamodel_Changed sets it back to False once
        ' a change is handled, either in its Finally block or when the column has no table
        ' mapping.
        Edit_Flg = True
    End Sub

    '-------------------------------------------------------------------------------
    'セルテキスト編集モード開始ｲﾍﾞﾝﾄ
    '
    '   引数:   sender,e
    '   戻値:   なし
    '-------------------------------------------------------------------------------
    Private Sub FpSpread1_EditModeOn(ByVal sender As Object, ByVal e As System.EventArgs) Handles FpSpread1.EditModeOn
        Edit_Flg = True
    End Sub

    '-------------------------------------------------------------------------------
    'セル データ変更イベント
    '
    '   引数:   sender,e
    '   戻値:   なし
    '-------------------------------------------------------------------------------

    Private Sub datamodel_Changed(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs) Handles datamodel.Changed
        Dim irow As Integer
        Dim icol As Integer
        Dim objVal As Object
        Dim wsheet As FarPoint.Win.Spread.SheetView
        Dim wStrTemp As Object

        ' Changes to the pointer column itself, and events with a negative column index, are never
        ' written back to the table.
        If e.Column = ENUM_MEISAI.RNO Or e.Column < 0 Then Exit Sub

        ' SpreadGyoTuika gets the event before any column mapping, so it runs even for columns
        ' that later fall through to Case Else.
        SpreadGyoTuika(e)

        wsheet = FpSpread1.ActiveSheet
        objVal = datamodel.GetValue(e.Row, e.Column)
        wStrTemp = wsheet.Cells(e.Row, e.Column).Text
        ' irow is the table row index held in the grid row's pointer column, not the grid row. For
        ' example, grid row 3 whose pointer holds 7 writes to PAIDYOSIMEISAI row 7.
        irow = CInt(datamodel.GetValue(e.Row, ENUM_MEISAI.RNO))
        ' Grid columns map to table columns as follows: 0→2, 1→3, 2→15, 3 to 10 shifted by two
        ' (3→5 … 10→12), 11→16, 12→13 and 13→14. An edit in grid column 4 of the row above
        ' therefore lands in Rows(7).Item(6).
        Select Case e.Column
            Case 0                  ' Column No = 0 帳票区分
                icol = 2
            Case 1                  ' Column No = 1 項目
                icol = 3
            Case 2                  ' Column No = 2 明細区分
                ' The locks and cell types of this row are reapplied as soon as its column 2 value
                ' changes.
                MeisaiKubun_Set(e.Row)
                icol = 15
            Case 3
                icol = 5
            Case 4
                icol = 6
            Case 5
                icol = 7
            Case 6
                icol = 8
            Case 7
                icol = 9
            Case 8
                icol = 10
            Case 9              ' Column No = 9 フォント
                icol = 11
                ' For column 9, the displayed cell text is stored rather than the cell value.
                objVal = wStrTemp
            Case 10             ' Column No = 10 ポイント数
                icol = 12
            Case 12             ' Column No = 12 文字方向
                icol = 13
            Case 11
                icol = 16
            Case 13
                icol = 14
            Case Else
                ' Any other column has no table column, so nothing is written and the buttons are
                ' not enabled.
                Edit_Flg = False
                Exit Sub
        End Select
        Try
            'データ更新
            If objVal Is Nothing OrElse objVal.ToString = "" Then objVal = Convert.DBNull
            'データ更新
            PaiderNewDataSet.PAIDYOSIMEISAI.Rows(irow).Item(icol) = objVal
        Catch ex As Exception
            ' A failed write, such as a pointer beyond the table or a value the column's type
            ' rejects, is only shown as a message. The Finally block still runs.
            MsgBox(ex.Message)
        Finally
            Edit_Flg = False
            ' ComboBoxProc runs last. For combo columns, it replaces the value just written with
            ' the ItemData code of the selected item.
            ComboBoxProc(irow, e)
            ' The buttons are enabled for every mapped column, including after a failed write,
            ' because this sits in Finally.
            ButtonKosin.Enabled = True
            cmdTestPrint.Enabled = True
        End Try


    End Sub

    '-------------------------------------------------------------------------------
    'コンボリストのセット
    '
    '-------------------------------------------------------------------------------
    Private Sub CodeList_Init()

        'スプレッドコンボボックス用コンボ作成
        Call ToriGinList_Make(Me.TbCode, Me.PaiderToriDS)
        ' Each header combo gets its list from GcKubunList_Make, using its own list number and
        ' PaiderNewDataSet. TbCode is filled from PaiderToriDS instead.
        Call GcKubunList_Make(Me.SbName, 4, Me.PaiderNewDataSet)
        Call GcKubunList_Make(Me.BtName, 6, Me.PaiderNewDataSet)
        Call GcKubunList_Make(Me.ToName, 3, Me.PaiderNewDataSet)
        Call GcKubunList_Make(Me.SndTaniKbn, 19, Me.PaiderNewDataSet)
        Call GcKubunList_Make(Me.SndGyoKbn, 20, Me.PaiderNewDataSet)
    End Sub

    '-------------------------------------------------------------------------------
    'WinowInit
    '
    '   引数:   なし
    '   戻値:   なし
    '-------------------------------------------------------------------------------
    Private Sub WinInit()
        Dim dRow As DataRow

        '共通部初期化
        '**********
        'コンボリストのセット
        EnterKey_Proc(FpSpread1)
        ' Both list builders run before the header values below are looked up, because
        ' GcCombo_FindList searches the lists they fill.
        CodeList_Init()
        'オブジェクトに選択リストをセット
        CodeList_Make()
        'システム情報テーブルデータの呼び込み
        Call GetJisyaInf(PaiderNewDataSet)

        'ヘッダー部初期化
        '*************
        '単位区分、行業区分、特記事項（ボタン選択時の情報呼び込み）

        dRow = PaiderNewDataSet.Tables("PAIDYOSIHEAD").Rows(0)
        ' Row 0 of PAIDYOSIHEAD is read, so that table must hold at least one row or Rows(0)
        ' throws. The raw codes are kept in Tag, and the combos then show the entries
        ' GcCombo_FindList finds for those codes.
        Me.SndTaniKbn.Tag = dRow("SndTaniKbn")
        Me.SndGyoKbn.Tag = dRow("SndGyoKbn")
        Me.TbCode.Text = dRow("TbCode").ToString
        dRow = Nothing

        Me.SndTaniKbn.Text = CType(GcCombo_FindList(Me.SndTaniKbn, Me.SndTaniKbn.Tag.ToString(), 1, 0), String)
        Me.SndGyoKbn.Text = CType(GcCombo_FindList(Me.SndGyoKbn, Me.SndGyoKbn.Tag.ToString(), 1, 0), String)
        '取引銀行名称
        Call TorihikiBank_Set()

        'ヘッダー関連項目のカラー設定
        Call HeaderEnabledSet()

    End Sub

    ''' <summary>
    ''' iRet is the number of data rows, and bRet says whether the pointer column is rewritten. Cell
    ''' values come from FpSpread1_Sheet2, and code columns are shown as names.
    ''' </summary>
    Private Sub Init_MasterLayout(ByVal iRet As Integer, ByVal bRet As Boolean)
        Dim sValue As Integer
        Dim combo As New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim i As Integer

        ' Assigning Nothing to the WithEvents field datamodel detaches datamodel_Changed, so
        ' filling cells here writes nothing back to the table. The field is reassigned at the end.
        datamodel = Nothing
        With FpSpread1.ActiveSheet
            ' With fewer rows than ROW_MAX, one extra row marked "◆" is added. For example, iRet 3
            ' with ROW_MAX 10 gives 4 rows: rows 0–2 are numbered 1–3 and row 3 is marked ◆. iRet
            ' 10 gives 10 numbered rows, and the loop exits at i = 10 before touching anything.
            If iRet < ROW_MAX Then
                .RowCount = iRet + 1
            Else
                .RowCount = iRet
            End If
            For i = 0 To iRet
                If i = ROW_MAX Then Exit For
                If bRet = True Then
                    ' With bRet, grid row i points at table row i, so this layout takes table rows
                    ' in grid order.
                    .Cells(i, ENUM_MEISAI.RNO).Value = i
                End If
                If i <> iRet Then
                    .RowHeader.Cells(i, 0).Text = i + 1
                    'Column No = 0 帳票区分
                    combo = CType(KubunList_Make(12, Me.PaiderNewDataSet, PaidkubunTableAdapter), FarPoint.Win.Spread.CellType.ComboBoxCellType)
                    ' FpSpread1_Sheet2 uses the same column numbers as the table mapping in
                    ' datamodel_Changed. Its code columns 2, 3, 15, 16, 13 and 14 become names
                    ' through GetCBKubunName, and the rest are copied as they are.
                    sValue = CType(FpSpread1_Sheet2.GetValue(i, 2), Integer)
                    .Cells(i, 0).Text = CommonModule.GetCBKubunName(sValue, combo)
                    'Column No = 1 項目
                    combo = CType(FpSpread1_Sheet1.Columns(1).CellType, FarPoint.Win.Spread.CellType.ComboBoxCellType)
                    sValue = CType(FpSpread1_Sheet2.GetValue(i, 3), Integer)
                    .Cells(i, 1).Text = CommonModule.GetCBKubunName(sValue, combo)
                    'Column No = 2 明細区分
                    combo = CType(FpSpread1_Sheet1.Columns(2).CellType, FarPoint.Win.Spread.CellType.ComboBoxCellType)
                    sValue = CType(FpSpread1_Sheet2.GetValue(i, 15), Integer)
                    'Column No = 15 明細区分
                    .Cells(i, 2).Text = CommonModule.GetCBKubunName(sValue, combo)
                    'Column No = 3 データ名称
                    .Cells(i, 3).Text = CStr(FpSpread1_Sheet2.GetValue(i, 5))
                    'Column No = 4 横座標
                    .Cells(i, 4).Value = FpSpread1_Sheet2.GetValue(i, 6)
                    'Column No = 5 データ型
                    .Cells(i, 5).Text = CStr(FpSpread1_Sheet2.GetValue(i, 7))
                    'Column No = 6 縦座標
                    .Cells(i, 6).Value = FpSpread1_Sheet2.GetValue(i, 8)
                    'Column No = 7 データ長
                    .Cells(i, 7).Value = FpSpread1_Sheet2.GetValue(i, 9)
                    'Column No = 8 レンダリング開始位置
                    .Cells(i, 8).Value = FpSpread1_Sheet2.GetValue(i, 10)
                    'Column No = 9 構成文字列
                    .Cells(i, 9).Text = CStr(FpSpread1_Sheet2.GetValue(i, 11))
                    'Column No = 10 ポイント数
                    .Cells(i, 10).Value = FpSpread1_Sheet2.GetValue(i, 12)
                    'Column No = 11 文字位置
                    combo = VAlignCombo
                    sValue = CType(FpSpread1_Sheet2.GetValue(i, 16), Integer)
                    .Cells(i, 11).Text = CommonModule.GetCBKubunName(sValue, combo)
                    'Column No = 12 文字方向
                    combo = AlignCombo
                    sValue = CType(FpSpread1_Sheet2.GetValue(i, 13), Integer)
                    .Cells(i, 12).Text = CommonModule.GetCBKubunName(sValue, combo)
                    'Column No = 13    ページ
                    combo = PageCombo
                    sValue = CType(FpSpread1_Sheet2.GetValue(i, 14), Integer)
                    .Cells(i, 13).Text = CommonModule.GetCBKubunName(sValue, combo)
                    'カラムのロック
                    MeisaiKubun_Set(i)
                Else
                    .RowHeader.Cells(i, 0).Text = "◆"
                End If
            Next
        End With
        datamodel = CType(FpSpread1.ActiveSheet.Models.Data, FarPoint.Win.Spread.Model.DefaultSheetDataModel)
    End Sub

    ''' <summary>
    ''' Uses the same row count, pointer and header logic as Init_MasterLayout, but copies no values
    ''' from FpSpread1_Sheet2. It only numbers rows and applies locks.
    ''' </summary>
    Private Sub Init_MasterLayoutDM(ByVal iRet As Integer, ByVal bRet As Boolean)
        Dim combo As New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim i As Integer

        datamodel = Nothing
        With FpSpread1.ActiveSheet
            If iRet < ROW_MAX Then
                .RowCount = iRet + 1
            Else
                .RowCount = iRet
            End If
            For i = 0 To iRet
                If i = ROW_MAX Then Exit For
                If bRet = True Then
                    .Cells(i, ENUM_MEISAI.RNO).Value = i
                End If
                If i <> iRet Then
                    .RowHeader.Cells(i, 0).Text = i + 1
                    MeisaiKubun_Set(i)
                Else
                    .RowHeader.Cells(i, 0).Text = "◆"
                End If
            Next
        End With
        datamodel = CType(FpSpread1.ActiveSheet.Models.Data, FarPoint.Win.Spread.Model.DefaultSheetDataModel)
    End Sub

    '******************************************************************************
    '   功能
    '   スプレッド１行データの追加
    '
    '   命令形式
    '   Call NewRowAdd_Sheet1(i)
    '
    '   引数　　
    '   行番号                  ：追加前の最終行
    '
    '   返り値
    '
    '******************************************************************************
    Private Sub NewRowAdd_Sheet1(ByVal i As Integer)
        With Me.FpSpread1.ActiveSheet
            ' Row i was the "◆" row. It now gets its number, and the row below becomes the new "◆"
            ' row, so the grid must already hold row i + 1. For example, i = 4 gives header 5, and
            ' row 5 is marked ◆.
            .RowHeader.Cells(i, 0).Text = i + 1
            .RowHeader.Cells(i + 1, 0).Text = "◆"
            CellBorder_Style(i + 1, Me.FpSpread1)
        End With
        ' Scrolls so that the new ◆ row shows at the bottom of the view.
        Me.FpSpread1.ShowRow(0, i + 1, FarPoint.Win.Spread.VerticalPosition.Bottom)
    End Sub

    '******************************************************************************
    '   功能
    '   データの追加
    '
    '   命令形式
    '   Call NewRowAdd_Sheet2()
    '
    '   引数　　
    '   なし
    '
    '   返り値
    '
    '******************************************************************************
    Private Sub NewRowAdd_Sheet2()
        Dim nDRow As Integer
        Dim nRow As Integer
        Dim dRow As DataRow

        ' The active cell's row is used, so the cursor must be on the row being added.
        nRow = FpSpread1.ActiveSheet.ActiveCell().Row.Index
        ' When DeleteGyoReject returns True, the table row index it leaves in nDRow goes into the
        ' active row's pointer column, and no table row is created.
        If DeleteGyoReject(PaiderNewDataSet.PAIDYOSIMEISAI, nDRow) = True Then
            'No Resetに代わりDataset内の行を設定
            FpSpread1.ActiveSheet.Cells(nRow, ENUM_MEISAI.RNO).Value = nDRow
            Exit Sub
        End If
        With PaiderNewDataSet
            dRow = .Tables("PAIDYOSIMEISAI").NewRow()
            'IDの初期化
            dRow("Code") = nYosiBan
            ' Gyo comes from the header text through Val. "5" gives 5, while a non-numeric header
            ' such as "◆" gives 0.
            dRow("Gyo") = Val(FpSpread1.ActiveSheet.RowHeader.Cells(nRow, 0).Text)
            .Tables("PAIDYOSIMEISAI").Rows.Add(dRow)
        End With
    End Sub

    '******************************************************************************
    '   功能
    '   行数追加時行番号の再設定
    '
    '   命令形式
    '   Call NewRow_Reno(nRow)
    '
    '   引数　　
    '   行数                    ：追加行
    '
    '   返り値
    '
    '******************************************************************************
    Private Sub NewRow_Reno(ByVal nRow As Integer)
        Dim w_sheet As FarPoint.Win.Spread.SheetView
        Dim i As Integer
        Dim objVal As Object
        Dim irow As Integer
        Dim wStete As Object

        'Datasetポインタ設定
        irow = CInt(datamodel.GetValue(nRow, ENUM_MEISAI.RNO))
        'データの状態確認
        wStete = PaiderNewDataSet.PAIDYOSIMEISAI.Rows(irow).RowState
        ' Only a row still in the Added state shifts pointers; any other state leaves the grid as
        ' it is. Every pointer above irow is lowered by one, so with irow 4 the pointers 5 and 6
        ' become 4 and 5. The table row itself is not removed here.
        If wStete <> DataRowState.Added Then Exit Sub
        w_sheet = Me.FpSpread1.ActiveSheet
        'データーの置き換え
        With w_sheet
            For i = 0 To .RowCount - 1
                objVal = .Cells(i, ENUM_MEISAI.RNO).Value
                If objVal > irow Then
                    .Cells(i, ENUM_MEISAI.RNO).Value -= 1
                End If

            Next i
        End With
    End Sub

    '-------------------------------------------------------------------------------
    'コンボリストのセット
    '
    '-------------------------------------------------------------------------------
    Private Sub CodeList_Make()

        'スプレッドコンボボックス用コンボ作成
        FpSpread1_Sheet1.Columns(0).CellType = KubunList_Make(12, Me.PaiderNewDataSet, PaidkubunTableAdapter) '"帳票区分" Set CommonModule
        ' Columns 0 and 2 get KubunList_Make combos, and column 1 gets the code list from
        ' KomokuList_Make. Init_MasterLayout reads the column 1 and 2 cell types back to turn
        ' codes into names.
        FpSpread1_Sheet1.Columns(2).CellType = KubunList_Make(18, Me.PaiderNewDataSet, PaidkubunTableAdapter)   '"明細区分" Set CommonModule
        FpSpread1_Sheet1.Columns(1).CellType = KomokuList_Make(Me.PaiderNewDataSet)
        ' These four combos are not attached to columns here. The MeisaiKubun_Set routines place
        ' them on single cells, and Init_MasterLayout uses VAlignCombo, AlignCombo and PageCombo
        ' for name lookups.
        VAlignCombo = CType(KubunList_Make(16, Me.PaiderNewDataSet, PaidkubunTableAdapter), FarPoint.Win.Spread.CellType.ComboBoxCellType) '"文字位置" Set CommonModule
        AlignCombo = CType(KubunList_Make(14, Me.PaiderNewDataSet, PaidkubunTableAdapter), FarPoint.Win.Spread.CellType.ComboBoxCellType)   '"文字方向" Set CommonModule
        PageCombo = CType(KubunList_Make(15, Me.PaiderNewDataSet, PaidkubunTableAdapter), FarPoint.Win.Spread.CellType.ComboBoxCellType)    '"ページ" Set CommonModule
        FonCombo = CType(KubunList_Make(17, Me.PaiderNewDataSet, PaidkubunTableAdapter), FarPoint.Win.Spread.CellType.ComboBoxCellType)    '"データ型" Set CommonModule
        Dim cell As New FarPoint.Win.Spread.CellType.GeneralCellType
        ' Column 10 gets a general cell type with the custom display format "##P".
        cell.FormatString = "##P"
        FpSpread1_Sheet1.Columns(10).CellType = cell

    End Sub

    '******************************************************************************
    '   功能 コンボボックス選択時の処理
    '
    '   命令形式
    '   Call ComboBoxProc(irow, e)
    '
    '   引数　　
    '   対応行カラム               ：行番号
    '                 　           ：イベント引数
    '   返り値
    '
    '******************************************************************************
    Private Sub ComboBoxProc( _
    ByVal iRow As Integer, _
    ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs _
    )
        Dim iCol As Integer
        Dim sValue As Integer
        Dim objVal As Object
        Dim wStrTemp As String

        wStrTemp = Nothing

        Try
            ' Any exception while reading the index, such as gCombo being Nothing, ends the
            ' procedure without a write.
            sValue = gCombo.SelectedIndex
        Catch ex As Exception
            Return
        End Try
        ' An index of -1 means nothing is selected, so the value datamodel_Changed wrote stays in
        ' place.
        If sValue < 0 Then Exit Sub
        ' ItemData holds the code behind each item. For example, index 2 in grid column 12 writes
        ' ItemData(2) into table column 13.
        objVal = gCombo.ItemData(sValue)
        With FpSpread1_Sheet1
            ' Uses the same mapping as datamodel_Changed, limited to the combo columns 0, 1, 2,
            ' 11, 12 and 13. Text and number columns return without a write.
            Select Case e.Column
                Case 0                      ' Column No = 0 帳票区分
                    iCol = 2
                Case 1                      ' Column No = 1 項目
                    iCol = 3
                    sValue = CInt(objVal)
                Case 2                      ' Column No = 2 明細区分
                    iCol = 15
                Case 11
                    iCol = 16
                Case 12
                    iCol = 13
                Case 13
                    iCol = 14
                Case 3, 4, 5, 6, 7, 8, 9, 10
                    Exit Sub
                Case Else
                    Exit Sub
            End Select
        End With


        'データ更新
        PaiderNewDataSet.PAIDYOSIMEISAI.Rows(iRow).Item(iCol) = objVal


    End Sub

    ''' <summary>
    ''' Writes each grid row's 1-based position into table column nCol of the row that its pointer
    ''' names.
    ''' </summary>
    Private Sub SheetGyo_Reno2(ByVal nCol As Integer)
        Dim i As Integer
        Dim irow As Integer
        Dim iEnd As Integer
        Dim objVal As Object

        With FpSpread1_Sheet1
            ' iEnd decides whether the last grid row is skipped. Example: ROW_MAX 10 and 6 rows
            ' renumbers rows 0 to 4 as 1 to 5 and skips the "◆" row. With 10 items there is no "◆"
            ' row, and all rows are renumbered.
            If FpSpread1_Sheet2.RowCount >= ROW_MAX Then
                iEnd = 1
            Else
                iEnd = 2
            End If
            For i = 0 To .RowCount - iEnd
                '履歴NO,行NO表示
                'Datasetポインタ設定
                irow = CInt(.GetValue(i, ENUM_MEISAI.RNO))
                objVal = i + 1
                'データ更新
                Try
                    ' A failed write is reported, and the loop goes on with the next row.
                    PaiderNewDataSet.PAIDYOSIMEISAI.Rows(irow).Item(nCol) = objVal
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Next i
        End With
    End Sub

    '******************************************************************************
    '   功能
    '   スプレッド１行データの挿入
    '
    '   命令形式
    '   Call NewRowIns_Sheet1(i)
    '
    '   引数　　
    '   行番号                  ：挿入行
    '
    '   作成日  2001/05/15
    '******************************************************************************
    Private Sub NewRowIns_Sheet1(ByVal i As Integer)

        With Me.FpSpread1.ActiveSheet
            ' Only the inserted row's header is set; rows below keep their old header text.
            .RowHeader.Cells(i, 0).Text = i + 1
            CellBorder_Style(i, Me.FpSpread1)
        End With
    End Sub

    '******************************************************************************
    '   功能
    '   データの挿入
    '
    '   命令形式
    '   Call NewRowIns_Sheet2()
    '
    '   引数　　
    '   なし
    '   作成日  2001/05/15
    '******************************************************************************
    Private Sub NewRowIns_Sheet2()

        Dim nDRow As Integer
        Dim dRow As DataRow

        'データの行が削除されていないか確認
        If DeleteGyoReject(PaiderNewDataSet.PAIDYOSIMEISAI, nDRow) = True Then
            ' A True result ends here without a new row. Unlike NewRowAdd_Sheet2, no pointer
            ' column is changed.
            Exit Sub
        End If

        'Datasetに行追加
        With PaiderNewDataSet
            dRow = .Tables("PAIDYOSIMEISAI").NewRow()
            'IDの初期化
            dRow("Code") = nYosiBan
            ' Gyo is the last grid row index, so with 6 grid rows it is 5.
            dRow("Gyo") = FpSpread1_Sheet1.RowCount - 1
            .Tables("PAIDYOSIMEISAI").Rows.Add(dRow)
        End With

    End Sub

    '******************************************************************************
    '   功能
    '   行番号の再設定
    '
    '   命令形式
    '   Call Sheet2Gyo_Reno(0)
    '
    '   引数　　
    '   行番号                  : 設定対象行
    '
    '   戻り値
    '   なし
    '******************************************************************************
    Private Sub Sheet2Gyo_Reno(ByVal nRow As Integer)
        Dim i As Integer
        Dim irow As Integer
        Dim objVal As Object

        ' Walks from the last grid row up to nRow, writing i + 1 into table column 1 of each row's
        ' pointer target. For example, 6 rows with nRow 3 give the rows behind grid rows 5, 4 and
        ' 3 the values 6, 5 and 4. Rows above nRow are left alone.
        With FpSpread1_Sheet1
            '1行づつ表示
            For i = .RowCount - 1 To nRow Step -1
                '履歴NO,行NO表示
                'Datasetポインタ設定
                irow = CInt(.GetValue(i, ENUM_MEISAI.RNO))
                objVal = i + 1
                'データ更新
                Try
                    PaiderNewDataSet.PAIDYOSIMEISAI.Rows(irow).Item(1) = objVal
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next i
        End With


    End Sub

    '*******************************************************************************
    '   機能
    '   指定行より下にある、行データを１行下にコピー
    '
    '   命令形式
    '   Call Sheet2Moveold(ByVal nVal As Integer)
    '
    '   引数
    '   nval                    ：元行データ数
    '
    '   返り値
    '
    '*******************************************************************************
    Private Sub Sheet2Moveold(ByVal nVal As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim iCol As Integer
        Dim obj As Object
        Dim wdset As PaiderNewDataSet.PAIDYOSIMEISAIDataTable

        wdset = PaiderNewDataSet.PAIDYOSIMEISAI
        ' Walks from the second-to-last grid row up to nVal. For each row, it copies every table
        ' column from index 2 on into the next table row, so columns 0 and 1 keep their values.
        ' When pointers rise down the grid, going bottom-up copies each row before it is
        ' overwritten. For example, pointers 3, 4 and 5 on grid rows 3 to 5, with RowCount 7 and
        ' nVal 3, copy 5→6, 4→5 and 3→4.
        For i = FpSpread1_Sheet1.RowCount - 2 To nVal Step -1
            obj = FpSpread1_Sheet1.GetValue(i, ENUM_MEISAI.RNO)
            iCol = CInt(obj)
            For j = 2 To wdset.Columns.Count - 1
                Try
                    ' Table row iCol + 1 must exist. Otherwise each column's failure is shown as a
                    ' separate message.
                    wdset.Rows(iCol + 1)(j) = wdset.Rows(iCol)(j)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
        Next i

    End Sub

    '-------------------------------------------------------------------------------
    'コンボリストのセット
    '
    '-------------------------------------------------------------------------------
    Private Function KomokuList_Make(ByVal PaiderDS As DataSet) As Object

        Dim PaiderTable As New PaiderNewDataSetTableAdapters.PAIDKOMOKUTableAdapter
        Dim KomokuCombo As New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim CB_Name As New System.Collections.ArrayList
        Dim CB_Code As New System.Collections.ArrayList
        Dim i As Integer
        Dim CB_Names() As String
        Dim CB_Codes() As String

        With PaiderDS
            ' PAIDKOMOKU is emptied, when the set holds it, and refilled from the database on
            ' every call.
            If .Tables.Contains("PAIDKOMOKU") Then .Tables("PAIDKOMOKU").Clear()
            PaiderTable.Fill(CType(.Tables("PAIDKOMOKU"), PaiderNewDataSet.PAIDKOMOKUDataTable))
            KomokuCombo.Clear()
            For i = 0 To .Tables("PAIDKOMOKU").Rows.Count - 1
                CB_Name.Add(.Tables("PAIDKOMOKU").Rows(i).Item("NAME").ToString)
                CB_Code.Add(.Tables("PAIDKOMOKU").Rows(i).Item("CODE").ToString)
            Next
            CB_Names = CType(CB_Name.ToArray(GetType(String)), String())
            CB_Codes = CType(CB_Code.ToArray(GetType(String)), String())

            ' Items and ItemData are parallel arrays, so entry k shows NAME k and carries CODE k.
            ' With EditorValue set to ItemData, the cell's value is the code rather than the name.
            KomokuCombo.Items = CB_Names
            KomokuCombo.ItemData = CB_Codes
            KomokuCombo.EditorValue = FarPoint.Win.Spread.CellType.EditorValue.ItemData
            ' Editable lets the user type into the cell as well as pick from the list.
            KomokuCombo.Editable = True
        End With
        Return KomokuCombo

    End Function

    '******************************************************************************
    '   機能
    '   明細区分によるカラム制限
    '   作成日 2007/4/28
    '   命令形式
    '   Call MeisaiKubun_Set(iRow)
    '   引数　　
    '   対象行                  ：行番号
    '
    '******************************************************************************
    Private Sub MeisaiKubun_Set(ByVal i As Integer)
        Dim objval As Integer

        With Me.FpSpread1.ActiveSheet
            Try
                ' An empty cell makes ToString throw. The exception is ignored, objval stays 0,
                ' and the Finally block still runs, where 0 matches no case. Val reads leading
                ' digits, so "3" and "3 x" both give 3.
                objval = CInt(Val(.Cells(i, 2).Value.ToString()))
            Catch ex As Exception

            Finally
                ' Values 1 to 5 pick a lock pattern, with 3 and 5 sharing one. Any other value
                ' leaves the row's locks and cell types unchanged. No pattern touches columns 0 to
                ' 6 or 13.
                Select Case objval
                    Case 1
                        MeisaiKubun_Set1(i)
                    Case 2
                        MeisaiKubun_Set2(i)
                    Case 3
                        MeisaiKubun_Set3(i)
                    Case 4
                        MeisaiKubun_Set4(i)
                    Case 5
                        MeisaiKubun_Set3(i)
                End Select
            End Try

        End With
    End Sub

    '******************************************************************************
    '   機能
    '   ヘッダー区分によるカラム制限
    '   作成日 2001/5/26
    '   命令形式
    '   Call MeisaiKubun_Set1(iRow)
    '   引数　　
    '   対象行                  ：行番号
    '
    '******************************************************************************
    Private Sub MeisaiKubun_Set1(ByVal i As Integer) '明細区分
        Dim names As String
        Dim cellT As New FarPoint.Win.Spread.CellType.TextCellType
        ' Unlocks columns 7 to 12 and puts combos on 9, 11 and 12. Each combo cell's text is saved
        ' before its cell type is swapped and put back after, so the shown name survives the swap.
        With Me.FpSpread1.ActiveSheet
            .Cells(i, 7).Locked = False
            .Cells(i, 8).Locked = False

            names = .Cells(i, 9).Text
            .Cells(i, 9).Locked = False
            .Cells(i, 9).CellType = Me.FonCombo
            .Cells(i, 9).Text = names

            .Cells(i, 10).Locked = False

            names = .Cells(i, 11).Text
            .Cells(i, 11).CellType = Me.VAlignCombo
            .Cells(i, 11).Locked = False
            .Cells(i, 11).Text = names

            names = .Cells(i, 12).Text
            .Cells(i, 12).Locked = False
            .Cells(i, 12).CellType = Me.AlignCombo
            .Cells(i, 12).Text = names

            ' Every lock pattern ends by calling MeisaiPage_Set for the same row.
            MeisaiPage_Set(i)
        End With
    End Sub

    '******************************************************************************
    '   機能
    '   ヘッダー区分によるカラム制限
    '   作成日 2001/5/26
    '   命令形式
    '   Call MeisaiKubun_Set2(iRow)
    '
    '   引数　　
    '   対象行                  ：行番号
    '
    '******************************************************************************
    Private Sub MeisaiKubun_Set2(ByVal i As Integer) '固定

        Dim names As String
        Dim cellT As New FarPoint.Win.Spread.CellType.TextCellType
        ' Locks 7 and 8, keeps 9 as an editable combo and 10 editable, and turns 11 and 12 into
        ' locked plain text cells. Unlike column 9, their text is not saved before the swap.
        With Me.FpSpread1.ActiveSheet
            .Cells(i, 7).Locked = True
            .Cells(i, 8).Locked = True

            names = .Cells(i, 9).Text
            .Cells(i, 9).Locked = False
            .Cells(i, 9).CellType = Me.FonCombo
            .Cells(i, 9).Text = names

            .Cells(i, 10).Locked = False

            .Cells(i, 11).CellType = cellT
            .Cells(i, 11).Locked = True

            .Cells(i, 12).Locked = True
            .Cells(i, 12).CellType = cellT

            MeisaiPage_Set(i)

        End With

    End Sub

    '******************************************************************************
    '   機能
    '   ヘッダー区分によるカラム制限
    '   作成日 2001/5/26
    '   命令形式
    '   Call MeisaiKubun_Set3(iRow)
    '
    '   引数　　
    '   対象行                  ：行番号
    '
    '******************************************************************************
    Private Sub MeisaiKubun_Set3(ByVal i As Integer) '固定２
        Dim cellT As New FarPoint.Win.Spread.CellType.TextCellType
        ' Columns 7 and 8 are editable while 9 to 12 are locked. Columns 9, 11 and 12 become plain
        ' text cells, and 10 keeps its cell type.
        With Me.FpSpread1.ActiveSheet
            .Cells(i, 7).Locked = False
            .Cells(i, 8).Locked = False
            .Cells(i, 9).Locked = True
            .Cells(i, 9).CellType = cellT
            .Cells(i, 10).Locked = True
            .Cells(i, 11).CellType = cellT
            .Cells(i, 11).Locked = True
            .Cells(i, 12).Locked = True
            .Cells(i, 12).CellType = cellT
            MeisaiPage_Set(i)
        End With
    End Sub

    '******************************************************************************
    '   機能
    '   ヘッダー区分によるカラム制限
    '   作成日 2001/5/26
    '   命令形式
    '   Call MeisaiKubun_Set4(iRow)
    '
    '   引数　　
    '   対象行                  ：行番号
    '
    '******************************************************************************
    Private Sub MeisaiKubun_Set4(ByVal i As Integer)
        Dim names As String
        Dim cellT As New FarPoint.Win.Spread.CellType.TextCellType
        ' Same as MeisaiKubun_Set3 except column 12, which stays an editable AlignCombo with its
        ' text kept across the swap.
        With Me.FpSpread1.ActiveSheet
            .Cells(i, 7).Locked = False
            .Cells(i, 8).Locked = False
            .Cells(i, 9).Locked = True
            .Cells(i, 9).CellType = cellT
            .Cells(i, 10).Locked = True
            .Cells(i, 11).CellType = cellT
            .Cells(i, 11).Locked = True
            names = .Cells(i, 12).Text
            .Cells(i, 12).Locked = False
            .Cells(i, 12).CellType = Me.AlignCombo
            .Cells(i, 12).Text = names


            MeisaiPage_Set(i)

        End With
    End Sub

End Class
