' Lays out and maintains a two-sheet payment-detail grid in which Sheet1 shows each detail as a
' pair of rows and Sheet2 holds one row per detail, so Sheet1 row r maps to detail Fix(r / 2).
' Init_MasterLayoutDM sizes Sheet1 from a detail count and adds a trailing totals pair, while
' SpreadGyoTuika grows both sheets when an edit lands past the last detail. BtFDCheck undoes
' hand-typed bank or branch names from Sheet2 values, and the remaining helpers clear amount
' columns, map send entries to PAIDMEISAI rows and hand back send totals held in form fields.
Option Strict Off
Option Explicit On
Imports System.Math
Imports System.Drawing
Imports System.Text
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread
Imports FarPoint.Win
Imports GrapeCity.Win.Editors

Partial Public Class PaidFuriMeisaiForm
    Inherits System.Windows.Forms.Form

#Region "Enum Define"
    ''' <summary>
    ''' Column indexes of Sheet1; the same column index is used on both rows of a detail's pair,
    ''' with the upper row holding kana and the lower row the name in BtFDCheck.
    ''' </summary>
    Private Enum ENUM_MEISAI
        BK_NAME = 0
        K_NAME = 1
        BL_NAME = 2
        Y_NAME = 3
        KOZANO = 4
        KOZANAME = 5
        SIHAKIN = 6
        KJFURKIN = 7
        FURIKIN = 8
        SIHFURKIN = 9
        S_STATE = 10
        FG_TOUROK = 11
        FG_SAISO = 12
        FG_TORIKESI = 13
        RNO = 14
    End Enum

    ''' <summary>
    ''' Column indexes of Sheet2, one row per detail; FuriMeisaiClear also uses them as column
    ''' positions of a DataRow, so that row's column order must match this list.
    ''' </summary>
    Private Enum ENUM_MEISAI2
        KUBN = 0
        BAN = 1
        GYO = 2
        BK_CODE = 3
        BK_KANA = 4
        BK_NAME = 5
        K_CODE = 6
        K_NAME = 7
        BL_CODE = 8
        BL_KANA = 9
        BL_NAME = 10
        Y_CODE = 11
        Y_NAME = 12
        KOZANO = 13
        S_KUBUN = 14
        S_CODE = 15
        G_CODE = 16
        KOZAKANA = 17
        KOZANAME = 18
        SIHAKIN = 19
        KJFURKIN = 20
        FURIKIN = 21
        SIHFURKIN = 22
        S_STATE = 23
        FG_TOUROK = 24
        FG_SAISO = 25
        FG_TORIKESI = 26
        SNDBAN = 27
        SNDKAISU = 28
        SNDDAY = 29
        TUBAN = 30
        TUGYO = 31
        CT_UKDAY = 32
        CT_HNKAISU = 33
        CT_UKTIME = 34
        CT_UKBANGO = 35
        CT_EVIDENCE = 36
    End Enum

#End Region

#Region "Array Define"
    ''送信明細情報
    Private Structure _stSndHead
        Dim SndBan As Decimal
        Dim SndKaisu As Decimal
        Dim SndDay As Date
        Dim TuBan As Decimal
    End Structure
    ''' <summary>
    ''' Entry type of arSndMeisai; Gyo is a 1-based position in PAIDMEISAI, read by
    ''' FuriMeisaiGyoGet.
    ''' </summary>
    Private Structure _stSndMeisai
        Dim SndBan As Decimal
        Dim SndKaisu As Decimal
        Dim SndDay As Date
        Dim TuBan As Decimal
        Dim TuGyo As Decimal
        Dim Ban As Decimal
        Dim Gyo As Decimal
    End Structure
    Private Structure _stStateKei
        Dim nSihaKin As Decimal
        Dim nKjFurKin As Decimal
        Dim nFuriKin As Decimal
        Dim nSihFurKin As Decimal
        Dim nKei As Decimal
    End Structure
#End Region

    '振込み行追加処理
    Private Sub SpreadGyoTuika(ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs)

        ' datamodel stays Nothing while rows are added and is reassigned at the end, so it never
        ' points at a model mid-change.
        datamodel = Nothing
        ' A new detail starts only when the edited pair lies beyond Sheet2's rows; e.g. e.Row = 7
        ' gives detail 3, which is new while Sheet2 has 3 or fewer rows.
        If Fix(e.Row / 2) + 1 > FpSpread1_Sheet2.RowCount Then
            ' Below the limit a fresh pair is appended; at the limit the existing pair is reused
            ' and only renumbered and given its RNO.
            If FpSpread1_Sheet2.RowCount + 1 < ROW_MAX Then
                '   2行分追加
                FpSpread1.ActiveSheet.RowCount += 2
                Call NewRowAdd_Sheet1(Fix(e.Row / 2))
                ' RNO goes on the upper row of the pair (detail 3 writes to row 6).
                FpSpread1.ActiveSheet.Cells(Fix(e.Row / 2) * 2, ENUM_MEISAI.RNO).Value = PaiderNewDataSet.Tables("PAIDMEISAI").Rows.Count
                Call NewRowAdd_Sheet2()
            Else
                FpSpread1.ActiveSheet.RowHeader.Cells(Fix(e.Row / 2) * 2, 0).Text = Fix(e.Row / 2) + 1
                FpSpread1.ActiveSheet.Cells(Fix(e.Row / 2) * 2, ENUM_MEISAI.RNO).Value = PaiderNewDataSet.Tables("PAIDMEISAI").Rows.Count
                Call NewRowAdd_Sheet2()
            End If
        End If
        datamodel = FpSpread1.ActiveSheet.Models.Data
    End Sub

    '   明細データ表示
    Private Sub Init_MasterLayoutDM(ByVal iRet As Integer, ByVal bRet As Boolean)
        ' Master_datamodel drives the row count and RNO values, while header text is written
        ' through the active sheet.
        Dim Master_datamodel As FarPoint.Win.Spread.Model.DefaultSheetDataModel = FpSpread1_Sheet1.Models.Data
        Dim DeDatamodel As FarPoint.Win.Spread.Model.DefaultSheetDataModel = FpSpread1_Sheet2.Models.Data
        Dim i As Integer
        Dim FrmToCode As Integer
        '   編集処理用ステータス配列初期化
        Call StatusArrayClear()
        nSaiso_Flg = False
        nTorikesi_Flg = False

        With Master_datamodel

            ' Below ROW_MAX one extra pair is reserved for the totals row; e.g. iRet = 3 gives 8
            ' rows, with rows 6 and 7 as the totals pair.
            If iRet < ROW_MAX Then
                .RowCount = (iRet + 1) * 2
            Else
                .RowCount = iRet * 2
            End If

            For i = 0 To iRet
                ' With iRet equal to ROW_MAX the loop stops before the totals index, so no totals
                ' pair is built.
                If i = ROW_MAX Then
                    Exit For
                End If

                If bRet = True Then
                    .SetValue(i * 2, ENUM_MEISAI.RNO, i)
                End If

                'インスパイアのSPREAD最大表示は200行くらいじゃないと動かない(行数増やす場合はレイアウト考えないと)
                If i <> iRet Then
                    FpSpread1.ActiveSheet.RowHeader.Cells(i * 2, 0).Text = i + 1
                    Call StateInfSet(i, i)
                Else
                    FpSpread1.ActiveSheet.RowHeader.Cells(i * 2, 0).RowSpan = 2
                    FpSpread1.ActiveSheet.RowHeader.Cells(i * 2, 0).Text = "◆"
                    'RowSpan終わりの行　金額計用
                    Call Sheet1_RowSpanSet(i)
                End If
            Next i

            With PaiderNewDataSet.PAIDHEAD
                FrmToCode = CInt(Val(.Rows(0).Item("ToCode").ToString))
            End With

            ' For nFuriKbn 2 or ToCode 2 the trailing totals pair is dropped when present; in the
            ' iRet = 3 example 8 rows become 6.
            If nFuriKbn = 2 Or FrmToCode = 2 Then
                If .RowCount > iRet * 2 Then
                    FpSpread1_Sheet1.RemoveRows(.RowCount - 2, 2)
                End If
            End If

        End With

        Call ButtonStateInf()

        Exit Sub
    End Sub

    '   銀行支店再設定時チェック
    Private Function BtFDCheck(ByVal e As FarPoint.Win.Spread.Model.SheetDataModelEventArgs) As Object
        '   FD振込の場合、もともとの銀行・支店とかけ離れているなら入力不能とする

        Dim nRow As Integer = Fix(e.Row / 2)
        Dim FrmBtCode As Integer
        Dim iRet As Integer

        With PaiderNewDataSet.PAIDHEAD
            FrmBtCode = CInt(Val(.Rows(0).Item("BtCode").ToString))
        End With

        ' Only applies while editing with PAIDHEAD BtCode equal to 2; any other case returns
        ' False, meaning the input is kept.
        If Edit_Flg = True And FrmBtCode = 2 Then
            Try
                iRet = gCombo.SelectedIndex
                ' A combo selection counts as a valid choice, so the typed-text restore below does
                ' not end in rejection.
                If iRet > -1 Then
                    Return False
                End If
            Catch ex As Exception
            Finally
                ' The Finally restore also runs when reading gCombo throws; with Sheet2 rows, kana
                ' goes back to the upper row and name to the lower row of that detail's pair.
                If FpSpread1_Sheet2.RowCount <> 0 Then
                    Select Case e.Column
                        Case ENUM_MEISAI.BK_NAME
                            FpSpread1.ActiveSheet.Cells(nRow * 2, ENUM_MEISAI.BK_NAME).Text = FpSpread1_Sheet2.GetValue(nRow, ENUM_MEISAI2.BK_KANA)
                            FpSpread1.ActiveSheet.Cells(nRow * 2 + 1, ENUM_MEISAI.BK_NAME).Text = FpSpread1_Sheet2.GetValue(nRow, ENUM_MEISAI2.BK_NAME)
                        ' K_NAME is matched but left unchanged.
                        Case ENUM_MEISAI.K_NAME
                        Case ENUM_MEISAI.BL_NAME
                            FpSpread1.ActiveSheet.Cells(nRow * 2, ENUM_MEISAI.BL_NAME).Text = FpSpread1_Sheet2.GetValue(nRow, ENUM_MEISAI2.BL_KANA)
                            FpSpread1.ActiveSheet.Cells(nRow * 2 + 1, ENUM_MEISAI.BL_NAME).Text = FpSpread1_Sheet2.GetValue(nRow, ENUM_MEISAI2.BL_NAME)
                    End Select
                Else
                    ' With no Sheet2 rows there is nothing to restore from, so both rows of the
                    ' bank or branch cell are blanked.
                    Select Case e.Column
                        Case ENUM_MEISAI.BK_NAME
                            FpSpread1.ActiveSheet.Cells(nRow * 2, ENUM_MEISAI.BK_NAME).Text = vbNullString
                            FpSpread1.ActiveSheet.Cells(nRow * 2 + 1, ENUM_MEISAI.BK_NAME).Text = vbNullString
                        Case ENUM_MEISAI.BL_NAME
                            FpSpread1.ActiveSheet.Cells(nRow * 2, ENUM_MEISAI.BL_NAME).Text = vbNullString
                            FpSpread1.ActiveSheet.Cells(nRow * 2 + 1, ENUM_MEISAI.BL_NAME).Text = vbNullString
                    End Select
                End If
            End Try
            Edit_Flg = False
            LblMes.Text = "FD振込の場合は銀行、支店の手打ちは許可されていません。"
            ' True tells the caller the manual entry was rejected and the message shown.
            Return True
        End If
        Return False
    End Function


    Public Sub FuriMeisaiClear(ByVal row As DataRow)
        Dim i As Integer
        ' Clears columns 19 through 36, the amount, state, flag, send and evidence fields, leaving
        ' codes and names intact.
        For i = ENUM_MEISAI2.SIHAKIN To ENUM_MEISAI2.CT_EVIDENCE
            row.Item(i) = System.Convert.DBNull
        Next i
    End Sub


    Public Function FuriMeisaiGyoGet(ByVal i As Integer, ByVal sField As String, ByRef sStr As Object) As Object
        Dim sndmeisai As _stSndMeisai
        ' With no send entries, 0 is returned and sStr is left unchanged.
        If arSndMeisai.Count = 0 Then
            Return 0
        End If

        sndmeisai = CType(arSndMeisai.Item(i), _stSndMeisai)
        ' Gyo is 1-based, so Gyo = 5 reads PAIDMEISAI row 4.
        sStr = PaiderNewDataSet.PAIDMEISAI.Rows(sndmeisai.Gyo - 1).Item(sField).ToString
        Return sndmeisai.Gyo
    End Function


    Public Sub SndTotalGet(ByRef npGPKei As Integer, ByRef npGKei As Integer, ByRef npGKin As Integer)
        '   送信指定で、全件読み込み
        Dim nRecCnt As Object
        Dim MeiSosuDataAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter

        ' Filters come from the Tag values of SbName, ToName and BtName and the numeric value of
        ' TbCode's text.
        nRecCnt = MeiSosuDataAdapter.GetMeiSosuQuery(CType(SbName.Tag, Decimal), CType(ToName.Tag, Decimal), CType(BtName.Tag, Decimal), Val(TbCode.Text))

        npGPKei = nGPKei
        npGKei = nGKei
        ' CInt rounds the amount to an Integer and throws OverflowException beyond Integer range.
        npGKin = CInt(nGKin)

        Exit Sub
    End Sub

End Class
