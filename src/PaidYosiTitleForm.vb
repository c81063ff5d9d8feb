' Shows the rows of the PAIDYOSIHEAD table in a FarPoint Spread grid, filling each row's bank and
' branch names from the PAIDTORI, bank and branch tables. Every Activated or VisibleChanged event
' reapplies the grid styles and reloads the grid through Gamen_Disp. New and double-click put a
' code in nHeadBan, hide this form and open PaidYosiMeisaiForm modally. Delete first checks
' PAIDSENDHEAD for the code, then removes the header and detail rows and reloads. SelectionChanged
' saves the selected ranges and the top visible row, and Gamen_Disp restores them after each
' reload, clamped to the new row count.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports FarPoint.Win.Spread
Imports System.Drawing

Public Class PaidYosiTitleForm
#Region "定数の定義"
    ''' <summary>
    ''' Grid column indexes, from BAN = 0 to TONAME = 6. Gamen_Disp writes columns 0 and 3 to 6 by
    ''' literal index, so these values must stay in step with those literals.
    ''' </summary>
    Private Enum ENUM_MEISAI
        BAN = 0
        BK_NAME
        BL_NAME
        YOSINAME
        SBNAME
        BTNAME
        TONAME
    End Enum
#End Region
#Region "フィールド"
    ''' <summary>
    ''' Code of the header handed to PaidYosiMeisaiForm: the double-clicked row's column 0 value, or
    ''' 0 from the New button.
    ''' </summary>
    Public nHeadBan As Integer
    Public nHeadKbn As Integer
    ''' <summary>
    ''' Top visible row captured on each selection change; Gamen_Disp scrolls back to it so a reload
    ''' does not jump to the top.
    ''' </summary>
    Private nTopRow As Integer
    ''' <summary>
    ''' Shared between SelectionChanged and the delete handler; Gamen_Disp declares its own local cr
    ''' instead of using this one.
    ''' </summary>
    Private cr As FarPoint.Win.Spread.Model.CellRange
    ''' <summary>
    ''' CellRange objects from the most recent selection, cleared and refilled on every
    ''' SelectionChanged and reapplied after each reload.
    ''' </summary>
    Private selModel As New ArrayList
#End Region
#Region "フォームイベント処理"
    ''' <summary>
    ''' 画面アクティブ時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PaidYosiTitleForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.VisibleChanged
        ' Activated also fires when the modal detail form closes and this form is shown again, so
        ' the list is reloaded after every add or edit. Mono raises no Activated without a window
        ' manager, so showing the form again runs it too.
        Call PaidHead_Style(FpSpread1, FpSpread1_Sheet1)
        ' Sets the four-digit format on column 0 before Gamen_Disp writes the code values into it.
        Call Head_Style()
        Call Gamen_Disp()
    End Sub

    ''' <summary>
    ''' 画面ロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PaidYosiTitleForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '行数の初期化
        FpSpread1_Sheet1.RowCount = 0
        ' Delete stays disabled until SelectionChanged fires; Gamen_Disp disables it again when
        ' the table is empty.
        ButtonDelete.Enabled = False

    End Sub

#End Region

#Region "スプレッドイベント処理"
    ''' <summary>
    ''' 選択解除時に退避
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FpSpread1_SelectionChanged(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SelectionChangedEventArgs) Handles FpSpread1.SelectionChanged
        Dim nRowCnt As Integer
        Dim NowRow As Integer
        nTopRow = FpSpread1.GetViewportTopRow(0)

        '選択範囲がクリアされるので(Activateイベントでクリア?)
        selModel.Clear()

        ' A sheet can hold several separate ranges; for example, Ctrl-selecting rows 2 and 5 gives
        ' a count of 2, and both ranges are stored.
        nRowCnt = e.View.Sheets(0).SelectionCount
        For NowRow = 0 To nRowCnt - 1
            cr = e.View.Sheets(0).GetSelection(NowRow)
            selModel.Add(cr)
        Next NowRow

        ButtonDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' 明細ダブルクリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FpSpread1_CellDoubleClick(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.CellClickEventArgs) Handles FpSpread1.CellDoubleClick
        ' Double-clicks on the column header are ignored, so e.Row is always a data row below.
        If e.ColumnHeader Then Exit Sub
        nHeadBan = FpSpread1_Sheet1.Cells(e.Row, ENUM_MEISAI.BAN).Value
        Me.Visible = False
        ' ShowDialog blocks until the detail form closes. Setting Visible back to True raises
        ' VisibleChanged, which reloads the list.
        My.Forms.PaidYosiMeisaiForm.ShowDialog()
        Me.Visible = True
    End Sub

#End Region

#Region "ボタンクリック時処理"
    ''' <summary>
    ''' 新規ボタン押下時アクション
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' Unlike the double-click path, no row code is passed, so the detail form receives 0 in
        ' nHeadBan.
        nHeadBan = 0
        Me.Visible = False
        My.Forms.PaidYosiMeisaiForm.ShowDialog()
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' 削除ボタン押下時アクション
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim Ret As Integer
        Dim i As Integer
        Dim nRowIndex As Integer

        '------------------------------------------------------------------------
        '専用ＤＡの作成
        '------------------------------------------------------------------------
        Dim adptPAIDSENDHEAD As New PaiderNewDataSetTableAdapters.PAIDSENDHEADTableAdapter
        Dim adptPAIDYOSIHEAD As New PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter
        Dim adptPAIDYOSIMEI As New PaiderNewDataSetTableAdapters.PAIDYOSIMEISAITableAdapter

        Dim ret2
        ' Any answer other than OK leaves the data untouched.
        ret2 = MsgBox("削除しますか？", MsgBoxStyle.OkCancel)
        If ret2 <> vbOK Then
            Exit Sub
        End If
        Dim ds As New PaiderNewDataSet

        '------------------------------------------------------------------------
        '指定された振込用紙が使用されているかを判断
        '------------------------------------------------------------------------
        cr = FpSpread1.ActiveSheet.GetSelection(0)
        ' Only the top row of the first selected range is deleted. A row index past the end is
        ' pulled back by one; with RowCount 5 and cr.Row 5, row 4 is used.
        nRowIndex = cr.Row
        If nRowIndex >= FpSpread1.ActiveSheet.RowCount Then
            nRowIndex = nRowIndex - 1
        End If

        i = FpSpread1_Sheet1.Cells(nRowIndex, ENUM_MEISAI.BAN).Value
        ' FillByYosiCode returns the number of rows it filled. Any PAIDSENDHEAD row with this code
        ' blocks the delete.
        Ret = adptPAIDSENDHEAD.FillByYosiCode(ds.PAIDSENDHEAD, i)
        If Ret <> 0 Then
            MsgBox("削除対象の用紙は既に使用されています。")
            Exit Sub
        End If

        Try
            ' A thrown exception sets Ret to -1, and the check in Finally reads that value.
            Ret = adptPAIDYOSIHEAD.DeleteQuery(i)
        Catch ex As Exception
            Ret = -1
            MsgBox(ex.Message)
        Finally
            '------------------------------------------------------------------------
            'トリガーを設定している為、明細テーブルからのレコード削除は必要ない
            '------------------------------------------------------------------------
            Try
                ' This runs in Finally, but the detail delete is skipped when the header
                ' delete threw.
                If Ret >= 0 Then
                    ' Detail rows are removed with the same code i that was used for the header
                    ' delete.
                    Ret = adptPAIDYOSIMEI.DeleteQuery(i)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' The grid is reloaded whether the delete succeeded or failed. selModel still holds
            ' the old selection, and Gamen_Disp clamps it to the smaller row count.
            Call PaidHead_Style(FpSpread1, FpSpread1_Sheet1)
            Call Head_Style()
            Call Gamen_Disp()
        End Try

    End Sub

    ''' <summary>
    ''' メニューボタン押下時アクション
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMenu.Click
        Me.Close()
    End Sub

#End Region
#Region "内部関数"
    ''' <summary>
    '''  画面表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Gamen_Disp()
        Dim Ret As Integer
        Dim i As Integer
        Dim cr As FarPoint.Win.Spread.Model.CellRange
        Dim nRowIndex As Integer
        Dim nRowCnt As Integer
        '------------------------------------------------------------------------
        'データセットをクリアする
        '------------------------------------------------------------------------
        If Me.PaiderNewDataSet.Tables.Contains("PAIDYOSIHEAD") Then _
            PaiderNewDataSet.Tables.Item("PAIDYOSIHEAD").Clear()

        '------------------------------------------------------------------------------
        '明細の読込み 
        '------------------------------------------------------------------------------
        Ret = PAIDYOSIHEADTableAdapter.Fill(PaiderNewDataSet.PAIDYOSIHEAD)


        '------------------------------------------------------------------------
        ' 行数を設定する
        '------------------------------------------------------------------------
        nRowCnt = PaiderNewDataSet.PAIDYOSIHEAD.Rows.Count
        ' Setting the row count before the zero check means an empty table leaves an empty grid
        ' with no stale rows.
        FpSpread1_Sheet1.RowCount = nRowCnt
        ' Fill returns the number of rows loaded. Zero disables Delete and skips the selection
        ' restore.
        If Ret = 0 Then
            ButtonDelete.Enabled = False
            Exit Sub
        End If
        For i = 0 To nRowCnt - 1
            With PaiderNewDataSet.PAIDYOSIHEAD
                FpSpread1.ActiveSheet.Cells(i, 0).Value = .Rows(i)("Code")
                ' Columns 1 and 2 come from TorihikiBank_Set, which runs its own PAIDTORI, bank
                ' and branch lookups for every row.
                Call TorihikiBank_Set(i)
                FpSpread1.ActiveSheet.Cells(i, 3).Value = .Rows(i)("YosiName")
                FpSpread1.ActiveSheet.Cells(i, 4).Value = .Rows(i)("SbName")
                FpSpread1.ActiveSheet.Cells(i, 5).Value = .Rows(i)("BtName")
                FpSpread1.ActiveSheet.Cells(i, 6).Value = .Rows(i)("ToName")
            End With
        Next i

        '削除行で小さくなった正規化されていない範囲を補正して選択する
        If selModel.Count <> 0 Then
            With FpSpread1
                ' Scrolls back to the saved top row before the saved ranges are reselected.
                .ShowRow(0, nTopRow, VerticalPosition.Top)
                For i = 0 To selModel.Count - 1
                    cr = selModel(i)
                    nRowIndex = cr.Row
                    ' Clamps a saved row that now lies past the end. If row 9 was selected and a
                    ' delete leaves 9 rows, row 8 is selected instead.
                    If nRowIndex >= .ActiveSheet.RowCount Then
                        nRowIndex = .ActiveSheet.RowCount - 1
                    End If
                    nRowCnt = cr.RowCount
                    ' Selects the full width of the sheet, keeping the saved range's original row
                    ' count.
                    .ActiveSheet.Models.Selection.SetSelection(nRowIndex, 0, nRowCnt, .ActiveSheet.ColumnCount)
                Next i

            End With
        End If

    End Sub

    ''' <summary>
    ''' 用紙コード列の表示形式をセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Head_Style()
        Dim typeZenkei As New FarPoint.Win.Spread.CellType.GeneralCellType
        ' Pads codes with leading zeros, so 12 is shown as 0012.
        typeZenkei.FormatString = "0000"

        FpSpread1_Sheet1.Columns(0).CellType = typeZenkei

    End Sub
    ''' <summary>
    ''' 取引金融機関店舗の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TorihikiBank_Set(ByVal iRow As Integer)
        Dim Ret As Integer
        Dim nBk_Code As Integer
        Dim nBL_Code As Integer
        ' A new adapter is created on every call, once per grid row.
        Dim adpTori As New PaiderNewDataSetTableAdapters.PAIDTORITableAdapter
        With PaiderNewDataSet
            '------------------------------------------------------------------------------
            'データセットをクリアする
            '------------------------------------------------------------------------------
            If .Tables.Contains("PAIDTORI") Then _
                .Tables.Item("PAIDTORI").Clear()

            '------------------------------------------------------------------------------
            'キー項目を一旦変数にセットする(後のキー変更対策)
            '------------------------------------------------------------------------------
            nBL_Code = Val(.PAIDYOSIHEAD.Rows(iRow)("TbCode").ToString)


            '------------------------------------------------------------------------------
            'データセットへデータ取得
            '------------------------------------------------------------------------------
            Ret = adpTori.FillBy(.PAIDTORI, Val(nBL_Code))

            ' FillBy's row count is read as a Boolean, so any match counts as success, and only
            ' the first PAIDTORI row is used. nBL_Code first holds TbCode and is then reused for
            ' the branch code.
            If Ret Then
                'データ取得に成功したら銀行名をセット
                '------------------------------------------------------------------------------
                '銀行マスタの読込み
                '------------------------------------------------------------------------------
                nBk_Code = Val(.PAIDTORI.Rows(0)("BK_Code").ToString)
                ' The bank name is read from row 0 of PAIDGINKO in the same dataset that is passed
                ' to GetBankInf.
                Call GetBankInf(Me.PaiderNewDataSet, nBk_Code)

                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BK_NAME).Text = .PAIDGINKO.Rows(0)("NAME")

                '------------------------------------------------------------------------------
                '支店マスタの読込み
                '------------------------------------------------------------------------------
                nBL_Code = Val(.PAIDTORI.Rows(0)("BL_Code").ToString)
                ' The branch lookup is keyed by both the bank code and the branch code taken from
                ' the PAIDTORI row.
                Call GetBLanchInf(Me.PaiderNewDataSet, nBk_Code, nBL_Code)

                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BL_NAME).Text = .PAIDSITEN.Rows(0)("NAME")
            Else
                ' With no PAIDTORI match, both name cells are cleared so text from an earlier load
                ' does not remain.
                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BK_NAME).Text = Nothing

                FpSpread1.ActiveSheet.Cells(iRow, ENUM_MEISAI.BL_NAME).Text = Nothing
            End If
        End With
    End Sub
#End Region


End Class
