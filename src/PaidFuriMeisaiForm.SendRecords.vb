' Builds and saves the transfer send records and sets which cells of the transfer grid can be
' edited. SenHeadSet and SendMeisaiSet fill send-header and send-detail rows from the form's
' header row, date controls and PAIDMEISAI rows, adding up totals as they go. SendHeadMeisaiKosin
' saves the send tables first, then marks the matching detail rows as sent and saves PAIDHEAD and
' PAIDMEISAI through HeadMeisaiKosin. DayChangeProc clears the send fields on detail rows and
' collects each distinct send key into arSndHead before deleting the stored send rows;
' SaisoDataCreate copies the send rows for whatever keys arSndHead holds, with the send count
' raised by one. StateInfSet, Sheet1CellLock and StateFlgSet lock each record's pair of grid rows
' according to its state and the header codes.
Imports System.Text
Imports FarPoint.Win.Spread.CellType
Imports GrapeCity.Win.Editors


Partial Public Class PaidFuriMeisaiForm
    Inherits System.Windows.Forms.Form

#Region " メソッド "
    '************************************************************************************
    '　処理内容　：ヘッドデータセット
    '
    '　備　　考　：
    '************************************************************************************
    Private Sub SenHeadSet(ByVal row As DataRow)
        ' This adapter is only used to look up YosiCode from the code text and the Tag values of
        ' three name controls.
        Dim tadapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter

        Dim rowHead As DataRow
        Dim objCode As Object
        ' PAIDHEAD must already hold at least one row, because only row 0 is read as the header.
        rowHead = PaiderNewDataSet.PAIDHEAD.Rows(0)
        row("Ban") = rowHead("Ban")
        ' Val turns non-numeric code text into 0 instead of throwing.
        objCode = tadapter.GetYosiCode(Val(TbCode.Text), SbName.Tag, BtName.Tag, ToName.Tag)
        ' When the lookup returns nothing, the column gets a database null instead of Nothing.
        If objCode = Nothing Then
            row("YosiCode") = System.Convert.DBNull
        Else
            row("YosiCode") = objCode
        End If

        ' The totals start as null. SendMeisaiSet reads them with Val(ToString), which turns a
        ' null into 0, so the first detail row starts the sum from zero.
        row("FuriKin") = System.Convert.DBNull
        row("FuriKen") = System.Convert.DBNull
        row("TorikumiDay") = rowHead("PayDay")
        ' Only the even-indexed display fields are read: indices 0, 2, 4, 6 and 8 go into the era,
        ' year, month, day and weekday columns.
        row("Gengo") = PayDay.DisplayFields(0).Text
        row("GenYear") = PayDay.DisplayFields(2).Text
        row("GenMonth") = PayDay.DisplayFields(4).Text
        row("GenDay") = PayDay.DisplayFields(6).Text
        ' Mid keeps only the first two characters of the weekday text.
        row("GenYobi") = (Mid(PayDay.DisplayFields(8).Text, 1, 2))
        row("IraiDay") = rowHead("IraiDay")
        row("IGengo") = IraiDay.DisplayFields(0).Text.ToString
        ' The request-date parts are stored as numbers through Val, unlike the pay-date parts,
        ' which are stored as text.
        row("IGenYear") = Val(IraiDay.DisplayFields(2).Text.ToString)
        row("IGenMonth") = Val(IraiDay.DisplayFields(4).Text.ToString)
        row("IGenDay") = Val(IraiDay.DisplayFields(6).Text.ToString)
        row("IGenYobi") = (Mid(IraiDay.DisplayFields(8).Text.ToString, 1, 2))
        row("FX_CpCode") = PaiderNewDataSet.PAIDTORI.Rows(0)("FX_CpCode")
        row("TbCode") = rowHead("TbCode")
        row("BK_Name") = rowHead("TbkName")
        row("BL_Name") = rowHead("TbsName")
        ' The resend flag is cleared here, while SaisoDataCreate sets it to 1 on its copied header
        ' rows.
        row("Fg_Saiso") = Convert.DBNull

        rowHead = Nothing
    End Sub

    ''' <summary>
    ''' Saves the header before the details. If the header save fails, the method returns at once
    ''' and the detail changes stay unsaved in the dataset.
    ''' </summary>
    Private Sub HeadMeisaiKosin()
        ' DoEvents lets pending window messages run before the binding sources are committed.
        Application.DoEvents()
        Try
            ' EndEdit pushes pending edits from bound controls into the data rows; without it,
            ' Update would not see them.
            PAIDHEADBindingSource.EndEdit()
            PAIDHEADTableAdapter.Update(PaiderNewDataSet.PAIDHEAD)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Dim retval As Integer
        Try
            PAIDMEISAIBindingSource.EndEdit()
            retval = PAIDMEISAITableAdapter.Update(PaiderNewDataSet.PAIDMEISAI)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters. The send tables are saved first, then the detail rows are marked as sent,
    ''' then header and details are saved, and finally the grid is rebuilt.
    ''' </summary>
    Private Sub SendHeadMeisaiKosin()
        Dim nRowCount As Object
        Dim tAdapterSendHead As New BankPaider.PaiderNewDataSetTableAdapters.PAIDSENDHEADTableAdapter
        Dim tAdapterSendMeisai As New BankPaider.PaiderNewDataSetTableAdapters.PAIDSENDMEISAITableAdapter

        Try
            ' If the send-header save fails, everything after it is skipped, including the detail
            ' save and the state marking.
            tAdapterSendHead.Update(gPaiderDS.PAIDSENDHEAD)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Try
            ' A failure here returns without undoing the send-header rows already written.
            tAdapterSendMeisai.Update(gPaiderDS.PAIDSENDMEISAI)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        '担当者情報の設定
        TanmatuInfSet()

        '明細データ更新
        HeadMeisaiKosin()
        'マスター情報の初期化
        nRowCount = Me.FpSpread1_Sheet2.RowCount
        ' The grid is rebuilt using the current row count of FpSpread1_Sheet2.
        Init_MasterLayout(nRowCount, False)

        'グランドトータルのフッダーを設定
        GetGoukeiInf()
        ' Styles are applied again to both spreads after the rebuild.
        Call Master_Style2(FpSpread1, FpSpread1_Sheet1)
        Call Master_Style2(FpSpread2, SheetView1)    '2008/01/30 add

    End Sub

    '2007/12/17 追加========================================================================
    Private Sub TanmatuInfSet()
        ' Each entry of arSndMeisai must match a row already loaded in PAIDMEISAI under the
        ' current nFuriKbn. The matching row gets the SOUSIN state and its send identifiers, and
        ' its resend flag is cleared.
        Dim nCnt As Integer
        Dim HeadRow As DataRow
        Dim stSndHead As _stSndMeisai

        For nCnt = 0 To arSndMeisai.Count - 1
            stSndHead = arSndMeisai.Item(nCnt)
            HeadRow = PaiderNewDataSet.PAIDMEISAI.FindByKubnBanGyo(nFuriKbn, stSndHead.Ban, stSndHead.Gyo)
            HeadRow("S_State") = ENUM_STATE.SOUSIN
            HeadRow("SndBan") = stSndHead.SndBan
            HeadRow("SndKaisu") = stSndHead.SndKaisu
            HeadRow("SndDay") = stSndHead.SndDay
            HeadRow("TuBan") = stSndHead.TuBan
            HeadRow("TuGyo") = stSndHead.TuGyo
            HeadRow("Fg_Saiso") = Convert.DBNull
        Next
    End Sub

    ''' <summary>
    ''' Each record uses two grid rows, nVal*2 for the upper row and nVal*2+1 for the lower one, so
    ''' nVal=3 means rows 6 and 7. The state from column 23 of Sheet2 picks the locks and one of
    ''' three tally slots: state 0 goes to slot 0, 1 to slot 1 and 9 to slot 2. Any other state
    ''' changes no locks and is tallied in slot 0.
    ''' </summary>
    Private Sub StateInfSet(ByVal iRow As Integer, ByVal nVal As Integer)
        Dim nKeiIdx As Integer
        Dim iState As Integer
        Dim sheet As FarPoint.Win.Spread.SheetView
        sheet = FpSpread1.ActiveSheet

        ' Val turns an empty or non-numeric cell into state 0.
        iState = Val(FpSpread1_Sheet2.GetValue(iRow, 23))
        Select Case iState
            Case 0
                Call Sheet1CellLock(nVal, False)
                'add 2007/05/29
                sheet.Cells(nVal * 2, 11).Locked = False
                sheet.Cells(nVal * 2, 12).Locked = True
                sheet.Cells(nVal * 2, 13).Locked = True
                '---------------
                Call MeisaiKubun_Set(nVal * 2)
                nKeiIdx = 0
            Case 1
                Call Sheet1CellLock(nVal, True)
                'add 2007/05/29
                sheet.Cells(nVal * 2, 11).Locked = False
                sheet.Cells(nVal * 2, 12).Locked = False
                sheet.Cells(nVal * 2, 13).Locked = False
                '---------------
                nKeiIdx = 1
            Case 9
                Call Sheet1CellLock(nVal, True)
                sheet.Cells(nVal * 2, 11).Locked = True
                sheet.Cells(nVal * 2, 12).Locked = True
                sheet.Cells(nVal * 2, 13).Locked = True
                nKeiIdx = 2
        End Select

        ' StateFlgSet can override the locks on columns 11 to 13 that were just set, depending on
        ' BtCode.
        Call StateFlgSet(iState, nVal)
        ' The amounts in columns 6 to 9 are read from row iRow of the active sheet, not from row
        ' nVal*2.
        strStateKei(nKeiIdx).nSihaKin = strStateKei(nKeiIdx).nSihaKin + sheet.Cells(iRow, 6).Value
        strStateKei(nKeiIdx).nKjFurKin = strStateKei(nKeiIdx).nKjFurKin + sheet.Cells(iRow, 7).Value
        strStateKei(nKeiIdx).nFuriKin = strStateKei(nKeiIdx).nFuriKin + sheet.Cells(iRow, 8).Value
        strStateKei(nKeiIdx).nSihFurKin = strStateKei(nKeiIdx).nSihFurKin + sheet.Cells(iRow, 9).Value
        strStateKei(nKeiIdx).nKei += 1
        ' Columns 12 and 13 hold check values read as the text "True". These form flags are only
        ' ever set to True here and never reset.
        If sheet.Cells(nVal * 2, 12).Text = "True" Then
            nSaiso_Flg = True
        End If
        If sheet.Cells(nVal * 2, 13).Text = "True" Then
            nTorikesi_Flg = True
        End If
        ' Column 10 of the upper row shows the status text returned by CellStateInfSet.
        sheet.Cells(nVal * 2, 10).Text = CellStateInfSet(iRow, nVal)

        Dim retDt As PaiderNewDataSet.PAIDHEADDataTable
        Dim retRow As DataRow
        Dim nToCode As Integer
        retDt = PaiderNewDataSet.PAIDHEAD
        retRow = retDt.Rows(0)
        nToCode = Val(retRow("ToCode").ToString)
        ' With ToCode 2, column 11 is locked whatever the state is.
        If nToCode = 2 Then
            sheet.Cells(nVal * 2, 11).Locked = True
        End If

        ' A state-1 record with column 12 checked has its rows unlocked again. Sheet1CellLock
        ' still keeps its fixed locks and the ToCode 2 locks.
        If iState = 1 And sheet.Cells(nVal * 2, 12).Text = "True" Then
            Call Sheet1CellLock(nVal, False)
        End If

        sheet = Nothing
    End Sub

    ''' <summary>
    ''' Sets the lock on columns 0 to 10 of both grid rows for record nVal. Column 8 and column 10
    ''' of the upper row stay locked even when bState is False, and with ToCode 2 the listed cells
    ''' in columns 0 to 5 are locked as well.
    ''' </summary>
    Private Sub Sheet1CellLock(ByVal nVal As Integer, ByVal bState As Boolean)
        Dim I As Integer
        Dim sheet As FarPoint.Win.Spread.SheetView
        sheet = FpSpread1.ActiveSheet
        For I = 0 To 10
            sheet.Cells(nVal * 2, I).Locked = bState        '金額セル上段行
            sheet.Cells(nVal * 2 + 1, I).Locked = bState    'カナセル下段行
        Next
        sheet.Cells(nVal * 2, 8).Locked = True
        sheet.Cells(nVal * 2, 10).Locked = True               '状態上段行

        Dim retHead As PaiderNewDataSet.PAIDHEADDataTable
        Dim retHRow As DataRow
        Dim nToCode As Integer
        retHead = PaiderNewDataSet.PAIDHEAD
        retHRow = retHead.Rows(0)
        nToCode = Val(retHRow("ToCode").ToString)

        If nToCode = 2 Then
            sheet.Cells(nVal * 2, 0).Locked = True
            sheet.Cells(nVal * 2 + 1, 0).Locked = True
            sheet.Cells(nVal * 2, 1).Locked = True
            sheet.Cells(nVal * 2, 2).Locked = True
            sheet.Cells(nVal * 2 + 1, 2).Locked = True
            sheet.Cells(nVal * 2, 3).Locked = True
            sheet.Cells(nVal * 2, 4).Locked = True
            sheet.Cells(nVal * 2, 5).Locked = True
            sheet.Cells(nVal * 2 + 1, 5).Locked = True

        End If
        sheet = Nothing
    End Sub

    ''' <summary>
    ''' Locks columns 11 to 13 of the upper row from the state and BtCode. For a state-1 record with
    ''' BtCode 1, a checked column 13 locks columns 11 and 12. Column 13 stays editable only while
    ''' neither column 11 nor column 12 is checked, so the three choices exclude each other. With
    ''' any other BtCode, only column 12 is editable in state 1.
    ''' </summary>
    Private Sub StateFlgSet(ByVal nState As Integer, ByVal nVal As Integer)
        Dim nCode As Integer
        Dim sheet As FarPoint.Win.Spread.SheetView
        '2007/12/10追加 ==================================================
        Dim retHead As PaiderNewDataSet.PAIDHEADDataTable
        Dim retHRow As DataRow
        retHead = PaiderNewDataSet.PAIDHEAD
        retHRow = retHead.Rows(0)
        nCode = Val(retHRow("BtCode").ToString)
        '=================================================================

        sheet = FpSpread1.ActiveSheet

        Select Case nState
            Case 0
                If nCode = 1 Then
                    sheet.Cells(nVal * 2, 11).Locked = False
                    sheet.Cells(nVal * 2, 12).Locked = True
                    sheet.Cells(nVal * 2, 13).Locked = True
                Else
                    sheet.Cells(nVal * 2, 11).Locked = True
                    sheet.Cells(nVal * 2, 12).Locked = True
                    sheet.Cells(nVal * 2, 13).Locked = True
                End If
            Case 1
                If nCode = 1 Then
                    If sheet.Cells(nVal * 2, 13).Text <> "True" Then
                        sheet.Cells(nVal * 2, 11).Locked = False
                        sheet.Cells(nVal * 2, 12).Locked = False
                    Else
                        sheet.Cells(nVal * 2, 11).Locked = True
                        sheet.Cells(nVal * 2, 12).Locked = True
                    End If
                    If sheet.Cells(nVal * 2, 12).Text <> "True" And sheet.Cells(nVal * 2, 11).Text <> "True" Then
                        sheet.Cells(nVal * 2, 13).Locked = False
                    Else
                        sheet.Cells(nVal * 2, 13).Locked = True
                    End If
                Else
                    sheet.Cells(nVal * 2, 11).Locked = True
                    sheet.Cells(nVal * 2, 12).Locked = False
                    sheet.Cells(nVal * 2, 13).Locked = True
                End If
            Case 9
                sheet.Cells(nVal * 2, 11).Locked = True
                sheet.Cells(nVal * 2, 12).Locked = True
                sheet.Cells(nVal * 2, 13).Locked = True
        End Select

        sheet = Nothing
    End Sub

    '日付変更対応======================================================================================
    Private Sub DayChangeProc()
        ' Loads the detail rows selected by the current time, Ban 1, nFuriBan and nFuriKbn, and
        ' clears their send fields. It then deletes the stored send rows for each distinct key and
        ' saves the cleared rows through HeadMeisaiKosin.
        Dim nFlg As Boolean
        Dim nCount As Integer
        Dim nCnt As Integer
        Dim nRet As Integer
        Dim dtDate As Date
        Dim nBan As Integer

        Dim tMeisaiAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter
        Dim tHeadAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDSENDHEADTableAdapter
        Dim tMeisaiSndAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDSENDMEISAITableAdapter

        Dim stSndHead As _stSndHead
        Dim HeadRow As DataRow

        ' arSndHead is emptied first so that it holds only the keys collected in this run, which
        ' SaisoDataCreate can reuse later.
        arSndHead.Clear()

        '取引日時を取得
        dtDate = Now

        nBan = 1

        nRet = tMeisaiAdapter.FillByDayChange(PaiderNewDataSet.PAIDMEISAI, dtDate, nBan, nFuriBan, nFuriKbn)
        For nCnt = 0 To PaiderNewDataSet.PAIDMEISAI.Rows.Count - 1
            'データセット
            HeadRow = PaiderNewDataSet.PAIDMEISAI.Rows(nCnt)
            ' The send key is copied into strSndHead before the columns are set to null below;
            ' doing it in the other order would lose the key. TuGyo is not part of the key.
            strSndHead.SndBan = HeadRow("SndBan")
            strSndHead.SndKaisu = HeadRow("SndKaisu")
            strSndHead.SndDay = HeadRow("SndDay")
            strSndHead.TuBan = HeadRow("TuBan")
            HeadRow("S_State") = Convert.DBNull
            HeadRow("SndBan") = Convert.DBNull
            HeadRow("SndKaisu") = Convert.DBNull
            HeadRow("SndDay") = Convert.DBNull
            HeadRow("TuBan") = Convert.DBNull
            HeadRow("TuGyo") = Convert.DBNull
            HeadRow("Fg_Tourok") = Convert.DBNull
            HeadRow("Fg_Saiso") = Convert.DBNull
            HeadRow("Fg_Torikesi") = Convert.DBNull
            '送信ヘッドデータ配列設定
            '既に同じデータがないか調べる
            AraySndHeadSet(strSndHead)
            HeadRow = Nothing
        Next

        If arSndHead.Count <> 0 Then
            For nCnt = 0 To arSndHead.Count - 1
                stSndHead = arSndHead(nCnt)

                ' Continue For inside the Catch still runs the Finally block. So even when the
                ' header delete fails, the detail delete for the same key is tried before the loop
                ' moves on.
                Try
                    ' The header delete also matches on SndDay, while the detail delete below
                    ' matches only SndBan, SndKaisu and TuBan.
                    nRet = tHeadAdapter.DeleteQuery(stSndHead.SndBan, stSndHead.SndKaisu, stSndHead.SndDay, stSndHead.TuBan)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    '2008/01/30 add 強制終了しない
                    Continue For
                Finally
                    Try
                        nRet = tMeisaiSndAdapter.DeleteQuery(stSndHead.SndBan, stSndHead.SndKaisu, stSndHead.TuBan)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End Try
            Next
        End If
        ' Saves the cleared send fields and states of the detail rows.
        HeadMeisaiKosin()
    End Sub

    ''' <summary>
    ''' Adds st to arSndHead only if no entry already has the same SndBan, SndKaisu, SndDay and
    ''' TuBan, found by a linear search. For example, three detail rows that share one send key
    ''' produce a single entry.
    ''' </summary>
    Private Sub AraySndHeadSet(ByVal st As _stSndHead)
        Dim nCnt As Integer
        Dim bFnd As Boolean
        Dim stp As _stSndHead

        bFnd = False
        If arSndHead.Count <> 0 Then
            For nCnt = 0 To arSndHead.Count - 1
                stp = arSndHead(nCnt)
                If st.SndBan = stp.SndBan And _
                   st.SndKaisu = stp.SndKaisu And _
                   st.SndDay = stp.SndDay And _
                   st.TuBan = stp.TuBan Then
                    bFnd = True
                    Exit For
                End If
            Next
        End If

        If Not bFnd Then
            arSndHead.Add(st)
        End If

    End Sub

    ''' <summary>
    ''' For each key in arSndHead, loads the stored send rows into a separate dataset and adds
    ''' copies of them to gPaiderDS with SndKaisu raised by one, so a send count of 2 becomes 3. The
    ''' copied header rows get the new date, resend flag 1 and null totals. They are saved when
    ''' SendHeadMeisaiKosin updates gPaiderDS.
    ''' </summary>
    Private Sub SaisoDataCreate(ByVal nDate As Date)
        Dim nCnt As Integer
        Dim nLp As Integer
        Dim stSndHead As _stSndHead
        Dim rowH As DataRow
        Dim rowM As DataRow

        Dim tHeadAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDSENDHEADTableAdapter
        Dim tMeisaiSndAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDSENDMEISAITableAdapter
        Dim saiDs As PaiderNewDataSet
        Dim saiHead As PaiderNewDataSet.PAIDSENDHEADDataTable
        Dim saiMeisai As PaiderNewDataSet.PAIDSENDMEISAIDataTable
        ' saiDs is created once and filled again for every key in the loop.
        saiDs = New PaiderNewDataSet

        If arSndHead.Count <> 0 Then
            For nCnt = 0 To arSndHead.Count - 1
                stSndHead = arSndHead(nCnt)

                tHeadAdapter.FillByOne(saiDs.PAIDSENDHEAD, stSndHead.SndBan, stSndHead.SndKaisu, stSndHead.TuBan)
                tMeisaiSndAdapter.FillBy(saiDs.PAIDSENDMEISAI, stSndHead.SndBan, stSndHead.SndKaisu, stSndHead.TuBan)

                saiHead = saiDs.PAIDSENDHEAD

                For nLp = 0 To saiHead.Rows.Count - 1
                    rowH = gPaiderDS.Tables("PAIDSENDHEAD").NewRow()

                    DataRowCopy(rowH, saiHead.Rows(nLp))
                    rowH("SndDay") = nDate      '日付変更日付を取得
                    rowH("SndKaisu") += 1
                    rowH("Fg_Saiso") = 1
                    rowH("FuriKin") = Convert.DBNull
                    rowH("FuriKen") = Convert.DBNull
                    gPaiderDS.Tables("PAIDSENDHEAD").Rows().Add(rowH)

                Next

                saiMeisai = saiDs.PAIDSENDMEISAI

                For nLp = 0 To saiMeisai.Rows.Count - 1
                    rowM = gPaiderDS.Tables("PAIDSENDMEISAI").NewRow()

                    DataRowCopy(rowM, saiMeisai.Rows(nLp))
                    ' The detail copies get the same raised SndKaisu as their headers so that the
                    ' keys still match.
                    rowM("SndKaisu") += 1
                    gPaiderDS.Tables("PAIDSENDMEISAI").Rows().Add(rowM)

                Next

            Next
        End If
    End Sub

    ''' <summary>
    ''' Unlocks both grid rows of record nVal and columns 11 to 13 of the upper row. Sheet1CellLock
    ''' still applies its fixed locks and the ToCode 2 locks.
    ''' </summary>
    Private Sub UnLockCell(ByVal iRow As Integer, ByVal nVal As Integer)
        Dim iState As Integer
        '2007/12/10追加==================================================
        Dim sheet As FarPoint.Win.Spread.SheetView
        sheet = FpSpread1.ActiveSheet

        iState = Val(FpSpread1_Sheet2.GetValue(iRow, 23))

        Call Sheet1CellLock(nVal, False)
        'add 2007/05/29 
        sheet.Cells(nVal * 2, 11).Locked = False
        sheet.Cells(nVal * 2, 12).Locked = False
        sheet.Cells(nVal * 2, 13).Locked = False
        sheet = Nothing
    End Sub

    ''' <summary>
    ''' Copies detail row iRow of PAIDMEISAI into a send-detail row, linked to HeadRow by its send
    ''' key and the line number nTuGyo. Rows that are not cancelled also add to the header totals
    ''' and to nGKei and nGKin. For example, amounts of 5000 and 3000 give a header FuriKin of 8000
    ''' and a FuriKen of 2.
    ''' </summary>
    Private Sub SendMeisaiSet(ByVal iRow As Integer, ByVal nTuGyo As Integer, ByVal HeadRow As DataRow, ByVal row As DataRow)
        Dim nKen As Integer
        Dim nKin As Long
        Dim MeisaiRow As DataRow

        MeisaiRow = PaiderNewDataSet.PAIDMEISAI.Rows(iRow)
        row("SndBan") = HeadRow("SndBan")
        row("SndKaisu") = HeadRow("SndKaisu")
        row("TuBan") = HeadRow("TuBan")
        row("TuGyo") = nTuGyo
        row("BK_Name") = MeisaiRow("BK_Name")
        row("BK_Kana") = MeisaiRow("BK_Kana")
        row("BL_Name") = MeisaiRow("BL_Name")
        row("BL_Kana") = MeisaiRow("BL_Kana")
        row("YCode") = MeisaiRow("Y_Code")
        row("KozaNo") = MeisaiRow("KozaNo")
        row("KozaName") = MeisaiRow("KozaName")
        row("KozaKana") = MeisaiRow("KozaKana")
        ' KCode comes from BankSyuCheck for the same row index.
        row("KCode") = BankSyuCheck(iRow)
        row("Fg_Tourok") = MeisaiRow("Fg_Tourok")
        row("Trk_Code") = MeisaiRow("G_Code")
        row("FuriKin") = MeisaiRow("FuriKin")
        row("TkKubun") = MeisaiRow("Fg_Torikesi")
        row("Fhoho") = 1

        MeisaiRow = Nothing
        ' A cancelled row (TkKubun 1) is still filled in above, but it is left out of every total.
        If Val(row("TkKubun").ToString) = 1 Then
            Exit Sub
        End If

        ' A null total becomes an empty string, and Val turns that into 0, so a header freshly set
        ' up by SenHeadSet starts counting from zero.
        nKin = Val(HeadRow("FuriKin").ToString)
        nKen = Val(HeadRow("FuriKen").ToString)

        nKin = nKin + Val(row("FuriKin").ToString)
        nKen = nKen + 1

        HeadRow("FuriKin") = nKin          '合計金額
        HeadRow("FuriKen") = nKen          '合計件数

        '上記集計結果をグランドサマリ用変数へ設定
        nGKei += 1
        nGKin += Val(row("FuriKin").ToString)

    End Sub
#End Region
End Class
