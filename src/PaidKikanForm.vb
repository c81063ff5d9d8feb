' Edits the PAIDKIKAN table in a grid where each record takes a pair of rows. The even row holds
' the code, kana name, kana short name, kubun and the record's table index (RNO), and the odd row
' holds the name and short name. Load fills the table and lays out the pairs from the second
' sheet, with a final pair marked "◆" for entering a new record. Each cell edit is written into
' the table row that the pair's RNO points to. Delete and save keep the RNO values in step with
' the table.
Option Strict Off
Option Explicit On

Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model
Public Class PaidKikanForm

    ''' <summary>
    ''' Upper limit on record pairs; once reached, no "◆" entry pair is laid out.
    ''' </summary>
    Dim ROW_MAX = 99

    Dim nMode As Integer

    ''' <summary>
    ''' Edits made through this data model raise Changed, which writes them back into the dataset;
    ''' setting it to Nothing stops that.
    ''' </summary>
    Private WithEvents datamodel As DefaultSheetDataModel

    Private Enum ENUM_SHEET1 As Integer
        CODE = 0
        NAME          ' 金融機関種別名
        RYAKU         ' 略称
        KUBUN         ' 金融機関区分
        RNO           ' 並び順
    End Enum

    Private Enum ENUM_SHEET2 As Integer
        CODE = 0
        KANA
        NAME
        RKANA
        RNAME
        RCODE
    End Enum

    ''' <summary>
    ''' The fill result is the record count that sizes the layout. WinInit runs first because the
    ''' layout reads the kubun combo it builds. The data model is attached last so that the layout's
    ''' own cell writes are not copied back into the table.
    ''' </summary>
    Private Sub PaidKikanForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        If PaiderNewDataSet.Tables.Contains("PAIDKIKAN") Then PaiderNewDataSet.Tables("PAIDKIKAN").Clear()
        Dim nRet = PaidkikanTableAdapter.Fill(Me.PaiderNewDataSet.PAIDKIKAN)

        FpSpread1.ActiveSheet.RowHeader.Columns(0).VisualStyles = FarPoint.Win.VisualStyles.Off

        WinInit()


        Init_MasterLayout(nRet, True)

        Master_Style2(FpSpread1, FpSpread1_Sheet1)

        datamodel = FpSpread1.ActiveSheet.Models.Data

    End Sub

    ''' <summary>
    ''' Saves all pending changes after an OK/Cancel prompt; the update button is disabled only when
    ''' the save succeeds.
    ''' </summary>
    Private Sub ButtonKosin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKosin.Click
        Dim nRowCnt As Integer

        Dim nRet = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)
        If nRet <> MsgBoxResult.Ok Then
            Return
        End If

        Try
            nRowCnt = PaidkikanTableAdapter.Update(PaiderNewDataSet.PAIDKIKAN)
            ' Saving takes the deleted rows out of the table, so each record's table index is
            ' renumbered in sheet order.
            With FpSpread1.ActiveSheet
                For i As Integer = 0 To PaiderNewDataSet.PAIDKIKAN.Rows.Count - 1
                    .Cells(i * 2, ENUM_SHEET1.RNO).Value = i
                Next
            End With
            ButtonKosin.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A nonzero value makes the next Changed event exit early and reset it to 0; it is set to the
    ''' edited column just before the dataset write.
    ''' </summary>
    Dim j As Integer

    ''' <summary>
    ''' Sheet row of an edit that grew the sheet into a new "◆" pair, held until the row-level
    ''' change event finishes adding that record.
    ''' </summary>
    Dim k As Integer

    ''' <summary>
    ''' A column below zero marks a row-level change. Any other change is copied into table row RNO,
    ''' in the column picked by sheet column and row parity.
    ''' </summary>
    Private Sub datamodel_Changed(ByVal sender As Object, ByVal e As SheetDataModelEventArgs) Handles datamodel.Changed

        If e.Column < 0 Then

            ' Completes a pending addition: numbers the pair, gives it the next table index (the
            ' row count before the add) and appends the table row. For example, with 3 table rows,
            ' an edit in rows 6–7 gives RNO 3, and the new row lands at index 3.
            If k <> 0 Then
                NewRowAdd_Sheet1(Fix(k / 2))
                FpSpread1.ActiveSheet.Cells((Fix(k / 2)) * 2, ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDKIKAN").Rows.Count
                NewRowAdd_Sheet2()
                k = 0
                Exit Sub
            End If

            ' With nothing pending, only a row-level change on pair ROW_MAX - 1 (98) is handled.
            If Not Fix(e.Row / 2) = ROW_MAX - 1 Then
                Exit Sub
            End If

            NewRowAdd_Sheet1(Fix(e.Row / 2) - 1)
            FpSpread1.ActiveSheet.Cells((Fix(e.Row / 2) * 2), ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDKIKAN").Rows.Count

            Exit Sub
        End If

        ' Column 4 is RNO, which holds the table index rather than a table field, so changes to it
        ' (including this handler's own writes) are not stored.
        If e.Column = 4 Then Exit Sub

        If j Then
            j = 0 : Exit Sub
        End If

        ' True only for the "◆" pair, since its pair index equals the record count.
        If Fix(e.Row / 2) + 1 > FpSpread1_Sheet2.RowCount Then

            ' There is still room for another "◆" pair, so the sheet grows by two rows. Finishing
            ' the record is left to the row-level Changed branch, except for an empty table, where
            ' it is done at once.
            If FpSpread1_Sheet2.RowCount + 1 < ROW_MAX Then

                If k = 0 Then
                    k = e.Row
                    FpSpread1.ActiveSheet.RowCount = FpSpread1.ActiveSheet.RowCount + 2

                    If FpSpread1_Sheet2.RowCount = 0 Then

                        NewRowAdd_Sheet1(Fix(k / 2))
                        FpSpread1.ActiveSheet.Cells((Fix(k / 2)) * 2, ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDKIKAN").Rows.Count
                        NewRowAdd_Sheet2()

                        k = 0

                    End If
                End If
            Else
                ' At the limit, no new "◆" pair is added; this pair is just numbered and given a
                ' table row.
                FpSpread1.ActiveSheet.RowHeader.Cells(Fix(e.Row / 2) * 2, 0).Text = (Fix(e.Row / 2) + 1)
                FpSpread1.ActiveSheet.Cells((Fix(e.Row / 2) * 2), ENUM_SHEET1.RNO).Value = PaiderNewDataSet.Tables("PAIDKIKAN").Rows.Count
                NewRowAdd_Sheet2()
            End If
        End If

        j = e.Column

        Dim xVal = datamodel.GetValue(e.Row, e.Column)

        Dim nRno As Integer

        ' RNO is kept on the even row only, so an edit on the odd row reads it from the row above.
        If e.Row Mod 2 = 0 Then
            nRno = datamodel.GetValue(e.Row, ENUM_SHEET1.RNO)
        Else
            nRno = datamodel.GetValue(e.Row - 1, ENUM_SHEET1.RNO)
        End If

        Dim cFld As Integer

        ' For example, column 1 on an even row goes to KANA and on an odd row to NAME; column 2
        ' goes to RKANA or RNAME.
        Select Case e.Column
            Case 0
                cFld = ENUM_SHEET2.CODE
            Case 1
                If e.Row Mod 2 = 0 Then
                    cFld = ENUM_SHEET2.KANA
                Else
                    cFld = ENUM_SHEET2.NAME
                End If
            Case 2
                If e.Row Mod 2 = 0 Then
                    cFld = ENUM_SHEET2.RKANA
                Else
                    cFld = ENUM_SHEET2.RNAME
                End If
            Case 3
                cFld = ENUM_SHEET2.RCODE
            Case 4
                Exit Sub
        End Select

        Try
            PaiderNewDataSet.PAIDKIKAN.Rows(nRno)(cFld) = xVal
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The update button is enabled even when the write failed and its message was shown.
            ButtonKosin.Enabled = True
        End Try

        j = 0

    End Sub

    ''' <summary>
    ''' Works on the even row of each pair. Leaving a pair with an empty code is refused, unless it
    ''' is the last pair, and focus goes back to its code cell. LastRow is the last pair's even row,
    ''' e.g. RowCount 8 gives (4 - 1) * 2 = 6.
    ''' </summary>
    Private Sub FpSpread1_LeaveCell(ByVal sender As System.Object, ByVal e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles FpSpread1.LeaveCell

        Dim LastRow As Integer = (Fix(FpSpread1.ActiveSheet.RowCount / 2) - 1) * 2

        Dim nRowNew As Integer

        If e.NewRow Mod 2 = 1 Then
            nRowNew = e.NewRow - 1
        Else
            nRowNew = e.NewRow
        End If

        Dim nRow As Integer
        If e.Row Mod 2 = 1 Then
            nRow = e.Row - 1
        Else
            nRow = e.Row
        End If

        If FpSpread1.ActiveSheet.Cells(nRow, 0).Text = Nothing And nRow <> LastRow Then

            MsgBox("コードを設定して下さい。")
            FpSpread1.ActiveSheet.SetActiveCell(nRow, 0, False)
            e.Cancel = True
            Exit Sub
        End If

        RowIndicater(Me.FpSpread1, nRow, nRowNew)


    End Sub

    ''' <summary>
    ''' Removes the active pair from both sheets. NewRow_Reno must run first because it reads the
    ''' RNO of the pair before it is removed.
    ''' </summary>
    Private Sub SpreadRowDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpreadRowDelete.Click

        Dim nRow As Integer
        nRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index

        If nRow Mod 2 = 1 Then
            nRow = nRow - 1
        End If

        Call NewRow_Reno(nRow)

        FpSpread1_Sheet1.RemoveRows(nRow, 2)

        ' Moves the indicator to the row that now holds the pair, or, when the last pair was
        ' removed, to the pair above.
        If nRow + 2 < FpSpread1_Sheet1.RowCount Then
            Call RowIndicater(Me.FpSpread1, nRow + 2, nRow)
        ElseIf nRow >= FpSpread1_Sheet1.RowCount Then
            Call RowIndicater(Me.FpSpread1, nRow - 2, nRow - 2)
        Else
            Call RowIndicater(Me.FpSpread1, nRow, nRow)
        End If

        ' The pair index is also this record's row index on the second sheet.
        nRow = Fix(nRow / 2)

        FpSpread1_Sheet2.RemoveRows(nRow, 1)

        Dim nDelCnt = FpSpread1_Sheet2.RowCount

        ' False keeps the existing table indexes, which NewRow_Reno has already adjusted. The
        ' handler is detached so the relayout is not written back into the dataset.
        datamodel = Nothing
        Init_MasterLayout(nDelCnt, False)
        datamodel = FpSpread1.ActiveSheet.Models.Data

        ButtonKosin.Enabled = True

    End Sub

    ''' <summary>
    ''' Restores cell-by-cell editing after row mode was switched on for the menu.
    ''' </summary>
    Private Sub ContextMenuStrip1_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) Handles ContextMenuStrip1.Closed
        FpSpread1.ActiveSheet.OperationMode = FarPoint.Win.Spread.OperationMode.Normal
    End Sub

    Private Sub ContextMenuStrip1_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Opened
        ' Row mode plus a two-row selection highlights the whole record pair that the menu acts
        ' on.
        FpSpread1.ActiveSheet.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Dim nRow As Integer

        nRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If nRow Mod 2 = 1 Then
            nRow = nRow - 1
        End If
        FpSpread1.ActiveSheet.AddSelection(nRow, -1, 2, FpSpread1.ActiveSheet.ColumnCount - 1)

        RowIndicaterOff(Me.FpSpread1, nRow, 0)

    End Sub

    ''' <summary>
    ''' Suppresses the menu when there is no active cell or when the active pair is the "◆" entry
    ''' pair.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim nRow As Integer
        nRow = FpSpread1.ActiveSheet.ActiveCell.Row.Index
        If nRow < 0 Then
            e.Cancel = True
        End If
        If Fix(nRow / 2) = FpSpread1_Sheet2.RowCount Then
            e.Cancel = True
        End If
    End Sub

    Private Sub WinInit()

        Call EnterKey_Proc(FpSpread1)

        ButtonKosin.Enabled = False

        CodeList_Make()

    End Sub

    ''' <summary>
    ''' iRet records are laid out as iRet + 1 pairs, the last one marked "◆", unless iRet reaches
    ''' ROW_MAX; then no entry pair is added and the loop stops at pair ROW_MAX. For example, 3
    ''' records give RowCount 8 with "◆" on rows 6–7. bRet assigns RNO equal to the pair index,
    ''' which assumes table order matches the second sheet.
    ''' </summary>
    Private Sub Init_MasterLayout(ByVal iRet As Integer, ByVal bRet As Boolean)

        With FpSpread1.ActiveSheet
            If iRet < ROW_MAX Then
                .RowCount = (iRet + 1) * 2
            Else
                .RowCount = (iRet) * 2
            End If
            For nRow As Integer = 0 To iRet
                If nRow = ROW_MAX Then Exit For

                .RowHeader.Cells(nRow * 2, 0).RowSpan = 2
                If bRet Then
                    .Cells(nRow * 2, ENUM_SHEET1.RNO).Value = nRow
                End If
                If Not nRow = iRet Then
                    .RowHeader.Cells(nRow * 2, 0).Text = (nRow + 1)
                    .Cells(nRow * 2, ENUM_SHEET1.CODE).Value = FpSpread1_Sheet2.GetValue(nRow, ENUM_SHEET2.CODE)
                    .Cells(nRow * 2, ENUM_SHEET1.NAME).Value = FpSpread1_Sheet2.GetValue(nRow, ENUM_SHEET2.KANA)
                    .Cells((nRow * 2) + 1, ENUM_SHEET1.NAME).Value = FpSpread1_Sheet2.GetValue(nRow, ENUM_SHEET2.NAME)
                    .Cells(nRow * 2, ENUM_SHEET1.RYAKU).Value = FpSpread1_Sheet2.GetValue(nRow, ENUM_SHEET2.RKANA)
                    .Cells((nRow * 2) + 1, ENUM_SHEET1.RYAKU).Value = FpSpread1_Sheet2.GetValue(nRow, ENUM_SHEET2.RNAME)
                    ' Shows the combo's display text for the stored code rather than the code
                    ' itself.
                    .Cells(nRow * 2, ENUM_SHEET1.KUBUN).Text = GetKikanName(FpSpread1_Sheet2.GetValue(nRow, ENUM_SHEET2.RCODE))
                Else
                    .RowHeader.Cells(nRow * 2, 0).Text = "◆"
                End If
                .Rows(nRow * 2).Height = 14

                .Cells(nRow * 2, 0).RowSpan = 2
                .Cells(nRow * 2, ENUM_SHEET1.KUBUN).RowSpan = 2
            Next
        End With


    End Sub


    ''' <summary>
    ''' Numbers pair i and turns pair i + 1 into the "◆" entry pair, with the same spans, height and
    ''' border as the initial layout.
    ''' </summary>
    Private Sub NewRowAdd_Sheet1(ByVal i As Integer)

        With FpSpread1.ActiveSheet
            .RowHeader.Cells((i + 1) * 2, 0).RowSpan = 2
            .RowHeader.Cells(i * 2, 0).Text = (i + 1)
            .RowHeader.Cells((i + 1) * 2, 0).Text = "◆"
            .Rows((i + 1) * 2).Height = 14
            .Cells((i + 1) * 2, 0).RowSpan = 2
            .Cells((i + 1) * 2, ENUM_SHEET1.KUBUN).RowSpan = 2

            Call CellBorder_Style2((i + 1) * 2, FpSpread1)

        End With

    End Sub

    Private Sub NewRowAdd_Sheet2()
        With PaiderNewDataSet

            Dim newRow As System.Data.DataRow
            newRow = .Tables("PAIDKIKAN").NewRow
            ' CODE is made nullable so that a blank row can be added before its code is typed.
            newRow.Table.Columns("CODE").AllowDBNull = True
            .Tables("PAIDKIKAN").Rows.Add(newRow)

        End With
    End Sub

    ''' <summary>
    ''' Renumbers only when the record being deleted has the Added row state: every RNO above it
    ''' drops by one. For example, deleting added RNO 3 out of 0–5 turns 4 and 5 into 3 and 4.
    ''' </summary>
    Private Sub NewRow_Reno(ByVal nRow As Integer)

        Dim nRno As Integer

        nRno = datamodel.GetValue(nRow, ENUM_SHEET1.RNO)

        Dim chk = PaiderNewDataSet.PAIDKIKAN.Rows(nRno).RowState
        If chk <> DataRowState.Added Then
            Exit Sub
        End If


        With FpSpread1.ActiveSheet
            For i As Integer = 0 To .RowCount - 1 Step 2

                If .Cells(i, ENUM_SHEET1.RNO).Value > nRno Then
                    .Cells(i, ENUM_SHEET1.RNO).Value -= 1
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Matches the code against the combo's ItemData as a Double and returns the item's text, or
    ''' Nothing when no item matches.
    ''' </summary>
    Private Function GetKikanName(ByVal nCode As Decimal) As Object

        Dim combo As New ComboBoxCellType
        combo = CType(FpSpread1_Sheet1.Columns(ENUM_SHEET1.KUBUN).CellType, ComboBoxCellType)

        For iCnt As Integer = 0 To combo.Items.Length - 1
            If combo.ItemData(iCnt) = Convert.ToDouble(nCode) Then
                Return combo.Items(iCnt)
            End If
        Next

        Return Nothing

    End Function

    Private Sub CodeList_Make()

        FpSpread1_Sheet1.Columns(ENUM_SHEET1.KUBUN).CellType = KubunList_Make(8, PaiderNewDataSet, PaidkubunTableAdapter)

    End Sub

End Class
