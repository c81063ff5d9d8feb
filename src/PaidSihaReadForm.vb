' Shows a grid of paid transfer headers to pick from, and copies the chosen header's detail lines
' into PaidFuriMeisaiForm's dataset. On load, tags and text on PaidFuriMeisaiForm decide which
' header query runs. The rows land in PAIDHEAD of this form's own dataset and are written cell by
' cell into the grid. A double-click uses the grid row index to find the same PAIDHEAD row, loads
' its details and closes the form. Two public functions serve the same target form separately: one
' builds detail lines from the company's latest registered transfer request, looking up bank,
' branch and deposit names for each partner, and the other returns only that request's partner
' codes; both need at least one row in the target's PAIDHEAD table.
Option Strict Off
Option Explicit On 

Imports FarPoint.Win.Spread

Public Class PaidSihaReadForm

    '''''''''''''''''''''''''''''''''''''''''
    '
    '     支払済データ選択画面.vb
    '
    '       支払済データの選択画面
    '
    '       ''09/04/03
    '
    '''''''''''''''''''''''''''''''''''''''''

    Private WithEvents datamodel As FarPoint.Win.Spread.Model.DefaultSheetDataModel

    '''''''''''''''''''''''''''''''''''''''''
    '
    '     項目列番号定数   
    '
    '
    '''''''''''''''''''''''''''''''''''''''''


    Private Enum ENUM_MEISAI

        ''' <summary>
        ''' Members are numbered from 0 in this order and serve directly as grid column indexes in
        ''' FuriHead_Style and MeisaiSet, so inserting or reordering one shifts which column
        ''' receives each value and each format.
        ''' </summary>
        BAN         '支払番号     
        BK_NAME     '振込元金融機関名
        BL_NAME     '振込元支店
        PAYDAY      '振込年月日       
        TEKIYO      '摘要
        FURIKIN     '振込金額
        FURISU      '件数
        SBNAME      '種別
        BTNAME      '媒体
        TONAME      '登録
    End Enum

    '--- ＤＳ ---
    Private PaiderDS As New PaiderNewDataSet


    Private Sub PaidSihaReadForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim PaidHeadTa As New PaiderNewDataSetTableAdapters.PAIDHEADTableAdapter
        Dim iRtn As Integer

        '画面の設定
        Call CommonModule.PaidHead_Style(FpSpread1, FpSpread1_Sheet1)

        '詳細のスタイル設定
        Call FuriHead_Style()

        With PaidFuriMeisaiForm
            '参照モードの場合
            If (.ToName.Tag = ENUM_TOUROKU.TOUROKU) Or (.BtName.Tag = 2) Then
                iRtn = PaidHeadTa.FillBySihaSame(PaiderDS.PAIDHEAD, 2, CDec(.TbCode.Text), CDec(.SbName.Tag), CDec(.BtName.Tag), CDec(.ToName.Tag))
            Else
                '逆なら　急ぎの表示
                If .SbName.Tag > ENUM_SYUBET.ITUPPAN Then
                    ' An SbName tag above ENUM_SYUBET.ITUPPAN selects the FillBySihaKyuyo query;
                    ' anything else falls through to FillByAll.
                    iRtn = PaidHeadTa.FillBySihaKyuyo(PaiderDS.PAIDHEAD, 2, 2)
                Else
                    '全て表示
                    iRtn = PaidHeadTa.FillByAll(PaiderDS.PAIDHEAD, 2)
                End If
            End If
        End With

        ' The sheet gets exactly as many rows as the fill reported, which matches what MeisaiSet
        ' writes because PaiderDS starts empty; with zero rows the grid stays empty.
        FpSpread1.ActiveSheet.RowCount = iRtn

        If iRtn = 0 Then Exit Sub

        '明細を表示
        Call MeisaiSet()

    End Sub

    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        Me.Close()
    End Sub

    Private Sub FpSpread1_CellDoubleClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles FpSpread1.CellDoubleClick

        ' Double-clicks on the column header are ignored. For a data cell, e.Row is used as the
        ' PAIDHEAD index, which relies on grid row i still showing PAIDHEAD row i as MeisaiSet
        ' wrote it.
        If e.ColumnHeader Then Exit Sub
        Call MeisaiCreate(e.Row)

        ' The form closes even when MeisaiCreate finds no detail lines and adds nothing.
        Me.Close()
    End Sub

    Private Sub FuriHead_Style()

        Dim pCellTypeZ As New FarPoint.Win.Spread.CellType.GeneralCellType
        ' Zero-pads the number to eight digits, so 123 shows as 00000123.
        pCellTypeZ.FormatString = "00000000"
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.BAN).CellType = pCellTypeZ

        Dim pTypeDate1 As New FarPoint.Win.Spread.CellType.DateTimeCellType
        ' With the Japanese calendar, gg gives the era name and yy the two-digit year within that
        ' era, followed by month, day and the abbreviated weekday in brackets.
        pTypeDate1.Calendar = New System.Globalization.JapaneseCalendar
        pTypeDate1.DateTimeFormat = FarPoint.Win.Spread.CellType.DateTimeFormat.UserDefined
        pTypeDate1.UserDefinedFormat = "gg yy年MM月dd日(ddd)"
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.PAYDAY).CellType = pTypeDate1

        Dim pCellType0 As New FarPoint.Win.Spread.CellType.GeneralCellType
        ' Groups thousands and appends 円, so 1234567 shows as 1,234,567円; because # drops a lone
        ' zero, 0 shows as just 円.
        pCellType0.FormatString = "###,###,###円"
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.FURIKIN).CellType = pCellType0

        Dim pCellType1 As New FarPoint.Win.Spread.CellType.GeneralCellType
        ' Uses the same grouping for the count, so 1200 shows as 1,200件.
        pCellType1.FormatString = "#,###件"
        FpSpread1_Sheet1.Columns(ENUM_MEISAI.FURISU).CellType = pCellType1

    End Sub

    ''' <summary>
    ''' Copies each PAIDHEAD row i into grid row i, one cell per ENUM_MEISAI column. The sheet's row
    ''' count must already be set, as Load does before calling this.
    ''' </summary>
    Private Sub MeisaiSet()
        Dim i As Integer
        Dim dr As DataRow

        With PaiderDS.PAIDHEAD


            For i = 0 To .Rows.Count - 1

                dr = .Rows(i)

                With FpSpread1.ActiveSheet
                    .Cells(i, ENUM_MEISAI.BAN).Value = dr.Item("Ban")
                    .Cells(i, ENUM_MEISAI.BK_NAME).Value = dr.Item("TbkName")
                    .Cells(i, ENUM_MEISAI.BL_NAME).Value = dr.Item("TbsName")
                    .Cells(i, ENUM_MEISAI.PAYDAY).Value = dr.Item("PayDay")
                    .Cells(i, ENUM_MEISAI.TEKIYO).Value = dr.Item("Tekiyo")
                    .Cells(i, ENUM_MEISAI.FURIKIN).Value = dr.Item("FuriKin")
                    .Cells(i, ENUM_MEISAI.FURISU).Value = dr.Item("FuriSu")
                    .Cells(i, ENUM_MEISAI.SBNAME).Value = dr.Item("SbName")
                    .Cells(i, ENUM_MEISAI.BTNAME).Value = dr.Item("BtName")
                    .Cells(i, ENUM_MEISAI.TONAME).Value = dr.Item("ToName")
                End With

            Next

        End With

    End Sub

    ''' <summary>
    ''' Loads the detail lines of the header at iRow and appends copies of them to
    ''' PaidFuriMeisaiForm's PAIDMEISAI table.
    ''' </summary>
    Private Sub MeisaiCreate(ByVal iRow As Integer)
        Dim i As Integer
        Dim drMeisai As DataRow
        Dim BanGo As Decimal
        Dim iRtn

        ' Val on the text form turns a missing or non-numeric Kubn or Ban into 0 instead of
        ' throwing.
        Dim iKubn As Integer = Val(PaiderDS.PAIDHEAD.Rows(iRow).Item("Kubn").ToString)
        BanGo = Val(PaiderDS.PAIDHEAD.Rows(iRow).Item("Ban").ToString)

        ' ----- 支払明細をＤＳへ -----
        Dim PaidMeisaiTa As New PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter

        iRtn = PaidMeisaiTa.FillBy(PaiderDS.PAIDMEISAI, iKubn, BanGo)
        ' Nothing is added to the target when the selected header has no detail lines.
        If iRtn = 0 Then
            Exit Sub
        End If

        With PaiderDS.PAIDMEISAI

            For i = 0 To .Rows.Count - 1

                drMeisai = PaidFuriMeisaiForm.PaiderNewDataSet.PAIDMEISAI.NewRow
                ' All fields are copied first and the keys are overwritten afterwards, so the
                ' copies carry the target's numbering instead of the selected header's Kubn and
                ' Ban.
                Call CommonModule.DataRowCopy(drMeisai, .Rows(i))

                drMeisai.Item("Kubn") = 1
                drMeisai.Item("Ban") = PaidFuriMeisaiForm.GetFuriBan
                ' Lines are renumbered from 1 in table order: the first detail (i = 0) gets Gyo 1,
                ' and the third gets Gyo 3.
                drMeisai.Item("Gyo") = i + 1

                ' FuriMeisaiClear runs after the keys are set and before the row is added to the
                ' table.
                Call PaidFuriMeisaiForm.FuriMeisaiClear(drMeisai)

                PaidFuriMeisaiForm.PaiderNewDataSet.PAIDMEISAI.Rows.Add(drMeisai)

            Next
        End With

    End Sub

#Region " 振込日計を支払明細を作成 "

    ''' <summary>
    ''' Builds detail lines in PaidFuriMeisaiForm's PAIDMEISAI from the latest registered transfer
    ''' request of the company in that form's first PAIDHEAD row. It returns 0 when no request
    ''' header is found, and otherwise the detail count reported by the PAIDTRKMEISAI fill, as an
    ''' untyped Object.
    ''' </summary>
    Public Function KyuyoMeisaiCreate()

        Dim drMeisai As DataRow
        Dim i As Integer
        Dim iRtn As Integer

        '支店
        Dim sShitenKana As String
        Dim sShitenName As String

        '銀行ＣＤ
        Dim sBankKana As String
        Dim sBankname As String

        Dim iNo_Kikan As Integer
        Dim sName_Kikan As String
        Dim iNo_Yokin As Integer
        Dim sName_Yokin As String

        Dim PaidTrkHeadTA As New PaiderNewDataSetTableAdapters.PAIDTRKHEADTableAdapter
        Dim PaidTrkMeisaiTA As New PaiderNewDataSetTableAdapters.PAIDTRKMEISAITableAdapter
        Dim iZokusei As Integer


        ' ----- 該当する会社の、最新の総合振込依頼情報を読み込む（ヘッダ部） -----

        With PaidFuriMeisaiForm.PaiderNewDataSet.PAIDHEAD.Rows(0)

            ' An SbCode of 1 is passed through unchanged, while any other value is replaced by 2
            ' in the header lookup; TrkCombiMake does not make this replacement.
            If Val(.Item("SbCode").ToString) = 1 Then
                iRtn = PaidTrkHeadTA.FillByOne(PaiderDS.PAIDTRKHEAD, CDec(.Item("TbCode")), CDec(.Item("SbCode")), CDec(.Item("BtCode")))
            Else
                iRtn = PaidTrkHeadTA.FillByOne(PaiderDS.PAIDTRKHEAD, CDec(.Item("TbCode")), 2, CDec(.Item("BtCode")))
            End If


        End With

        If iRtn = 0 Then
            Return iRtn
        End If

        ' ----- ５．該当する会社の、総合振込依頼情報の明細情報を読み込む -----
        iRtn = PaidTrkMeisaiTA.FillBy(PaiderDS.PAIDTRKMEISAI, Val(PaiderDS.PAIDTRKHEAD.Rows(0).Item("Code").ToString))


        With PaiderDS
            For i = 0 To .PAIDTRKMEISAI.Rows.Count - 1
                ' For each partner line, GetFuriInf is given its F_Kubun and F_Code, and the code
                ' below then reads row 0 of PAIDFURI for that partner's bank, branch, deposit type
                ' and account.
                With .PAIDTRKMEISAI.Rows(i)
                    '取引先
                    Call CommonModule.GetFuriInf(PaiderDS, CInt(Val(.Item("F_Kubun").ToString)), CInt(Val(.Item("F_Code").ToString)))
                End With

                '振込
                With .PAIDFURI.Rows(0)
                    iZokusei = CommonModule.GetBankInf(PaiderDS, CInt(Val(.Item("BK_CODE").ToString)))
                    ' A zero result means no bank was found. The else branch resets all four bank
                    ' and institution variables, so a partner without a bank never inherits the
                    ' previous partner's names.
                    If iZokusei <> 0 Then
                        sBankKana = PaiderDS.PAIDGINKO.Rows(0).Item("Kana").ToString
                        sBankname = PaiderDS.PAIDGINKO.Rows(0).Item("Name").ToString
                        ' The bank's Ryaku value is used as the key for the institution lookup.
                        iZokusei = CommonModule.GetKikanInf(PaiderDS, CInt(Val(PaiderDS.PAIDGINKO.Rows(0).Item("Ryaku").ToString)))
                        If iZokusei <> 0 Then
                            iNo_Kikan = PaiderDS.PAIDKIKAN.Rows(0).Item("RCode")
                            sName_Kikan = PaiderDS.PAIDKIKAN.Rows(0).Item("RName")
                        Else
                            iNo_Kikan = 0
                            sName_Kikan = Nothing
                        End If
                    Else
                        sBankKana = Nothing
                        sBankname = Nothing
                        iNo_Kikan = 0
                        sName_Kikan = Nothing
                    End If

                    iZokusei = CommonModule.GetBLanchInf(PaiderDS, CInt(Val(.Item("BK_CODE").ToString)), CInt(Val(.Item("BL_CODE").ToString)))
                    ' The branch is looked up by bank and branch code together; a miss blanks both
                    ' branch strings for this line.
                    If iZokusei <> 0 Then
                        sShitenKana = PaiderDS.PAIDSITEN.Rows(0).Item("Kana")
                        sShitenName = PaiderDS.PAIDSITEN.Rows(0).Item("Name")
                    Else
                        sShitenKana = Nothing
                        sShitenName = Nothing
                    End If

                    iZokusei = CommonModule.GetYokinInf(PaiderDS, CInt(Val(.Item("Y_Code").ToString)))
                    ' A miss stores code 0 and no name for the deposit type.
                    If iZokusei <> 0 Then
                        iNo_Yokin = PaiderDS.PAIDYOKIN.Rows(0).Item("RCode")
                        sName_Yokin = PaiderDS.PAIDYOKIN.Rows(0).Item("RName")
                    Else
                        iNo_Yokin = 0
                        sName_Yokin = Nothing
                    End If

                End With

                ' ----- データの追加 -----------------------------------------------------------------------------------------
                drMeisai = PaidFuriMeisaiForm.PaiderNewDataSet.PAIDMEISAI.NewRow

                ' Key fields follow the same pattern as MeisaiCreate: Kubn 1, a number from
                ' GetFuriBan, and Gyo counting from 1.
                drMeisai.Item("Kubn") = 1

                drMeisai.Item("Ban") = PaidFuriMeisaiForm.GetFuriBan
                drMeisai.Item("Gyo") = i + 1

                With PaiderDS.PAIDFURI


                    ' Codes come straight from PAIDFURI while the names come from the lookups
                    ' above, so a code can be stored with empty names when its lookup failed.
                    drMeisai.Item("BK_Code") = .Rows(0).Item("BK_CODE")

                    drMeisai.Item("BK_Kana") = sBankKana
                    drMeisai.Item("BK_Name") = sBankname
                    '信金商工
                    drMeisai.Item("K_Code") = iNo_Kikan
                    drMeisai.Item("K_Name") = sName_Kikan
                End With

                With PaiderDS.PAIDFURI
                    drMeisai.Item("BL_Code") = PaiderDS.PAIDFURI.Rows(0).Item("BL_Code")

                    drMeisai.Item("BL_Kana") = sShitenKana
                    drMeisai.Item("BL_Name") = sShitenName

                    drMeisai.Item("Y_Code") = iNo_Yokin
                    drMeisai.Item("Y_Name") = sName_Yokin

                End With

                ' 取引先情報
                drMeisai.Item("S_Kubun") = PaiderDS.PAIDTRKMEISAI.Rows(i).Item("F_Kubun")
                drMeisai.Item("S_Code") = PaiderDS.PAIDTRKMEISAI.Rows(i).Item("F_Code")

                ' 銀行口座情報
                drMeisai.Item("G_Code") = PaiderDS.PAIDTRKMEISAI.Rows(i).Item("G_Code")
                ' The bank-account code comes from the request line, but the account number and
                ' holder names come from the partner's PAIDFURI row.
                drMeisai.Item("KozaNo") = PaiderDS.PAIDFURI.Rows(0).Item("KozaNo")
                drMeisai.Item("KozaKana") = PaiderDS.PAIDFURI.Rows(0).Item("KozaKana")
                drMeisai.Item("KozaName") = PaiderDS.PAIDFURI.Rows(0).Item("KozaName")

                PaidFuriMeisaiForm.PaiderNewDataSet.PAIDMEISAI.Rows.Add(drMeisai)
            Next

        End With

        Return iRtn

    End Function

#End Region

    ''' <summary>
    ''' Returns an ArrayList of each line's F_Code, in table order, from the latest registered
    ''' transfer request for the company in PaidFuriMeisaiForm's first header row. It returns an
    ''' empty list when no request header exists.
    ''' </summary>
    Public Function TrkCombiMake()

        Dim i As Integer
        Dim iRtn As Integer
        Dim listTorihiki As New ArrayList

        Dim PaidTrkHeadTA As New PaiderNewDataSetTableAdapters.PAIDTRKHEADTableAdapter
        Dim PaidTrkMeisaiTA As New PaiderNewDataSetTableAdapters.PAIDTRKMEISAITableAdapter

        listTorihiki.Clear()

        ' ----- 該当する会社の、最新の総合振込依頼情報を読み込む（ヘッダ部） -----
        With PaidFuriMeisaiForm.PaiderNewDataSet.PAIDHEAD.Rows(0)
            ' Unlike KyuyoMeisaiCreate, this passes SbCode as is, so for an SbCode other than 1
            ' the two functions can look up different request headers.
            iRtn = PaidTrkHeadTA.FillByOne(PaiderDS.PAIDTRKHEAD, CDec(.Item("TbCode")), CDec(.Item("SbCode")), CDec(.Item("BtCode")))
        End With

        If iRtn = 0 Then
            Return listTorihiki
        End If

        ' ----- 該当する会社の、総合振込依頼情報の明細情報を読み込む -----
        iRtn = PaidTrkMeisaiTA.FillBy(PaiderDS.PAIDTRKMEISAI, Val(PaiderDS.PAIDTRKHEAD.Rows(0).Item("Code").ToString))

        With PaiderDS
            For i = 0 To .PAIDTRKMEISAI.Rows.Count - 1
                With .PAIDTRKMEISAI.Rows(i)
                    listTorihiki.Add(.Item("F_Code"))
                End With
            Next
        End With

        Return listTorihiki

    End Function
End Class
