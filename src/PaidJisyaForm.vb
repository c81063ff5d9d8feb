Imports FarPoint.Win.Spread.CellType.ComboBoxCellType
Public Class PaidJisyaForm

    ''' <summary>
    ''' Assigned only at the end of the Load handler, so datamodel_Changed receives no events while
    ''' the sheet is being filled and laid out. After that, cell and row changes in the active
    ''' sheet's model reach that handler.
    ''' </summary>
    Private WithEvents datamodel As FarPoint.Win.Spread.Model.DefaultSheetDataModel
    ''' <summary>
    ''' Row ceiling for the active sheet. datamodel_Changed stops appending display rows once Sheet2
    ''' holds ROW_MAX - 1 rows, since it requires Sheet2.RowCount + 1 &lt; ROW_MAX.
    ''' </summary>
    Dim ROW_MAX = 999
    ''' <summary>
    ''' Column positions in the active sheet (FpSpread1_Sheet1). RNO holds the index of the
    ''' PAIDPASSWORD row that the displayed row edits.
    ''' </summary>
    Private Enum ENUM_MEISAI As Integer
        USERID = 0
        USERNAME = 1
        PASSWORD = 2
        RNO = 3
    End Enum

    ''' <summary>
    ''' Column positions in FpSpread1_Sheet2 and item positions in PAIDPASSWORD rows. USERNAME and
    ''' PASSWORD are swapped relative to ENUM_MEISAI, so every copy between the two goes through an
    ''' explicit mapping.
    ''' </summary>
    Private Enum ENUM_MEISAI2 As Integer
        USERID = 0
        PASSWORD = 1
        USERNAME = 2
    End Enum

    ''' <summary>
    ''' Set by both edit-mode events and cleared at each write-back, so datamodel_Changed copies a
    ''' cell into the DataSet only after an edit has taken place.
    ''' </summary>
    Private Edit_Flg As Boolean

    Private Sub PaidJisyaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Edit_Flg = False
        ButtonDelete.Enabled = False
        FpSpread1.ActiveSheet.RowCount = 0

        Dim RowCnt As Integer
        Dim SqlCnt As Integer
        ' SqlCnt is the number of PAIDPASSWORD rows loaded; it later sizes the grid and seeds the
        ' RNO mapping.
        SqlCnt = PAIDPASSWORDTableAdapter.Fill(Me.PaiderNewDataSet.PAIDPASSWORD)
        RowCnt = PAIDJISYATableAdapter.Fill(Me.PaiderNewDataSet.PAIDJISYA)


        ' With no stored row, a blank one is created so the form has a record to edit. Its
        ' nullable flags are relaxed first because the row is added before any values are entered.
        If RowCnt = 0 Then
            '新規
            Dim targetTable As System.Data.DataRow = Me.PaiderNewDataSet.PAIDJISYA.NewRow
            Mode.Text = "登　録"
            targetTable.Table.Columns("JNAME").AllowDBNull = True
            targetTable.Table.Columns("JKANA").AllowDBNull = True
            targetTable.Table.Columns("RowNo").AllowDBNull = True
            Me.PaiderNewDataSet.PAIDJISYA.Rows.Add(targetTable)
            ' The new row is the only one in the table, hence index 0.
            Me.PaiderNewDataSet.PAIDJISYA.Rows(0).Item("RowNo") = 1
        Else
            '更新
            Mode.Text = "修　正"
            ButtonDelete.Enabled = True
        End If

        PaidHead_Style(Me.FpSpread1, Me.FpSpread1_Sheet1)
        PaidHead_Styl2(Me.FpSpread1, Me.FpSpread1_Sheet1)
        Me.FpSpread1.ActiveSheet.SetActiveCell(0, 3)

        FpSpread1.ActiveSheet.RowHeader.Columns(0).VisualStyles = FarPoint.Win.VisualStyles.Off
        Win_Init()


        'ログイン情報表示
        Init_MasterLayout(SqlCnt, True)

        datamodel = FpSpread1.ActiveSheet.Models.Data
        ButtonKosin.Enabled = True

    End Sub
    Private Sub ButtonKosin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKosin.Click
        Dim Ret As Object
        Ret = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)
        If Ret <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        'PAIDJISYAの更新
        Try
            ' EndEdit pushes pending control edits into the DataTable before Update writes them.
            Me.PAIDJISYABindingSource.EndEdit()
            PAIDJISYATableAdapter.Update(Me.PaiderNewDataSet.PAIDJISYA)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Placed in Finally so the PAIDPASSWORD changes are still sent when the PAIDJISYA
            ' update fails. Each failure gets its own message.
            Try
                'PAIDPASSWORDの更新
                Me.PAIDPASSWORDBindingSource.EndEdit()
                PAIDPASSWORDTableAdapter.Update(Me.PaiderNewDataSet.PAIDPASSWORD)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End Try

    End Sub
    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        Me.Close()

    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim Ret As Object

        Ret = MsgBox("削除しますか？", MsgBoxStyle.OkCancel)
        If Ret <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        ' Row 0 is the single record loaded or created in Load. Delete marks it, so the following
        ' Update sends the deletion.
        Me.PaiderNewDataSet.PAIDJISYA.Rows(0).Delete()
        Me.PAIDJISYABindingSource.EndEdit()
        Try
            'ＤＢに反映
            PAIDJISYATableAdapter.Update(Me.PaiderNewDataSet.PAIDJISYA)
            ' DeleteQuery runs only after the PAIDJISYA update succeeds, because an exception
            ' there jumps straight to Catch.
            PAIDPASSWORDTableAdapter.DeleteQuery()
            If Me.PaiderNewDataSet.Tables.Contains("PAIDJISYA") Then
                Me.PaiderNewDataSet.Tables("PAIDJISYA").Clear()
            End If
            ButtonDelete.Enabled = False
        Catch ex As Exception
            ' On failure, RejectChanges restores the row marked by Delete so the form keeps its
            ' data.
            Me.PaiderNewDataSet.PAIDJISYA.RejectChanges()
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Modified prevents rewriting the Tag when the dropdown closes without a change. Tag keeps the
    ''' looked-up code while Text shows the list entry; Win_Init runs the lookup with the column
    ''' arguments swapped to go from Tag back to Text.
    ''' </summary>
    Private Sub Hik_Code_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hik_Code.DropDownClosed

        If Hik_Code.Modified = True Then
            '非控除コード
            Hik_Code.Tag = CommonModule.GcCombo_FindList(Hik_Code, Hik_Code.Text, 0, 1)
        End If

    End Sub

    ''' <summary>
    ''' Changing a code changes the caption text built by HeaderMake, so the captions are rebuilt.
    ''' </summary>
    Private Sub K1_Code_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles K1_Code.DropDownClosed

        If K1_Code.Modified = True Then
            'K1_CODE
            K1_Code.Tag = CommonModule.GcCombo_FindList(K1_Code, K1_Code.Text, 0, 1)

            '区分１
            HeaderMake()
        End If

    End Sub

    Private Sub K2_Code_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles K2_Code.DropDownClosed
        If K2_Code.Modified = True Then
            'K2_CODE
            K2_Code.Tag = CommonModule.GcCombo_FindList(K2_Code, K2_Code.Text, 0, 1)

            '区分２
            HeaderMake()
        End If

    End Sub

    Private Sub K3_Code_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles K3_Code.DropDownClosed
        If K3_Code.Modified = True Then
            'K3_CODE
            K3_Code.Tag = CommonModule.GcCombo_FindList(K3_Code, K3_Code.Text, 0, 1)

            '区分３
            HeaderMake()
        End If

    End Sub

    ''' <summary>
    ''' K1 refreshes its caption when focus leaves the box, while K2 and K3 refresh on every text
    ''' change.
    ''' </summary>
    Private Sub K1_Kin_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K1_Kin.Leave
        '区分１
        If K1_Kin.Modified = True Then
            HeaderMake()
        End If

    End Sub

    Private Sub K1_Kin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles K1_Kin.TextChanged


    End Sub


    Private Sub K2_Kin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles K2_Kin.TextChanged
        If K2_Kin.Modified = True Then
            HeaderMake()
        End If

    End Sub

    Private Sub K3_Kin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles K3_Kin.TextChanged
        If K3_Kin.Modified = True Then
            HeaderMake()
        End If

    End Sub

    ''' <summary>
    ''' Precondition: all four combo Tags must be non-null here, since ToString is called on each.
    ''' The captions and the password mask are set up only after the combo texts are restored.
    ''' </summary>
    Private Sub Win_Init()

        '非控除コード
        Hik_Code.Text = CommonModule.GcCombo_FindList(Hik_Code, Hik_Code.Tag.ToString, 1, 0)

        'K1_CODE
        K1_Code.Text = CommonModule.GcCombo_FindList(K1_Code, K1_Code.Tag.ToString, 1, 0)

        'K2_CODE
        K2_Code.Text = CommonModule.GcCombo_FindList(K2_Code, K2_Code.Tag.ToString, 1, 0)

        'K3_CODE
        K3_Code.Text = CommonModule.GcCombo_FindList(K3_Code, K3_Code.Tag.ToString, 1, 0)

        HeaderMake()
        CodeList_Make()

    End Sub


    ''' <summary>
    ''' Each of the three amount boxes is handled the same way. Empty text gives the default
    ''' caption. Text whose Val is 0 (for example "0", or "abc", because Val reads only leading
    ''' digits) is cleared and also gives the default. Otherwise the caption is the amount followed
    ''' by the code text, so "500" with code text "X" gives "500X".
    ''' </summary>
    Private Sub HeaderMake()
        '区分１
        If K1_Kin.Text = Nothing Then
            K1_LBL.Text = "区分１"
        ElseIf Val(K1_Kin.Text) = 0 Then
            K1_Kin.Text = Nothing
            K1_LBL.Text = "区分１"
        Else
            K1_LBL.Text = K1_Kin.Text & K1_Code.Text
        End If

        '区分２
        If K2_Kin.Text = Nothing Then
            K2_LBL.Text = "区分２"
        ElseIf Val(K2_Kin.Text) = 0 Then
            K2_Kin.Text = Nothing
            K2_LBL.Text = "区分２"
        Else
            K2_LBL.Text = K2_Kin.Text & K2_Code.Text
        End If

        '区分３
        If K3_Kin.Text = Nothing Then
            K3_LBL.Text = "区分３"
        ElseIf Val(K3_Kin.Text) = 0 Then
            K3_Kin.Text = Nothing
            K3_LBL.Text = "区分３"
        Else
            K3_LBL.Text = K3_Kin.Text & K3_Code.Text
        End If

    End Sub

#Region "スプレッド内削除"
    Private Sub SpreadRowDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpreadRowDelete.Click

        ' Order matters: NewRow_Reno reads this row's RNO, so it must run before the row is
        ' removed.
        Dim nRow As Integer
        '削除行
        nRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        '再採番
        NewRow_Reno(nRow)

        'スプレッド削除
        Me.FpSpread1_Sheet1.RemoveRows(nRow, 1)
        ' Both sheets lose the row at the same index, which relies on row n of the active sheet
        ' showing row n of Sheet2.
        Me.FpSpread1_Sheet2.RemoveRows(nRow, 1)

        '行数
        Dim maxcnt
        maxcnt = FpSpread1_Sheet2.RowCount
        ' False keeps the RNO values adjusted by NewRow_Reno. The call only renumbers the headers
        ' and moves the "◆" marker to the new end row.
        Init_MasterLayout(maxcnt, False)

        ButtonKosin.Enabled = True


    End Sub

    Private Sub ContextMenuStrip1_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed

        FpSpread1.ActiveSheet.OperationMode = FarPoint.Win.Spread.OperationMode.Normal


    End Sub

    Private Sub ContextMenuStrip1_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Opened


        ' RowMode plus a selection of the whole row shows which row the menu acts on; the Closed
        ' handler restores Normal mode.
        FpSpread1.ActiveSheet.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Dim nRow As Integer
        '選択行
        nRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        FpSpread1.ActiveSheet.AddSelection(nRow, -1, 1, FpSpread1.ActiveSheet.ColumnCount - 1)

    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening


        Dim nRow As Integer
        '選択行
        nRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        ' No menu appears without an active row, nor on the "◆" row. That row's index equals the
        ' Sheet2 row count, e.g. 3 data rows put the marker at index 3.
        If nRow < 0 Then
            e.Cancel = True

        ElseIf nRow = FpSpread1_Sheet2.RowCount Then
            'データエンドの行ではメニュー表示しない！
            e.Cancel = True
        End If

    End Sub
#End Region

    Private Sub FpSpread1_EditModeOff(ByVal sender As Object, ByVal e As System.EventArgs) Handles FpSpread1.EditModeOff
        ' Both edit-mode events raise the flag, so the next cell change after entering or leaving
        ' edit mode is treated as a user edit.
        Edit_Flg = True
    End Sub

    Private Sub FpSpread1_EditModeOn(ByVal sender As Object, ByVal e As System.EventArgs) Handles FpSpread1.EditModeOn
        Edit_Flg = True
    End Sub

    Private Sub FpSpread1_LeaveCell(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles FpSpread1.LeaveCell
        ' Highlights the destination row's header in red. When the move changes rows, the old
        ' header's colors are set to Nothing (Color.Empty), which returns them to the default
        ' look.
        FpSpread1.ActiveSheet.RowHeader.Rows(e.NewRow).BackColor = Color.Red
        FpSpread1.ActiveSheet.RowHeader.Rows(e.NewRow).ForeColor = Color.White

        If e.NewRow = e.Row Then
        Else
            'セル移動
            FpSpread1.ActiveSheet.RowHeader.Rows(e.Row).BackColor = Nothing
            FpSpread1.ActiveSheet.RowHeader.Rows(e.Row).ForeColor = Nothing
        End If


    End Sub


    ''' <summary>
    ''' Cancels the pop-up sub-editor of date and number cells, so those cells are edited in place
    ''' only.
    ''' </summary>
    Private Sub FpSpread1_SubEditorOpening(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SubEditorOpeningEventArgs) Handles FpSpread1.SubEditorOpening
        If TypeOf FpSpread1.ActiveSheet.GetCellType(e.Row, e.Column) Is FarPoint.Win.Spread.CellType.DateTimeCellType Then
            e.Cancel = True
        ElseIf TypeOf FpSpread1.ActiveSheet.GetCellType(e.Row, e.Column) Is FarPoint.Win.Spread.CellType.NumberCellType Then
            e.Cancel = True
        End If

    End Sub


    ''' <summary>
    ''' These static locals keep state between events. AddRow_Flg holds the display row of an add
    ''' waiting for the row-level change that follows the RowCount increase; 0 also means nothing is
    ''' pending. Focus_Flg is nonzero only during a write-back, and a change raised while it is set
    ''' returns at once and clears it.
    ''' </summary>
    Private Sub datamodel_Changed(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs) Handles datamodel.Changed
        Static Focus_Flg As Integer
        Static AddRow_Flg As Integer

        '行追加、行削除

        If e.Column < 0 Then

            ' A column below 0 means a row-level change. A pending add is finished here, and the
            ' new row's RNO is set to the current PAIDPASSWORD row count. That count is the index
            ' NewRowAdd_Sheet2 gives the DataRow it appends: with 3 rows, RNO becomes 3 and the
            ' new row lands at index 3. A row change at ROW_MAX - 1 instead numbers the row before
            ' it, puts the marker on it and sets its RNO without appending a DataRow.
            If AddRow_Flg <> 0 Then
                NewRowAdd_Sheet1(AddRow_Flg)
                '行挿入
                FpSpread1.ActiveSheet.Cells(AddRow_Flg, ENUM_MEISAI.RNO).Value = Me.PaiderNewDataSet.Tables("PAIDPASSWORD").Rows.Count
                NewRowAdd_Sheet2()
                AddRow_Flg = 0

            ElseIf e.Row = ROW_MAX - 1 Then
                ' ＭＡＸより１行手前 
                NewRowAdd_Sheet1(e.Row - 1)
                '新規追加行Ｒｎｏ
                FpSpread1.ActiveSheet.Cells(e.Row, ENUM_MEISAI.RNO).Value = Me.PaiderNewDataSet.Tables("PAIDPASSWORD").Rows.Count

            End If


            '中止
            Exit Sub
        End If

        Select Case e.Column
            ' RNO changes, including this handler's own writes to that column, need no DataSet
            ' update.
            Case ENUM_MEISAI.RNO
                '行数のみの場合はリターン

            Case Else
                If Focus_Flg <> 0 Then
                    Focus_Flg = 0
                    Exit Sub
                End If

                ' A change on a row at or past the Sheet2 row count is an entry in the "◆" row,
                ' which starts a new record. Below the limit, one display row is appended and the
                ' add is left pending. The exception is an empty Sheet2: there e.Row is 0, which
                ' AddRow_Flg cannot mark as pending, so the add is completed immediately.
                If e.Row + 1 > FpSpread1_Sheet2.RowCount Then
                    '行追加
                    If FpSpread1_Sheet2.RowCount + 1 < ROW_MAX Then
                        If AddRow_Flg = 0 Then

                            AddRow_Flg = e.Row

                            FpSpread1.ActiveSheet.RowCount = FpSpread1.ActiveSheet.RowCount + 1

                            If FpSpread1_Sheet2.RowCount = 0 Then
                                '先頭行の空白行のみの挿入後
                                NewRowAdd_Sheet1(AddRow_Flg)

                                '行挿入
                                FpSpread1.ActiveSheet.Cells(AddRow_Flg, ENUM_MEISAI.RNO).Value = Me.PaiderNewDataSet.Tables("PAIDPASSWORD").Rows.Count

                                '追加行にデータがない場合
                                NewRowAdd_Sheet2()
                                AddRow_Flg = 0
                            End If
                        End If


                    Else
                        '追加限界
                        '新規追加行Ｒｎｏ
                        FpSpread1.ActiveSheet.RowHeader.Cells(e.Row, 0).Text = e.Row + 1
                        ' At the limit no display row is added; the current row keeps its number,
                        ' gets its RNO and receives a new DataRow.
                        FpSpread1.ActiveSheet.Cells(e.Row, ENUM_MEISAI.RNO).Value = Me.PaiderNewDataSet.Tables("PAIDPASSWORD").Rows.Count
                        NewRowAdd_Sheet2()

                    End If
                End If

                'セルに放り込む
                If Edit_Flg = False Then
                    ' Values set by code rather than by an edit stop here.
                    Exit Sub
                End If

                Focus_Flg = e.Column
                Dim celldata As Object     '記録後の値保存
                Dim spreddata As Object     '記録前の値保存
                Dim RNO_Clm As Integer      'Ｒｎｏ列
                Dim SheetJoinClm As Integer      'DataSet列

                ' celldata is the value after the change. RNO_Clm turns the display row into a
                ' PAIDPASSWORD row index.
                celldata = Me.datamodel.GetValue(e.Row, e.Column)
                spreddata = FpSpread1.ActiveSheet.Cells(e.Row, e.Column).Text

                'DataSetのＲｎｏ列取得
                RNO_Clm = Me.datamodel.GetValue(e.Row, ENUM_MEISAI.RNO)

                ' Cleared before the write so that one edit produces one write-back.
                Edit_Flg = False
                ' Maps the sheet column to the table item; for example, USERNAME edits in sheet
                ' column 1 go to item 2.
                Select Case e.Column
                    Case ENUM_MEISAI.USERID
                        SheetJoinClm = ENUM_MEISAI2.USERID

                    Case ENUM_MEISAI.USERNAME
                        SheetJoinClm = ENUM_MEISAI2.USERNAME

                    Case ENUM_MEISAI.PASSWORD
                        SheetJoinClm = ENUM_MEISAI2.PASSWORD
                    Case Else
                        Focus_Flg = 0
                        Edit_Flg = False
                        Exit Sub
                End Select

                Try
                    ' In VB, both Nothing and an empty string compare equal to Nothing, so a
                    ' cleared cell is stored as DBNull. A column that disallows nulls then raises
                    ' an error, which the Catch shows.
                    If celldata = Nothing Then
                        '空白は許さない
                        celldata = System.Convert.DBNull
                    End If

                    Me.PaiderNewDataSet.PAIDPASSWORD.Rows(RNO_Clm).Item(SheetJoinClm) = celldata
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    ' The update button is enabled whether or not the write succeeded.
                    ButtonKosin.Enabled = True
                End Try

                Focus_Flg = 0

        End Select

    End Sub


    ''' <summary>
    ''' iRet is the number of data rows. bRet resets RNO to the row index, which is used on first
    ''' load when display row i shows table row i. Below ROW_MAX, one extra row is added for the "◆"
    ''' entry marker: iRet = 2 gives RowCount 3, with rows 0 and 1 headed "1" and "2" holding data
    ''' copied from Sheet2, and row 2 headed "◆". At or above ROW_MAX, no marker row is added and
    ''' the loop stops at ROW_MAX.
    ''' </summary>
    Private Sub Init_MasterLayout(ByVal iRet As Integer, ByVal bRet As Boolean)
        Dim ComboBoxCellType1 As New FarPoint.Win.Spread.CellType.ComboBoxCellType
        Dim i As Integer

        With FpSpread1.ActiveSheet

            '行数設定
            If iRet < ROW_MAX Then
                '行数を１行追加(新規は不要)
                .RowCount = iRet + 1
            Else
                '行数（限界）
                .RowCount = iRet
            End If

            For i = 0 To iRet
                If i = ROW_MAX Then
                    Exit For
                End If
                '行数
                If bRet = True Then
                    .Cells(i, ENUM_MEISAI.RNO).Value = i
                End If

                If iRet = i Then
                    'データエンドマスク
                    .RowHeader.Cells(i, 0).Text = "◆"
                Else
                    .RowHeader.Cells(i, 0).Text = i + 1
                    ' Values are copied through the column mapping; USERID and USERNAME are copied
                    ' as text, while PASSWORD keeps its raw value.
                    .Cells(i, ENUM_MEISAI.USERID).Text = CType(FpSpread1_Sheet2.GetValue(i, ENUM_MEISAI2.USERID), String)
                    .Cells(i, ENUM_MEISAI.USERNAME).Text = CType(FpSpread1_Sheet2.GetValue(i, ENUM_MEISAI2.USERNAME), String)
                    .Cells(i, ENUM_MEISAI.PASSWORD).Value = FpSpread1_Sheet2.GetValue(i, ENUM_MEISAI2.PASSWORD)


                End If


            Next i
        End With

    End Sub

    ''' <summary>
    ''' Precondition: row i + 1 must exist in the active sheet, since it receives the "◆" marker and
    ''' the border. The sheet then scrolls so that row shows at the bottom.
    ''' </summary>
    Private Sub NewRowAdd_Sheet1(ByVal i As Integer)
        With FpSpread1.ActiveSheet

            .RowHeader.Cells(i, 0).Text = i + 1
            .RowHeader.Cells(i + 1, 0).Text = "◆"
            CellBorder_Style(i + 1, Me.FpSpread1)

            FpSpread1.ShowRow(0, i + 1, FarPoint.Win.Spread.VerticalPosition.Bottom)

        End With
    End Sub

    ''' <summary>
    ''' Appends a blank PAIDPASSWORD row at index Rows.Count, the value callers store in RNO just
    ''' before calling. UserID and Password are made nullable first because the row is added empty.
    ''' </summary>
    Private Sub NewRowAdd_Sheet2()

        Dim Rid As Integer
        Rid = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        'PAIDPASSWORD
        With PaiderNewDataSet
            Dim targetTable As System.Data.DataRow = .Tables("PAIDPASSWORD").NewRow
            targetTable.Table.Columns("UserID").AllowDBNull = True
            targetTable.Table.Columns("Password").AllowDBNull = True
            .Tables("PAIDPASSWORD").Rows.Add(targetTable)
        End With

    End Sub

    ''' <summary>
    ''' Deleting an Added DataRow removes it from the Rows collection, which moves later rows down
    ''' one index, whereas a saved row stays in place as Deleted. For this reason, larger RNO values
    ''' are lowered only for Added rows. Example: with RNO 0 to 4 displayed, deleting the Added row
    ''' with RNO 2 turns 3 and 4 into 2 and 3.
    ''' </summary>
    Private Sub NewRow_Reno(ByVal nRow As Integer)

        Dim JoinClm As Integer
        Dim RNO_Del As Integer
        Dim getData As Object
        '一番先頭の操作不可列
        RNO_Del = Me.datamodel.GetValue(nRow, ENUM_MEISAI.RNO)


        '削除行のマスターテーブルの状態
        '新規の場合のみＲｎｏを詰める
        getData = Me.PaiderNewDataSet.PAIDPASSWORD.Rows(RNO_Del).RowState
        If getData = DataRowState.Added Then
            '新規の場合
            With Me.FpSpread1.ActiveSheet
                For JoinClm = 0 To .RowCount - 1
                    'マスターテーブルのＲｎｏより大きい場合は‐１
                    If .Cells(JoinClm, ENUM_MEISAI.RNO).Value > RNO_Del Then
                        .Cells(JoinClm, ENUM_MEISAI.RNO).Value -= 1
                    End If
                Next
            End With
        End If


    End Sub
    ''' <summary>
    ''' Writes a 1-based sequence into item nCol of each PAIDPASSWORD row, in display order,
    ''' following each row's RNO. The last sheet row is skipped as the "◆" row, and a failing row
    ''' shows its error while the loop continues.
    ''' </summary>
    Private Sub SheetGyo_Reno(ByVal nCol As Integer)
        '再採番
        Dim JoinClm As Integer
        Dim RNO As Integer
        With FpSpread1_Sheet1
            For JoinClm = 0 To .RowCount - 2
                RNO = .GetValue(JoinClm, ENUM_MEISAI.RNO)
                Try
                    Me.PaiderNewDataSet.PAIDPASSWORD.Rows(RNO).Item(nCol) = JoinClm + 1
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
        End With

    End Sub

    ''' <summary>
    ''' Column 2 is ENUM_MEISAI.PASSWORD; a text cell type with PasswordChar "*" masks its values on
    ''' screen.
    ''' </summary>
    Private Sub CodeList_Make()

        Dim txtptn As New FarPoint.Win.Spread.CellType.TextCellType()
        txtptn.PasswordChar = "*"
        FpSpread1_Sheet1.Columns(2).CellType = txtptn

    End Sub

End Class
