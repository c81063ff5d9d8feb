' Shared helpers for the Paider grid screens: they style FarPoint Spread sheets, build combo lists
' from master tables, look up single master records, and convert status codes and fixed-width
' text. Every master-table helper works the same way: it clears the named table in the DataSet the
' caller passes, refills it through a typed TableAdapter, then reads it. A later call for the same
' table therefore replaces the rows an earlier call loaded, so callers must read what they need
' before asking again. Module-level state is limited to the shared gPaiderDS dataset, the flags
' beside it, and the row index that RowIndicater remembers between calls. PaidFixString relies on
' GetZenHanMojisu, which in turn relies on KanjiCheck, to measure Shift_JIS bytes.
#Region " Imports "

Option Explicit On 

Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win
Imports FarPoint.Win.Spread

Imports System.Text

#End Region

Module CommonModule
#Region " Structure Declare "

#End Region

#Region " Public Enum Define "

    ' *****************************************************************************************
    '   区分ENUM　
    ' *****************************************************************************************

    Enum ENUM_KOBAN As Integer
        TELSIGAI = 1071     '下４桁（区分：1071)
        TELSINAI = 1072     '下４桁　（  ：1072）
        TELNO = 1073        '下４桁  （　　：1073）
        PAYDAYGEN = &HA     '支払日下２桁（元号）
        PAYDAYWANEN = &HB   '支払日下２桁（和暦年）
        PAYDAYMONTH = &HC   '支払日下２桁（月）
        PAYDAYDAY = &HD     '支払日下２桁（日）
        PAYDYSENEN = &HE    '支払日下２桁（西暦年)
    End Enum

    Enum ENUM_KUBUN As Integer
        YOKIN = 1       '預金種目
        TOUROK = 3      '登録
        SYUBET = 4      '種別区分　（１：普通、２：給与、３：賞与）
        BAITAI = 6      '媒体区分　（１：データ、２：紙）
        KIKAN = 8       '金融機関区分（１：その他、２：農協、６：ゆうちょ）
        FURIKBN = 9     '処理区分
        LAYOUT = 12     'レイアウト区分
        ALLIGN = 14     '項目位置（繰り返し用）
        IPAGE = 15      '項目ページ（繰り返し用）
        VERTALLIGN = 16      '項目段（繰り返し用）
        FONTNAME = 17       'フォント名（繰り返し）
        WAKU = 18       '枠区分（１：文字列、２：図形、３：矢印（繰り返し）
        SNDTANI = 19    '送信ファイル区分（１：銀行別、２：口座別
        SNDGYO = 20     '送信ファイル分割区分（１：行数で分割、０：分割しない）
        SIHA = 21       '支払区分（１：未設定、２：支払日設定）
    End Enum

    Enum ENUM_BAITAI
        FAX = 1
        FD = 2
        PAPER = 3
    End Enum

    Enum ENUM_KIKAN
        BANK = 1
        SINKIN = 2
        SINSO = 3
        NOKYO = 6
    End Enum

    Enum ENUM_BANKSYU
        DOKO = 1
        BANK = 2
        SINKIN = 3
        SINSO = 4
        NOKYO = 5
        OTHER = 6
    End Enum

    Enum ENUM_YOKIN
        FUTU = 1
        TOZA = 2
        TYOTIK = 3
        OTHER = 9
    End Enum

    Enum ENUM_SYUBET
        ITUPPAN = 1
        KYUYO = 2
        SYOUYO = 3
    End Enum

    Enum ENUM_TOUROKU  '登録区分
        TUDO = 1
        TOUROKU = 2
    End Enum

    Enum ENUM_WAKU  '項目区分　（繰り返し用）
        MOJI = 1    '文字列
        MOJIRETU = 2
        KSFLG = 3
        SYFLG = 4
        DAFLG = 5
    End Enum

    ''' <summary>
    ''' Codes that S_StatusInfGet turns into display text and S_StatusInfIDGet turns back into
    ''' codes; TORIYAME has a code, but neither function maps it to or from any text.
    ''' </summary>
    Enum ENUM_STATE '送信状態区分（未設定、未送信、送信成功、登録済）
        MISOUSIN = 0
        SOUSIN = 1
        TORIYAME = 2
        SYOUNIN = 9
    End Enum

    Enum ENUM_PRINTPROC
        SOUSIN
        SAISO
        SIHARAI
    End Enum

    'レイアウト区分
    Enum ENUM_LAYOUT
        HEADER = 1
        MEISAI = 2
        FOOTER = 3
    End Enum

    Enum ENUM_MANINF '管理マスタ更新区分
        TORIHIKI = 1    '取引先管理マスタ
        SYAIN = 2       '社員管理マスタ
    End Enum

#End Region

#Region " Variable Declare "

    'PaiderNewDataSet.PAIDSENDHEADRow,gPaiderDS.PAIDSENDMEISAIrowで使用
    Public gPaiderDS As New PaiderNewDataSet()

    '印刷条件を保持するフィラード(ArrayList(0) - FromDate.Value
    Public gPrintFlg As Boolean
    Public gPrintProc As Integer

    Public gCanselFlg As Boolean
    Public Const TITLE_BAR_NAME As String = "Paider"    ' タイトルバーに表示する文字列を定数として定義

    '送信媒体コード
    Public Const BT_CODE As Integer = 1
    Public Const BT_CODE_FD As Integer = 2
    Public Const BT_NAME As String = "FAX"

    '仮払状態
    Public Const PAY_NOT As Integer = 1
    Public Const PAY_REDY As Integer = 2

    '状態
    Public Const STATE_MISOUSIN As String = "未送信"
    Public Const STATE_SOUSIN As String = "送信済"
    Public Const STATE_SYOUNIN As String = "承認済"   '20090723 追加
    ''' <summary>
    ''' The 未出力/出力済 pair replaces 未送信/送信済 when the status functions get an nTag other than 1; 承認済 is
    ''' shared by both pairs.
    ''' </summary>
    Public Const STATE_MIMOTIKOMI As String = "未出力"
    Public Const STATE_MOTIKOMI As String = "出力済"   '20090813 追加

    '仮払状態
    Public Const PAYNOT_SYO As String = "未  払"
    Public Const PAY_REDY_SYO As String = "支払済"

    Public Const MESS01 As String = "データを設定中です。しばらくお待ち下さい。"
    Public Const MESS02 As String = "通番が一日当たり最大通番件数を超えています。今回送信出来なかったデータは後日送信して下さい。"
    Public Const MESS03 As String = "これ以上登録できません。不要なデータを削除して下さい。"
    Public Const MESS04 As String = "FD振込の場合は銀行、支店の手打ちは許可されていません。"

#Region "合計行で使用される項目名"
    Public Const GOKEI_PAGE As String = "GOKEI_PAGE"
    Public Const NOW_PAGE As String = "NOW_PAGE"
    Public Const S_FURIKEN As String = "S_FURIKEN"       '振込件数
    Public Const S_FURIKIN As String = "S_FURIKIN"       '振込金額

    '段組み合計行から銀取込みへ
    Public Const YOKIN_FUTU As String = "YOKIN_FUTU"
    Public Const YOKIN_TOZA As String = "YOKIN_TOZA"
    Public Const YOKIN_TYOTIK As String = "YOKIN_TYOTIK"
    Public Const YOKIN_OTHER As String = "YOKIN_OTHER"
    Public Const YOKIN_KANA As String = "YOKIN_KANA"
    Public Const SYUBET_DOKO As String = "SYUBET_DOKO"
    Public Const SYUBET_BANK As String = "SYUBET_BANK"
    Public Const SYUBET_SINKIN As String = "SYUBET_SINKIN"
    Public Const SYUBET_SINSO As String = "SYUBET_SINSO"
    Public Const SYUBET_NOKYO As String = "SYUBET_NOKYO"
    Public Const SYUBET_OTHER As String = "SYUBET_OTHER"

    Public Const FHOHO_DENSIN As String = "FHOHO_DENSIN"

    Public Const IRDAY_GENGO As String = "IRDAY_GENGO"
    Public Const IRDAY_WAYEAR As String = "IRDAY_WAYEAR"
    Public Const IRDAY_MONTH As String = "IRDAY_MONTH"
    Public Const IRDAY_DAY As String = "IRDAY_DAY"
    Public Const IRDAY_WEEK As String = "IRDAY_WEEK"

    Public Const KIKAN_CODE As String = "KIKAN_CODE"

#End Region

#End Region

#Region " Shared Function "


    ''' <summary>
    ''' Makes Enter move to the next column instead of the next row. The same keystroke is put in
    ''' two maps: WhenAncestorOfFocused applies while a cell editor (a child control) has focus, and
    ''' WhenFocused applies when the spread itself has focus. With only one map, Enter would behave
    ''' differently depending on whether a cell is being edited.
    ''' </summary>
    Sub EnterKey_Proc(ByVal fps As FpSpread)

        'TAB - セルのキー移動スタイルの設定
        Dim im As InputMap = New InputMap()
        im = fps.GetInputMap(InputMapMode.WhenAncestorOfFocused)
        im.Put(New FarPoint.Win.Spread.Keystroke(Keys.Enter, Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToNextColumn)

        im = New InputMap()
        im = fps.GetInputMap(InputMapMode.WhenFocused)
        ' Second map, covering the case where the spread control itself holds focus rather than an
        ' editor inside it.
        im.Put(New FarPoint.Win.Spread.Keystroke(Keys.Enter, Keys.None), FarPoint.Win.Spread.SpreadActions.MoveToNextColumn)

    End Sub

    ''' <summary>
    ''' Styles a grid that shows each record on two sheet rows. Each even row is passed to
    ''' CellBorder_Style2, a fixed "連番" corner cell is installed, and the header borders are reset.
    ''' </summary>
    Sub Master_Style2(ByVal FpSpread1 As FarPoint.Win.Spread.FpSpread, ByVal FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView)

        '全体のスタイルをセットする

        'シートのスタイル
        Dim scStyle As StyleInfo = New StyleInfo
        scStyle.Border = New LineBorder(Color.Black, 1)

        ' 罫線設定
        FpSpread1.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        FpSpread1.BorderStyle = BorderStyle.FixedSingle

        ' 線種:Dotted
        Dim lineDotted As ComplexBorderSide = New ComplexBorderSide(Color.Black, 1, System.Drawing.Drawing2D.DashStyle.Custom, New Single() {2, 2}, New Single() {0.0F, 0.33F, 0.66F, 1.0F})

        Dim i As Integer
        'セルのスタイル
        With FpSpread1.ActiveSheet
            ' Rows are treated as pairs starting at even indexes. For example, RowCount 6 gives i
            ' = 0..2, so rows 0, 2 and 4 are styled, and each call also restyles the row below.
            For i = 0 To .RowCount / 2 - 1
                Call CellBorder_Style2(i * 2, FpSpread1)
            Next
        End With

        'ヘッダーのデザイン
        Dim BorderNothing As New ComplexBorderSide

        Dim CS As cornerCell
        CS = New cornerCell
        CS.Value = "連番"
        ' cornerCell ignores the value Spread passes in and paints its own Value, so the corner
        ' keeps this fixed text.
        FpSpread1.ActiveSheet.SheetCornerStyle.CellType = CS
        FpSpread1_Sheet1.SheetCornerStyle.Border = New ComplexBorder(Nothing, BorderNothing, BorderNothing, BorderNothing)

        With FpSpread1_Sheet1.ColumnHeader
            For i = 0 To .Columns.Count - 1
                ' ComplexBorder takes sides in the order left, top, right, bottom; the left side
                ' gets Nothing and the other three get a default ComplexBorderSide.
                .Columns(i).Border = New ComplexBorder(Nothing, BorderNothing, BorderNothing, BorderNothing)
            Next
        End With

        With FpSpread1_Sheet1.RowHeader
            For i = 0 To .Columns.Count - 1
                .Columns(i).Border = New ComplexBorder(Nothing, Nothing, BorderNothing, BorderNothing)
            Next
        End With


    End Sub

    ''' <summary>
    ''' Restyles columns 0 to 2 of one row only. Column 1 gets a default side on all four edges,
    ''' while columns 0 and 2 get Nothing on the top edge.
    ''' </summary>
    Sub CellBorder_Style(ByVal ix As Integer, ByVal FpSpread1 As FarPoint.Win.Spread.FpSpread)

        Dim BorderNothing As New ComplexBorderSide

        ' 線種:Dotted
        Dim lineDotted As ComplexBorderSide = New ComplexBorderSide(Color.Black, 1, System.Drawing.Drawing2D.DashStyle.Custom, New Single() {2, 2}, Nothing)

        With FpSpread1.ActiveSheet

            .Cells(ix, 0).Border = New ComplexBorder(BorderNothing, Nothing, BorderNothing, BorderNothing)
            .Cells(ix, 2).Border = New ComplexBorder(BorderNothing, Nothing, BorderNothing, BorderNothing)
            .Cells(ix, 1).Border = New ComplexBorder(BorderNothing, BorderNothing, BorderNothing, BorderNothing)

        End With

    End Sub

    ''' <summary>
    ''' Gives every column of row ix and the row below it the look of one record. The upper cell
    ''' draws a dotted bottom edge and the lower cell has no top edge, so the pair reads as one
    ''' block split by a dotted line.
    ''' </summary>
    Sub CellBorder_Style2(ByVal ix As Integer, ByVal FpSpread1 As FarPoint.Win.Spread.FpSpread)

        Dim BorderNothing As New ComplexBorderSide

        ' 線種:Dotted
        Dim lineDotted As ComplexBorderSide = New ComplexBorderSide(Color.Black, 1, System.Drawing.Drawing2D.DashStyle.Custom, New Single() {2, 2}, Nothing)

        Dim i As Integer

        With FpSpread1.ActiveSheet

            For i = 0 To .Columns.Count - 1

                ' A cell that spans rows already covers both halves of the pair, so it gets a
                ' single border and the row below is left alone.
                If .Cells(ix, i).RowSpan = 1 Then

                    If .Rows.Count > 1 Then
                        ' The fourth argument is the bottom side, which puts the dotted line
                        ' between row ix and row ix + 1. This branch writes to ix + 1, so the
                        ' sheet must have that row.
                        .Cells(ix, i).Border = New ComplexBorder(BorderNothing, BorderNothing, BorderNothing, lineDotted)
                        .Cells(ix + 1, i).Border = New ComplexBorder(BorderNothing, Nothing, BorderNothing, BorderNothing)
                    Else
                        ' With a one-row sheet there is no partner row, so only the single row is
                        ' styled.
                        .Cells(ix, i).Border = New ComplexBorder(BorderNothing, BorderNothing, BorderNothing, BorderNothing)
                    End If

                Else

                    .Cells(ix, i).Border = New ComplexBorder(BorderNothing, Nothing, BorderNothing, BorderNothing)

                End If

            Next

        End With

    End Sub


    ''' <summary>
    ''' Styling for list grids that use one row per record: a 1-pixel black LineBorder becomes the
    ''' sheet's default style, header columns get default sides, and every other row is shaded.
    ''' </summary>
    Sub PaidHead_Style(ByVal FpSpread1 As FarPoint.Win.Spread.FpSpread, ByVal FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView)


        'シートのスタイル
        Dim scStyle As StyleInfo = New StyleInfo
        scStyle.Border = New LineBorder(Color.Black, 1)
        FpSpread1.ActiveSheet.DefaultStyle = scStyle

        ' 罫線設定
        FpSpread1.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        FpSpread1.BorderStyle = BorderStyle.FixedSingle

        Dim ThinBorder As New ComplexBorderSide

        'ヘッダーのデザイン
        With FpSpread1_Sheet1.ColumnHeader
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Border = New ComplexBorder(Nothing, ThinBorder, ThinBorder, ThinBorder)
            Next
        End With

        '奇数行の色設定
        FpSpread1.ActiveSheet.AlternatingRows.Count = 2 ' 交代行数を設定する
        ' With two alternating-row styles, index 1 covers rows 1, 3, 5 and so on, so those rows
        ' get the BlanchedAlmond background.
        FpSpread1.ActiveSheet.AlternatingRows(1).BackColor = Color.BlanchedAlmond '交代行の偶数行の色設定

    End Sub

    ''' <summary>
    ''' Counterpart of PaidHead_Style for grids that show a "連番" corner cell; it also sets the
    ''' alternating-row count to 0 and assigns an empty Color.
    ''' </summary>
    Sub PaidHead_Styl2(ByVal FpSpread1 As FarPoint.Win.Spread.FpSpread, ByVal FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView)

        Dim ThinBorder As New ComplexBorderSide

        'ヘッダーのデザイン
        Dim CS As cornerCell
        CS = New cornerCell
        CS.Value = "連番"
        FpSpread1.ActiveSheet.SheetCornerStyle.CellType = CS
        FpSpread1_Sheet1.SheetCornerStyle.Border = New ComplexBorder(Nothing, ThinBorder, ThinBorder, ThinBorder)

        ' 行
        With FpSpread1_Sheet1.ColumnHeader
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Border = New ComplexBorder(Nothing, ThinBorder, ThinBorder, ThinBorder)
            Next
        End With

        With FpSpread1_Sheet1.RowHeader
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Border = New ComplexBorder(Nothing, Nothing, ThinBorder, ThinBorder)
            Next
        End With

        '奇数行の色設定
        FpSpread1.ActiveSheet.AlternatingRows.Count = 0 ' 交代行数を設定する
        Dim scShaded As New Color
        FpSpread1.ActiveSheet.AlternatingRows(1).BackColor = scShaded '交代行の偶数行の色設定

    End Sub

    '区分マスタ(PAIDKUBUN)　'特定の区分のコンボリストを返す

    Function KubunList_Make(ByVal nKubun As Integer, ByVal PaiderDS As System.Data.DataSet, ByVal KubunTableAdapter As BankPaider.PaiderNewDataSetTableAdapters.PAIDKUBUNTableAdapter)

        ' Refills PAIDKUBUN with the rows of one kubun and returns a ComboBoxCellType that shows
        ' NAME. The return type is not declared, so the result comes back as Object and callers
        ' must cast it to use it as a cell type.
        Dim i As Integer

        Dim cbCell As ComboBoxCellType = New ComboBoxCellType
        Dim cbList As New ArrayList
        Dim cbData As New ArrayList

        Dim cbary As String()
        Dim cbdataary As String()

        With PaiderDS
            ' Contains only guards the Clear. The FillBy below still needs PAIDKUBUN to exist in
            ' PaiderDS, because a missing table gives the adapter Nothing to fill.
            If .Tables.Contains("PAIDKUBUN") Then
                .Tables("PAIDKUBUN").Clear()
            End If

            ' Clearing first keeps earlier rows from mixing with this kubun's rows, since the
            ' table is shared with every other caller of this DataSet.
            KubunTableAdapter.FillBy(.Tables("PAIDKUBUN"), nKubun)

            cbCell.Clear()
            For i = 0 To .Tables("PAIDKUBUN").Rows.Count - 1
                cbList.Add(.Tables("PAIDKUBUN").Rows(i)("NAME").ToString)
                cbData.Add(.Tables("PAIDKUBUN").Rows(i)("CODE").ToString)
            Next
        End With

        '//arraylistを配列に変換
        cbary = cbList.ToArray(GetType(System.String))
        cbdataary = cbData.ToArray(GetType(System.String))

        cbCell.Items = cbary
        cbCell.ItemData = cbdataary
        ' With EditorValue.ItemData, the cell's value is the CODE string of the chosen row rather
        ' than its position in the list.
        cbCell.EditorValue() = EditorValue.ItemData

        KubunList_Make = cbCell

    End Function

    '期間マスタ(PAIDKIKAN)

    Function KikanList_Make(ByVal PaiderDS As System.Data.DataSet)

        Dim i As Integer

        'テーブルアダプター
        Dim KikanTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDKIKANTableAdapter

        Dim cbCell As ComboBoxCellType = New ComboBoxCellType
        Dim cbList As New ArrayList
        Dim cbData As New ArrayList

        Dim cbary As String()
        Dim cbdataary As String()

        With PaiderDS
            If .Tables.Contains("PAIDKIKAN") Then
                .Tables("PAIDKIKAN").Clear()
            End If

            KikanTableAdapter.Fill(.Tables("PAIDKIKAN"))

            cbCell.Clear()
            For i = 0 To .Tables("PAIDKIKAN").Rows.Count - 1
                ' Display text comes from RNAME here, while the item data is CODE as in the other
                ' list builders.
                cbList.Add(.Tables("PAIDKIKAN").Rows(i)("RNAME").ToString)
                cbData.Add(.Tables("PAIDKIKAN").Rows(i)("CODE").ToString)
            Next
        End With

        '//arraylistを配列に変換
        cbary = cbList.ToArray(GetType(System.String))
        cbdataary = cbData.ToArray(GetType(System.String))

        cbCell.Items = cbary
        cbCell.ItemData = cbdataary
        cbCell.EditorValue() = EditorValue.ItemData

        KikanList_Make = cbCell

    End Function

    '銀行マスタ(PAIDGINKO)
    Function GinkoList_Make(ByVal PaiderDS As System.Data.DataSet)

        Dim i As Integer

        'テーブルアダプター
        Dim GINKOTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDGINKOTableAdapter

        Dim cbCell As ComboBoxCellType = New ComboBoxCellType
        Dim cbList As New ArrayList
        Dim cbData As New ArrayList

        Dim cbary As String()
        Dim cbdataary As String()

        '銀行名取得
        With PaiderDS
            If .Tables.Contains("PAIDGINKO") Then
                .Tables("PAIDGINKO").Clear()
            End If

            GINKOTableAdapter.Fill(.Tables("PAIDGINKO"))

            cbCell.Clear()
            For i = 0 To .Tables("PAIDGINKO").Rows.Count - 1
                cbList.Add(.Tables("PAIDGINKO").Rows(i)("NAME").ToString)
                cbData.Add(.Tables("PAIDGINKO").Rows(i)("CODE").ToString)
            Next
        End With

        '//arraylistを配列に変換
        cbary = cbList.ToArray(GetType(System.String))
        cbdataary = cbData.ToArray(GetType(System.String))

        cbCell.Items = cbary
        cbCell.ItemData = cbdataary
        ' Unlike KubunList_Make, the cell value here is the list index, so callers must map the
        ' index back to ItemData to get the bank CODE.
        cbCell.EditorValue() = EditorValue.Index

        ' Editable lets the user type text that is not in the list.
        cbCell.Editable = True

        GinkoList_Make = cbCell

    End Function

    '支店マスタ(PAIDSITEN)
    Function SitenList_Make(ByVal PaiderDS As System.Data.DataSet, ByVal nBkCode As Integer)

        Dim i As Integer

        'テーブルアダプター
        Dim SitenTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDSITENTableAdapter

        Dim cbCell As ComboBoxCellType = New ComboBoxCellType
        Dim cbList As New ArrayList
        Dim cbData As New ArrayList

        Dim cbary As String()
        Dim cbdataary As String()

        '支店情報取得
        With PaiderDS
            If .Tables.Contains("PAIDSITEN") Then
                .Tables("PAIDSITEN").Clear()
            End If

            ' Only the branches of the bank whose code is nBkCode are loaded, so the list must be
            ' rebuilt whenever the bank changes.
            SitenTableAdapter.FillBy(.Tables("PAIDSITEN"), nBkCode)

            cbCell.Clear()
            For i = 0 To .Tables("PAIDSITEN").Rows.Count - 1
                cbList.Add(.Tables("PAIDSITEN").Rows(i)("NAME").ToString)
                cbData.Add(.Tables("PAIDSITEN").Rows(i)("CODE").ToString)
            Next
        End With

        '//arraylistを配列に変換
        cbary = cbList.ToArray(GetType(System.String))
        cbdataary = cbData.ToArray(GetType(System.String))

        cbCell.Items = cbary
        cbCell.ItemData = cbdataary
        cbCell.EditorValue() = EditorValue.Index

        cbCell.Editable = True

        SitenList_Make = cbCell

    End Function

    '預金マスタ(PAIDYOKIN)
    Function YokinList_Make(ByVal PaiderDS As System.Data.DataSet)

        Dim i As Integer

        'テーブルアダプター
        Dim YOKINTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDYOKINTableAdapter

        Dim cbCell As ComboBoxCellType = New ComboBoxCellType
        Dim cbList As New ArrayList
        Dim cbData As New ArrayList

        Dim cbary As String()
        Dim cbdataary As String()

        With PaiderDS
            If .Tables.Contains("PAIDYOKIN") Then
                .Tables("PAIDYOKIN").Clear()
            End If

            YOKINTableAdapter.Fill(.Tables("PAIDYOKIN"))

            cbCell.Clear()
            For i = 0 To .Tables("PAIDYOKIN").Rows.Count - 1
                cbList.Add(.Tables("PAIDYOKIN").Rows(i)("RNAME").ToString)
                cbData.Add(.Tables("PAIDYOKIN").Rows(i)("CODE").ToString)
            Next
        End With

        '//arraylistを配列に変換
        cbary = cbList.ToArray(GetType(System.String))
        cbdataary = cbData.ToArray(GetType(System.String))

        cbCell.Items = cbary
        cbCell.ItemData = cbdataary
        cbCell.EditorValue() = EditorValue.Index

        YokinList_Make = cbCell

    End Function

    '振込人マスタ(PAIDFURI)
    Function FuriList_Make(ByVal PaiderDS As System.Data.DataSet)

        Dim i As Integer
        Dim j As Integer

        'テーブルアダプター
        Dim FURITableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDFURITableAdapter

        Dim cbCell As ComboBoxCellType = New ComboBoxCellType   'セルオプジェクト
        Dim cbList As New ArrayList  '表示文字列フィラード
        Dim cbData As New ArrayList  '表示前文字列フィラード

        Dim cbary As String()      '表示文字列配列
        Dim cbdataary As String()  '表示前文字列配列

        '振込人情報取得
        With PaiderDS
            If .Tables.Contains("PAIDFURI") Then
                .Tables("PAIDFURI").Clear()
            End If

            FURITableAdapter.Fill(.Tables("PAIDFURI"))

            cbCell.Clear()
            For i = 0 To .Tables("PAIDFURI").Rows.Count - 1
                cbList.Add(.Tables("PAIDFURI").Rows(i)("NAME").ToString)
                ' Kubun and CODE are packed into one number so that rows of different kubun stay
                ' apart. For example, Kubun 2 and CODE 15 give 2000015. The two parts stay
                ' separable only while CODE is below 1000000.
                j = Val(.Tables("PAIDFURI").Rows(i)("Kubun").ToString) * 1000000 + Val(.Tables("PAIDFURI").Rows(i)("CODE").ToString)
                cbData.Add(j.ToString)
            Next
        End With

        '//arraylistを配列に変換
        cbary = cbList.ToArray(GetType(System.String))
        cbdataary = cbData.ToArray(GetType(System.String))

        cbCell.Items = cbary
        cbCell.ItemData = cbdataary
        cbCell.EditorValue() = EditorValue.Index

        cbCell.Editable = True

        FuriList_Make = cbCell

    End Function

    '振込人マスタ(PAIDFURI)
    Function FuriList_MakeNew(ByVal PaiderDS As System.Data.DataSet, ByVal nKubn As Integer, ByVal arChk As ArrayList)

        Dim i As Integer
        Dim j As Integer

        Dim bfg As Boolean

        'テーブルアダプター
        Dim FURITableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDFURITableAdapter

        Dim cbCell As ComboBoxCellType = New ComboBoxCellType   'セルオプジェクト
        Dim cbList As New ArrayList  '表示文字列フィラード
        Dim cbData As New ArrayList  '表示前文字列フィラード
        Dim cbDataSrC As New ArrayList  '表示前文字列フィラード

        Dim cbary As String()      '表示文字列配列
        Dim cbdataary As String()  '表示前文字列配列

        '振込人情報取得
        With PaiderDS
            If .Tables.Contains("PAIDFURI") Then
                .Tables("PAIDFURI").Clear()
            End If

            ' FillByAll gets nKubn as its filter, and the rows are then narrowed further by arChk
            ' below.
            FURITableAdapter.FillByAll(.Tables("PAIDFURI"), nKubn)

            cbCell.Clear()
            For i = 0 To .Tables("PAIDFURI").Rows.Count - 1
                bfg = True
                ' An empty arChk means no filter: every loaded row is listed.
                If arChk.Count <> 0 Then
                    ' ArrayList.Contains compares with Equals on the boxed CODE value, so arChk
                    ' must hold values of the same type as the CODE column. An Integer 5 does not
                    ' match a Decimal 5.
                    bfg = arChk.Contains(.Tables("PAIDFURI").Rows(i)("CODE"))
                End If
                If bfg Then
                    ' The display text here is KOZANAME; FuriList_Make shows NAME instead.
                    cbList.Add(.Tables("PAIDFURI").Rows(i)("KOZANAME").ToString)
                    j = Val(.Tables("PAIDFURI").Rows(i)("Kubun").ToString) * 1000000 + Val(.Tables("PAIDFURI").Rows(i)("CODE").ToString)
                    cbData.Add(j.ToString)
                End If
            Next
        End With

        '//arraylistを配列に変換
        cbary = cbList.ToArray(GetType(System.String))
        cbdataary = cbData.ToArray(GetType(System.String))

        cbCell.Items = cbary
        cbCell.ItemData = cbdataary
        cbCell.EditorValue() = EditorValue.Index

        cbCell.Editable = True

        FuriList_MakeNew = cbCell

    End Function


    ''' <summary>
    ''' Looks for the item whose column ix equals str exactly and returns its column lx value, or
    ''' Nothing when str is empty or nothing matches. The return type is undeclared, so the result
    ''' is Object.
    ''' </summary>
    Function GcCombo_FindList(ByVal cb As GrapeCity.Win.Editors.GcComboBox, ByVal str As String, ByVal ix As Integer, ByVal lx As Integer)

        Dim i As Integer

        If str <> Nothing Then

            ' FindString matches by prefix in column ix. Each prefix match is checked in turn
            ' for an exact match, and the value of column lx is returned for it.
            Dim s As Integer = -1
            Do
                i = cb.Items.FindString(str, s, ix)
                ' A result not past s, including -1 for no match, ends the loop. Each pass starts
                ' after the previous hit, so no item is examined twice.
                If i <= s Then Exit Do
                If cb.Items(i).SubItems(ix).Value.ToString = str Then
                    Return cb.Items(i).SubItems(lx).Value
                End If
                s = i
            Loop

        End If

        Return Nothing

    End Function

    '区分マスタ(PAIDKUBUN)　'特定の区分のコンボリストを返す
    Sub GcKubunList_Make(ByVal cb As GrapeCity.Win.Editors.GcComboBox, ByVal nKubun As Integer, ByVal PaiderDS As System.Data.DataSet)

        Dim i As Integer

        ' Clear below wipes the typed text too, so it is saved here and written back once the
        ' items are rebuilt.
        Dim str As String = cb.Text

        cb.Clear()
        cb.Items.Clear()
        ' The combo is hidden while it is emptied and refilled, then shown again at the end.
        cb.Visible = False

        Dim KubunTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDKUBUNTableAdapter
        With PaiderDS
            If .Tables.Contains("PAIDKUBUN") Then
                .Tables("PAIDKUBUN").Clear()
            End If

            KubunTableAdapter.FillBy(.Tables("PAIDKUBUN"), nKubun)

            With PaiderDS
                For i = 0 To .Tables("PAIDKUBUN").Rows.Count - 1
                    ' Each item's first column is NAME and its added sub-item is CODE.
                    ' GinkoList_Make for GcComboBox uses the opposite order.
                    cb.Items.Add(.Tables("PAIDKUBUN").Rows(i)("NAME").ToString)
                    cb.Items(i).SubItems.Add(.Tables("PAIDKUBUN").Rows(i)("CODE").ToString)
                Next
            End With
        End With

        cb.Text = str
        cb.Visible = True

    End Sub

    ''' <summary>
    ''' Reloads the whole PAIDTORI table into PaiderDS and keeps the combo's text; no items are
    ''' added to TbCode here. The adapter comes from PaiderToriDSTableAdapters, whereas
    ''' GetToriGinInf uses the PaiderNewDataSet adapter for the same table name.
    ''' </summary>
    Sub ToriGinList_Make(ByVal TbCode As GrapeCity.Win.Editors.GcComboBox, ByVal PaiderDS As System.Data.DataSet)

        Dim str As String = TbCode.Text

        TbCode.Clear()

        Dim PaidToriTA As New BankPaider.PaiderToriDSTableAdapters.PAIDTORITableAdapter
        With PaiderDS
            If .Tables.Contains("PAIDTORI") Then
                .Tables("PAIDTORI").Clear()
            End If

            PaidToriTA.Fill(.Tables("PAIDTORI"))

        End With

        TbCode.Text = str

    End Sub

    ''' <summary>
    ''' Overload of GinkoList_Make for a GcComboBox: each item's first column is the bank CODE and
    ''' its sub-item is NAME, and the text the user had typed survives the rebuild.
    ''' </summary>
    Sub GinkoList_Make(ByVal cb As GrapeCity.Win.Editors.GcComboBox, ByVal PaiderDS As System.Data.DataSet)

        Dim i As Integer

        Dim str As String = cb.Text

        cb.Clear()
        cb.Items.Clear()
        cb.Visible = False


        Dim GinkoTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDGINKOTableAdapter
        With PaiderDS
            If .Tables.Contains("PAIDGINKO") Then
                .Tables("PAIDGINKO").Clear()
            End If

            GinkoTableAdapter.Fill(.Tables("PAIDGINKO"))

            With PaiderDS
                For i = 0 To .Tables("PAIDGINKO").Rows.Count - 1
                    cb.Items.Add(.Tables("PAIDGINKO").Rows(i)("CODE").ToString)
                    cb.Items(i).SubItems.Add(.Tables("PAIDGINKO").Rows(i)("NAME").ToString)
                Next
            End With
        End With

        cb.Text = str
        cb.Visible = True

    End Sub

    '銀行マスタ()
    Function GetBankInf(ByVal PaiderDS As System.Data.DataSet, ByVal nCode As Integer)

        'テーブルアダプター
        Dim GinkoTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDGINKOTableAdapter

        ' The pattern for every Get...Inf function: clear the table, fill it with the matching
        ' rows, and return the adapter's result, which for a typed Fill method is the number of
        ' rows loaded. A return of 0 means no match, and the rows themselves are read from
        ' PaiderDS.Tables afterwards.
        With PaiderDS
            If .Tables.Contains("PAIDGINKO") Then
                .Tables("PAIDGINKO").Clear()
            End If

            Return GinkoTableAdapter.FillBy(.Tables("PAIDGINKO"), nCode)

        End With

    End Function

    '支店マスタ()
    Function GetBLanchInf(ByVal PaiderDS As System.Data.DataSet, ByVal nBkCode As Integer, ByVal nCode As Integer)

        'テーブルアダプター
        Dim LanchTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDSITENTableAdapter

        With PaiderDS
            If .Tables.Contains("PAIDSITEN") Then
                .Tables("PAIDSITEN").Clear()
            End If

            ' The branch is identified by both the bank code and the branch code, so the same
            ' branch code under another bank is not picked up.
            Return LanchTableAdapter.FillByOne(.Tables("PAIDSITEN"), nBkCode, nCode)
        End With

    End Function

    '預金マスタ
    Function GetYokinInf(ByVal PaiderDS As System.Data.DataSet, ByVal nCode As Integer)

        'テーブルアダプター
        Dim YOKINTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDYOKINTableAdapter

        With PaiderDS
            If .Tables.Contains("PAIDYOKIN") Then
                .Tables("PAIDYOKIN").Clear()
            End If

            Return YOKINTableAdapter.FillBy(.Tables("PAIDYOKIN"), nCode)
        End With

    End Function

    '振込期間マスタ
    Function GetKikanInf(ByVal PaiderDS As System.Data.DataSet, ByVal nCode As Integer)

        'テーブルアダプター
        Dim YOKINTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDKIKANTableAdapter

        With PaiderDS
            If .Tables.Contains("PAIDKIKAN") Then
                .Tables("PAIDKIKAN").Clear()
            End If

            Return YOKINTableAdapter.FillBy(.Tables("PAIDKIKAN"), nCode)
        End With

    End Function

    Function GetFuriInf(ByVal PaiderDS As System.Data.DataSet, ByVal nKubun As Integer, ByVal nCode As Integer)

        'テーブルアダプター
        Dim FURITableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDFURITableAdapter

        With PaiderDS
            If .Tables.Contains("PAIDFURI") Then
                .Tables("PAIDFURI").Clear()
            End If

            ' The kubun and code are passed separately here, unlike the packed kubun*1000000+code
            ' value that the FuriList builders store as item data.
            Return FURITableAdapter.FillByOne(.Tables("PAIDFURI"), nKubun, nCode)
        End With

    End Function

    '自社管理マスタ(PAIDJISYA)
    Function GetJisyaInf(ByVal PaiderDS As System.Data.DataSet)

        'テーブルアダプター
        Dim JISYATableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDJISYATableAdapter

        With PaiderDS
            If .Tables.Contains("PAIDJISYA") Then
                .Tables("PAIDJISYA").Clear()
            End If

            ' No filter: the whole PAIDJISYA table is loaded into PaiderDS.
            Return JISYATableAdapter.Fill(.Tables("PAIDJISYA"))
        End With

    End Function

    '項目マスタ(PAIDKOMOKU)
    Function GetKomokuInf(ByVal PaiderDS As System.Data.DataSet, ByVal nCode As Integer)

        'テーブルアダプター
        Dim KOMOKUTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDKOMOKUTableAdapter

        With PaiderDS
            If .Tables.Contains("PAIDKOMOKU") Then
                .Tables("PAIDKOMOKU").Clear()
            End If

            Return KOMOKUTableAdapter.FillBy(.Tables("PAIDKOMOKU"), nCode)
        End With

    End Function

    '区分マスタ(PAIDKUBUN)
    Function GetKubunInf(ByVal PaiderDS As System.Data.DataSet, ByVal nKubun As Integer, ByVal nCode As Integer)

        'テーブルアダプター
        Dim KubunTableAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDKUBUNTableAdapter

        With PaiderDS
            If .Tables.Contains("PAIDKUBUN") Then
                .Tables("PAIDKUBUN").Clear()
            End If

            Return KubunTableAdapter.FillByOne(.Tables("PAIDKUBUN"), nKubun, nCode)

        End With

    End Function

    'コード退避
    Function GetToriGinInf(ByVal PaiderDS As System.Data.DataSet, ByVal nCode As Integer)

        'テーブルアダプター
        Dim PaidToriTA As New BankPaider.PaiderNewDataSetTableAdapters.PAIDTORITableAdapter

        With PaiderDS
            If .Tables.Contains("PAIDTORI") Then
                .Tables("PAIDTORI").Clear()
            End If

            ' Loads the PAIDTORI rows for nCode through the PaiderNewDataSet adapter and returns
            ' its result, like the other lookups.
            Return PaidToriTA.FillBy(.Tables("PAIDTORI"), nCode)

        End With

    End Function

    '該当コードの区分名称を返す
    Function GetCBKubunName(ByVal nCode As Decimal, ByVal cb As ComboBoxCellType)

        ' Reverse lookup on a list from the *List_Make builders: returns the display text whose
        ' item data equals nCode, or Nothing when none does.
        Dim ix As Integer

        For ix = 0 To cb.Items.Length - 1
            ' ItemData holds strings and nCode is a Decimal, so the comparison is numeric: "07"
            ' matches 7.
            If cb.ItemData(ix) = nCode Then
                Return cb.Items(ix)
            End If
        Next

        Return Nothing

    End Function

    '電話番号分離
    Sub TelBunkai(ByVal nVal As Integer, ByRef sStr As String)

        ' Splits a hyphenated number in place, and nVal picks the part kept. With sStr =
        ' "12-345-6789": nVal 1 keeps "12", 2 keeps "345", and 3 keeps "6789". Any other nVal, or
        ' a missing hyphen, leaves sStr unchanged.
        Dim i, j As Integer

        Select Case nVal
            Case 1
                i = sStr.IndexOf("-")
                If i < 0 Then Exit Sub
                ' IndexOf is 0-based and Mid is 1-based, so a length of i keeps exactly the
                ' characters before the first hyphen. With the first hyphen at index 2, this gives
                ' "12".
                sStr = (Mid(sStr, 1, i))

            Case 2

                i = sStr.IndexOf("-")
                If i < 0 Then Exit Sub

                j = sStr.IndexOf("-", i + 1)
                If j < 0 Then Exit Sub

                ' The part starts one past the first hyphen, at 1-based position i + 2, and has j
                ' - i - 1 characters. For hyphens at indexes 2 and 6 that is Mid(s, 4, 3), which
                ' gives "345".
                sStr = Mid(sStr, i + 2, j - i - 1)
            Case 3

                i = sStr.IndexOf("-")
                If i < 0 Then Exit Sub

                j = sStr.IndexOf("-", i + 1)
                If j < 0 Then Exit Sub

                ' Everything after the second hyphen: for a hyphen at index 6, Mid(s, 8) gives
                ' "6789".
                sStr = Mid(sStr, j + 2)

        End Select

    End Sub

    'データ行指示
    Private fp_NewRow As Integer
    ''' <summary>
    ''' Marks nNewRow's row header red on white after first clearing the row stored in fp_NewRow.
    ''' fp_NewRow is one module-level value, so every grid that calls this shares it, and only the
    ''' most recently marked row is remembered.
    ''' </summary>
    Sub RowIndicater(ByVal FpSpread1 As FarPoint.Win.Spread.FpSpread, ByVal nOldRow As Integer, ByVal nNewRow As Integer)
        Try
            ' A remembered row that no longer exists (for example, after rows are removed or
            ' another grid is used) raises an error that is swallowed, and marking goes on.
            FpSpread1.ActiveSheet.RowHeader.Rows(fp_NewRow).BackColor = System.Drawing.Color.Empty
            FpSpread1.ActiveSheet.RowHeader.Rows(fp_NewRow).ForeColor = System.Drawing.Color.Empty
        Catch ex As Exception
        End Try
        Try
            FpSpread1.ActiveSheet.RowHeader.Rows(nNewRow).BackColor = System.Drawing.Color.Red
            FpSpread1.ActiveSheet.RowHeader.Rows(nNewRow).ForeColor = System.Drawing.Color.White
            ' fp_NewRow changes only when painting the new row succeeds; an out-of-range nNewRow
            ' keeps the old value.
            fp_NewRow = nNewRow
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the row passed as nOldRow and leaves fp_NewRow as it was, so a later
    ''' RowIndicater call still clears its remembered row.
    ''' </summary>
    Sub RowIndicaterOff(ByVal FpSpread1 As FarPoint.Win.Spread.FpSpread, ByVal nOldRow As Integer, ByVal nNewRow As Integer)
        Try
            FpSpread1.ActiveSheet.RowHeader.Rows(nOldRow).BackColor = System.Drawing.Color.Empty
            FpSpread1.ActiveSheet.RowHeader.Rows(nOldRow).ForeColor = System.Drawing.Color.Empty
        Catch ex As Exception
        End Try
    End Sub


    '送信タイトル行の再生成
    Sub SndTitleCreate(ByVal nBan As Integer)

        Dim nMeiGyo As Decimal = 1
        Dim nTuban As Integer = 0   '処理済通番数
        Dim nKaisy As Integer = 0   '通番内回数

    End Sub

    '送信ヘッダー用データー行の追加
    Sub SndHeadNewRow(ByVal nSndBan As Decimal, ByVal nSndKaisu As Integer, ByVal nTuban As Integer)

        ' Appends a header row to the global gPaiderDS, setting only the three key columns; every
        ' other column keeps the table's defaults.
        Dim sndhead As DataRow = gPaiderDS.Tables("PAIDSENDHEAD").NewRow

        sndhead("SndBan") = nSndBan
        sndhead("SndKaisu") = nSndKaisu
        sndhead("Tuban") = nTuban

        gPaiderDS.Tables("PAIDSENDHEAD").Rows.Add(sndhead)

    End Sub

    '仮払通番の合計行の取得
    Function TubanGokei_Get(ByVal nSndBan As Decimal, ByVal nSndKaisu As Integer, ByVal nTuban As Integer)

        Dim nRet As Integer

        '合計行データーの有無確認 
        For i As Integer = 1 To 1   '振込内容もあるので念の為　

            Dim senrow As DataRow

            Try
                senrow = gPaiderDS.PAIDSENDMEISAI.FindBySndBanSndKaisuTuBanTuGyo(nSndBan, nSndKaisu, nTuban, i)
            Catch ex As Exception
                Exit For
            End Try

            senrow = gPaiderDS.PAIDSENDMEISAI.FindBySndBanSndKaisuTuBanTuGyo(nSndBan, nSndKaisu, nTuban, i)

        Next

        Return nRet

    End Function

    ''データー行の複写
    Sub DataRowCopy(ByVal nDestRow As DataRow, ByVal nSrcRow As DataRow)

        Dim i As Integer

        ' Copies column by column by position, using the source's column count, so the destination
        ' table needs the same columns in the same order.
        For i = 0 To nSrcRow.Table.Columns.Count - 1
            nDestRow(i) = nSrcRow(i)
        Next

    End Sub

    ''' <summary>
    ''' Turns a status code into display text. nTag 1 gives the sent/unsent wording, and any other
    ''' nTag gives the output wording. Codes without a case return Nothing.
    ''' </summary>
    Function S_StatusInfGet(ByVal nTag As Integer, ByVal nState As Integer) ' As String

        Dim sRet As String = Nothing

        Select Case nTag
            Case 1
                Select Case nState
                    Case ENUM_STATE.MISOUSIN
                        sRet = STATE_MISOUSIN
                    Case ENUM_STATE.SOUSIN
                        sRet = STATE_SOUSIN
                    ' This case has no body, so TORIYAME returns Nothing.
                    Case ENUM_STATE.TORIYAME
                    Case ENUM_STATE.SYOUNIN
                        sRet = STATE_SYOUNIN
                End Select
            Case Else

                Select Case nState
                    Case ENUM_STATE.MISOUSIN
                        sRet = STATE_MIMOTIKOMI
                    Case ENUM_STATE.SOUSIN
                        sRet = STATE_MOTIKOMI
                    Case ENUM_STATE.SYOUNIN
                        sRet = STATE_SYOUNIN
                End Select

        End Select

        S_StatusInfGet = sRet

    End Function

    Function S_StatusInfIDGet(ByVal nTag As Integer, ByVal sState As String)

        ' Text that matches none of the cases, including Nothing, returns 0, which is the same
        ' code as MISOUSIN.
        Dim nRet As Integer = 0

        Select Case nTag
            Case 1
                Select Case sState
                    Case STATE_MISOUSIN
                        nRet = ENUM_STATE.MISOUSIN
                    Case STATE_SOUSIN
                        nRet = ENUM_STATE.SOUSIN
                    Case STATE_SYOUNIN
                        nRet = ENUM_STATE.SYOUNIN
                End Select
            Case Else

                Select Case sState
                    Case STATE_MIMOTIKOMI
                        nRet = ENUM_STATE.MISOUSIN
                    Case STATE_MOTIKOMI
                        nRet = ENUM_STATE.SOUSIN
                    Case STATE_SYOUNIN
                        nRet = ENUM_STATE.SYOUNIN
                End Select

        End Select

        S_StatusInfIDGet = nRet

    End Function

    Function PaidFixString(ByVal wStr As String, ByVal nMaxCnt As Integer) ' As String

        Dim sjisEnc As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim nBytes As Integer = sjisEnc.GetByteCount(wStr)
        Dim iCnt As Integer = wStr.Length
        Dim iRow As Integer = 0
        Dim iRet As String = Nothing
        ' Pads or cuts wStr to exactly nMaxCnt Shift_JIS bytes using trailing spaces. Every
        ' character counts as one or two bytes, so the byte count shows whether the string is all
        ' double-byte, all single-byte, or mixed. An empty string takes the first branch and
        ' becomes nMaxCnt spaces.
        Dim nsize As Integer

        '全角のみの文字列か
        If nBytes = iCnt * 2 Then

            '全角の場合
            If nBytes > nMaxCnt Then
                ' An odd limit cannot end on a whole double-byte character. For example, with 4
                ' double-byte characters and nMaxCnt 5, the result is 2 characters (4 bytes) plus
                ' 1 space.
                If nMaxCnt Mod 2 = 0 Then
                    iRet = Mid(wStr, 1, Fix(nMaxCnt / 2))
                Else
                    iRet = Mid(wStr, 1, Fix(nMaxCnt / 2)) & Space(1)
                End If
            Else
                ' Each double-byte character counts 2: for 3 such characters and nMaxCnt 10, 4
                ' spaces are added.
                iRet = wStr & Space(nMaxCnt - (iCnt * 2))
            End If
        ElseIf nBytes = iCnt Then
            '半角の場合
            If nBytes > nMaxCnt Then
                ' Single-byte text is cut or padded one byte per character: "ABC" with nMaxCnt 5
                ' becomes "ABC" followed by 2 spaces.
                iRet = Mid(wStr, 1, nMaxCnt)
            Else
                iRet = wStr & Space(nMaxCnt - nBytes)
            End If
        Else
            '全角、半角混合の文字列の場合

            iRow = GetZenHanMojisu(wStr, nMaxCnt, nsize)

            ' When every character was walked the whole string fit, so the rest is padded. A cut
            ' before a double-byte character that would not fit leaves a byte filled with a space.
            If iRow >= wStr.Length Then
                iRet = wStr & Space(nMaxCnt - nsize)
            Else
                iRet = Mid(wStr, 1, iRow) & Space(nMaxCnt - nsize)
            End If

        End If

        PaidFixString = iRet

    End Function

    ''' <summary>
    ''' Walks the Shift_JIS bytes of wStr up to nMax bytes and returns how many characters fit;
    ''' nByte receives the bytes they use. For a single-byte letter followed by one double-byte
    ''' character and nMax 2, the letter counts 1 byte, and the double-byte character would need
    ''' bytes 1 and 2, so the walk stops. The result is 1 with nByte 1, and PaidFixString then pads
    ''' with one space.
    ''' </summary>
    Function GetZenHanMojisu(ByVal wStr As String, ByVal nMax As Integer, ByRef nByte As Integer)

        Dim ch As Integer
        Dim chByte() As Byte
        Dim sjis_enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        chByte = sjis_enc.GetBytes(wStr)

        Dim i As Integer
        Dim j As Integer
        j = 0
        nByte = 0
        For i = 0 To nMax - 1

            If i >= chByte.Length Then
                Exit For
            End If

            ' Each byte is paired with the next one so KanjiCheck can test it as a lead/trail
            ' pair. The last byte has no partner and is tested alone.
            If i + 1 <= chByte.Length - 1 Then
                ch = chByte(i) * 256 + chByte(i + 1)
            Else
                ch = chByte(i)
            End If

            If KanjiCheck(ch) = 2 Then
                ' A double-byte character that would cross the nMax limit is left out whole rather
                ' than split.
                If i + 1 >= nMax Then
                    Exit For
                End If
                i = i + 1
                j = j + 1
                nByte = nByte + 2
            Else
                j = j + 1
                nByte = nByte + 1
            End If
        Next
        ' Returns characters, not bytes, because PaidFixString cuts with Mid, which counts
        ' characters.
        Return j
    End Function


    ''================================================================================
    '    '- 機能    : 漢字チェック 
    '    '- 返り値  : 1:漢字ではない  2:漢字
    ''================================================================================
    Private Function KanjiCheck(ByVal ac As Integer)
        '    'Shift-jis
        If (ac >= &H8140 And ac <= &H8491) Or _
           (ac >= &H8740 And ac <= &H879C) Or _
           (ac >= &H8890 And ac <= &H9880) Or _
           (ac >= &H9890 And ac <= &H9FFC) Or _
           (ac >= &HE040 And ac <= &HEAB0) Or _
           (ac >= &HED40 And ac <= &HEEFC) Or _
           (ac >= &HFA40 And ac <= &HFC4B) Then
            ' The value tested is lead byte * 256 + trail byte. A lone final byte is at most 255,
            ' below every range, so it always counts as 1.
            Return 2
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Returns the top-left point that centers ctl in the form, using the form's outer Width and
    ''' Height. For example, an 800x600 form and a 200x100 control give (300, 250). Odd differences
    ''' are rounded when the halves are stored as Integer.
    ''' </summary>
    Function ControlCenter(ByVal ctl As Control, ByVal ga As Form)

        Dim pnt As Point

        pnt.X = (ga.Width - ctl.Width) / 2
        pnt.Y = (ga.Height - ctl.Height) / 2

        '戻り値にポイントを返す

        Return pnt

    End Function

    Sub WaitMessage(ByVal ctl As Control)

        ctl.Text = "データを読み込んでいます。しばらくお待ちください。"
        ' DoEvents processes pending window messages so the new text is painted before the caller
        ' starts its long-running work on the same thread.
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Checks whether the first row of the last full block of nRowCnt rows is marked "◆" in its row
    ''' header. For example, RowCount 7 and nRowCnt 2 give Fix(3.5) = 3, so row (3 - 1) * 2 = 4 is
    ''' checked.
    ''' </summary>
    Function SinkiGyoCheck(ByVal nRowCnt As Integer, ByVal FpSpread1 As SheetView)

        Dim iRow As Integer = (Fix(FpSpread1.RowCount / nRowCnt) - 1) * nRowCnt
        If FpSpread1.RowHeader.Cells(iRow, 0).Text = "◆" Then Return True
        Return False

    End Function

    Function DeleteGyoReject(ByVal PaiderTB As DataTable, ByRef iRow As Integer)

        Dim i As Integer

        For i = 0 To PaiderTB.Rows.Count - 1
            If PaiderTB.Rows(i).RowState = DataRowState.Deleted Then
                ' RejectChanges restores the first deleted row found. Its index goes to iRow and
                ' the function returns True, so one call undoes only one deletion. With none
                ' deleted, iRow is -1 and the result is False.
                PaiderTB.Rows(i).RejectChanges()
                iRow = i
                Return True
            End If
        Next

        iRow = -1

        Return False

    End Function

#End Region

    ''' <summary>
    ''' Cell type for the sheet corner that always paints its own Value text.
    ''' </summary>
    <Serializable()> Public Class cornerCell
        Inherits GeneralCellType
        Private m_value As String
        Public Overrides Sub PaintCell(ByVal g As System.Drawing.Graphics, ByVal r As System.Drawing.Rectangle, ByVal appearance As FarPoint.Win.Spread.Appearance, ByVal value As Object, ByVal isSelected As Boolean, ByVal isLocked As Boolean, ByVal zoomFactor As Single)
            ' The value argument from Spread is replaced with m_value, so what is drawn depends
            ' only on the Value property.
            MyBase.PaintCell(g, r, appearance, m_value, isSelected, isLocked, zoomFactor)
        End Sub
        Public Property Value() As String
            Get
                Return m_value
            End Get
            Set(ByVal Value As String)
                m_value = Value
            End Set
        End Property
    End Class


End Module
