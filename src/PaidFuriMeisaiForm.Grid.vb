' Lets the user edit a transfer header and its list of transfer details. Each detail appears as a
' pair of rows in the visible grid sheet, FpSpread1_Sheet1, and as one row in FpSpread1_Sheet2.
' Layout code copies Sheet2 values into the pairs, and datamodel_Changed writes each edited cell
' back into a PAIDMEISAI row. The insert and delete handlers keep both sheets, the row numbering
' and the totals in step. datamodel is a WithEvents field, so it is set to Nothing around bulk
' changes to detach datamodel_Changed, and it is then reattached to the active sheet's model.
Option Strict Off
Option Explicit On
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields
Imports GrapeCity.Win.Editors.ComboList
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType


Partial Public Class PaidFuriMeisaiForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the code text was edited. It reloads PAIDTORI for that code and, when a row
    ''' is found, copies its bank, branch, deposit type and account data into the controls and into
    ''' PAIDHEAD row 0.
    ''' </summary>
    Private Sub TbCode_Validated(sender As Object, e As System.EventArgs) Handles TbCode.Validated
        Dim ret As Integer
        With PaiderNewDataSet
            If TbCode.Modified Then
                If .Tables.Contains("PAIDTORI") Then
                    ' Clearing first keeps rows from a previously entered code out of PAIDTORI.
                    .Tables("PAIDTORI").Clear()

                End If
                ' Val turns non-numeric text into 0. A return of zero means nothing was filled, so
                ' the header keeps its old values even though PAIDTORI was cleared.
                ret = PAIDTORITableAdapter.FillBy(.PAIDTORI, Val(TbCode.Text))
                If ret <> 0 Then
                    '選択された得意先名をデータセットに書き込む
                    .Tables("PAIDHEAD").Rows(0).Item("TbCode") = .PAIDTORI.Rows(0).Item("Code")

                    '振込元参照コードテキストボックス 登録
                    TbkName.Tag = .PAIDTORI.Rows(0).Item("BK_CODE")

                    '振込元銀行コードが入っていれば銀行マスタから銀行情報を取得する
                    Call GetBankInf(PaiderNewDataSet, Val(TbkName.Tag.ToString))
                    ' Reads row 0 of PAIDGINKO, which GetBankInf has just loaded for the bank code
                    ' held in the Tag.
                    TbkName.Text = .PAIDGINKO.Rows(0).Item("NAME")
                    ' データセットに書き込み
                    .Tables("PAIDHEAD").Rows(0).Item("TBKKANA") = .PAIDGINKO.Rows(0).Item("KANA")
                    .Tables("PAIDHEAD").Rows(0).Item("TbkCode") = .PAIDGINKO.Rows(0).Item("Code")
                    .Tables("PAIDHEAD").Rows(0).Item("TbkName") = .PAIDGINKO.Rows(0).Item("Name")


                    '振込元支店コードテキストボックス 登録
                    TbsName.Tag = .PAIDTORI.Rows(0).Item("BL_CODE")

                    '振込元支店コードが入っていれば支店マスタから支店情報を取得する

                    'テキストボックスのタグに支店コードが入っていたらDBから支店名称を取得する
                    Call GetBLanchInf(PaiderNewDataSet, Val(TbkName.Tag.ToString), Val(TbsName.Tag.ToString))

                    'データセットに書き込み

                    TbsName.Text = .PAIDSITEN.Rows(0).Item("NAME")
                    ' The branch lookup above is keyed on both the bank Tag and the branch Tag,
                    ' and row 0 of its result supplies the header's branch kana, code and name.
                    .Tables("PAIDHEAD").Rows(0).Item("TBSKANA") = .PAIDSITEN.Rows(0).Item("KANA")
                    .Tables("PAIDHEAD").Rows(0).Item("TbsCode") = .PAIDSITEN.Rows(0).Item("Code")
                    .Tables("PAIDHEAD").Rows(0).Item("TbsName") = .PAIDSITEN.Rows(0).Item("Name")

                    '預金区分テキストボックス 登録
                    TbyName.Tag = .PAIDTORI.Rows(0).Item("Y_CODE")

                    ' Loads PAIDYOKIN for the deposit-type code, and its RNAME becomes the visible
                    ' text.
                    GetYokinInf(PaiderNewDataSet, Val(TbyName.Tag.ToString))

                    TbyName.Text = .PAIDYOKIN.Rows(0).Item("RNAME")

                    '口座番号テキストボックス 登録
                    TbKozaNo.Text = .PAIDTORI.Rows(0).Item("KOZANO")

                    ' The account name is shown, and its kana form is kept only in the Tag.
                    TbKozaName.Text = .PAIDTORI.Rows(0).Item("KOZANAME")

                    ' 口座名(カナ)テキストボックス 登録
                    TbKozaName.Tag = .PAIDTORI.Rows(0).Item("KOZAKANA")

                End If


            End If

        End With
    End Sub

    Private Sub PayDay_Validated(sender As Object, e As System.EventArgs) Handles PayDay.Validated
    End Sub

    Private Sub FuriSu_TextChanged(sender As Object, e As System.EventArgs) Handles FuriSu.TextChanged

    End Sub

    Private Sub FuriSu_Validated(sender As Object, e As System.EventArgs) Handles FuriSu.Validated

    End Sub

    ''' <summary>
    ''' nFuriBan changes only after a real edit, and NewRowAdd_Sheet2 stamps it as Ban on each new
    ''' PAIDMEISAI row.
    ''' </summary>
    Private Sub GcNumBan_Validated(sender As Object, e As System.EventArgs) Handles GcNumBan.Validated
        If GcNumBan.Modified Then
            nFuriBan = GcNumBan.Value
        End If

    End Sub

    ''' <summary>
    ''' Column 2 is the branch column, and its combo list depends on the detail's bank, so it is
    ''' rebuilt on entry. Both rows of a pair map to one detail: rows 6 and 7 give 3. With 3 Sheet2
    ''' rows, row 6 gives index 3, which is the blank trailing pair, so the previous detail (2) is
    ''' used instead.
    ''' </summary>
    Private Sub FpSpread1_EnterCell(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.EnterCellEventArgs) Handles FpSpread1.EnterCell
        Dim nCnt As Integer
        If e.Column = 2 Then
            nCnt = Fix(e.Row / 2)
            If nCnt < FpSpread1_Sheet2.RowCount Then
                SitenCodeList(Fix(e.Row / 2))
            Else
                SitenCodeList(Fix(e.Row / 2) - 1)
            End If
        End If

    End Sub

    Private Sub FpSpread1_SelectionChanged(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SelectionChangedEventArgs) Handles FpSpread1.SelectionChanged

    End Sub

    ''' <summary>
    ''' Stops the popup sub-editor from opening for date and number cells, so those cells are edited
    ''' in place only.
    ''' </summary>
    Private Sub FpSpread1_SubEditorOpening(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SubEditorOpeningEventArgs) Handles FpSpread1.SubEditorOpening
        If (TypeOf FpSpread1.ActiveSheet.GetCellType(e.Row, e.Column) Is DateTimeCellType) Then
            e.Cancel = True
        ElseIf (TypeOf FpSpread1.ActiveSheet.GetCellType(e.Row, e.Column) Is NumberCellType) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the combo editing control in gCombo for use after the list closes.
    ''' </summary>
    Private Sub FpSpread1_ComboCloseUp(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles FpSpread1.ComboCloseUp
        gCombo = e.EditingControl
    End Sub

    ''' <summary>
    ''' Both edit-mode transitions raise Edit_Flg. datamodel_Changed reads it to decide whether to
    ''' clear the stored code columns, then resets it.
    ''' </summary>
    Private Sub FpSpread1_EditModeOff(ByVal sender As Object, ByVal e As System.EventArgs) Handles FpSpread1.EditModeOff
        Edit_Flg = True
    End Sub

    Private Sub FpSpread1_EditModeOn(ByVal sender As Object, ByVal e As System.EventArgs) Handles FpSpread1.EditModeOn
        Edit_Flg = True
    End Sub

    ''' <summary>
    ''' Both rows are moved to the even first row of their pair, so the indicator moves per detail
    ''' rather than per physical row. Leaving row 5 for row 8 gives old 4 and new 8.
    ''' </summary>
    Private Sub FpSpread1_LeaveCell(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles FpSpread1.LeaveCell
        Dim nNewGyo As Integer
        Dim nOldGyo As Integer

        If e.NewRow Mod 2 = 1 Then
            nNewGyo = e.NewRow - 1
        Else
            nNewGyo = e.NewRow
        End If

        If e.Row Mod 2 = 1 Then
            nOldGyo = e.Row - 1
        Else
            nOldGyo = e.Row
        End If
        Call RowIndicater(FpSpread1, nOldGyo, nNewGyo)

    End Sub

    ''' <summary>
    ''' Deletes the active detail: its two Sheet1 rows go first, then Sheet2 is shifted and trimmed,
    ''' rows are renumbered, the layout and styles are rebuilt and the totals recomputed.
    ''' </summary>
    Private Sub SpreadRowDelete_Click(sender As System.Object, e As System.EventArgs) Handles SpreadRowDelete.Click
        Dim nGyoNo As Integer

        Application.DoEvents()
        'アクティブセルの行を得る
        nGyoNo = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If nGyoNo Mod 2 = 1 Then
            nGyoNo = nGyoNo - 1
        End If

        ' Detaching datamodel keeps datamodel_Changed from running during the removal. The model
        ' is then picked up again from the active sheet.
        datamodel = Nothing
        FpSpread1_Sheet1.RemoveRows(nGyoNo, 2)
        datamodel = FpSpread1.ActiveSheet.Models.Data


        ' Picks where the indicator goes after removal. With 8 rows and a delete at row 4, 6 rows
        ' remain; 6 < 6 fails and 4 >= 6 fails, so the call is (4, 4). If the deleted pair was the
        ' last one, the indicator moves back one pair.
        If nGyoNo + 2 < FpSpread1_Sheet1.RowCount Then
            Call RowIndicater(FpSpread1, nGyoNo + 2, nGyoNo) 'カレントセルインジケータ移動

        ElseIf nGyoNo >= FpSpread1_Sheet1.RowCount Then
            Call RowIndicater(FpSpread1, nGyoNo - 2, nGyoNo - 2) 'カレントセルインジケータ移動

        Else
            Call RowIndicater(FpSpread1, nGyoNo, nGyoNo)    'カレントセルインジケータ移動 

        End If

        ' From here nGyoNo is the detail index rather than a Sheet1 row.
        nGyoNo = Fix(nGyoNo / 2)


        'シート再設定
        '①シート2の各行の移動 （削除行は含めない）
        Call Sheet2MoveRange(nGyoNo)

        '②データ行数（FuriSu)　の更新  
        With FpSpread1_Sheet2
            ' Sheet2MoveRange has shifted the later rows up, so the last Sheet2 row is a leftover
            ' and is removed to make the count match the remaining details.
            .RemoveRows(.RowCount - 1, 1)
        End With

        Call SheetGyo_Reno()

        Dim nList
        nList = FpSpread1_Sheet2.RowCount
        Call Init_MasterLayoutDM(nList, False)

        Call Master_Style2(FpSpread1, FpSpread1_Sheet1)
        Call Master_Style2(FpSpread2, SheetView1)


        Call GetGoukeiInf()

        'データセットの彩番号は存在しない
        ButtonKosin.Enabled = True

        ' Once no details remain, ButtonRyuyo is enabled and printing is disabled.
        If nList = 0 Then
            ButtonRyuyo.Enabled = True
            ButtonPrint.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Inserts a blank detail above the active one. Two Sheet1 rows are added, the new detail is
    ''' registered and given an indicator, then Sheet2 gets a row and is shifted, and the numbering,
    ''' layout and totals are refreshed.
    ''' </summary>
    Private Sub SpreadRowInsert_Click(sender As System.Object, e As System.EventArgs) Handles SpreadRowInsert.Click
        Dim nGyoNo As Integer
        Dim nList As Integer

        Application.DoEvents()
        'アクティブセルの行を得る
        nGyoNo = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If nGyoNo Mod 2 = 1 Then
            nGyoNo = nGyoNo - 1
        End If

        'シートにに二行追加
        FpSpread1_Sheet1.Rows.Add(nGyoNo, 2)
        ' nGyoNo is already even here, so the division is exact; for example, row 4 becomes detail
        ' 2.
        Call NewRowIns_Sheet1(nGyoNo / 2)
        ' The old pair has been pushed down to nGyoNo + 2, so the indicator moves from there onto
        ' the new pair.
        Call RowIndicater(FpSpread1, nGyoNo + 2, nGyoNo) 'カレントセルインジケータ移動


        nGyoNo = Fix(nGyoNo / 2)
        'SHEET2に行挿入
        Call NewRowIns_Sheet2(nGyoNo)

        'SHEET2の各行の移動
        Call Sheet2Move(nGyoNo)

        '①データ行数（FuriSu)　の更新  
        Call SheetGyo_Reno()
        '行数を得る
        nList = FpSpread1_Sheet2.RowCount
        Call Init_MasterLayoutDM(nList, False)

        Call GetGoukeiInf()

        'データセットの彩番号は存在しない
        ButtonKosin.Enabled = True


    End Sub

    ''' <summary>
    ''' Restores normal cell mode after the row-mode selection made when the menu opened.
    ''' </summary>
    Private Sub ContextMenuStrip1_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        FpSpread1.ActiveSheet.OperationMode = OperationMode.Normal
    End Sub

    ''' <summary>
    ''' Switches to row mode and selects both rows of the active pair, starting at its even row, so
    ''' the menu action visibly applies to the whole detail.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Opened

        'SPREAD上の操作モードを行選択としてセットする
        FpSpread1.ActiveSheet.OperationMode = OperationMode.RowMode

        Dim gyono As Integer
        'アクティブセルの行を得る
        gyono = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If gyono Mod 2 = 1 Then
            gyono = gyono - 1
        End If
        FpSpread1.ActiveSheet.AddSelection(gyono, -1, 2, FpSpread1.ActiveSheet.ColumnCount - 1)

        ' Turns off the current-row indicator for the selected pair while the menu is shown.
        Call RowIndicaterOff(FpSpread1, gyono, 0)


    End Sub

    ''' <summary>
    ''' Decides which menu items are allowed for the right-clicked detail, or cancels the menu
    ''' entirely.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim nGyoNo As Integer
        Dim iRet As Integer

        nGyoNo = FpSpread1.ActiveSheet.ActiveCell.Row.Index


        'Spreadの最終行の次の行で右クリックされた時はすべてのメニューを禁止とする
        If nGyoNo < 0 Then
            e.Cancel = True
        End If

        ' A pair index equal to the Sheet2 row count is the blank trailing pair: with 3 details,
        ' rows 6 and 7 give 3, so the menu is cancelled.
        If Fix(nGyoNo / 2) = FpSpread1_Sheet2.RowCount Then
            e.Cancel = True
        End If

        '全取消の場合メニュは出さない
        If nFuriKbn = 2 Then e.Cancel = True

        If e.Cancel = False Then

            ' Sheet2 column 23 is the status column that datamodel_Changed fills from the status
            ' text. A non-zero status disables deletion, and together with BtCode 2 it also
            ' disables insertion.
            iRet = Val(FpSpread1_Sheet2.GetValue(Fix(nGyoNo / 2), 23))
            '仮に0でなかった場合は既存の振込明細なので削除できない
            If iRet <> 0 Then
                SpreadRowDelete.Enabled = False
            Else
                SpreadRowDelete.Enabled = True
            End If

            nBtType = Val(PaiderNewDataSet.PAIDHEAD.Rows(0).Item("BtCode").ToString)
            If nBtType = 2 And iRet <> 0 Then
                SpreadRowInsert.Enabled = False
            End If

        End If
    End Sub


    ''' <summary>
    ''' Writes each edited Sheet1 cell into the detail's PAIDMEISAI row. iCol uses the same column
    ''' numbers that Init_MasterLayout reads from Sheet2. Columns that span two rows map even and
    ''' odd rows to neighbouring columns.
    ''' </summary>
    Private Sub datamodel_Changed(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs) Handles datamodel.Changed

        Dim iCol As Integer
        Dim nMeisaiGyo As Integer
        Dim dPre As Object, dPost As Object

        ' The RNO column is written by code, not by the user, and a negative column is not a
        ' single cell, so both are skipped.
        If e.Column = ENUM_MEISAI.RNO Or e.Column < 0 Then Exit Sub
        Call SpreadGyoTuika(e)

        '変更されたデータを取得する
        dPre = datamodel.GetValue(e.Row, e.Column)
        ' The displayed text, not the model value, is what gets stored, unless a case below
        ' converts it.
        dPost = FpSpread1.ActiveSheet.Cells(e.Row, e.Column).Text

        ' RNO, the PAIDMEISAI row index, is kept only on the even row of a pair, so an odd row
        ' reads it from the row above.
        If e.Row Mod 2 = 0 Then
            nMeisaiGyo = datamodel.GetValue(e.Row, ENUM_MEISAI.RNO)
        Else
            nMeisaiGyo = datamodel.GetValue(e.Row - 1, ENUM_MEISAI.RNO)
        End If

        Select Case e.Column

            Case 0

                ' When BtFDCheck returns True, nothing is stored and none of the later steps run.
                If BtFDCheck(e) = True Then Exit Sub

                If e.Row Mod 2 = 0 Then
                    iCol = 4
                Else
                    iCol = 5
                End If
                '更新の場合は
                If Edit_Flg = True And Me.FpSpread1_Sheet2.RowCount > 0 Then
                    ' After an edit-mode change, editing the bank text clears item 3 of the detail
                    ' row. Columns 2 and 5 below clear items 8, 14 and 15 in the same way.
                    PaiderNewDataSet.PAIDMEISAI.Rows(nMeisaiGyo).Item(3) = System.DBNull.Value
                End If

            Case 1
                iCol = 7

            Case 2

                If BtFDCheck(e) = True Then Exit Sub
                If e.Row Mod 2 = 0 Then
                    iCol = 9
                Else
                    iCol = 10
                End If
                '更新の場合は
                If Edit_Flg = True And Me.FpSpread1_Sheet2.RowCount > 0 Then
                    PaiderNewDataSet.PAIDMEISAI.Rows(nMeisaiGyo).Item(8) = System.DBNull.Value
                End If

            Case 3
                iCol = 12

            Case 4
                iCol = 13

            Case 5
                If e.Row Mod 2 = 0 Then
                    iCol = 17
                Else
                    iCol = 18
                End If
                '更新の場合は
                If Edit_Flg = True And Me.FpSpread1_Sheet2.RowCount > 0 Then
                    PaiderNewDataSet.PAIDMEISAI.Rows(nMeisaiGyo).Item(14) = System.DBNull.Value
                    PaiderNewDataSet.PAIDMEISAI.Rows(nMeisaiGyo).Item(15) = System.DBNull.Value
                End If

            Case 6
                iCol = 19

            Case 7
                iCol = 20

            Case 8
                iCol = 21

            Case 9
                iCol = 22

            Case 10
                iCol = 23
                ' The status text is converted to an ID using the header's BtCode before it is
                ' stored.
                dPost = S_StatusInfIDGet(Val(PaiderNewDataSet.PAIDHEAD.Rows(0).Item("BtCode").ToString), dPost)

            Case 11
                iCol = 24
                ' A checked box is stored as 1 and an unchecked one as null, which matches
                ' Init_MasterLayout, where only 1 is shown as "True".
                If FpSpread1.ActiveSheet.Cells(e.Row, e.Column).Text = "True" Then
                    dPost = 1
                Else
                    dPost = Nothing
                End If

            Case 12
                iCol = 25
                If FpSpread1.ActiveSheet.Cells(e.Row, e.Column).Text = "True" Then
                    dPost = 1
                Else
                    dPost = Nothing
                End If
                ' Column 12 also updates cell locking for this detail.
                Call UnLockCell(nMeisaiGyo, Fix(e.Row / 2))

            Case 13
                iCol = 26
                If FpSpread1.ActiveSheet.Cells(e.Row, e.Column).Text = "True" Then
                    dPost = 1
                Else
                    dPost = Nothing
                End If

            Case 14
                Exit Sub

        End Select

        ' Reset so that a later change clears codes only after edit mode is entered or left again.
        Edit_Flg = False

        Try
            '行Indexは偶数行の値を求める 

            If dPost = Nothing Then dPost = System.DBNull.Value
            PaiderNewDataSet.PAIDMEISAI.Rows(nMeisaiGyo).Item(iCol) = dPost

            ' Passes the even row of the pair: row 7 gives 6.
            Call MeisaiKubun_Set(Fix(e.Row / 2) * 2)

        Catch ex As Exception
            ' Any failure to store the value is shown, and the combo, recalculation and state
            ' steps are skipped.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        'あるいはCOMBOBOXのみの場合
        Call ComboBoxProc(nMeisaiGyo, e)
        'Recalc
        Call ReculcProc(nMeisaiGyo, e)

        ' Refreshes the state information for this one detail, passed as both the start and the
        ' end index.
        Call StateInfSet(Fix(e.Row / 2), Fix(e.Row / 2))

        'ラジオボタンの状態に応じて処理を変える
        Call ButtonStateInf()

        ' Any stored change re-enables update and print, disables ButtonRyuyo and clears the
        ' message label.
        ButtonKosin.Enabled = True
        ButtonPrint.Enabled = True
        ButtonRyuyo.Enabled = False
        LblMes.Text = Nothing

    End Sub
    ''' <summary>
    ''' Builds the header's code lists: the client list from PaiderToriDS, and three kubun lists,
    ''' each with its own kind number.
    ''' </summary>
    Private Sub CodeList_Init()

        Call ToriGinList_Make(TbCode, PaiderToriDS)
        Call GcKubunList_Make(SbName, 4, PaiderNewDataSet)
        Call GcKubunList_Make(BtName, 6, PaiderNewDataSet)
        Call GcKubunList_Make(ToName, 3, PaiderNewDataSet)

    End Sub

    ''' <summary>
    ''' Sets up the form before any detail is shown. nFuriKbn 1 labels it 未払, and any other value
    ''' labels it 支払済.
    ''' </summary>
    Private Sub WinInit()

        Call EnterKey_Proc(FpSpread1)

        If nFuriKbn = 1 Then
            Kubn.Text = "未  払"
        Else
            Kubn.Text = "支払済"
        End If

        CodeList_Init()      'コードリスト初期化

        Call CodeList_Make()

        GetJisyaInf(PaiderNewDataSet)

        '非入力制御
        Call HeaderEnabledSet()

    End Sub

    ''' <summary>
    ''' Rebuilds Sheet1 from Sheet2 for iRet details, where detail i fills rows 2i and 2i+1. Below
    ''' ROW_MAX a blank pair marked ◆ is added: iRet 3 gives 8 rows, and i = 3 is the blank pair. At
    ''' ROW_MAX the loop stops before adding a blank pair.
    ''' </summary>
    Private Sub Init_MasterLayout(ByVal iRet As Integer, ByVal bRet As Boolean)
        Dim i As Integer
        Dim iBtcode As Integer

        ' Detached while cells are filled so datamodel_Changed does not store these values back;
        ' it is reattached at the end.
        datamodel = Nothing

        'ステータス初期化
        Call StatusArrayClear()

        nSaiso_Flg = False
        nTorikesi_Flg = False

        Dim sample As FarPoint.Win.Spread.SheetView = FpSpread1.ActiveSheet

        '行のタイトル（行番号)

        'Speadの1列目を取止にした場合の行数判断
        If iRet < ROW_MAX Then   '空行追加
            sample.RowCount = (iRet + 1) * 2 '第一明細２行追加

        Else
            sample.RowCount = iRet * 2

        End If

        For i = 0 To iRet

            If i = ROW_MAX Then
                Exit For
            End If

            sample.RowHeader.Cells(i * 2, 0).RowSpan = 2

            If bRet = True Then
                ' With bRet True, pair i is linked to PAIDMEISAI row i through RNO.
                sample.Cells(i * 2, ENUM_MEISAI.RNO).Value = i 'SHEET1のはじめの行
            End If

            If Not i = iRet Then    '最終行（空行）を表示しない
                '行ヘッダに行番号を表示

                sample.RowHeader.Cells(i * 2, 0).Text = i + 1
                sample.Cells(i * 2, 0).Text = FpSpread1_Sheet2.GetValue(i, 4)
                sample.Cells(i * 2 + 1, 0).Text = FpSpread1_Sheet2.GetValue(i, 5)
                sample.Cells(i * 2, 1).Text = FpSpread1_Sheet2.GetValue(i, 7)
                sample.Cells(i * 2, 2).Text = FpSpread1_Sheet2.GetValue(i, 9)
                sample.Cells(i * 2 + 1, 2).Text = FpSpread1_Sheet2.GetValue(i, 10)
                sample.Cells(i * 2, 3).Text = FpSpread1_Sheet2.GetValue(i, 12)
                sample.Cells(i * 2, 4).Value = FpSpread1_Sheet2.GetValue(i, 13)
                sample.Cells(i * 2, 5).Text = FpSpread1_Sheet2.GetValue(i, 17)
                sample.Cells(i * 2 + 1, 5).Text = FpSpread1_Sheet2.GetValue(i, 18)
                sample.Cells(i * 2, 6).Value = FpSpread1_Sheet2.GetValue(i, 19)
                sample.Cells(i * 2, 7).Value = FpSpread1_Sheet2.GetValue(i, 20)
                sample.Cells(i * 2, 8).Value = FpSpread1_Sheet2.GetValue(i, 21)
                sample.Cells(i * 2, 9).Value = FpSpread1_Sheet2.GetValue(i, 22)

                ' Sheet2 columns 24 to 26 hold 1 for checked, and they are shown in Sheet1 columns
                ' 11 to 13.
                If FpSpread1_Sheet2.GetValue(i, 24) = 1 Then
                    sample.Cells(i * 2, 11).Text = "True"
                Else
                    sample.Cells(i * 2, 11).Text = Nothing
                End If
                If FpSpread1_Sheet2.GetValue(i, 25) = 1 Then
                    sample.Cells(i * 2, 12).Text = "True"
                Else
                    sample.Cells(i * 2, 12).Text = Nothing
                End If
                If FpSpread1_Sheet2.GetValue(i, 26) = 1 Then
                    sample.Cells(i * 2, 13).Text = "True"
                Else
                    sample.Cells(i * 2, 13).Text = Nothing
                End If


                ' Refreshes the state information for detail i once its cells are filled.
                Call StateInfSet(i, i)

            Else

                '最終行（空行）を表示
                sample.RowHeader.Cells(i * 2, 0).Text = "◆"

            End If

            Call Sheet1_RowSpanSet(i)

        Next

        iBtcode = Val(PaiderNewDataSet.PAIDHEAD.Rows(0).Item("ToCode").ToString)

        ' For nFuriKbn 2 or ToCode 2, the blank pair is dropped so no new detail can be entered.
        ' With BtCode 2, a zero strStateKei(0).nKei and at least one detail, it is dropped as
        ' well.
        If nFuriKbn = 2 Or iBtcode = 2 Then

            ' RowCount exceeds iRet * 2 only when a blank pair was added above.
            If sample.RowCount > iRet * 2 Then
                FpSpread1_Sheet1.RemoveRows(sample.RowCount - 2, 2)
            End If

        Else
            With strStateKei(0)

                nBtType = Val(PaiderNewDataSet.PAIDHEAD.Rows(0).Item("BtCode").ToString)
                If nBtType = 2 And .nKei = 0 And iRet <> 0 Then
                    If sample.RowCount > iRet * 2 Then
                        FpSpread1_Sheet1.RemoveRows(sample.RowCount - 2, 2)
                    End If
                End If

            End With


        End If

        sample = Nothing

        ButtonStateInf()
        datamodel = FpSpread1.ActiveSheet.Models.Data

    End Sub

    ''' <summary>
    ''' Merges the two rows of pair i for each column that holds one value per detail. Columns 0, 2
    ''' and 5 stay split because each row maps to its own Sheet2 column.
    ''' </summary>
    Private Sub Sheet1_RowSpanSet(ByVal i As Integer)
        'ROWSPAN设置
        With FpSpread1.ActiveSheet
            .Rows(i * 2).Height = 14
            .Cells(i * 2, 1).RowSpan = 2
            .Cells(i * 2, 3).RowSpan = 2
            .Cells(i * 2, 4).RowSpan = 2
            .Cells(i * 2, 6).RowSpan = 2
            .Cells(i * 2, 7).RowSpan = 2
            .Cells(i * 2, 8).RowSpan = 2
            .Cells(i * 2, 9).RowSpan = 2
            .Cells(i * 2, 10).RowSpan = 2
            .Cells(i * 2, 11).RowSpan = 2
            .Cells(i * 2, 12).RowSpan = 2
            .Cells(i * 2, 13).RowSpan = 2
        End With

    End Sub

    ''' <summary>
    ''' Once detail i has been filled, turns pair i + 1 into the new blank ◆ pair: it is numbered,
    ''' merged and bordered, and the grid scrolls so it is visible at the bottom.
    ''' </summary>
    Private Sub NewRowAdd_Sheet1(ByVal i As Integer)
        'シート１に１明細追加する

        With FpSpread1.ActiveSheet

            .RowHeader.Cells((i + 1) * 2, 0).RowSpan = 2

            '行ヘッダに行番号を表示

            .RowHeader.Cells(i * 2, 0).Text = i + 1
            .RowHeader.Cells((i + 1) * 2, 0).Text = "◆"   '最終行（空行）を表示

            Call Sheet1_RowSpanSet(i + 1)

            Call CellBorder_Style2((i + 1) * 2, FpSpread1)

        End With

        FpSpread1.ShowRow(0, (i + 1) * 2, VerticalPosition.Bottom)

    End Sub


    ''' <summary>
    ''' Links the active pair to a PAIDMEISAI row by writing that row's index into RNO.
    ''' </summary>
    Private Sub NewRowAdd_Sheet2()
        'デフォルトデータセットの内容をSPREAD(Sheet2)に追加する
        Dim nGyoNo As Integer
        Dim nMeisaiGyo As Integer

        Dim drs As Data.DataRow

        'アクティブセルの行を得る
        nGyoNo = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        '新規行の場合は削除行数から探す
        If DeleteGyoReject(PaiderNewDataSet.PAIDMEISAI, nMeisaiGyo) = True Then
            FpSpread1.ActiveSheet.Cells(Fix(nGyoNo / 2) * 2, ENUM_MEISAI.RNO).Value = nMeisaiGyo
            Exit Sub
        End If

        With PaiderNewDataSet
            drs = .Tables("PAIDMEISAI").NewRow

            drs.Item("Kubn") = nFuriKbn
            drs.Item("Ban") = nFuriBan
            ' Gyo is the number shown in the pair's row header, and RNO becomes the index of the
            ' row just added.
            drs.Item("Gyo") = Val(FpSpread1.ActiveSheet.RowHeader.Cells(Fix(nGyoNo / 2) * 2, 0).Text)

            .Tables("PAIDMEISAI").Rows.Add(drs)
            FpSpread1.ActiveSheet.Cells(Fix(nGyoNo / 2) * 2, ENUM_MEISAI.RNO).Value = .Tables("PAIDMEISAI").Rows.Count - 1
        End With

    End Sub


    ''' <summary>
    ''' Sets the cell types of the detail columns: combo lists for columns 0, 1, 3 and 5, and check
    ''' boxes for columns 11 to 13. Insertion is disabled for ToCode 2, matching the removal of the
    ''' blank pair in Init_MasterLayout, and also when FuriSu has reached ROW_MAX.
    ''' </summary>
    Private Sub CodeList_Make()
        Dim celltype1 As New ComboBoxCellType()

        celltype1 = GinkoList_Make(PaiderNewDataSet)    '選択された取引先の銀行口座を表示する
        celltype1.MaxLength = 20

        FpSpread1_Sheet1.Columns(0).CellType = celltype1

        celltype1 = KikanList_Make(PaiderNewDataSet)
        celltype1.ListWidth = 40

        FpSpread1_Sheet1.Columns(1).CellType = celltype1

        celltype1 = YokinList_Make(PaiderNewDataSet)
        celltype1.ListWidth = 40

        FpSpread1_Sheet1.Columns(3).CellType = celltype1

        celltype1 = FuriList_Make(PaiderNewDataSet)
        celltype1.MaxLength = 64
        FpSpread1_Sheet1.Columns(5).CellType = celltype1

        Dim celltype2 As New CheckBoxCellType
        celltype2.TextAlign = FarPoint.Win.ButtonTextAlign.TextBottomPictTop

        FpSpread1_Sheet1.Columns(11).CellType = celltype2
        FpSpread1_Sheet1.Columns(12).CellType = celltype2
        FpSpread1_Sheet1.Columns(13).CellType = celltype2

        Dim nCode As Integer
        nCode = Val(PaiderNewDataSet.PAIDHEAD.Rows(0).Item("ToCode").ToString)

        If nCode = 2 Then
            SpreadRowInsert.Enabled = False

        ElseIf Val(FuriSu.Text) >= ROW_MAX Then
            SpreadRowInsert.Enabled = False
        Else
            SpreadRowInsert.Enabled = True

        End If
    End Sub


    ''' <summary>
    ''' Sets the branch combo on both rows of detail ix. When Sheet2 column 3 holds a non-zero bank
    ''' code, the list comes from SitenList_Make for that bank; otherwise an editable combo with no
    ''' list items is used.
    ''' </summary>
    Private Sub SitenCodeList(ByVal ix As Integer)
        Dim celltype1 As New ComboBoxCellType()
        celltype1.MaxLength = 20
        celltype1.Editable = True

        ' With no Sheet2 rows, there is no bank code to read, so the cells are left unchanged.
        If FpSpread1_Sheet2.RowCount = 0 Then
            Exit Sub
        End If
        If Not FpSpread1_Sheet2.GetValue(ix, 3) = 0 Then
            celltype1 = SitenList_Make(PaiderNewDataSet, FpSpread1_Sheet2.GetValue(ix, 3))
            celltype1.MaxLength = 20
        End If

        FpSpread1_Sheet1.Cells(ix * 2, 2).CellType = celltype1
        FpSpread1_Sheet1.Cells(ix * 2 + 1, 2).CellType = celltype1

    End Sub

End Class
