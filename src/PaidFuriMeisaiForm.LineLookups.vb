' Fills and recalculates the transfer detail grid. The grid is a spread sheet (FpSpread1_Sheet1)
' that uses two sheet rows per record and is mirrored by the PAIDMEISAI table. iRow is the data
' row index, while nVal or iRow2 is the record's even top sheet row. Combo picks go through
' ComboBoxProc into lookup helpers; these fill the dataset's master tables (PAIDGINKO, PAIDSITEN,
' PAIDKIKAN, PAIDYOKIN, PAIDFURI) and copy the first matching row into both the data row and the
' kana/name sheet cells. ReculcProc recomputes fee and amount columns after an edit and refreshes
' totals. The remaining routines renumber, insert and shift detail rows, moving only PAIDMEISAI
' columns from index 3 on.
Option Strict Off
Option Explicit On 

Imports System.Data.SqlClient
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports ActiveReports

Partial Public Class PaidFuriMeisaiForm
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "


#End Region

    ''' <summary>
    ''' Columns 7 and 9 of sheet row nRow can be edited only when column 6 holds a value. With
    ''' Option Strict Off the comparison with Nothing is late-bound, so an empty or zero value also
    ''' counts as missing and locks both cells.
    ''' </summary>
    Private Sub MeisaiKubun_Set(ByVal nRow As Integer)

        With FpSpread1_Sheet1
            If .Cells(nRow, 6).Value = Nothing Then
                .Cells(nRow, 7).Locked = True
                '----------------------------------
                '20061108 追加
                '----------------------------------
            Else
                .Cells(nRow, 7).Locked = False
            End If
            If .Cells(nRow, 6).Value = Nothing Then
                .Cells(nRow, 9).Locked = True
            Else
                .Cells(nRow, 9).Locked = False
            End If
        End With
    End Sub

    '支店カナを取得する
    Private Function GetSiten_Kana(ByVal nBkCode As Integer, ByVal nCode As Integer, ByRef sSName As String)
        ' Looks up the branch by bank and branch code through GetBLanchInf into PAIDSITEN and
        ' reads only its first row. On a match with a non-null kana it returns the kana and puts
        ' the name into sSName. With no match or a null kana it returns Nothing and leaves sSName
        ' as the caller passed it.
        Dim nRows As Integer

        GetBLanchInf(Me.PaiderNewDataSet, nBkCode, nCode)
        With Me.PaiderNewDataSet
            nRows = Me.PaiderNewDataSet.PAIDSITEN.Rows.Count
            ' nRows acts as a Boolean here: any nonzero row count is True.
            If nRows Then
                If Not Convert.IsDBNull(.PAIDSITEN.Rows(0)("KANA")) Then
                    sSName = CStr(.PAIDSITEN.Rows(0)("NAME"))
                    Return .PAIDSITEN.Rows(0)("KANA")
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        End With
    End Function

    '振込人カナを取得する
    Private Function GetFuri_Kana(ByVal nKubun As Integer, ByVal nCode As Integer, ByRef sSName As String, ByVal nVal As Integer, ByVal iRow As Integer) As Object
        ' Loads the payer account for kubun and code into PAIDFURI. On a match it returns the
        ' account kana and gives the account name through sSName. Through GetBankBlanch it also
        ' copies that account's bank, branch, deposit type and number into data row iRow and sheet
        ' rows nVal and nVal+1. No match returns Nothing without touching the detail row.
        Dim nRows As Integer

        GetFuriInf(Me.PaiderNewDataSet, nKubun, nCode)
        With Me.PaiderNewDataSet
            nRows = Me.PaiderNewDataSet.PAIDFURI.Rows.Count
            If nRows Then
                sSName = CStr(.PAIDFURI.Rows(0)("KOZANAME"))
                ' GetBankBlanch reads PAIDFURI.Rows(0), so it runs only after the lookup above
                ' found a row.
                GetBankBlanch(nVal, iRow)
                Return .PAIDFURI.Rows(0)("KOZAKANA")
            Else
                Return Nothing
            End If
        End With
    End Function

    '銀行・支店等の設定
    Private Sub GetBankBlanch(ByVal nVal As Integer, ByVal iRow As Integer)
        ' Copies the payer account held in PAIDFURI.Rows(0) into PAIDMEISAI row iRow and the sheet
        ' pair starting at row nVal, with kana above and name below. Each lookup that finds
        ' nothing clears its data columns to DBNull and its sheet cells to Nothing, so values from
        ' an earlier pick do not remain.
        Dim nRows As Integer

        With Me.PaiderNewDataSet
            '銀行マスタより銀行カナ 銀行名を取得する
            nRows = GetBankInf(Me.PaiderNewDataSet, Val(.PAIDFURI.Rows(0)("BK_CODE").ToString))
            ' Bank found: data columns 3-5 get code, kana and name, and sheet column 0 shows kana
            ' on the top row and name on the row below.
            If nRows Then
                .PAIDMEISAI.Rows(iRow).Item(3) = .PAIDGINKO.Rows(0).Item("CODE").ToString
                .PAIDMEISAI.Rows(iRow).Item(4) = .PAIDGINKO.Rows(0).Item("KANA").ToString
                .PAIDMEISAI.Rows(iRow).Item(5) = .PAIDGINKO.Rows(0).Item("NAME").ToString
                FpSpread1.ActiveSheet.Cells(nVal, 0).Text = .PAIDGINKO.Rows(0).Item("KANA").ToString
                FpSpread1.ActiveSheet.Cells(nVal + 1, 0).Text = .PAIDGINKO.Rows(0).Item("NAME").ToString

                ' The bank's Ryaku value selects the kikan entry, which GetKikan_Ryaku writes to
                ' data columns 6-7 and sheet column 1.
                GetKikan_Ryaku(Val(.PAIDGINKO.Rows(0).Item("Ryaku").ToString), nVal, iRow)

            Else
                ' No bank: the kikan columns 6-7 and sheet column 1 are cleared as well, since
                ' they come from the bank row.
                .PAIDMEISAI.Rows(iRow).Item(3) = DBNull.Value
                .PAIDMEISAI.Rows(iRow).Item(4) = DBNull.Value
                .PAIDMEISAI.Rows(iRow).Item(5) = DBNull.Value

                FpSpread1.ActiveSheet.Cells(nVal, 0).Text = Nothing
                FpSpread1.ActiveSheet.Cells(nVal + 1, 0).Text = Nothing

                Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(6) = DBNull.Value
                Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(7) = DBNull.Value
                FpSpread1.ActiveSheet.Cells(nVal, 1).Text = Nothing

            End If

            '支店
            nRows = GetBLanchInf(Me.PaiderNewDataSet, Val(.PAIDFURI.Rows(0).Item("BK_CODE").ToString), Val(.PAIDFURI.Rows(0).Item("BL_CODE").ToString))
            ' The branch lookup uses the account's own bank and branch codes; a match fills data
            ' columns 8-10 and sheet column 2.
            If nRows Then
                .PAIDMEISAI.Rows(iRow).Item(8) = .PAIDSITEN.Rows(0).Item("CODE").ToString
                .PAIDMEISAI.Rows(iRow).Item(9) = .PAIDSITEN.Rows(0).Item("KANA").ToString
                .PAIDMEISAI.Rows(iRow).Item(10) = .PAIDSITEN.Rows(0).Item("NAME").ToString
                FpSpread1.ActiveSheet.Cells(nVal, 2).Text = .PAIDSITEN.Rows(0).Item("KANA").ToString
                FpSpread1.ActiveSheet.Cells(nVal + 1, 2).Text = .PAIDSITEN.Rows(0).Item("NAME").ToString
            Else
                .PAIDMEISAI.Rows(iRow).Item(8) = DBNull.Value
                .PAIDMEISAI.Rows(iRow).Item(9) = DBNull.Value
                .PAIDMEISAI.Rows(iRow).Item(10) = DBNull.Value
                FpSpread1.ActiveSheet.Cells(nVal, 2).Text = Nothing
                FpSpread1.ActiveSheet.Cells(nVal + 1, 2).Text = Nothing
            End If

            '預金種目
            nRows = GetYokinInf(Me.PaiderNewDataSet, Val(.PAIDFURI.Rows(0).Item("Y_Code").ToString))
            ' Deposit type goes to data columns 11-12, and sheet column 3 shows only the short
            ' name RNAME.
            If nRows Then
                .PAIDMEISAI.Rows(iRow).Item(11) = .PAIDYOKIN.Rows(0).Item("CODE")
                .PAIDMEISAI.Rows(iRow).Item(12) = .PAIDYOKIN.Rows(0).Item("RNAME")
                FpSpread1.ActiveSheet.Cells(nVal, 3).Text = .PAIDYOKIN.Rows(0).Item("RNAME").ToString
            Else
                .PAIDMEISAI.Rows(iRow).Item(11) = DBNull.Value
                .PAIDMEISAI.Rows(iRow).Item(12) = DBNull.Value
                FpSpread1.ActiveSheet.Cells(nVal, 3).Text = Nothing
            End If

            ' Account kubun and number are copied whatever the lookups found; the number is shown
            ' in sheet column 4.
            .PAIDMEISAI.Rows(iRow).Item(14) = .PAIDFURI.Rows(0).Item("Kubun")
            .PAIDMEISAI.Rows(iRow).Item(13) = .PAIDFURI.Rows(0).Item("KOZANO")
            FpSpread1.ActiveSheet.Cells(nVal, 4).Text = .PAIDFURI.Rows(0).Item("KOZANO").ToString

        End With
    End Sub

    '銀行カナを取得する
    Private Function GetGinko_Kana(ByVal nCode As Integer, ByRef sSName As String) As Object
        ' Looks up the bank code into PAIDGINKO, returns the first row's kana and hands its name
        ' back through sSName. With no rows it returns Nothing and sSName is unchanged.
        Dim nRows As Integer

        GetBankInf(Me.PaiderNewDataSet, nCode)
        With Me.PaiderNewDataSet
            nRows = Me.PaiderNewDataSet.PAIDGINKO.Rows.Count
            If nRows Then
                sSName = CStr(.PAIDGINKO.Rows(0)("NAME"))
                Return .PAIDGINKO.Rows(0)("KANA")
            Else
                Return Nothing
            End If
        End With
    End Function

    '期間略称の取得
    Private Sub GetKikan_Ryaku(ByVal nCode As Integer, ByVal nVal As Integer, ByVal iRow As Integer)
        Dim nRows As Integer

        ' Fills PAIDKIKAN for nCode and copies the first row's code and short name into data
        ' columns 6-7 of row iRow and sheet cell (nVal, 1). When no row is found, all three are
        ' cleared.
        GetKikanInf(Me.PaiderNewDataSet, nCode)
        With Me.PaiderNewDataSet
            nRows = Me.PaiderNewDataSet.PAIDKIKAN.Rows.Count
            If nRows Then
                Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(6) = .PAIDKIKAN.Rows(0).Item("Code")
                Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(7) = .PAIDKIKAN.Rows(0).Item("RNAME").ToString
                FpSpread1.ActiveSheet.Cells(nVal, 1).Text = .PAIDKIKAN.Rows(0).Item("RNAME").ToString
            Else
                Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(6) = DBNull.Value
                Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(7) = DBNull.Value
                FpSpread1.ActiveSheet.Cells(nVal, 1).Text = Nothing
            End If
        End With
    End Sub

    '2006/09/12 ***修正*** -----------ここから
    'Spread1のコンボボックス処理 
    Private Sub ComboBoxProc(ByVal iRow As Integer, ByVal e As SheetDataModelEventArgs)

        '選択項目によるコンボコントロールの編集
        Dim ndx As Integer
        ' Applies the value picked in gCombo to one record. e.Column selects the PAIDMEISAI
        ' columns that change: nCel1 receives the picked value, and for columns 0, 2 and 5, nCel2
        ' and nCel3 receive the kana and name returned by the lookup. Those two are then shown in
        ' sheet rows iRow2 (kana) and iRow2+1 (name).
        Dim nVal As Integer
        Dim nRowDiv As Integer
        Dim nCel1 As Integer
        Dim nCel2 As Integer
        Dim nCel3 As Integer
        Dim nValue As Object

        ' Stays Nothing when a case does no lookup or its lookup finds nothing.
        Dim sSName As String = Nothing
        Dim sKName As String

        Dim iRow2 As Integer

        'コンボリストのインデックス値取得
        Try
            ' A failure reading the selection, or no selection at all (index -1), ends the method
            ' with nothing changed.
            ndx = Me.gCombo.SelectedIndex
        Catch ex As Exception
            Exit Sub
        End Try
        If ndx < 0 Then Exit Sub

        'コンボリストの選択値を取得
        nValue = Me.gCombo.ItemData(ndx)

        '科目が後の行にある場合の調整
        'シートコントロールに応じた処理
        If (e.Row Mod 2) = 0 Then
            ' Sheet rows come in pairs, so iRow2 is the even top row; for example, e.Row 7 gives
            ' 6.
            iRow2 = e.Row
        Else
            iRow2 = e.Row - 1
        End If
        ' Reset before each lookup so that a failed lookup leaves the name as Nothing.
        sKName = Nothing

        ' The selection is cleared only after ndx and nValue were read, so the reset cannot change
        ' them; errors from the reset are ignored.
        Try
            If (Me.gCombo.SelectedItem) <> Nothing Then
                Me.gCombo.SelectedIndex = -1
            End If
        Catch ex As Exception

        End Try


        With FpSpread1_Sheet1
            Select Case e.Column

                Case 0 '銀行
                    nCel1 = 3
                    nCel2 = 4
                    nCel3 = 5

                    ' The returned kana lands in column 4 and on the top row. The name comes back
                    ' through sKName and lands in column 5 and on the lower row.
                    sSName = GetGinko_Kana(Val(nValue), sKName)

                    ' Reads PAIDGINKO.Rows(0) filled by the lookup just above and refreshes the
                    ' kikan columns from the bank's Ryaku.
                    nVal = Val(Me.PaiderNewDataSet.PAIDGINKO.Rows(0).Item("Ryaku").ToString)
                    GetKikan_Ryaku(nVal, iRow2, iRow)

                Case 1 '機関
                    ' Only data column 6 changes; the method stops right after storing it.
                    nCel1 = 6

                Case 2    '支店
                    nCel1 = 8
                    nCel2 = 9
                    nCel3 = 10

                    ' The branch lookup is scoped by the bank code already stored in data column 3
                    ' of this record.
                    nVal = Val(Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(3).ToString)
                    sSName = GetSiten_Kana(nVal, Val(nValue), sKName)

                '2006/07/11 最終更新
                Case 3 '預金種目
                    nCel1 = 11

                Case 5 '振込元
                    nCel1 = 15
                    nCel2 = 17
                    nCel3 = 18
                    ' The combo value packs kubun and code as kubun * 1000000 + code, so 2000123
                    ' gives kubun 2 and code 123.
                    nRowDiv = Fix(Val(nValue.ToString) / 1000000)
                    nVal = Val(nValue.ToString) - (nRowDiv * 1000000)

                    '口座名カナの取得
                    sSName = GetFuri_Kana(nRowDiv, nVal, sKName, iRow2, iRow)
                    ' Column 15 stores the decoded code alone, not the packed value; for example,
                    ' 2000123 is stored as 123.
                    nValue = nVal.ToString
                Case 4
                    '口座番号はコンボコントロールによる変更はないため処理不要
                    Exit Sub
                Case Else
                    Exit Sub
            End Select
        End With

        ' nCel1 takes the raw combo value, or the decoded code for column 5.
        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(nCel1) = nValue

        ' Columns 1 and 3 have no kana or name, and their nCel2 and nCel3 are still 0, so the
        ' method must stop before the writes below.
        If (e.Column = 3) Or (e.Column = 1) Then
            Exit Sub
        End If

        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(nCel2) = sSName
        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(nCel3) = sKName

        ' Kana goes to the top row and name to the lower row of the sheet column that was edited.
        FpSpread1.ActiveSheet.Cells(iRow2, e.Column).Text = sSName
        FpSpread1.ActiveSheet.Cells(iRow2 + 1, e.Column).Text = sKName

        ' A newly picked bank makes the stored branch invalid, so the branch fields and sheet
        ' column 2 are emptied.
        If e.Column = 0 Then
            Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item("BL_Code") = DBNull.Value
            Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item("BL_Kana") = DBNull.Value
            Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item("BL_Name") = DBNull.Value
            FpSpread1.ActiveSheet.Cells(iRow2, 2).Text = Nothing
            FpSpread1.ActiveSheet.Cells(iRow2 + 1, 2).Text = Nothing
        End If

        'Sheet1の金額整理は行わない

    End Sub

    '*注意 * 下の部分はシート１の合計部をその都度処理している
    '2006/09/12 ***修正*** -----------ここまで

    'Spread１の再計算処理 
    Private Sub ReculcProc(ByVal iRow As Integer, ByVal e As SheetDataModelEventArgs)

        ' Recomputes fee and amount cells after an edit in sheet column e.Column of record iRow.
        ' GetFurikomiRyo with PAIDJISYA and mode 0 gives sheet column 7 and data column 20.
        ' GetFurikomiKin gives the amount in sheet column 8 and data column 21. GetFurikomiRyo
        ' with GetJisyaTable and mode 1 gives sheet column 9 and data column 22.
        Dim tDT As DataTable
        Dim nRow As Integer
        Dim nValue As Object

        ' nRow is the even top row of the pair; for example, e.Row 5 gives 4.
        nRow = e.Row
        If (e.Row Mod 2) = 1 Then
            nRow = nRow - 1
        End If

        With FpSpread1_Sheet1
            Select Case e.Column

                Case 6

                    ' Fees and amount are derived only when the top cell of column 6 holds a
                    ' value; otherwise all three results are cleared.
                    If .GetValue(nRow, 6) <> Nothing Then

                        '①自社か他社かで振込料金を設定する（振込先①）

                        nValue = GetFurikomiRyo(Me.PaiderNewDataSet.PAIDJISYA, iRow, 0)
                        ' This case writes its results on e.Row itself, while the column 2 case
                        ' writes them on nRow.
                        .SetValue(e.Row, 7, nValue)
                        ' The sheet takes Nothing, but a DataRow column is given DBNull.Value, so
                        ' an empty result is converted before it is stored.
                        If nValue = Nothing Then
                            nValue = DBNull.Value
                        End If
                        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(20) = nValue

                        '②自社か他社かで振込金額を設定する（振込先①）

                        nValue = GetFurikomiKin(iRow)

                        .SetValue(e.Row, 8, nValue)
                        If nValue = Nothing Then
                            nValue = DBNull.Value
                        End If
                        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(21) = nValue

                        '③自社か他社かで振込料金を設定する（振込先④）
                        tDT = GetJisyaTable()
                        nValue = GetFurikomiRyo(tDT, iRow, 1)
                        .SetValue(e.Row, 9, nValue)
                        If nValue = Nothing Then
                            nValue = DBNull.Value
                        End If
                        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(22) = nValue

                    Else

                        .SetValue(e.Row, 7, Nothing)
                        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(20) = DBNull.Value

                        .SetValue(e.Row, 8, Nothing)
                        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(21) = DBNull.Value

                        .SetValue(e.Row, 9, Nothing)
                        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(22) = DBNull.Value
                    End If

                ' Editing column 7 recomputes only the amount, so the fee just entered is kept.
                Case 7

                    '②自社か他社かで振込金額を設定する（振込先①）

                    nValue = GetFurikomiKin(iRow)

                    .SetValue(e.Row, 8, nValue)
                    If nValue = Nothing Then
                        nValue = DBNull.Value
                    End If
                    Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(21) = nValue

                ' Select Case has no fall-through, so column 0 runs no recalculation here and only
                ' the totals below.
                Case 0
                ' Repeats the column 6 calculation on nRow, but when column 6 is empty nothing is
                ' cleared.
                Case 2

                    If .GetValue(nRow, 6) <> Nothing Then

                        '①自社か他社かで振込料金を設定する（振込先①）

                        nValue = GetFurikomiRyo(Me.PaiderNewDataSet.PAIDJISYA, iRow, 0)
                        .SetValue(nRow, 7, nValue)
                        If nValue = Nothing Then
                            nValue = DBNull.Value
                        End If
                        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(20) = nValue

                        '②自社か他社かで振込金額を設定する（振込先①）

                        nValue = GetFurikomiKin(iRow)

                        .SetValue(nRow, 8, nValue)
                        If nValue = Nothing Then
                            nValue = DBNull.Value
                        End If
                        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(21) = nValue

                        '③自社か他社かで振込料金を設定する（振込先④）

                        tDT = GetJisyaTable()
                        nValue = GetFurikomiRyo(tDT, iRow, 1)
                        .SetValue(nRow, 9, nValue)
                        If nValue = Nothing Then
                            nValue = DBNull.Value
                        End If
                        Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow).Item(22) = nValue

                    End If
            End Select
        End With

        ' Totals are refreshed for every edited column, including columns with no case above.
        Call GetGoukeiInf()
    End Sub

    '行数の再設定
    Private Sub SheetGyo_Reno()
        ' Renumbers both views. Each even Sheet1 row gets its zero-based record number in RNO (row
        ' 4 gets 2), and PAIDMEISAI column 2 gets a one-based sequence, one per Sheet2 row.
        Dim i As Integer
        Dim iCnt As Integer

        '１シート時の行NOの再設定
        With FpSpread1_Sheet1
            For i = 0 To .RowCount - 1 Step 2
                .SetValue(i, ENUM_MEISAI.RNO, Fix(i / 2))
            Next i
        End With


        '整理後のデータを最新のデータ情報に更新
        With Me.PaiderNewDataSet.PAIDMEISAI
            ' Indexing Rows(iCnt) requires PAIDMEISAI to have at least as many rows as Sheet2.
            For iCnt = 0 To FpSpread1_Sheet2.RowCount - 1
                .Rows(iCnt).Item(2) = iCnt + 1
            Next iCnt
        End With

    End Sub

    '行の移動処理
    Private Sub Sheet2MoveRange(ByVal nVal As Integer)
        ' Closes the gap at record nVal by copying each following row up one place, only for
        ' columns 3 onward, so columns 0-2 stay with their rows. Rows are walked forward so each
        ' source is read before it is overwritten. For example, with 4 rows and nVal 1, rows 2 and
        ' 3 move to 1 and 2, and row 3 keeps its old content.
        Dim i As Integer
        Dim iCol As Integer

        With Me.PaiderNewDataSet.PAIDMEISAI
            For i = nVal To FpSpread1_Sheet2.RowCount - 2
                For iCol = 3 To .Columns.Count - 1
                    ' A failing copy shows the message and stops, leaving the rows partly shifted.
                    Try
                        .Rows(i).Item(iCol) = .Rows(i + 1).Item(iCol)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try
                Next iCol
            Next i

        End With
    End Sub

    '新規行挿入時の処理
    Private Sub NewRowIns_Sheet1(ByVal i As Integer)

        ' Record i occupies sheet rows i*2 and i*2+1; its header cell spans both and shows the
        ' one-based number i+1.
        With Me.FpSpread1.ActiveSheet
            With .RowHeader.Cells(i * 2, 0)
                .RowSpan = 2
            End With
            .RowHeader.Cells(i * 2, 0).Text = CStr(i + 1)

            Call Sheet1_RowSpanSet(i)

            Call CellBorder_Style2(i * 2, FpSpread1)

        End With

    End Sub

    '新規行挿入時の処理
    Private Sub NewRowIns_Sheet2(ByVal nVal As Integer)
        ' Appends a PAIDMEISAI row keyed by the form's nFuriKbn and nFuriBan. No row is added when
        ' DeleteGyoReject returns True.
        Dim nIndex As Integer


        If DeleteGyoReject(Me.PaiderNewDataSet.PAIDMEISAI, nIndex) = True Then
            Exit Sub
        End If

        '差し込み行の追加
        With Me.PaiderNewDataSet
            Dim newRow As DataRow = .Tables("PAIDMEISAI").NewRow()

            newRow.Item("Kubn") = nFuriKbn
            newRow.Item("Ban") = nFuriBan
            ' Gyo is the Sheet1 row count minus one; for example, 10 sheet rows give 9.
            newRow.Item("Gyo") = Me.FpSpread1_Sheet1.RowCount - 1
            .Tables("PAIDMEISAI").Rows.Add(newRow)
        End With

    End Sub

    '行の移動処理
    Private Sub Sheet2Move(ByVal nVal As Integer)
        ' Opens an empty slot at record nVal by moving rows from nVal down one place, columns 3
        ' onward. The walk goes backward so each row is copied before it is overwritten; then row
        ' nVal's columns from 3 on are set to DBNull. With 5 rows and nVal 1 the copies are 3 to
        ' 4, 2 to 3 and 1 to 2, and the last row's former content is overwritten.
        Dim i As Integer
        Dim iCol As Integer

        With Me.PaiderNewDataSet.PAIDMEISAI
            For i = Me.FpSpread1_Sheet2.RowCount - 2 To nVal Step -1
                For iCol = 3 To .Columns.Count - 1
                    Try
                        .Rows(i + 1).Item(iCol) = .Rows(i).Item(iCol)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try
                Next iCol
            Next i
            ' Only columns 3 onward are cleared, so columns 0-2 of row nVal keep their values.
            For iCol = 3 To .Columns.Count - 1
                .Rows(nVal).Item(iCol) = DBNull.Value
            Next iCol
        End With

    End Sub

End Class
