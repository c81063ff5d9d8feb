' Prints send records onto a form by placing generated ActiveReports text boxes and shapes over a
' background image taken from the form's layout file. At report start it loads the form definition
' for the header's YosiCode. It creates one control per layout item, repeat slot and character
' box, then stores every PAIDSENDMEISAI row in gSavePaiderDS and loads back only the rows of the
' first PAIDSENDHEAD key. Each FetchData call fills one page: DataPrintOut passes nMeisaiCnt row
' indexes to HeaderPrintOut, which looks up each layout item's value and writes it into controls
' through OneMoji_Print, Mojiretu_Print or Mark_Print. The steps share state through iCnt, nPage,
' the current send keys and the arSyokei page subtotals; in batch mode PrintArayRead swaps in the
' next header's rows, and ReportEnd restores the full row set.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Drawing
''' <summary>
''' One detail record is one printed page, because the Detail section is sized to the paper; the
''' text boxes and shapes are reused for every page, and each fetch overwrites their Text and
''' Visible values.
''' </summary>
Public Class PaidFaxPrintReport
    ''' <summary>
    ''' Holds the full list of send rows for the whole run, while gPaiderDS.PAIDSENDMEISAI holds
    ''' only the rows of the header group being printed.
    ''' </summary>
    Dim gSavePaiderDS As New PaiderNewDataSet       '送信明細
    ''' <summary>
    ''' Index of the next PAIDSENDMEISAI row to place. It advances by nMeisaiCnt per page and is
    ''' reset to 0 only when batch mode loads a new header group.
    ''' </summary>
    Dim iCnt As Integer
    Dim nMeisaiCnt As Integer                       '印字明細数
    ''' <summary>
    ''' Zero-based page index within the current header group. It selects the arSyokei entry, drives
    ''' the first-page and last-page filters, and is incremented only after a page's rows are all
    ''' placed.
    ''' </summary>
    Dim nPage As Integer                            '印字ページ
    Dim nMaxPage As Integer                         '最大ページ
    ''' <summary>
    ''' Counts pages over the whole run and is never reset, so the progress message keeps climbing
    ''' across header groups.
    ''' </summary>
    Dim nPrPage As Integer                          '印刷中ページ
    ''' <summary>
    ''' SndBan, SndKaisu and Tuban of the row last placed; FindBySndBanSndKaisuTuBan and the
    ''' previous-send lookups use these three keys.
    ''' </summary>
    Dim nSndBan As Decimal                          '送信番号
    Dim nSndKaisu As Integer                        '送信回数
    Dim nTuban As Integer                           '通番
    Dim nYosiCode As Integer
    Dim nGPKei As Integer               '集計
    Dim nGKei As Integer
    Dim nGKin As Long
    ''' <summary>
    ''' One _stSyoKei per page of the current group, indexed by nPage, rebuilt by SyokeiSet whenever
    ''' the group's rows change.
    ''' </summary>
    Dim arSyokei As New ArrayList                   '処理明細毎の集計
    Private Structure _stSyoKei
        Dim nFuriKin As Decimal                         '振込金額
        Dim nKei As Decimal                             '計
    End Structure
    ''' <summary>
    ''' Scratch value copied into arSndHead for each header; SendMeisaiRead also leaves the selected
    ''' header's keys in it.
    ''' </summary>
    Dim strSndHead As _stSndHead
    ''' <summary>
    ''' Keys of every PAIDSENDHEAD row in table order, captured at report start and walked one by
    ''' one by PrintArayRead.
    ''' </summary>
    Dim arSndHead As New ArrayList
    Private Structure _stSndHead
        Dim SndBan As Decimal
        Dim SndKaisu As Decimal
        Dim SndDay As Date
        Dim TuBan As Decimal
    End Structure


    Private Sub PaidFaxPrintReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

    End Sub

    ''' <summary>
    ''' Each call prepares at most one page; the report ends when a call leaves eArgs.EOF True.
    ''' </summary>
    Private Sub PaidFaxPrintReport_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData

        Dim dsOverFlg As Boolean = True                 '明細終端確認用

        '振込データの一括／個別判定　Start
        If Val(gPaiderDS.Tables("PAIDSENDHEAD").Rows(0).Item("BtCode").ToString) <> 1 Then  'ヘッダの一括纏め印字以外
            '個別振込単位の印字
            Dim dt As PaiderNewDataSet.PAIDSENDMEISAIDataTable = gPaiderDS.PAIDSENDMEISAI
            ' Equivalent to iCnt < row count. Example: 25 rows at 10 per page print on calls with
            ' iCnt 0, 10 and 20, and the fourth call sees 30 and sets nothing. In this branch
            ' PrintArayRead is not called again, so only the rows loaded in ReportStart are
            ' printed.
            If iCnt <= dt.Rows.Count - 1 Then
                eArgs.EOF = False
                DataPrintOut()

                ' DataPrintOut stops early when the cancel flag is raised during its DoEvents
                ' calls, and EOF True then ends the report.
                If gCanselFlg = True Then
                    eArgs.EOF = True
                    Return
                End If
            End If
            dt = Nothing
        Else
            '一括振込単位の印字  Start
            Dim dt As PaiderNewDataSet.PAIDSENDMEISAIDataTable = gPaiderDS.PAIDSENDMEISAI
            ' The branch is chosen by the EOF value the call receives: False means the current
            ' group may still have pages left.
            If eArgs.EOF = False Then
                If iCnt <= dt.Rows.Count - 1 Then
                    eArgs.EOF = False
                    DataPrintOut()

                    If gCanselFlg = True Then
                        eArgs.EOF = True
                        Return
                    End If
                End If
            Else
                ' A cancelled run goes no further, so no new group is loaded.
                If gCanselFlg = True Then
                    Return
                End If
                ' Loads the next header's rows and their page subtotals. When every header has
                ' been used the table stays empty and EOF stays True, which ends the report.
                PrintArayRead()
                If gPaiderDS.PAIDSENDMEISAI.Rows.Count > 0 Then
                    eArgs.EOF = False
                    ' The new group starts at its first row and page 0, so the page filters and
                    ' arSyokei indexing restart for each header.
                    iCnt = 0
                    nPage = 0
                    DataPrintOut()
                End If
            End If
            dt = Nothing
            '一括振込単位の印字  End
        End If


    End Sub


    Private Sub PaidFaxPrintReport_LayoutLoaded(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LayoutLoaded

    End Sub

    Private Sub PaidFaxPrintReport_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.PageEnd

    End Sub

    Private Sub PaidFaxPrintReport_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.PageStart

    End Sub

    Private Sub PaidFaxPrintReport_ReportEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd
        '要素の再セット
        SendMeisaiBack()
    End Sub

    Private Sub PaidFaxPrintReport_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        ' All headers are printed with the form of the first header row; YosiCode selects the
        ' PAIDYOSIHEAD and PAIDYOSIMEISAI rows.
        nYosiCode = Val(gPaiderDS.Tables("PAIDSENDHEAD").Rows(0).Item("YosiCode").ToString)

        Dim daYosiHead As New PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter

        '呼出ヘッダ情報の取得
        If gPaiderDS.Tables.Contains("PAIDYOSIHEAD") = True Then
            gPaiderDS.Tables("PAIDYOSIHEAD").Clear()
        End If
        ' Every later read of PAIDYOSIHEAD uses Rows(0), so this fill must return the form's
        ' header row.
        Call daYosiHead.FillBy(gPaiderDS.Tables("PAIDYOSIHEAD"), nYosiCode)

        '固定設定

        '用紙サイズの設定--------------------------------
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        '--------------------------------
        '向きの設定--------------------------------
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        '--------------------------------

        ' インチに変換。
        Me.PageSettings.Margins.Top = CmToInch(0)
        ' All margins are zero, so control positions are measured from the paper edge.
        Me.PageSettings.Margins.Left = CmToInch(0)
        Me.PageSettings.Margins.Bottom = CmToInch(0)
        Me.PageSettings.Margins.Right = CmToInch(0)
        '--------------------------------
        '帳票ﾚｲｱｳﾄ設定
        '--------------------------------

        Dim strPgFL As String

        ' The watermark is loaded only when YosiLeioutFile is neither DBNull nor an empty string;
        ' And evaluates both sides, which stays harmless because ToString of DBNull gives an empty
        ' string.
        If (Not Convert.IsDBNull(gPaiderDS.Tables("PAIDYOSIHEAD").Rows(0).Item("YosiLeioutFile"))) And gPaiderDS.Tables("PAIDYOSIHEAD").Rows(0).Item("YosiLeioutFile").ToString <> Nothing Then
            Try
                ' A missing or unreadable image file is ignored, and the report prints without a
                ' background.
                Me.Watermark = System.Drawing.Image.FromFile(gPaiderDS.Tables("PAIDYOSIHEAD").Rows(0).Item("YosiLeioutFile").ToString)
            Catch ex As Exception
            End Try
        End If

        Me.WatermarkAlignment = DataDynamics.ActiveReports.PictureAlignment.TopLeft

        ' Stretch sizes the background image to the page so that it lines up with the control
        ' positions.
        Me.WatermarkSizeMode = DataDynamics.ActiveReports.SizeModes.Stretch

        ' Set section properties.

        ' ページヘッダー
        Me.PageHeader.Height = 0.0!

        'ページフッター
        Me.PageFooter.Height = 0.0!

        'Detailは紙背一杯
        Me.Detail.Height = Me.PageSettings.PaperHeight - (CmToInch(0.4))

        ' The Detail height and the print width both use the paper size less the CmToInch(0.4)
        ' amount, so one Detail record fills one page.
        Me.PrintWidth = Me.PageSettings.PaperWidth - (CmToInch(0.4))

        'PaidFaxPrintReportのレイアウト作成
        Call LayoutCreate()

        '自社情報取得
        Call GetJisyaInf(gPaiderDS)

        '一頁当たりの印字明細数の取得
        nMeisaiCnt = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mei_Sosu").ToString)
        ' A zero or blank Mei_Sosu is raised to 1. This keeps the Mod and integer-division steps
        ' in HeaderPrintOut, SyokeiSet and GroupMaxPage away from a zero divisor.
        If nMeisaiCnt = 0 Then
            nMeisaiCnt = 1
        End If

        '最大頁数の取得
        ' It counts the rows of all headers, before the table is split per header.
        nMaxPage = GroupMaxPage()

        '# 2007/01/23 緊急改修　Start  #
        Call PaidFuriMeisaiForm.SndTotalGet(nGPKei, nGKei, nGKin)
        '総件数を元に頁計のセット
        Call SyokeiSet()
        '# 2007/01/23 緊急改修　End    #
        '現在処理中の送信明細を退避
        Call SendMeisaiSave()

        ' The order matters here. LayoutCreate reads PAIDSENDMEISAI row 0 before SendMeisaiSave
        ' empties the table. SendHeadARSet must fill arSndHead before PrintArayRead can load the
        ' first group and rebuild arSyokei for it.
        Call SendHeadARSet()
        '送信明細の読込み
        Call PrintArayRead()
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub


    Private Sub PageHeader_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.BeforePrint

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

    End Sub


    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

    End Sub

    ''' <summary>
    ''' Places one page: it hands nMeisaiCnt consecutive row indexes to HeaderPrintOut, starting at
    ''' iCnt, and then advances nPage and the progress count.
    ''' </summary>
    Private Sub DataPrintOut()

        Dim i As Integer

        For i = 0 To nMeisaiCnt - 1
            ' Lets the UI process events between rows so that the cancel flag can be set while a
            ' page is being built.
            Application.DoEvents()
            If gCanselFlg = True Then
                Return
            End If
            ' Indexes past the last row are still passed, so the final partial page fills its
            ' unused slots with blanks.
            Call HeaderPrintOut(iCnt)
            iCnt = iCnt + 1
        Next

        nPage = nPage + 1
        nPrPage = nPrPage + 1
        ' Example: nPrPage 3 and nMaxPage 12 show "(3/12)".
        PaidFaxARForm.LblMes2.Text = "データを設定中です。しばらくお待ち下さい。" & vbCrLf & Format(nPrPage, "(###/") & Format(nMaxPage, "###)")
        Application.DoEvents()
    End Sub
    '送金金額の設定
    Private Sub HeaderPrintOut(ByVal iRow As Integer)

        Dim strTuki As String
        Dim strJik As String
        Dim nWh As Integer

        Const ADress_Gyo As Integer = 1
        Const Name1_Gyo As Integer = 3
        Const Name2_Gyo As Integer = 4

        '2006/05/08    キーにTuBanを追加


        If iRow < gPaiderDS.Tables("PAIDSENDMEISAI").Rows.Count Then
            ' The send keys are updated only for real rows; for padding slots past the end they
            ' keep the last row's keys.
            nSndBan = CDec(gPaiderDS.Tables("PAIDSENDMEISAI").Rows(iRow).Item("SndBan"))
            nSndKaisu = Val(gPaiderDS.Tables("PAIDSENDMEISAI").Rows(iRow).Item("SndKaisu").ToString)
            nTuban = Val(gPaiderDS.Tables("PAIDSENDMEISAI").Rows(iRow).Item("Tuban").ToString)
        End If

        Dim nWkMEI_Gyo As Integer           '一度当たりの印字行数
        nWkMEI_Gyo = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mei_Gyo").ToString)
        If nWkMEI_Gyo = 0 Then
            nWkMEI_Gyo = 1
        End If

        Dim nWkMEI_Ret As Integer           '一行当たりの印字列数
        nWkMEI_Ret = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mei_Ret").ToString)
        If nWkMEI_Ret = 0 Then
            nWkMEI_Ret = 1
        End If

        Dim nBufiRow As Integer             '印字頁計算の為の退避
        Dim nPsGyo As Integer               '印字行の為の算出
        Dim nPsRet As Integer               '印字列の為の算出
        ' Turns the row index into a slot on the current page, with Mei_Gyo rows per column and
        ' Mei_Ret columns. Example: Mei_Gyo 5, Mei_Ret 2, nPage 1, iRow 17 gives offset 7, row 7
        ' Mod 5 = 2, column Fix(7/5) = 1.
        nBufiRow = iRow - nPage * nWkMEI_Gyo * nWkMEI_Ret
        nPsGyo = nBufiRow Mod nWkMEI_Gyo
        nPsRet = Fix(nBufiRow / nWkMEI_Gyo)

        Dim r As Integer                    '処理頁
        Dim c As Integer                    '処理列

        Dim nCode As Integer
        Dim daKomoku As New PaiderNewDataSetTableAdapters.PAIDKOMOKUTableAdapter
        Dim nKMCiont As Integer
        Dim nI As Integer                   '表示法
        With gPaiderDS.PAIDYOSIMEISAI

            ' Each pass handles one layout item of the form.
            For i As Integer = 0 To .Rows.Count - 1

                nI = Val(.Rows(i).Item("YosiLayoutKbn").ToString)
                nCode = Val(.Rows(i).Item("I_Code").ToString)
                ' Refills PAIDKOMOKU with the item's definition on every pass, because MojiretuGet
                ' and MarkMojiretuGet read the table and field from Rows(0) of that table.
                nKMCiont = daKomoku.FillBy(gPaiderDS.Tables("PAIDKOMOKU"), nCode)
                ' And binds tighter than Or, so kind-2 items print on every row, while kinds 1 and
                ' 3 print only on the first row of each page. Example with 10 per page: iRow 0, 10
                ' and 20 print them, and iRow 5 does not.
                If nI = 2 Or (nI = 1 Or nI = 3) And (iRow Mod nMeisaiCnt) = 0 Then

                    ' Kind-2 items go to the computed slot; page-level items always use slot
                    ' (0,0). WakuKbn 3, 4 and 5 all use the shape handler.
                    Select Case Val(.Rows(i).Item("WakuKbn").ToString)
                        Case 1  ' 1文字枠
                            If nI = 2 Then
                                Call OneMoji_Print(nPsGyo, nPsRet, iRow, i)
                            Else
                                Call OneMoji_Print(0, 0, iRow, i)
                            End If
                        Case 2  ' 文字列
                            If nI = 2 Then
                                Call Mojiretu_Print(nPsGyo, nPsRet, iRow, i)
                            Else
                                Call Mojiretu_Print(0, 0, iRow, i)
                            End If
                        Case 3  ' □枠
                            If nI = 2 Then
                                Call Mark_Print(nPsGyo, nPsRet, iRow, i)
                            Else
                                Call Mark_Print(0, 0, iRow, i)
                            End If
                        Case 4  ' □枠  ○書き式
                            If nI = 2 Then
                                Call Mark_Print(nPsGyo, nPsRet, iRow, i)
                            Else
                                Call Mark_Print(0, 0, iRow, i)
                            End If
                        Case 5  ' ○枠
                            If nI = 2 Then
                                Call Mark_Print(nPsGyo, nPsRet, iRow, i)
                            Else
                                Call Mark_Print(0, 0, iRow, i)
                            End If
                    End Select
                End If
            Next
        End With

    End Sub
    ''' <summary>
    ''' Writes one character per box into the nRp_Kaisu text boxes that Create_MojiWaku made for
    ''' this item and slot.
    ''' </summary>
    Private Sub OneMoji_Print(ByVal nr As Integer, ByVal nc As Integer, ByVal iRow As Integer, ByVal i As Integer)
        Dim D_Syo As Double
        Dim D_Kai As Double
        Dim D_Tuki As Double

        Dim c As Integer
        Dim nKMCiont As Integer

        Dim obj1 As Object
        Dim d As Integer
        Dim r As Integer

        Dim nI As Integer                   '表示法

        Dim nGyoban As Integer
        Dim nCode As Integer
        Dim nRp_Kaisu As Integer
        Dim nJust As Integer
        Dim nPageKbn As Integer
        Dim nWaKubun As Integer
        Dim strName As String
        Dim strWork As String
        Dim strWork2 As String

        With gPaiderDS.PAIDYOSIMEISAI
            nI = Val(.Rows(i).Item("YosiLayoutKbn").ToString)
            nCode = Val(.Rows(i).Item("I_Code").ToString)
            nRp_Kaisu = Val(.Rows(i).Item("Rp_Kaisu").ToString)
            If nRp_Kaisu = 0 Then
                nRp_Kaisu = 1
            End If
            nJust = Val(.Rows(i).Item("Allign").ToString)
            nPageKbn = Val(.Rows(i).Item("PageKubn").ToString)
            nWaKubun = Val(.Rows(i).Item("WakuKbn").ToString)
            nGyoban = Val(.Rows(i).Item("Gyo").ToString)
        End With

        If iRow < gPaiderDS.PAIDSENDMEISAI.Rows.Count Then
            ' Page-level items with PageKubn other than 1 appear on one page only. Allign 2
            ' selects the first page, and any other value selects the last page of the current
            ' group.
            If nI <> 2 Then        '他明細金額分の印字
                If nPageKbn <> 1 Then  '全頁印字
                    If nJust = 2 Then   '頭頁
                        If nPage <> 0 Then
                            Return
                        End If
                    Else                '末頁
                        ' GroupMaxPage counts only the rows now loaded, so "last page" means the
                        ' last page of this header group.
                        If nPage + 1 <> GroupMaxPage() Then
                            Return
                        End If
                    End If
                End If
            End If
            strWork = MojiretuGet(iRow, nCode)
            ' In Visual Basic, a string compared with Nothing is equal for both Nothing and "", so
            ' empty values become blanks.
            If strWork = Nothing Then
                strWork = Space(nRp_Kaisu)
            End If
        Else
            strWork = Space(nRp_Kaisu)
        End If

        strWork2 = Space(nRp_Kaisu)     '空白文字
        ' Allign 2 pads on the left and any other value pads on the right. Example: five boxes
        ' holding "123" become "  123" or "123  ". A longer value shows only its first nRp_Kaisu
        ' characters.
        If nJust = 2 Then
            If strWork.Length < nRp_Kaisu Then
                strWork = Mid(strWork2, 1, nRp_Kaisu - strWork.Length) + strWork
            End If
        Else
            If strWork.Length < nRp_Kaisu Then
                strWork = strWork + Mid(strWork2, 1, nRp_Kaisu - strWork.Length)
            End If
        End If

        For r = 0 To nRp_Kaisu - 1

            strName = ARControlName_Get(nGyoban, nr, nc, r)

            obj1 = Detail.Controls(strName)
            ' Control names must match those built in Create_MojiWaku, which uses the same
            ' ARControlName_Get arguments.
            obj1.Text = strWork(r)
        Next

    End Sub
    ''' <summary>
    ''' Puts the whole value into the single box of index 0 for this slot, without padding, leaving
    ''' wrapping to the text box.
    ''' </summary>
    Private Sub Mojiretu_Print(ByVal nr As Integer, ByVal nc As Integer, ByVal iRow As Integer, ByVal i As Integer)
        Dim D_Syo As Double
        Dim D_Kai As Double
        Dim D_Tuki As Double

        Dim c As Integer
        Dim nKMCiont As Integer

        Dim obj1 As Object
        Dim d As Integer
        Dim r As Integer

        Dim nI As Integer                   '表示法

        Dim strName As String
        Dim strWork As String

        Dim nGyoban As Integer
        Dim nCode As Integer
        Dim nRp_Kaisu As Integer
        Dim nJust As Integer
        Dim nPageKbn As Integer
        Dim nWaKubun As Integer


        With gPaiderDS.PAIDYOSIMEISAI
            nI = Val(.Rows(i).Item("YosiLayoutKbn").ToString)
            nCode = Val(.Rows(i).Item("I_Code").ToString)
            nRp_Kaisu = Val(.Rows(i).Item("Rp_Kaisu").ToString)
            If nRp_Kaisu = 0 Then
                nRp_Kaisu = 1
            End If
            nJust = Val(.Rows(i).Item("Allign").ToString)
            nPageKbn = Val(.Rows(i).Item("PageKubn").ToString)
            nWaKubun = Val(.Rows(i).Item("WakuKbn").ToString)
            nGyoban = Val(.Rows(i).Item("Gyo").ToString)
        End With

        If iRow < gPaiderDS.PAIDSENDMEISAI.Rows.Count Then
            ' Applies the same first-page and last-page filter as OneMoji_Print.
            If nI <> 2 Then        '他明細金額分の印字
                If nPageKbn <> 1 Then  '全頁印字
                    If nJust = 2 Then   '頭頁
                        If nPage <> 0 Then
                            Return
                        End If
                    Else                '末頁
                        If nPage + 1 <> GroupMaxPage() Then
                            Return
                        End If
                    End If
                End If
            End If
            strWork = MojiretuGet(iRow, nCode)
            If strWork = Nothing Then
                strWork = Space(nRp_Kaisu)
            End If
        Else
            strWork = Space(nRp_Kaisu)
        End If

        strName = ARControlName_Get(nGyoban, nr, nc, 0)
        obj1 = Detail.Controls(strName)
        obj1.Text = strWork


    End Sub

    ''' <summary>
    ''' Shows or hides marker shapes: a "1" in the value makes its shape visible. For marks with
    ''' WakuKbn 4 on a resend, it marks only the characters that differ from the previous send.
    ''' </summary>
    Private Sub Mark_Print(ByVal nr As Integer, ByVal nc As Integer, ByVal iRow As Integer, ByVal i As Integer)
        Dim D_Syo As Double
        Dim D_Kai As Double
        Dim D_Tuki As Double

        Dim d As Integer
        Dim r As Integer
        Dim obj1 As Object
        Dim strName As String
        Dim strWork As String
        Dim dWork As String
        Dim nI As Integer                   '表示法
        Dim nCode As Integer
        Dim nRp_Kaisu As Integer
        Dim nJust As Integer
        Dim nGyoban As Integer
        Dim nPageKbn As Integer
        Dim nWaKubun As Integer               '枠区分
        Dim nBan As Integer                   '通番
        Dim sSndHeadField As String           '送信ﾍｯﾀﾞのフィールド名
        With gPaiderDS.PAIDYOSIMEISAI
            nI = Val(.Rows(i).Item("YosiLayoutKbn").ToString)
            nCode = Val(.Rows(i).Item("I_Code").ToString)
            nRp_Kaisu = Val(.Rows(i).Item("Rp_Kaisu").ToString)
            If nRp_Kaisu = 0 Then
                nRp_Kaisu = 1
            End If
            nJust = Val(.Rows(i).Item("Allign").ToString)
            nPageKbn = Val(.Rows(i).Item("PageKubn").ToString)
            nWaKubun = Val(.Rows(i).Item("WakuKbn").ToString)
            nGyoban = Val(.Rows(i).Item("Gyo").ToString)
        End With

        If iRow < gPaiderDS.PAIDSENDMEISAI.Rows.Count Then

            If nI <> 2 Then        '他明細金額分の印字
                If nPageKbn <> 1 Then  '全頁印字
                    If nJust = 2 Then   '頭頁
                        If nPage <> 0 Then
                            Return
                        End If
                    Else                '末頁
                        If nPage + 1 <> GroupMaxPage() Then
                            Return
                        End If
                    End If
                End If
            End If

            Dim drSndHead As System.Data.DataRow

            ' The current send keys must match a header row here, since its Ban field decides
            ' whether real values are used.
            drSndHead = gPaiderDS.PAIDSENDHEAD.FindBySndBanSndKaisuTuBan(nSndBan, nSndKaisu, nTuban)

            nBan = Val(drSndHead("Ban").ToString)
            sSndHeadField = Nothing
            ' A zero Ban skips the lookup and uses a string of nRp_Kaisu "1"s, so every box of the
            ' item is marked.
            If nBan <> 0 Then
                strWork = MarkMojiretuGet(iRow, nCode, nWaKubun, sSndHeadField) '文字列取得
            Else
                strWork = Nothing
                For i = 0 To nRp_Kaisu - 1
                    strWork = strWork + "1"
                Next
            End If

            If strWork = Nothing Then
                strWork = Space(nRp_Kaisu)                  '初期化
            End If

            ' A missing previous value becomes blanks, so SyuseiMark gets a string of the right
            ' length to compare.
            If sSndHeadField = Nothing Then
                sSndHeadField = Space(nRp_Kaisu)
            End If

        Else
            strWork = Space(nRp_Kaisu)                  '初期化
            sSndHeadField = Space(nRp_Kaisu)
        End If

        ' WakuKbn 4 on a resend replaces the value with SyuseiMark's difference mask. Example:
        ' current "12", previous "13", three boxes with Allign 2 give "001", which marks only the
        ' last box.
        If nWaKubun = 4 And nSndKaisu > 1 Then
            '# 2007/01/19 システム改修      ○枠は常に表示（対帳票が必要じゃない）  Start  #
            strWork = SyuseiMark(strWork, sSndHeadField, nRp_Kaisu, nJust)

        End If


        dWork = Space(nRp_Kaisu)
        ' Uses the same padding rule as OneMoji_Print, so mask positions line up with the box
        ' order.
        If nJust = 2 Then        ' 前詰め
            If strWork.Length < nRp_Kaisu Then      '値がない所を作成
                strWork = Mid(dWork, 1, nRp_Kaisu - strWork.Length) + strWork
            End If
        Else
            If strWork.Length < nRp_Kaisu Then      '値がない所を作成
                strWork = strWork + Mid(dWork, 1, nRp_Kaisu - strWork.Length)
            End If
        End If


        ' WakuKbn 3 and 5 toggle only the control of index 0, and the value must convert to
        ' exactly 1 to show it.
        If nWaKubun = 3 Or nWaKubun = 5 Then        ' ○枠の処理

            strName = ARControlName_Get(nGyoban, nr, nc, 0)
            obj1 = Detail.Controls(strName)

            If Val(strWork) = 1 Then          'ビジブル制御
                obj1.Visible = True
            Else
                obj1.Visible = False
            End If
            Exit Sub
        End If

        '# 2007/01/19 システム改修      ○枠は常に表示（対帳票が必要じゃない）  End    #
        If (nWaKubun = 4 And nSndKaisu > 1) Or nBan = 0 Then

            For r = 0 To nRp_Kaisu - 1
                strName = ARControlName_Get(nGyoban, nr, nc, r)
                obj1 = Detail.Controls(strName)

                If strWork(r) = "1" Then          'ビジブル制御
                    obj1.Visible = True
                Else
                    obj1.Visible = False
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Builds every control once per report from the form's layout rows; the print routines later
    ''' find those controls by name.
    ''' </summary>
    Private Sub LayoutCreate()
        '
        '
        Dim nGyoban As Integer
        Dim D_Syo As Double
        Dim D_Kai As Double
        Dim D_Tuki As Double
        Dim daYosiMeisai As New PaiderNewDataSetTableAdapters.PAIDYOSIMEISAITableAdapter
        Dim nFCiont As Integer
        Dim nCode As Integer
        Dim daKomoku As New PaiderNewDataSetTableAdapters.PAIDKOMOKUTableAdapter
        Dim nKMCiont As Integer
        Dim i As Integer                    '項目処理頁
        Dim nI As Integer                   '表示法
        Dim nWakUkbn As Integer             '枠区分

        ' The first send row's keys are read here, so the table must hold at least one row when
        ' ReportStart runs.
        nSndBan = CDec(gPaiderDS.Tables("PAIDSENDMEISAI").Rows(0).Item("SndBan"))
        nSndKaisu = Val(gPaiderDS.Tables("PAIDSENDMEISAI").Rows(0).Item("SndKaisu").ToString)
        nTuban = Val(gPaiderDS.Tables("PAIDSENDMEISAI").Rows(0).Item("Tuban").ToString)


        If gPaiderDS.Tables.Contains("PAIDYOSIMEISAI") = True Then
            gPaiderDS.Tables("PAIDYOSIMEISAI").Clear()
        End If
        ' Loads the layout items for the form; the WakuKbn of each row picks the builder.
        nFCiont = daYosiMeisai.FillBy(gPaiderDS.Tables("PAIDYOSIMEISAI"), nYosiCode)
        ' Loads every item definition. HeaderPrintOut later refills this table with one item's
        ' definition at a time.
        nFCiont = daKomoku.Fill(gPaiderDS.Tables("PAIDKOMOKU"))

        With gPaiderDS.PAIDYOSIMEISAI

            For i = 0 To .Rows.Count - 1
                nWakUkbn = Val(.Rows(i).Item("WakuKbn").ToString)
                Select Case nWakUkbn
                    Case 1      ' 1文字枠
                        Call Create_MojiWaku(i)
                    Case 2      ' 文字列枠
                        Call Create_MojiRetuWaku(i)
                    Case 3      ' 修正枠
                        Call Create_KeisenSyuseiWaku(i)
                    ' Kinds 3, 4 and 5 all become shapes; the shape builder tells them apart only
                    ' to choose the ellipse style.
                    Case 4      ' 文書回転枠
                        Call Create_KeisenSyuseiWaku(i)
                    Case 5      ' ○枠
                        Call Create_KeisenSyuseiWaku(i)
                End Select

            Next
        End With
    End Sub

    ''' <summary>
    ''' Builds one centred, non-wrapping text box per character box. Kind-2 items repeat over a
    ''' Mei_Gyo by Mei_Ret grid; other items get a single slot.
    ''' </summary>
    Private Sub Create_MojiWaku(ByVal iRow As Integer)

        Dim nr As Integer
        Dim nc As Integer
        Dim nGyoban As Integer
        Dim nRp_Kan As Single
        Dim strFont As String
        Dim nFontSize As Integer
        Dim nKouban As Integer              '項目コード
        Dim D_Syo As Single
        Dim D_Kai As Single
        Dim D_Tuki As Single

        Dim nZeroFlg As Integer
        Dim nI As Integer                   '表示法

        Dim lab1 As DataDynamics.ActiveReports.TextBox
        Dim nWk_Pnt As Integer
        Dim nWakUkbn As Integer
        Dim nWS_Top As Single                 '枠位置
        Dim nWS_Left As Single
        Dim nWS_Height As Single
        Dim nWS_Width As Single
        Dim nVertAllign As Integer          '垂直フォーマット
        Dim nRy As Single
        Dim nRx As Single

        With gPaiderDS.PAIDYOSIMEISAI

            '予備２（明細部）の表示行／行／列の設定
            If Val(.Rows(iRow).Item("YosiLayoutKbn").ToString) = 2 Then
                ' A zero row or column count becomes 1 with a zero spacing, so the item is placed
                ' once in that direction.
                nr = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mei_Gyo").ToString)   '行
                If nr <> 0 Then
                    nRy = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mh_TatKan").ToString)    '縦間隔
                Else
                    nr = 1
                    nRy = 0
                End If

                nc = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mei_Ret").ToString)   '列
                If nc <> 0 Then
                    nRx = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mh_YokKan").ToString)    '横間隔
                Else
                    nc = 1
                    nRx = 0
                End If

            Else
                nr = 1
                nc = 1
            End If

            nWk_Pnt = Val(.Rows(iRow).Item("Rp_Kaisu").ToString)
            If nWk_Pnt = 0 Then
                nWk_Pnt = 1
            End If

            nKouban = Val(.Rows(iRow).Item("I_Code").ToString)  '項目コード
            nWS_Top = Val(.Rows(iRow).Item("Ws_Top").ToString)  '枠位置
            nWS_Left = Val(.Rows(iRow).Item("Ws_Left").ToString)
            nWS_Height = Val(.Rows(iRow).Item("Ws_Height").ToString)
            nWS_Width = Val(.Rows(iRow).Item("Ws_Width").ToString)
            nRp_Kan = Val(.Rows(iRow).Item("Rp_Kan").ToString)  ' 繰返し間隔
            strFont = .Rows(iRow).Item("Fn_Name").ToString
            nFontSize = Val(.Rows(iRow).Item("Fn_Size").ToString)
            nWakUkbn = Val(.Rows(iRow).Item("WakuKbn").ToString)
            nVertAllign = Val(.Rows(iRow).Item("VertAllign").ToString)
            nGyoban = Val(.Rows(iRow).Item("Gyo").ToString)

            ' A zero or blank font size falls back to 14.
            If nFontSize = 0 Then
                nFontSize = 14
            End If

        End With

        For h = 0 To nr - 1
            For v = 0 To nc - 1
                For i = 0 To nWk_Pnt - 1
                    lab1 = New DataDynamics.ActiveReports.TextBox
                    lab1.Name = ARControlName_Get(nGyoban, h, v, i)
                    ' Layout values are divided by 10 before CmToInch. Example: Ws_Top 50,
                    ' Mh_TatKan 8, grid row 2 gives (16+50)/10 = 6.6. Left with Ws_Left 20,
                    ' Mh_YokKan 90, column 1, Rp_Kan 5, box 3 gives (90+20+15)/10 = 12.5.
                    lab1.Top = CmToInch(((nRy * h) + nWS_Top) / 10)
                    lab1.Left = CmToInch(((nRx * v) + nWS_Left + (nRp_Kan * i)) / 10)

                    lab1.Height = CmToInch(nWS_Height / 10)
                    lab1.Width = CmToInch(nWS_Width / 10)
                    lab1.Font = New Drawing.Font(strFont, nFontSize)        'フォントの特徴制御必要
                    lab1.Alignment = DataDynamics.ActiveReports.TextAlignment.Center
                    ' VertAllign 1, 2 or 3 chooses top, middle or bottom, and any other value
                    ' falls back to middle.
                    Select Case nVertAllign   '垂直位置
                        Case 1  '上
                            lab1.VerticalAlignment = DataDynamics.ActiveReports.VerticalTextAlignment.Top
                        Case 2  '中
                            lab1.VerticalAlignment = DataDynamics.ActiveReports.VerticalTextAlignment.Middle
                        Case 3  '下
                            lab1.VerticalAlignment = DataDynamics.ActiveReports.VerticalTextAlignment.Bottom
                        Case Else   '中央
                            lab1.VerticalAlignment = DataDynamics.ActiveReports.VerticalTextAlignment.Middle
                    End Select

                    lab1.WordWrap = False
                    lab1.CanGrow = False
                    lab1.CanShrink = False
                    ' A failed Add is shown in a message box and the remaining boxes are still
                    ' created.
                    Try
                        Me.Detail.Controls.Add(lab1)
                    Catch e As Exception
                        MsgBox(e.Message)
                    End Try
                Next
            Next
        Next

    End Sub

    ''' <summary>
    ''' Uses the same grid and box placement as Create_MojiWaku, but with word wrap on and no
    ''' alignment set. Mojiretu_Print fills only box 0 of each slot.
    ''' </summary>
    Private Sub Create_MojiRetuWaku(ByVal iRow As Integer)

        Dim nr As Integer
        Dim nc As Integer
        Dim nGyoban As Integer
        Dim nRp_Kan As Single
        Dim strFont As String
        Dim nFontSize As Single
        Dim nKouban As Integer              '項目コード
        Dim D_Syo As Single
        Dim D_Kai As Single
        Dim D_Tuki As Single

        Dim nZeroFlg As Integer
        Dim nI As Integer                   '表示法

        Dim lab1 As DataDynamics.ActiveReports.TextBox
        Dim nWk_Pnt As Integer
        Dim nWakUkbn As Integer
        Dim nWS_Top As Single                 '枠位置
        Dim nWS_Left As Single
        Dim nWS_Height As Single
        Dim nWS_Width As Single
        Dim nRy As Single
        Dim nRx As Single

        With gPaiderDS.PAIDYOSIMEISAI

            '予備２（明細部）の表示行／行／列の設定
            If Val(.Rows(iRow).Item("YosiLayoutKbn").ToString) = 2 Then
                nr = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mei_Gyo").ToString)   '行
                If nr <> 0 Then
                    nRy = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mh_TatKan").ToString)    '縦間隔
                Else
                    nr = 1
                    nRy = 0
                End If

                nc = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mei_Ret").ToString)   '列
                If nc <> 0 Then
                    nRx = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mh_YokKan").ToString)    '横間隔
                Else
                    nc = 1
                    nRx = 0
                End If

            Else
                nr = 1
                nc = 1
            End If


            nWk_Pnt = Val(.Rows(iRow).Item("Rp_Kaisu").ToString)
            If nWk_Pnt = 0 Then
                nWk_Pnt = 1
            End If
            nRp_Kan = Val(.Rows(iRow).Item("Rp_Kan").ToString)  ' 繰返し間隔
            nKouban = Val(.Rows(iRow).Item("I_Code").ToString)  '項目コード
            nWS_Top = Val(.Rows(iRow).Item("Ws_Top").ToString)  '枠位置
            nWS_Left = Val(.Rows(iRow).Item("Ws_Left").ToString)
            nWS_Height = Val(.Rows(iRow).Item("Ws_Height").ToString)
            nWS_Width = Val(.Rows(iRow).Item("Ws_Width").ToString)
            strFont = .Rows(iRow).Item("Fn_Name").ToString
            nFontSize = Val(.Rows(iRow).Item("Fn_Size").ToString)
            nWakUkbn = Val(.Rows(iRow).Item("WakuKbn").ToString)

            nGyoban = Val(.Rows(iRow).Item("Gyo").ToString)

            If nFontSize = 0.0! Then
                nFontSize = 14.0!
            End If

        End With


        For h = 0 To nr - 1
            For v = 0 To nc - 1
                For i = 0 To nWk_Pnt - 1
                    lab1 = New DataDynamics.ActiveReports.TextBox
                    lab1.Name = ARControlName_Get(nGyoban, h, v, i)
                    lab1.Top = CmToInch(((nRy * h) + nWS_Top) / 10)
                    lab1.Left = CmToInch(((nRx * v) + nWS_Left + (nRp_Kan * i)) / 10)

                    lab1.Height = CmToInch(nWS_Height / 10)
                    lab1.Width = CmToInch(nWS_Width / 10)
                    lab1.Font = New Drawing.Font(strFont, nFontSize)        'フォントの特徴制御必要
                    lab1.WordWrap = True
                    lab1.CanGrow = False
                    lab1.CanShrink = False
                    Try
                        Me.Detail.Controls.Add(lab1)
                    Catch e As Exception
                        MsgBox(e.Message)
                    End Try
                Next
            Next
        Next

    End Sub
    ''' <summary>
    ''' Creates a single wrapping text box named for slot (0,0,0) at the item's frame position,
    ''' without any grid or repeat handling.
    ''' </summary>
    Private Sub Create_MojiRetuWakuOld(ByVal iRow As Integer)

        Dim nGyoban As Integer
        Dim D_Syo As Double
        Dim D_Kai As Double
        Dim D_Tuki As Double

        Dim c As Integer
        Dim nCode As Integer
        Dim nKMCiont As Integer

        Dim lab1 As DataDynamics.ActiveReports.TextBox
        Dim nWk_Pnt As Integer
        Dim nWakUkbn As Integer
        Dim nWS_Top As Single                 '枠位置
        Dim nWS_Left As Single
        Dim nWS_Height As Single
        Dim nWS_Width As Single
        Dim dWork As Single
        Dim strFont As String
        Dim nFontSize As Single
        With gPaiderDS.PAIDYOSIMEISAI

            nCode = Val(.Rows(iRow).Item("I_Code").ToString)  '項目コード
            nWS_Top = Val(.Rows(iRow).Item("Ws_Top").ToString)  '枠位置
            nWS_Left = Val(.Rows(iRow).Item("Ws_Left").ToString)
            nWS_Height = Val(.Rows(iRow).Item("Ws_Height").ToString)
            nWS_Width = Val(.Rows(iRow).Item("Ws_Width").ToString)

            strFont = .Rows(iRow).Item("Fn_Name").ToString
            nFontSize = Val(.Rows(iRow).Item("Fn_Size").ToString)
            nWakUkbn = Val(.Rows(iRow).Item("WakuKbn").ToString)
            nGyoban = Val(.Rows(iRow).Item("Gyo").ToString)
            If nFontSize = 0.0! Then
                nFontSize = 14.0!
            End If
        End With


        lab1 = New DataDynamics.ActiveReports.TextBox
        lab1.Name = ARControlName_Get(nGyoban, 0, 0, 0)
        lab1.Top = CmToInch(nWS_Top / 10)
        lab1.Left = CmToInch(nWS_Left / 10)

        lab1.Height = CmToInch(nWS_Height / 10)
        lab1.Width = CmToInch(nWS_Width / 10)
        lab1.Font = New Drawing.Font(strFont, nFontSize)        'フォントの特徴制御必要
        lab1.WordWrap = True
        lab1.CanGrow = False
        lab1.CanShrink = False

        Try
            Me.Detail.Controls.Add(lab1)
        Catch e As Exception
            MsgBox(e.Message)
        End Try

    End Sub

    Private Sub Create_KeisenFlgWaku(ByVal iRow As Integer)

    End Sub

    ''' <summary>
    ''' Builds the hidden marker shapes for kinds 3, 4 and 5, one per box and grid slot, named in
    ''' the same way as the text boxes so that Mark_Print can find them.
    ''' </summary>
    Private Sub Create_KeisenSyuseiWaku(ByVal iRow As Integer)
        Dim nHei As DataDynamics.ActiveReports.Shape
        Dim nr As Integer
        Dim nc As Integer
        Dim D_Syo As Double
        Dim D_Kai As Double
        Dim D_Tuki As Double
        Dim i As Integer
        Dim nGyoban As Integer
        Dim r As Integer
        Dim c As Integer
        Dim nwk_Pnt As Integer
        Dim nWk_Left As Single
        Dim nWk_Top As Single
        Dim nHeight As Single
        Dim nWidth As Single
        Dim nRp_Kan As Single
        Dim nKouban As Integer
        Dim nWaKuD As Integer
        Dim nRy As Single
        Dim nRx As Single
        Dim nMaruColor As Color

        With gPaiderDS.PAIDYOSIMEISAI

            '予備２（明細部）の表示行／行／列の設定
            If Val(.Rows(iRow).Item("YosiLayoutKbn").ToString) = 2 Then
                nr = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mei_Gyo").ToString)   '行
                If nr <> 0 Then
                    nRy = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mh_TatKan").ToString)    '縦間隔
                Else
                    nr = 1
                    nRy = 0
                End If

                nc = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mei_Ret").ToString)   '列
                If nc <> 0 Then
                    nRx = Val(gPaiderDS.PAIDYOSIHEAD.Rows(0).Item("Mh_YokKan").ToString)    '横間隔
                Else
                    nc = 1
                    nRx = 0
                End If

            Else
                nr = 1
                nc = 1
            End If

            For r = 0 To nr - 1
                For c = 0 To nc - 1
                    nwk_Pnt = Val(.Rows(iRow).Item("Rp_Kaisu").ToString)  ' 文字表示枠数
                    If nwk_Pnt = 0 Then
                        nwk_Pnt = 1
                    End If
                    nKouban = Val(.Rows(iRow).Item("I_Code").ToString) 'データバインディング()用項目コード取得

                    nWk_Top = Val(.Rows(iRow).Item("Ws_Top").ToString)  '枠位置
                    nWk_Left = Val(.Rows(iRow).Item("Ws_Left").ToString)
                    nHeight = Val(.Rows(iRow).Item("Ws_Height").ToString) '□枠の高さ
                    nWidth = Val(.Rows(iRow).Item("Ws_Width").ToString)   '□枠の幅
                    nRp_Kan = Val(.Rows(iRow).Item("Rp_Kan").ToString)    '□枠の間隔
                    nWaKuD = Val(.Rows(iRow).Item("WakuKbn").ToString)
                    nGyoban = Val(.Rows(iRow).Item("Gyo").ToString)
                    For i = 0 To nwk_Pnt - 1
                        nHei = New DataDynamics.ActiveReports.Shape
                        'グループヘッダの数だけ繰り返す

                        nHei.Name = ARControlName_Get(nGyoban, r, c, i)  'データバインディングで文字の設定に必要

                        nHei.Top = CmToInch(((nRy * r) + nWk_Top) / 10)
                        nHei.Left = CmToInch(((nRx * c) + nWk_Left + (nRp_Kan * i)) / 10)

                        nHei.Height = CmToInch(nHeight / 10)
                        nHei.Width = CmToInch(nWidth / 10)
                        Select Case nWaKuD
                            ' Kind 5 becomes an ellipse filled with nMaruColor, which keeps its
                            ' default Color value here; the other kinds get a black fill.
                            Case 5      ' ○枠    
                                nHei.Style = DataDynamics.ActiveReports.ShapeType.Ellipse
                                nHei.BackColor = nMaruColor
                            Case Else
                                nHei.BackColor = Color.Black
                        End Select
                        ' Shapes start hidden, and only Mark_Print makes them visible.
                        nHei.Visible = False

                        Try
                            Me.Detail.Controls.Add(nHei)
                        Catch e As Exception
                            MsgBox(e.Message)
                        End Try
                    Next
                Next
            Next

        End With

    End Sub

    Private Function ARControlName_Get(ByVal nGyoban As Integer, ByVal nr As Integer, _
                                        ByVal nc As Integer, ByVal i As Integer)
        'nGyoban:行番号,nr:検索行,nc:検索列,i:同一検索行,列内に複数文字が有るか

        Dim nName As Integer
        Dim strName As String

        ' Example: Gyo 3, row 2, column 1, box 4 give 300000+2000+100+5 = 302105, or "PAID302105".
        ' Names stay distinct only while the box index is below 99, the column below 10 and the
        ' row below 100. Trim removes the leading space that Str adds to positive numbers.
        nName = nGyoban * 100000 + nr * 1000 + nc * 100 + i + 1
        strName = "PAID" + Trim(Str(nName))
        Return strName

    End Function


    ''' <summary>
    ''' Returns the text for one item. PAIDKOMOKU Rows(0), loaded by HeaderPrintOut, names the
    ''' source table and field, and the current send keys or iRow select the row. Any lookup failure
    ''' gives Nothing.
    ''' </summary>
    Private Function MojiretuGet(ByVal iRow As Integer, ByVal nKouban As Integer) As Object


        Dim sTable As String                    '参照するテーブル名リファレンス用
        sTable = gPaiderDS.Tables("PAIDKOMOKU").Rows(0).Item("Tables").ToString
        Dim sField As String                    'フィールド名
        sField = gPaiderDS.Tables("PAIDKOMOKU").Rows(0).Item("Field").ToString
        Dim rcStr As String                     'レコード値リファレンス用
        rcStr = Nothing
        Dim dr As System.Data.DataRow           '参照するテーブルのデータロー
        Dim meisaiDr As System.Data.DataRow     '送信明細テーブルのデータロー
        Dim nKensu As Integer
        Select Case sTable
            Case "PAIDSENDHEAD"
                dr = gPaiderDS.PAIDSENDHEAD.FindBySndBanSndKaisuTuBan(nSndBan, nSndKaisu, nTuban)
                Try
                    ' A missing header row or a DBNull field raises an error here, which the Catch
                    ' turns into Nothing.
                    rcStr = dr(sField)
                Catch e As Exception
                    MojiretuGet = Nothing
                    Exit Function
                End Try

            Case "PAIDSENDMEISAI"
                With gPaiderDS.PAIDSENDMEISAI
                    Try
                        rcStr = .Rows(iRow).Item(sField).ToString
                    Catch e As Exception
                        MojiretuGet = Nothing
                        Exit Function
                    End Try

                End With
            Case "PAIDJISYA"
                Dim Dr1 As PaiderNewDataSet.PAIDJISYADataTable

                Dr1 = gPaiderDS.PAIDJISYA
                Try
                    rcStr = Dr1.Rows(0).Item(sField).ToString
                Catch e As Exception
                    MojiretuGet = Nothing
                    Exit Function
                Finally
                    ' Finally runs on the failure path as well, just before Exit Function.
                    ' MojiretBunkai may rewrite the company value for the phone-number item codes.
                    Call MojiretBunkai(nKouban, rcStr)          '分解処理
                End Try

            Case "PAIDMEISAI"
                '追加　合計、他明細金額の印字
                '他明細の読込み（他明細金額印字の為）
                Dim DrR As PaiderNewDataSet.PAIDMEISAIDataTable    '明細用テーブルロー
                Dim daMeisai As New PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter
                DrR = gPaiderDS.PAIDMEISAI
                ' 特定の行まで読込む Add //090617
                Dim nGyo As Integer
                nGyo = PaidFuriMeisaiForm.FuriMeisaiGyoGet(iRow, sField, rcStr)
                ' For an Integer, comparing with Nothing means comparing with 0. When
                ' FuriMeisaiGyoGet returns 0, the value comes from the first PAIDMEISAI row that
                ' matches the send row's four keys.
                If nGyo = Nothing Then
                    '同一送信明細の全ての明細を取得
                    meisaiDr = gPaiderDS.PAIDSENDMEISAI.Rows(iRow)
                    Dim nFCiont As Integer
                    If gPaiderDS.Tables.Contains("PAIDMEISAI") = True Then                  '同一キーがあるかの判定
                        gPaiderDS.Tables("PAIDMEISAI").Clear()                                     '有る場合、クリア
                    End If
                    nKensu = daMeisai.FillBySameMeisai(DrR, _
                                                        meisaiDr("SndBan"), _
                                                        meisaiDr("SndKaisu"), _
                                                        meisaiDr("TuBan"), _
                                                        meisaiDr("TuGyo"))
                    ' When no matching detail row exists, the result is Nothing, which printing
                    ' shows as blanks.
                    If nKensu = 0 Then Return (Nothing)             ' 2007/02/15
                    Try
                        rcStr = gPaiderDS.PAIDMEISAI.Rows(0).Item(sField).ToString
                    Catch e As Exception
                        MojiretuGet = Nothing
                        Exit Function
                    End Try
                End If

            Case "CULC"  '計算ステータスによる各値の処理
                rcStr = CulcValueGet(sField, iRow)


            Case Else
                Return (Nothing)

        End Select
        Return (rcStr)

    End Function

    ''' <summary>
    ''' Mirrors MojiretuGet for marker items, with no PAIDMEISAI source. For WakuKbn 4 on a resend,
    ''' it also returns the previous send's value of the same field through dStr.
    ''' </summary>
    Private Function MarkMojiretuGet(ByVal iRow As Integer, ByVal nKouban As Integer, ByVal nWaKubun As Integer, ByRef dStr As String) As Object

        Dim sTable As String                    '参照するテーブル名リファレンス用
        sTable = gPaiderDS.Tables("PAIDKOMOKU").Rows(0).Item("Tables").ToString
        Dim sField As String                    'フィールド名
        sField = gPaiderDS.Tables("PAIDKOMOKU").Rows(0).Item("Field").ToString
        Dim rcStr As String                     'レコード値リファレンス用
        rcStr = Nothing
        Dim dr As System.Data.DataRow           '参照するテーブルのデータロー
        Dim meisaiDr As System.Data.DataRow     '送信明細テーブルのデータロー

        Select Case sTable
            Case "PAIDSENDHEAD"
                dr = gPaiderDS.PAIDSENDHEAD.FindBySndBanSndKaisuTuBan(nSndBan, nSndKaisu, nTuban)
                Try
                    rcStr = dr(sField)
                Catch e As Exception
                    MarkMojiretuGet = Nothing
                    Exit Function
                Finally
                    ' Finally runs even after a failed lookup, so dStr is filled whenever the mark
                    ' kind and send count call for it.
                    If nWaKubun = 4 And nSndKaisu > 1 Then
                        dStr = GetZenkaiSndHead(sField)
                    End If
                End Try

            Case "PAIDSENDMEISAI"
                With gPaiderDS.PAIDSENDMEISAI
                    Try
                        rcStr = .Rows(iRow).Item(sField).ToString
                    Catch e As Exception
                        MarkMojiretuGet = Nothing
                        Exit Function
                    Finally
                        Dim nTuGyo As Integer
                        ' TuGyo picks the matching row of the previous send; iRow is already known
                        ' to be in range from the caller's check.
                        nTuGyo = Val(.Rows(iRow).Item("TuGyo").ToString)
                        If nWaKubun = 4 And nSndKaisu > 1 Then
                            dStr = GetZenkaiSndMeisai(sField, nTuGyo)
                        End If
                    End Try
                End With
            Case "PAIDJISYA"
                Dim Dr1 As PaiderNewDataSet.PAIDJISYADataTable

                Dr1 = gPaiderDS.PAIDJISYA
                Try
                    rcStr = Dr1.Rows(0).Item(sField).ToString
                Catch e As Exception
                    MarkMojiretuGet = Nothing
                    Exit Function
                End Try
            Case "CULC"  '計算ステータスによる各値の処理
                rcStr = CulcValueGet(sField, iRow)


            Case Else
                Return (Nothing)

        End Select

        Return (rcStr)

    End Function

    ''' <summary>
    ''' Only item codes 1071, 1072 and 1073 are passed to TelBunkai, with part numbers 1 to 3; other
    ''' codes leave the string unchanged.
    ''' </summary>
    Private Sub MojiretBunkai(ByVal nKouban As Integer, ByRef sStr As String)

        Select Case nKouban

            Case 1071       'TEL1
                TelBunkai(1, sStr)
            Case 1072       'TEL2
                TelBunkai(2, sStr)
            Case 1073       'TEL3
                TelBunkai(3, sStr)
        End Select

    End Sub

    Private Sub DetailClear()

        Dim obj As Object
        Dim f As Integer
        For f = 0 To Me.Detail.Controls.Count - 1
            obj = Detail.Controls.Item(f)
            Try
                ' Late-bound setting of Text fails on controls without a Text member, such as
                ' shapes; those controls are hidden instead.
                obj.Text = Nothing
            Catch e As Exception
                obj.Visible = False
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Reads one field from the header of the previous send count (SndKaisu - 1) into a separate
    ''' dataset, so gPaiderDS is left untouched. No row or a DBNull field gives Nothing.
    ''' </summary>
    Private Function GetZenkaiSndHead(ByVal sField As String) As Object
        '前回送信したHEADレコードの取得
        Dim dRet As String = Nothing
        Dim nC As Integer
        Dim daSndHead As New PaiderNewDataSetTableAdapters.PAIDSENDHEADTableAdapter
        Dim paSndHead As New PaiderNewDataSet
        nC = daSndHead.FillByOne(paSndHead.PAIDSENDHEAD, nSndBan, nSndKaisu - 1, nTuban)
        If nC <> 0 Then
            If Not Convert.IsDBNull(paSndHead.PAIDSENDHEAD.Rows(0).Item(sField)) Then
                dRet = paSndHead.PAIDSENDHEAD.Rows(0).Item(sField)
            Else
                dRet = Nothing
            End If
        End If

        Return dRet

    End Function

    ''' <summary>
    ''' Same as GetZenkaiSndHead, but reads the previous send's detail row with the same TuGyo.
    ''' </summary>
    Private Function GetZenkaiSndMeisai(ByVal sField As String, ByVal nTuGyo As Integer) As Object
        '前回送信したMEISAIレコードの取得
        Dim dRet As String = Nothing
        Dim nC As Integer
        Dim daSndMeisai As New PaiderNewDataSetTableAdapters.PAIDSENDMEISAITableAdapter
        Dim paSndMeisai As New PaiderNewDataSet
        nC = daSndMeisai.FillByOne(paSndMeisai.PAIDSENDMEISAI, nSndBan, nSndKaisu - 1, nTuban, nTuGyo)
        If nC <> 0 Then
            If Not Convert.IsDBNull(paSndMeisai.PAIDSENDMEISAI.Rows(0).Item(sField)) Then
                dRet = paSndMeisai.PAIDSENDMEISAI.Rows(0).Item(sField)
            Else
                dRet = Nothing
            End If
        End If

        Return dRet

    End Function

    ''' <summary>
    ''' Returns a string of nMojiCnt "0"/"1" characters, where "1" marks a position at which the
    ''' padded current and previous values differ. Both values are padded the same way so that their
    ''' characters line up.
    ''' </summary>
    Private Function SyuseiMark(ByVal sStr As String, ByVal dStr As String, ByVal nMojiCnt As Integer, ByVal nAllign As Integer) As Object
        'sStr      :送信明細レコードより取得の戻り元
        'dStr      :一回前の送信ヘッダより取得の戻り元
        'nMojiCnt  :枠数
        'nAllign   :頭詰め=2
        Dim nRx As Integer

        Dim strSpase As String = Space(nMojiCnt)

        'sStrの位置補正
        If nAllign = 2 Then     '前揃え
            If sStr.Length < nMojiCnt Then
                sStr = Mid(strSpase, 1, nMojiCnt - sStr.Length) + sStr
            End If
            If dStr.Length < nMojiCnt Then
                dStr = Mid(strSpase, 1, nMojiCnt - dStr.Length) + dStr
            End If
        Else
            If sStr.Length < nMojiCnt Then
                sStr = sStr + Mid(strSpase, 1, nMojiCnt - sStr.Length)
            End If
            If dStr.Length < nMojiCnt Then
                dStr = dStr + Mid(strSpase, 1, nMojiCnt - dStr.Length)
            End If
        End If


        For nRx = 0 To nMojiCnt - 1
            ' The Mid$ statement overwrites characters in place; this first turns the padding
            ' buffer into all "0".
            Mid$(strSpase, nRx + 1, 1) = "0"
        Next

        For nRx = 0 To nMojiCnt - 1
            If sStr(nRx) <> dStr(nRx) Then
                Mid$(strSpase, nRx + 1, 1) = "1"
            End If
        Next

        Return strSpase

    End Function


    ''' <summary>
    ''' Supplies the computed values for CULC items. Page numbers and subtotals come from nPage and
    ''' arSyokei, and the flag fields return "1" only when the row's code matches.
    ''' </summary>
    Private Function CulcValueGet(ByVal sField As String, ByVal iRow As Integer) As Object
        Dim dRtn As String = Nothing
        Dim stSy As _stSyoKei

        '# 2007/01/23 緊急改修    #
        stSy = DirectCast(arSyokei.Item(nPage), _stSyoKei)

        With gPaiderDS.PAIDSENDMEISAI

            Select Case sField
                Case "GOKEI_PAGE"                          '計頁計
                    '# 2007/01/23 緊急改修　総件数より初期にセット済 #
                    dRtn = nMaxPage.ToString
                Case "NOW_PAGE"                            '使用頁  ' Updated 2007/02/13
                    '# 2007/01/22 緊急改修     現在頁は操作しているページを表示する    #

                    dRtn = (nPage + 1).ToString
                Case "S_FURIKEN"
                    dRtn = stSy.nKei.ToString
                Case "S_FURIKIN"
                    dRtn = stSy.nFuriKin.ToString

                Case "YOKIN_FUTU"                          '普通
                    If Val(.Rows(iRow).Item("YCode").ToString) = 1 Then
                        dRtn = "1"
                    End If
                Case "YOKIN_TOZA"                          '当座
                    If Val(.Rows(iRow).Item("YCode").ToString) = 2 Then
                        dRtn = "1"
                    End If
                Case "YOKIN_TYOTIK"                        '貯蓄
                    If Val(.Rows(iRow).Item("YCode").ToString) = 3 Then
                        dRtn = "1"
                    End If
                Case "YOKIN_OTHER"                         'その他
                    ' "1" for any YCode other than 1, 2 or 3, including a blank code, which Val
                    ' reads as 0.
                    If Val(.Rows(iRow).Item("YCode").ToString) <> 1 And _
                       Val(.Rows(iRow).Item("YCode").ToString) <> 2 And _
                       Val(.Rows(iRow).Item("YCode").ToString) <> 3 Then
                        dRtn = "1"
                    End If
                Case "SYUBET_DOKO"                          '銀行同行扱
                    If Val(.Rows(iRow).Item("KCode").ToString) = 1 Then
                        dRtn = "1"
                    End If
                Case "SYUBET_BANK"                          '銀行その他扱
                    If Val(.Rows(iRow).Item("KCode").ToString) = 2 Then
                        dRtn = "1"
                    End If
                Case "SYUBET_SINKIN"                        '信用金庫
                    If Val(.Rows(iRow).Item("KCode").ToString) = 3 Then
                        dRtn = "1"
                    End If
                Case "SYUBET_SINSO"                         '信用組合
                    If Val(.Rows(iRow).Item("KCode").ToString) = 4 Then
                        dRtn = "1"
                    End If
                Case "SYUBET_NOKYO"                         '農協
                    If Val(.Rows(iRow).Item("KCode").ToString) = 5 Then
                        dRtn = "1"
                    End If
                Case "SYUBET_OTHER"                         'その他
                    ' Only KCode 6 matches here, so codes outside 1 to 6 set none of the SYUBET
                    ' flags.
                    If Val(.Rows(iRow).Item("KCode").ToString) = 6 Then
                        dRtn = "1"
                    End If
                Case "FHOHO_DENSIN"                         '振込方法の電信扱
                    ' Always "1", so this mark is shown on every row.
                    dRtn = "1"
                Case Else
                    ' Unknown field names give Nothing, which the print routines turn into blanks
                    ' or hidden marks.
                    Return (Nothing)
            End Select
        End With
        Return dRtn

    End Function

    ''' <summary>
    ''' Builds arSyokei, which holds the row count and FuriKin total for each page. It must run
    ''' after nMeisaiCnt is set and while PAIDSENDMEISAI holds the rows being printed. An empty table
    ''' leaves arSyokei empty.
    ''' </summary>
    Private Sub SyokeiSet()
        Dim nCnt As Integer                         '総数カウンタ
        Dim nPgCnt As Integer = -1                '頁計カウンタ
        Dim stSyoKei As _stSyoKei                   '頁計の構造体
        Dim nMx As Integer

        arSyokei.Clear()

        With gPaiderDS.PAIDSENDMEISAI
            nMx = .Rows.Count
            For nCnt = 0 To nMx - 1
                ' A new entry starts at every nMeisaiCnt-th row. Example: 25 rows at 10 per page
                ' start entries at rows 0, 10 and 20, and the last entry ends with nKei 5.
                If nCnt Mod nMeisaiCnt = 0 Then
                    With stSyoKei
                        .nKei = 0
                        .nFuriKin = 0
                    End With
                    arSyokei.Add(stSyoKei)
                    nPgCnt += 1
                End If
                ' _stSyoKei is a value type, so the entry is copied out, updated and stored back;
                ' changing the copy alone would not change arSyokei.
                stSyoKei = DirectCast(arSyokei.Item(nPgCnt), _stSyoKei)
                With stSyoKei
                    .nFuriKin = .nFuriKin + Val(gPaiderDS.PAIDSENDMEISAI.Rows(nCnt).Item("FuriKin").ToString)
                    .nKei = .nKei + 1
                End With
                arSyokei.Item(nPgCnt) = stSyoKei
            Next
        End With
    End Sub

    ''' <summary>
    ''' Copies every current send row into gSavePaiderDS and empties the live table, so that only
    ''' one header group's rows are loaded at a time.
    ''' </summary>
    Private Sub SendMeisaiSave()

        Dim nWk_Top As Integer
        For nWk_Top = 0 To gPaiderDS.PAIDSENDMEISAI.Rows.Count - 1
            Dim bSndData As System.Data.DataRow
            bSndData = gPaiderDS.PAIDSENDMEISAI.Rows(nWk_Top)
            gSavePaiderDS.PAIDSENDMEISAI.ImportRow(bSndData)
        Next
        gPaiderDS.Tables("PAIDSENDMEISAI").Clear()
    End Sub

    Private Sub SendMeisaiBack()
        '読込まれて送信済みになった明細を元に戻す
        gPaiderDS.Tables("PAIDSENDMEISAI").Clear()
        Dim nWk_Top As Integer
        For nWk_Top = 0 To gSavePaiderDS.PAIDSENDMEISAI.Rows.Count - 1
            Dim bSndData As System.Data.DataRow
            bSndData = gSavePaiderDS.PAIDSENDMEISAI.Rows(nWk_Top)
            gPaiderDS.PAIDSENDMEISAI.ImportRow(bSndData)
        Next
    End Sub

    ''' <summary>
    ''' Records each header's keys in table order; Add stores a boxed copy of strSndHead, so reusing
    ''' the field for the next header does not change earlier entries.
    ''' </summary>
    Private Sub SendHeadARSet()
        Dim iCnt As Integer                         '総数カウンタ
        arSndHead.Clear()

        With gPaiderDS.PAIDSENDHEAD

            For iCnt = 0 To .Rows.Count - 1
                Dim drSndHead As System.Data.DataRow
                drSndHead = gPaiderDS.PAIDSENDHEAD.Rows(iCnt)
                strSndHead.SndBan = drSndHead("SndBan")
                strSndHead.SndKaisu = drSndHead("SndKaisu")
                strSndHead.SndDay = CDate(drSndHead("SndDay"))
                strSndHead.TuBan = drSndHead("TuBan")
                arSndHead.Add(strSndHead)
                drSndHead = Nothing
            Next
        End With

    End Sub

    ''' <summary>
    ''' Adds to the live table every saved row whose SndBan, SndKaisu and TuBan match header ix,
    ''' keeping their saved order. The caller must clear the table first.
    ''' </summary>
    Private Sub SendMeisaiRead(ByVal ix As Integer)

        Dim iCnt As Integer
        strSndHead = DirectCast(arSndHead.Item(ix), _stSndHead)

        For iCnt = 0 To gSavePaiderDS.PAIDSENDMEISAI.Rows.Count - 1
            Dim drSndMeisai As System.Data.DataRow
            drSndMeisai = gSavePaiderDS.PAIDSENDMEISAI.Rows(iCnt)
            If strSndHead.SndBan = drSndMeisai("SndBan") And _
            strSndHead.SndKaisu = drSndMeisai("SndKaisu") And _
            strSndHead.TuBan = drSndMeisai("TuBan") Then
                Dim bSndData As System.Data.DataRow
                bSndData = gSavePaiderDS.PAIDSENDMEISAI.Rows(iCnt)
                gPaiderDS.PAIDSENDMEISAI.ImportRow(bSndData)
            End If

            drSndMeisai = Nothing
        Next

    End Sub
    Private Sub PrintArayRead()
        gPaiderDS.Tables("PAIDSENDMEISAI").Clear()
        ' A Static local in an instance method keeps its value between calls on this report
        ' instance, so each call moves on to the next header.
        Static Static_ix As Integer              '読込みカウンタ

        If Static_ix < arSndHead.Count Then
            Call SendMeisaiRead(Static_ix)
            Static_ix += 1
            ' Page subtotals are rebuilt for the newly loaded group, so arSyokei indexes follow
            ' that group's nPage.
            Call SyokeiSet()
        End If
    End Sub

    ''' <summary>
    ''' The pages that the rows PAIDSENDMEISAI holds now take, rounded up. Example: 25 rows at 10
    ''' per page give 3 pages, and 20 rows give 2.
    ''' </summary>
    Private Function GroupMaxPage() As Integer
        Dim nRows As Integer = gPaiderDS.PAIDSENDMEISAI.Rows.Count
        ' nMeisaiCnt is at least 1 here, because ReportStart raises a zero value before any call.
        If (nRows Mod nMeisaiCnt) = 0 Then
            Return nRows \ nMeisaiCnt
        End If
        Return nRows \ nMeisaiCnt + 1
    End Function

End Class
