' Supports a form that edits header and detail rows for PaiderNewDataSet, with the details shown
' in a spread grid (Sheet1) and held in the PAIDYOSIMEISAI table (Sheet2). It fills the partner's
' bank account fields from PAIDTORI, keeps grid rows and table rows aligned when rows move or are
' renumbered, saves both tables, and enables controls by nMode, where -1 means header entry and
' any other value means detail editing. For preview, PreviewDataCreate fills PAIDSENDHEAD and
' PAIDSENDMEISAI in gPaiderDS with generated sample rows and then PaidFaxARForm is shown modally.
' The field u numbers sample detail rows across one preview build.
Partial Public Class PaidYosiMeisaiForm
    Inherits System.Windows.Forms.Form

    Private Sub TorihikiBank_Set()
        Dim nRet As Integer

        '取引先コードでPaiderNewDataSetのPAIDTORIテーブルを取得する
        With PaiderNewDataSet
            If .Tables.Contains("PAIDTORI") Then
                '該当テーブル存在時、在る場合削除する
                .Tables("PAIDTORI").Clear()
            End If
            ' Val turns a non-numeric code into 0; FillBy returns the row count, so a nonzero
            ' count counts as True on the next line.
            nRet = PAIDTORITableAdapter.FillBy(.PAIDTORI, Val(TbCode.Text))
            If nRet Then
                '取引先を取得していた場合
                TbkName.Tag = .PAIDTORI.Rows(0).Item("BK_CODE")
                ' Each lookup stores the code in the text box's Tag and the name in its Text, so
                ' later lookups read codes from Tags rather than names.
                Call GetBankInf(PaiderNewDataSet, Val(TbkName.Tag.ToString))
                TbkName.Text = .PAIDGINKO.Rows(0).Item("NAME")

                TbsName.Tag = .PAIDTORI.Rows(0).Item("BL_CODE")
                ' The branch lookup needs both the bank code held in TbkName.Tag and the branch
                ' code.
                Call GetBLanchInf(PaiderNewDataSet, Val(TbkName.Tag.ToString), Val(TbsName.Tag.ToString))
                TbsName.Text = .PAIDSITEN.Rows(0).Item("NAME")

                TbyName.Tag = .PAIDTORI.Rows(0).Item("Y_CODE")
                Call GetYokinInf(PaiderNewDataSet, Val(TbyName.Tag.ToString))
                TbyName.Text = .PAIDYOKIN.Rows(0).Item("NAME")

                TbKozaNo.Text = .PAIDTORI.Rows(0).Item("KOZANO")
                TbKozaName.Text = .PAIDTORI.Rows(0).Item("KOZANAME")
                TbKozaName.Tag = .PAIDTORI.Rows(0).Item("KOZAKANA")
            Else
                '取引先が取得できない場合
                TbkName.Tag = Nothing
                ' With no partner found, every name and code shown is blanked so no fields are
                ' left over from an earlier partner.
                TbkName.Text = Nothing
                TbsName.Tag = Nothing
                TbsName.Text = Nothing
                TbyName.Tag = Nothing
                TbyName.Text = Nothing
                TbKozaNo.Text = Nothing
                TbKozaName.Text = Nothing
            End If
        End With
    End Sub

    ''' <summary>
    ''' iRow indexes the PAIDYOSIMEISAI table and nRow indexes the visible sheet; the two can
    ''' differ.
    ''' </summary>
    Private Sub SetLayoutInf(ByVal iRow As Integer, ByVal nRow As Integer, ByVal nCode As Integer)
        Dim TxType As FarPoint.Win.Spread.CellType.TextCellType
        Dim nret As Integer
        Dim nKbn As Integer

        TxType = New FarPoint.Win.Spread.CellType.TextCellType

        nret = GetKomokuInf(PaiderNewDataSet, nCode)
        '項目情報を取得する
        If nret = 0 Then
            ' If the item is not found, neither the table nor the grid is changed.
            Exit Sub
        End If

        nKbn = PaiderNewDataSet.PAIDKOMOKU.Rows(0).Item("Kubun")
        ' Looks up the display name of the item's kubun in kubun category 12.
        nret = GetKubunInf(PaiderNewDataSet, 12, nKbn) '区分名称取得
        If nret = 0 Then
            Exit Sub
        End If
        ' Column 2 of the table is YOSILAYOUTKBN in ENUM_MEISAI2, and grid column 0 is
        ' YOSILAYOUTKBN in ENUM_MEISAI, so the code and its name stay paired.
        PaiderNewDataSet.PAIDYOSIMEISAI.Rows(iRow).Item(2) = nKbn
        FpSpread1.ActiveSheet.Cells(nRow, 0).Text = PaiderNewDataSet.PAIDKUBUN.Rows(0).Item("Name")
    End Sub
    Private Sub MeisaiPage_Set(ByVal i As Integer)
        Dim sText As String
        Dim vInt As Integer
        Dim TxType As FarPoint.Win.Spread.CellType.TextCellType
        Dim vSv As FarPoint.Win.Spread.SheetView

        TxType = New FarPoint.Win.Spread.CellType.TextCellType

        With FpSpread1
            vSv = FpSpread1.ActiveSheet
            Try
                ' An empty cell has a null Value, so ToString throws and the layout kind becomes
                ' 0, which leaves the page-break cell editable.
                vInt = Val(vSv.Cells(i, ENUM_MEISAI.YOSILAYOUTKBN).Value.ToString)
            Catch ex As Exception
                vInt = 0
            End Try
            '改ページの有効無効
            '罫線・文字列以外は無効
            If vInt = 2 Then
                '改ページ無効
                vSv.Cells(i, ENUM_MEISAI.PAGEKUBN).Locked = True
                ' Layout kind 2 locks the page-break column and shows it as plain text.
                vSv.Cells(i, ENUM_MEISAI.PAGEKUBN).CellType = TxType
            Else
                ' The text is saved before the cell type changes and written back after, so the
                ' chosen page-break value stays visible in the combo.
                sText = vSv.Cells(i, ENUM_MEISAI.PAGEKUBN).Text
                vSv.Cells(i, ENUM_MEISAI.PAGEKUBN).Locked = False
                vSv.Cells(i, ENUM_MEISAI.PAGEKUBN).CellType = PageCombo
                vSv.Cells(i, ENUM_MEISAI.PAGEKUBN).Text = sText

            End If
        End With

        vSv = Nothing

    End Sub
    'Preview表示
    Private Sub PreviewPrint()
        'メインフォームを一旦解放する
        Application.DoEvents()
        ' Builds the sample send data before the preview opens, because the preview form reads it
        ' from gPaiderDS.
        PreviewDataCreate()
        'メインフォームを非表示
        Me.Visible = False
        Application.DoEvents()
        ' ShowDialog blocks until the preview closes, and only then is this form shown again.
        PaidFaxARForm.ShowDialog()
        Me.Visible = True
    End Sub
    'プレビュー用送信データの作成
    Private Sub PreviewDataCreate()
        Dim ifor As Integer
        Dim jfor As Integer
        Dim kfor As Integer
        Dim nTuban As Integer
        Dim nTux As Integer
        Dim nSndBan As Decimal
        Dim nSndKaisu As Integer
        Dim nKin As Long
        Dim nKei As Integer
        Dim iret As Integer
        Dim drHead As System.Data.DataRow
        Dim drHead2 As System.Data.DataRow
        Dim nBtCode As Integer

        nSndBan = 1
        nSndKaisu = 1

        nKin = 0
        nKei = 0
        With gPaiderDS
            If .Tables.Contains("PAIDSENDHEAD") Then
                '該当テーブル存在時、在る場合削除する
                .Tables("PAIDSENDHEAD").Clear()
            End If
            If .Tables.Contains("PAIDSENDMEISAI") Then
                '該当テーブル存在時、在る場合削除する
                .Tables("PAIDSENDMEISAI").Clear()
            End If
        End With

        ' Both the header and partner tables need at least one row here, so TorihikiBank_Set must
        ' have filled PAIDTORI first.
        nBtCode = Val(PaiderNewDataSet.Tables("PAIDYOSIHEAD").Rows(0).Item("BtCode").ToString)
        nTux = Val(PaiderNewDataSet.Tables("PAIDTORI").Rows(0).Item("FX_SendMax").ToString)

        ' When BtCode is not 1 there is a single header, and all detail rows go under it.
        If nBtCode <> 1 Then nTux = 1 '毎打データの頭件数は常に１

        If nTux = 0 Then nTux = 1 '初期値の設定

        ' nTuban is the number of detail rows per header, with a minimum of 1.
        nTuban = Val(PaiderNewDataSet.Tables("PAIDYOSIHEAD").Rows(0).Item("Mei_Sosu").ToString)
        If nTuban = 0 Then nTuban = 1

        Dim nMeiCnt As Integer
        nMeiCnt = nTux * nTuban
        Dim ix As Integer

        ' Example with BtCode 1, FX_SendMax 2 and Mei_Sosu 3: headers Tuban 1 and 2 are made, each
        ' with TuGyo 1 to 3, giving six detail rows.
        For ifor = 0 To nTux - 1
            ix = ifor + 1
            SndTitleCreateTest(nYosiBan, nSndBan, nSndKaisu, ix)
            '明細件数だけループする
            For jfor = 0 + 1 To nTuban
                SndMeisaiCreateTest(jfor - 1, nSndBan, nSndKaisu, ix, nKin, nKei)
            Next

            ' The placeholder amount and count in the header are replaced by the real totals of
            ' its detail rows, and the totals are reset before the next header; in the example,
            ' header 1 gets 300006000 and 3.
            If nBtCode = 1 Then
                drHead = gPaiderDS.PAIDSENDHEAD.FindBySndBanSndKaisuTuBan(nSndBan, nSndKaisu, ix)
                drHead("FuriKin") = nKin
                drHead("FuriKen") = nKei
                nKin = 0
                nKei = 0
            End If
        Next

        If nBtCode <> 1 Then
            ' With a single header, ix is 1 after the loop, so this finds the only header row and
            ' writes the totals of all its details.
            drHead2 = gPaiderDS.PAIDSENDHEAD.FindBySndBanSndKaisuTuBan(nSndBan, nSndKaisu, ix)
            drHead2("FuriKin") = nKin
            drHead2("FuriKen") = nKei
            nKin = 0
            nKei = 0
        End If


    End Sub
    ''' <summary>
    ''' Creates one PAIDSENDHEAD row keyed by SndBan, SndKaisu and Tuban; every other column is
    ''' fixed sample text or numbers.
    ''' </summary>
    Private Sub SndTitleCreateTest(ByVal nYCode As Integer, ByVal nSndBan As Decimal, ByVal nSndKaisu As Integer, ByVal nTuban As Integer)
        '送信データテストデータの作成 
        Dim rnew As System.Data.DataRow

        'REC110 呼出読込データ
        rnew = gPaiderDS.Tables("PAIDSENDHEAD").NewRow()
        rnew.Item("SndBan") = nSndBan
        rnew.Item("SndKaisu") = nSndKaisu
        rnew.Item("Tuban") = nTuban
        rnew.Item("SndDay") = "2008/12/05 12:00:00"
        rnew.Item("BtCode") = BtName.Tag
        rnew.Item("Ban") = 0
        rnew.Item("YosiCode") = nYCode
        ' This amount and count are placeholders that PreviewDataCreate overwrites with the detail
        ' totals.
        rnew.Item("FuriKin") = nTuban * 100000 '金額
        rnew.Item("FuriKen") = 5 '件
        '振込日
        rnew.Item("TorikumiDay") = "2009/01/15 12:00:00"

        rnew.Item("Gengo") = "平成"
        rnew.Item("GenYear") = 21
        rnew.Item("GenMonth") = 1
        rnew.Item("GenDay") = 15
        rnew.Item("GenYobi") = "木"

        '依頼年月日
        rnew.Item("IraiDay") = "2008/12/31 12:00:00"

        rnew.Item("IGengo") = "平成"
        rnew.Item("IGenYear") = 20
        rnew.Item("IGenMonth") = 12
        rnew.Item("IGenDay") = 31
        rnew.Item("IGenYobi") = "水"

        rnew.Item("FX_CpCode") = "1234567890" '委託者コード
        rnew.Item("TbCode") = 1 '取引先コード
        rnew.Item("BK_Name") = "振込元銀行"
        rnew.Item("BL_Name") = "振込元支店"
        rnew.Item("Fg_Saiso") = 1     '再送フラグ

        gPaiderDS.Tables("PAIDSENDHEAD").Rows.Add(rnew)

    End Sub
    ''' <summary>
    ''' Counts the sample detail rows across all headers of one preview build, so account numbers
    ''' and amounts are unique within it.
    ''' </summary>
    Dim u As Integer
    Private Sub SndMeisaiCreateTest(ByVal nMeicnt As Integer, ByVal nSndBan As Decimal, ByVal nSndKaisu As Integer, ByVal nTuban As Integer, ByRef nKin As Long, ByRef nKei As Integer)
        '送信データテストデータの作成 
        Dim rnew As System.Data.DataRow

        ' The counter restarts only at the first detail of header 1, so in a two-header build u
        ' runs 1 to 6 and does not restart per header.
        If nTuban = 1 And nMeicnt = 0 Then
            u = 0
        End If
        u = u + 1
        'REC120 明細
        rnew = gPaiderDS.Tables("PAIDSENDMEISAI").NewRow()
        rnew.Item("SndBan") = nSndBan
        rnew.Item("SndKaisu") = nSndKaisu
        rnew.Item("Tuban") = nTuban
        rnew.Item("TuGyo") = nMeicnt + 1
        rnew.Item("Fg_Tourok") = 1

        rnew.Item("BK_Name") = "振込先銀行"
        rnew.Item("BK_Kana") = "ﾌﾘｺﾐｻｷｷﾞﾝｺｳ"
        rnew.Item("BL_Name") = "振込先支店"
        rnew.Item("BL_Kana") = "ﾌﾘｺﾐｻｷｼﾃﾝ"

        rnew.Item("YCode") = 1
        ' Example: u = 4 gives account 1234504 and amount 100004000.
        rnew.Item("KozaNo") = 1234500 + u
        rnew.Item("KozaKana") = "ｱｲｳｴｵｶｷｸｹｺｻｼｽｾｿﾅﾆﾇﾈﾉﾊﾋﾌﾍﾎﾏﾐﾑﾒﾓ"
        rnew.Item("KozaName") = "あいうえおかきくけこさしすせそなにぬねのはひふへほまみむめも"
        rnew.Item("Trk_Code") = u
        rnew.Item("FuriKin") = 100000000 + (u * 1000) '金額
        '1サンプル＝金額の計算
        gPaiderDS.Tables("PAIDSENDMEISAI").Rows.Add(rnew)

        ' The caller's running totals are passed ByRef and updated after the row is added.
        nKin = nKin + rnew.Item("FuriKin")
        nKei = nKei + 1
    End Sub
    Private Sub HeaderEnabledSet()
        ' nMode -1 unlocks the header inputs, clears the code and disables the grid; any other
        ' mode does the reverse and focuses the grid.
        If nMode = -1 Then
            Code.Enabled = True
            TbCode.Enabled = True
            SbName.Enabled = True
            BtName.Enabled = True
            ToName.Enabled = True
            ButtonHead.Enabled = True
            FpSpread1.Enabled = False
            TbCode.Text = Nothing
            TbCode.Focus()
        Else
            TbCode.Enabled = False
            BtName.Enabled = False
            SbName.Enabled = False
            ToName.Enabled = False
            ButtonHead.Enabled = False
            FpSpread1.Enabled = True
            FpSpread1.Focus()
            Code.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Shifts table rows up by one from nVal, over columns 2 and beyond only, so CODE and GYO stay
    ''' in place.
    ''' </summary>
    Private Sub Sheet2MoveRange(ByVal nVal As Integer)
        Dim ifor As Integer
        Dim jfor As Integer
        Dim i As Integer
        Dim j As Integer
        Dim n As Integer
        Dim g As Integer
        Dim h As Integer

        With PaiderNewDataSet.PAIDYOSIMEISAI
            ' Stops at RowCount - 2 so that ifor + 1 stays in range. Example with 5 rows and nVal
            ' 1: rows 1←2, 2←3, 3←4.
            For ifor = nVal To FpSpread1_Sheet2.RowCount - 2    'スプレッド上の行数回ループする
                '次の行の内容を現在の行へ移す
                For jfor = 2 To .Columns.Count - 1
                    Try
                        .Rows(ifor).Item(jfor) = .Rows(ifor + 1).Item(jfor)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                Next
            Next
        End With
    End Sub
    '行番号を振り直す
    Private Sub SheetGyo_Reno()
        Dim ifor As Integer
        Dim jfor As Integer
        Dim i As Integer
        Dim j As Integer
        Dim n As Integer
        Dim g As Integer
        Dim h As Integer

        With FpSpread1_Sheet1
            ' Sheet1 RNO holds the zero-based grid row, while the table GYO holds the one-based
            ' line number.
            For ifor = 0 To .RowCount - 1    'スプレッド上の行数回ループする
                .SetValue(ifor, ENUM_MEISAI.RNO, ifor)
            Next
        End With

        With PaiderNewDataSet.PAIDYOSIMEISAI
            For jfor = 0 To FpSpread1_Sheet2.RowCount - 1
                .Rows(jfor).Item(ENUM_MEISAI2.GYO) = jfor + 1
            Next
        End With
    End Sub
    ''' <summary>
    ''' Shifts table rows down by one to free row nVal, copying from the bottom upward so that no
    ''' row is overwritten before it is copied.
    ''' </summary>
    Private Sub Sheet2Move(ByVal nVal As Integer)
        Dim ifor As Integer
        Dim jfor As Integer
        Dim i As Integer
        Dim j As Integer
        Dim n As Integer
        Dim g As Integer
        Dim h As Integer

        With PaiderNewDataSet.PAIDYOSIMEISAI
            ' Example with 5 rows and nVal 1: rows 4←3, 3←2, 2←1, and then row 1 is blanked.
            For ifor = FpSpread1_Sheet2.RowCount - 2 To nVal Step -1     'スプレッド上の行数回ループする
                '現在の行の内容を次の行へ移す
                For jfor = 2 To .Columns.Count - 1
                    Try
                        .Rows(ifor + 1).Item(jfor) = .Rows(ifor).Item(jfor)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        ' A failed copy returns before the clearing step, so row nVal keeps its
                        ' data.
                        Exit Sub
                    End Try

                Next
            Next

            ' Blanks the freed row as DBNull from column 2 onward, keeping its CODE and GYO
            ' values.
            For n = 2 To .Columns.Count - 1 '列
                .Rows(nVal).Item(n) = Convert.DBNull
            Next
        End With

    End Sub
    Private Sub SpreadGyoTuika(ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs)

        ' datamodel is cleared while rows are added, and it is set again from the active sheet's
        ' data model at the end.
        datamodel = Nothing

        ' Acts only when the edited grid row is beyond the table's rows, that is, when a new line
        ' is started.
        If e.Row + 1 > FpSpread1_Sheet2.RowCount Then
            'sheet2にデータが存在しないとき
            If FpSpread1_Sheet2.RowCount + 1 < ROW_MAX Then
                With FpSpread1.ActiveSheet
                    .RowCount += 1
                    NewRowAdd_Sheet1(e.Row)
                    ' RNO takes the table row count read before NewRowAdd_Sheet2 runs; for
                    ' example, with 3 table rows RNO becomes 3.
                    FpSpread1.ActiveSheet.Cells(e.Row, ENUM_MEISAI.RNO).Value = PaiderNewDataSet.Tables("PAIDYOSIMEISAI").Rows.Count
                    NewRowAdd_Sheet2()
                End With
            Else
                FpSpread1.ActiveSheet.RowHeader.Cells(e.Row, 0).Text = e.Row + 1
                FpSpread1.ActiveSheet.Cells(e.Row, ENUM_MEISAI.RNO).Value = PaiderNewDataSet.Tables("PAIDYOSIMEISAI").Rows.Count
                NewRowAdd_Sheet2()
            End If
        End If
        datamodel = FpSpread1.ActiveSheet.Models.Data
    End Sub
    '更新ボタン押下時処理
    Private Sub HeadMeisaiKosin()
        'メインフォームを一旦解放する
        Application.DoEvents()
        Try
            ' EndEdit commits pending binding edits, so Update also writes values still being
            ' typed.
            PAIDYOSIHEADBindingSource.EndEdit()
            PAIDYOSIHEADTableAdapter.Update(PaiderNewDataSet.PAIDYOSIHEAD)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' If the header fails to save, the details are not saved.
            Exit Sub
        End Try
        Try
            PAIDYOSIMEISAIBindingSource.EndEdit()
            PAIDYOSIMEISAITableAdapter.Update(PaiderNewDataSet.PAIDYOSIMEISAI)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '初期処理
    Private Sub ButtonInit(ByVal iRet As Integer)
        ' In header mode only the header button works; otherwise iRet 0 enables ButtonRyuyo and
        ' leaves ButtonKosin as it was, and any other iRet enables update and test print.
        If nMode = -1 Then
            ButtonHead.Enabled = True
            ButtonKosin.Enabled = False
            ButtonRyuyo.Enabled = False
            cmdTestPrint.Enabled = False
        Else
            ButtonHead.Enabled = False
            If iRet = 0 Then
                '修正時 既に登録されていた場合
                ButtonRyuyo.Enabled = True
                cmdTestPrint.Enabled = False
            Else
                ButtonRyuyo.Enabled = False
                ButtonKosin.Enabled = True
                cmdTestPrint.Enabled = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Grid column indexes for Sheet1. Their order differs from ENUM_MEISAI2, so the same name can
    ''' have a different index in each enum (PAGEKUBN is 13 here and 14 there).
    ''' </summary>
    Private Enum ENUM_MEISAI
        YOSILAYOUTKBN       '0
        I_CODE             '1
        WAKUKUBUN           '2
        WS_TOP              '3
        WS_LEFT             '4
        WS_HEIGHT           '5
        WS_WIDTH            '6
        RP_KAISU            '7
        RP_KAN              '8
        FN_NAME             '9
        FN_SIZE             '10
        VERTALLIGN          '11
        ALLIGN              '12
        PAGEKUBN            '13
        RNO                 '14
    End Enum
    ''' <summary>
    ''' Column indexes of the PAIDYOSIMEISAI table; CODE and GYO come first, which is why the
    ''' row-move methods start at column 2.
    ''' </summary>
    Private Enum ENUM_MEISAI2
        CODE
        GYO
        YOSILAYOUTKBN
        I_CODE     '<2008/03/13 Ver002 ADD>
        CL_COLPS
        WS_TOP
        WS_LEFT
        WS_HEIGHT
        WS_WIDTH
        RP_KAISU
        RP_KAN
        FN_NAME
        FN_SIZE
        ALLIGN
        PAGEKUBN
        WAKUKUBUN
        VERTALLIGN
    End Enum
    Public Function GetYosiBan() As Object
        ' Returns nYosiBan boxed as an Object.
        GetYosiBan = nYosiBan

    End Function
End Class
