''' <summary>
''' Lists every paper header record in a spread grid and, on a double-click, copies the chosen
''' header's layout settings and its detail rows into PaidYosiMeisaiForm's dataset before closing.
''' On load the column styles are set, then Gamen_Disp fills PaiderDS.PAIDYOSIHEAD and writes table
''' row i to grid row i, calling TorihikiBank_Set for each row to look up bank and branch names.
''' MeisaiCreate depends on that one-to-one row mapping, and on PaidYosiMeisaiForm's header table
''' already holding a row at index 0.
''' </summary>
Public Class PaidYosiReadForm

    '取引先項目列挙
    Private Enum ENUM_MEISAI
        ''' <summary>
        ''' Each member's value serves as a spread column index, so BAN is column 0 and TONAME is
        ''' column 6; reordering members moves the data between columns.
        ''' </summary>
        BAN
        BK_NAME           '振込元金融機関　名称
        BL_NAME           '振込元支店　名称
        YOSINAME          '用紙名称
        SBNAME            '種別
        BTNAME            '媒体
        TONAME            '登録
    End Enum

    '*************************
    '*　用紙マスタデータセット　*
    '*************************
    Dim PaiderDS As PaiderNewDataSet = New PaiderNewDataSet

    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    ' '　　フォームロード処理                 ＊
    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    Private Sub PaidYosiReadForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'スプレッドの形成
        PaidHead_Style(FpSpread1, FpSpread1_Sheet1)

        '科目スプレッドの項目形成
        Head_Style()

        ' '選択データ(科目略名コード)スプレッドへの表示
        Gamen_Disp()

    End Sub

    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊ 
    ' '　　戻るボタンクリック処理             ＊ 
    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊ 
    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click

        'フォームを閉じる
        Me.Close()
    End Sub

    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    ' '　　スプレッドのダブルクリック処理       ＊
    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    Private Sub FpSpread1_CellDoubleClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles FpSpread1.CellDoubleClick

        ' Header clicks, negative rows and rows past the loaded table are ignored, so
        ' PAIDYOSIHEAD.Rows(e.Row) inside MeisaiCreate is always a valid index.
        If e.ColumnHeader OrElse e.Row < 0 OrElse e.Row >= PaiderDS.PAIDYOSIHEAD.Rows.Count Then Exit Sub
        Call MeisaiCreate(e.Row)

        ' The form closes even when MeisaiCreate returned early because the header had no detail
        ' rows.
        Me.Close()

    End Sub

    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    ' '　　画面表示              ＊
    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    Private Sub Gamen_Disp()

        Dim ret As Integer
        Dim iRowMax As Integer
        Dim i As Integer

        Dim PaidHeAdapter As PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter = New PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter

        ' Clearing first stops rows from an earlier load from staying in the table alongside the
        ' new results.
        If PaiderDS.Tables.Contains("PAIDYOSIHEAD") = True Then
            PaiderDS.Tables("PAIDYOSIHEAD").Clear()
        End If

        ret = PaidHeAdapter.Fill(PaiderDS.PAIDYOSIHEAD)

        '件数の取得
        iRowMax = PaiderDS.PAIDYOSIHEAD.Rows.Count
        ' The row count is set before the zero check, so an empty result leaves the grid with no
        ' rows.
        FpSpread1_Sheet1.RowCount = iRowMax

        If ret = 0 Then
            Exit Sub
        End If

        For i = 0 To iRowMax - 1

            With PaiderDS.PAIDYOSIHEAD

                FpSpread1.ActiveSheet.Cells(i, ENUM_MEISAI.BAN).Value = .Rows(i).Item("Code")                   'コード
                ' Runs one or more database reads for every listed row.
                Call TorihikiBank_Set(i)
                FpSpread1.ActiveSheet.Cells(i, ENUM_MEISAI.YOSINAME).Value = .Rows(i).Item("YosiName")          '用紙名称
                FpSpread1.ActiveSheet.Cells(i, ENUM_MEISAI.SBNAME).Value = .Rows(i).Item("SbName")              '種別
                FpSpread1.ActiveSheet.Cells(i, ENUM_MEISAI.BTNAME).Value = .Rows(i).Item("BtName")              '媒体
                FpSpread1.ActiveSheet.Cells(i, ENUM_MEISAI.TONAME).Value = .Rows(i).Item("ToName")              '登録

            End With

        Next

    End Sub

    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    ' '　　科目スプレッドの項目形成　＊
    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    Private Sub Head_Style()
        Dim buf As New FarPoint.Win.Spread.CellType.GeneralCellType
        ' Pads the code column to four digits, so a code of 7 is shown as 0007.
        buf.FormatString = "0000"
        Me.FpSpread1_Sheet1.Columns(ENUM_MEISAI.BAN).CellType = buf
    End Sub

    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    ' '　　振込元金融機関と支店　　                     ＊
    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    Private Sub TorihikiBank_Set(ByVal iRow As Integer)

        Dim pb_Code As Integer                                          '銀行コード
        Dim pstemp As Integer                                           '取引先・支店コード
        Dim iRetCode As Integer

        Dim paidTorihikiAdapter As PaiderNewDataSetTableAdapters.PAIDTORITableAdapter = New PaiderNewDataSetTableAdapters.PAIDTORITableAdapter

        With PaiderDS

            If .Tables.Contains("PAIDTORI") = True Then
                .Tables("PAIDTORI").Clear()
            End If

            ' Val turns the text into a number; text with no leading digits gives 0.
            pstemp = Val(.PAIDYOSIHEAD.Rows(iRow).Item("TbCode").ToString)

            '取引先自社銀行ファイル読込み
            iRetCode = paidTorihikiAdapter.FillBy(.PAIDTORI, Val(pstemp))

            ' With no matching trading-partner record, both name cells are blanked rather than
            ' left holding older text.
            If iRetCode = 0 Then

                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BK_NAME).Text = Nothing           '振込元金融機関　名称
                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BL_NAME).Text = Nothing           '振込元支店　名称

            Else
                'パイダー銀行マスタファイル読込み
                pb_Code = Val(.PAIDTORI.Rows(0).Item("BK_Code").ToString)
                ' Only the first PAIDTORI row is used; the bank name is then read from the first
                ' PAIDGINKO row once GetBankInf has run.
                Call GetBankInf(PaiderDS, pb_Code)
                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BK_NAME).Text = .PAIDGINKO.Rows(0).Item("NAME")

                'パイダー支店マスタファイル読込み
                pstemp = Val(.PAIDTORI.Rows(0).Item("BL_Code").ToString)
                ' pstemp is reused here to hold the branch code, and the branch lookup is keyed by
                ' both bank code and branch code.
                Call GetBLanchInf(PaiderDS, pb_Code, pstemp)
                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BL_NAME).Text = .PAIDSITEN.Rows(0).Item("NAME")

            End If

        End With

    End Sub

    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    ' '　　データの共通処理                         ＊
    ' '＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    Private Sub MeisaiCreate(ByVal iRow As Integer)

        Dim iYosiCode As Integer
        Dim MeisaiRec As Object
        Dim paidYosimeisaiAdapter As PaiderNewDataSetTableAdapters.PAIDYOSIMEISAITableAdapter
        Dim ty As Integer

        Dim YosiRE As DataRow

        iYosiCode = Val(PaiderDS.PAIDYOSIHEAD.Rows(iRow).Item("Code").ToString)

        ' Overwrites row 0 of the other form's header table, so that form's dataset must already
        ' contain a header row.
        With PaidYosiMeisaiForm.PaiderNewDataSet.PAIDYOSIHEAD.Rows(0)

            .Item("Mei_Gyo") = PaiderDS.PAIDYOSIHEAD.Rows(iRow).Item("Mei_Gyo")         '明細行数
            .Item("Mei_Ret") = PaiderDS.PAIDYOSIHEAD.Rows(iRow).Item("Mei_Ret")         '明細列数
            .Item("Mei_Sosu") = PaiderDS.PAIDYOSIHEAD.Rows(iRow).Item("Mei_Sosu")       '明細総数

            .Item("Mh_TatKan") = PaiderDS.PAIDYOSIHEAD.Rows(iRow).Item("Mh_TatKan")     '明細縦間隔
            .Item("Mh_YokKan") = PaiderDS.PAIDYOSIHEAD.Rows(iRow).Item("Mh_YokKan")     '明細横間隔

            .Item("YosiLeioutFile") = PaiderDS.PAIDYOSIHEAD.Rows(iRow).Item("YosiLeioutFile")   'レイアウトファイル

        End With

        '用紙明細マスタ読込み
        paidYosimeisaiAdapter = New PaiderNewDataSetTableAdapters.PAIDYOSIMEISAITableAdapter
        ' FillBy returns the number of rows loaded; the result is kept in an Object and compared
        ' with 0.
        MeisaiRec = paidYosimeisaiAdapter.FillBy(PaiderDS.PAIDYOSIMEISAI, iYosiCode)

        If MeisaiRec = 0 Then
            Exit Sub
        End If

        '画面への表示
        With PaiderDS.PAIDYOSIMEISAI

            ' Each detail row of the chosen header is copied into a new row of the other form's
            ' detail table.
            For ty = 0 To .Rows.Count - 1

                ' '新しい行をデータセットに作成
                YosiRE = PaidYosiMeisaiForm.PaiderNewDataSet.PAIDYOSIMEISAI.NewRow

                ' '新しい行の各項目へデータ設定
                Call DataRowCopy(YosiRE, .Rows(ty))

                '不要なデータを設定
                YosiRE.Item("Code") = PaidYosiMeisaiForm.GetYosiBan()
                ' Lines are renumbered in read order starting at 1, so the third row read gets Gyo
                ' 3, and Code is replaced with the value from GetYosiBan.
                YosiRE.Item("Gyo") = ty + 1
                'データの設定が完了したのでデータセットに追加
                PaidYosiMeisaiForm.PaiderNewDataSet.PAIDYOSIMEISAI.Rows.Add(YosiRE)

            Next ty

        End With

    End Sub



End Class
