''' <summary>
''' Keeps the PAIDFURI records of one of two types, picked by radio buttons, with each record keyed
''' by type and code. Picking a type stores 1 or 2 in Kubun.Tag and reloads the code list and the
''' bank and deposit lists. Leaving the code field or a type button runs JyokenSet, which either
''' loads the matching record into the bound table or adds a blank row with the next free code. The
''' save and delete buttons push that table back through its adapter, clear it and rebuild the code
''' list, keeping Kubun.Tag across the reset.
''' </summary>
Public Class PaidFuriForm

    '最大支払先件数（一般）
    Private ROW_MAX = 999

    ''' <summary>
    ''' The type button is set before CodeList_Init, so Kubun.Tag already holds a type when
    ''' CodeList_Make filters by it. Delete stays disabled until JyokenSet finds an existing record.
    ''' </summary>
    Private Sub PaidFuriForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '初期セット
        '一般をチェックに設定　※3か月経ったらキャンセルとする。呼び出し時に制御（支払先区分コード＝２＝非表示　（既存コード変更）MDIParentの呼び出し）
        KubunRB1.Checked = True
        CodeList_Init()
        Code.Focus()
        ButtonDelete.Enabled = False
    End Sub

    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
        '削除ボタン
        '押してない場合はキャンセルバイ
        Dim Rbutton
        Dim TableName
        Rbutton = MsgBox("削除しますか？", MsgBoxStyle.OkCancel)
        If Rbutton <> MsgBoxResult.Ok Then Exit Sub

        '保存の前に保留していた区分を退避
        TableName = Kubun.Tag

        '--------更新処理--------
        Me.PaiderNewDataSet.PAIDFURI.Rows(0).Delete()
        ' Rows(0) is the record that JyokenSet loaded with FillByOne; Delete only marks it, and
        ' Update below sends the deletion.
        Me.PAIDFURIBindingSource.EndEdit()

        Try
            Me.PAIDFURITableAdapter.Update(Me.PaiderNewDataSet.PAIDFURI)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On a failed update the table and the screen are left as they were, so the user can
            ' retry.
            Exit Sub
        End Try


        ' Clearing the bound table empties the detail fields until JyokenSet loads another record.
        If Me.PaiderNewDataSet.Tables.Contains("PAIDFURI") = True Then
            Me.PaiderNewDataSet.Tables("PAIDFURI").Clear()    '降り後ますたー内容をクリア
        End If
        KojyoKbn.Text = Nothing
        '保留していた支払先区分を解除
        Kubun.Tag = TableName
        'データを削除しているので再度コード一覧を作成し、新規追加無しのデフォルトコード＋１をセットする
        CodeList_Make()
        Code.Focus()
    End Sub

    Private Sub ButtonKosin_Click(sender As Object, e As EventArgs) Handles ButtonKosin.Click
        '更新ボタン
        '押してない場合はキャンセルバイ

        '新規の場合はエラーチェック
        If ButtonDelete.Enabled = False AndAlso TourokuCheck() = True Then
            ' A disabled Delete button means JyokenSet found no record, so this is a new code.
            ' AndAlso keeps the count query from running when an existing record is edited.
            MsgBox("最大登録件数を超えるのでこれ以上登録できません。不要になったデータを削除して下さい。")
            Exit Sub
        End If

        Dim Rbutton
        Dim TableName
        Dim RowCode As String

        Rbutton = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)
        If Rbutton <> MsgBoxResult.Ok Then Exit Sub

        '更新時異動有無チェック用　選択されているレコードのID＝CODEを退避
        RowCode = Code.Text
        '保存の前に保留していた区分を退避
        TableName = Kubun.Tag

        '--------更新処理--------
        ' Mono's EndEdit does not pull the bound controls' values into the row as .NET's does.
        For Each b As Binding In BindingContext(PAIDFURIBindingSource).Bindings : b.WriteValue() : Next
        ' EndEdit runs after the bindings are written, so the row already holds the screen values
        ' when Update sees it.
        Me.PAIDFURIBindingSource.EndEdit()
        '更新時異動無の場合
        Try
            ' Update inserts or updates depending on the row state: an added row comes from
            ' JyokenSet's new branch, and a modified row comes from FillByOne.
            Me.PAIDFURITableAdapter.Update(Me.PaiderNewDataSet.PAIDFURI)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The table is emptied after a successful save, so the next JyokenSet starts from no
        ' loaded record.
        If Me.PaiderNewDataSet.Tables.Contains("PAIDFURI") = True Then
            Me.PaiderNewDataSet.Tables("PAIDFURI").Clear()    '降り後ますたー内容をクリア
        End If
        'キープしてる変数にもセット
        GcBK_Code.Text = Nothing
        ' The combo texts are blanked along with the cleared record, so no old selection is shown
        ' for the next code.
        GcBL_Code.Text = Nothing
        Y_Code.Text = Nothing
        KojyoKbn.Text = Nothing
        '保留していた支払先区分を解除
        Kubun.Tag = TableName
        'データを登録しているので再度コード一覧を作成する
        CodeList_Make()
        Code.Focus()
    End Sub

    Private Sub ButtonMenu_Click(sender As Object, e As EventArgs) Handles ButtonMenu.Click
        '閉じるだけ
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any departure from the code field reloads or creates the record for the typed code under the
    ''' current type.
    ''' </summary>
    Private Sub Code_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Code.Validating
        '入力完了
        JyokenSet()
    End Sub

    Private Sub TName_Validated(sender As Object, e As EventArgs) Handles TName.Validated
        ' The account name is filled from TName only when it is still blank, so a name the user
        ' typed is never overwritten. The kana is copied in this branch too, again only when it is
        ' empty.
        If KozaName.Text = Nothing Then
            KozaName.Text = TName.Text
            If KozaKana.Text = Nothing Then
                KozaKana.Text = TKana.Text
            End If
        End If
    End Sub

    Private Sub TKana_Validated(sender As Object, e As EventArgs) Handles TKana.Validated
        ' The account kana takes TKana only when it is still blank.
        If KozaKana.Text = Nothing Then
            KozaKana.Text = TKana.Text
        End If
    End Sub

    Private Sub GcBK_Code_DropDownClosed(sender As Object, e As EventArgs) Handles GcBK_Code.DropDownClosed
        '金融機関名が変わった場合変数に格納
        If GcBK_Code.Modified Then
            ' The Tag keeps the code found for the chosen text, with column arguments in the
            ' reverse order of Win_Init's Tag-to-text lookup. The branch list is then rebuilt for
            ' the new bank.
            GcBK_Code.Tag = GcCombo_FindList(GcBK_Code, GcBK_Code.Text, 1, 0)
            '支店リストを再度作成
            SitenList_Init()
        End If
    End Sub

    Private Sub GcBL_Code_DropDownClosed(sender As Object, e As EventArgs) Handles GcBL_Code.DropDownClosed
        '支店名が変わった場合変数に格納
        If GcBL_Code.Modified Then
            ' The branch code goes into the Tag for Win_Init to turn back into text.
            GcBL_Code.Tag = GcCombo_FindList(GcBL_Code, GcBL_Code.Text, 1, 0)
        End If

    End Sub

    Private Sub Y_Code_DropDownClosed(sender As Object, e As EventArgs) Handles Y_Code.DropDownClosed
        '預金種目が変わった場合変数に格納
        If Y_Code.Modified Then
            ' The deposit type code is kept in the Tag, found the same way as for bank and branch.
            Y_Code.Tag = GcCombo_FindList(Y_Code, Y_Code.Text, 1, 0)
        End If
    End Sub

    Private Sub KojyoKbn_DropDownClosed(sender As Object, e As EventArgs) Handles KojyoKbn.DropDownClosed
        '控除区分が変わった場合変数に格納
        If KojyoKbn.Modified Then
            ' The argument order 0, 1 is the reverse of the other combos, matching Win_Init's 1, 0
            ' for this combo.
            KojyoKbn.Tag = GcCombo_FindList(KojyoKbn, KojyoKbn.Text, 0, 1)
        End If
    End Sub

    Private Sub KubunRB1_CheckedChanged(sender As Object, e As EventArgs) Handles KubunRB1.CheckedChanged
        ' Unchecking also raises this event, so the Checked test makes only the newly chosen
        ' button act.
        If KubunRB1.Checked Then
            Kubun.Tag = 1
            'コードリストを区分に含まれているものに更新
            CodeList_Init()
        End If
    End Sub
    Private Sub KubunRB2_CheckedChanged(sender As Object, e As EventArgs) Handles KubunRB2.CheckedChanged
        ' Type 2 reloads the code list from the rows of that type only.
        If KubunRB2.Checked Then
            Kubun.Tag = 2
            'コードリストを区分に含まれているものに更新
            CodeList_Init()
        End If
    End Sub

    Private Sub KubunRB1_Validated(sender As Object, e As EventArgs) Handles KubunRB1.Validated
        ' Leaving a type button reruns the record lookup with the type just chosen.
        JyokenSet()
    End Sub

    Private Sub KubunRB2_Validated(sender As Object, e As EventArgs) Handles KubunRB2.Validated
        ' The same lookup runs as for the first type button.
        JyokenSet()
    End Sub

    '==================================================================================
    '　サブルーチン
    '==================================================================================
    Private Sub Win_Init()
        'コントロール初期化
        '支払先区分、銀行、支店、預金種目、控除区分

        'キープしてる変数にもセット
        GcBK_Code.Text = GcCombo_FindList(GcBK_Code, GcBK_Code.Tag.ToString, 0, 1)
        '支店一覧を再度作成
        If GcBK_Code.Text <> Nothing Then SitenList_Init()

        ' This runs after SitenList_Init has refilled branches for the bank in GcBK_Code.Tag, so
        ' the branch code is searched among that bank's branches.
        GcBL_Code.Text = GcCombo_FindList(GcBL_Code, GcBL_Code.Tag.ToString, 0, 1)
        Y_Code.Text = GcCombo_FindList(Y_Code, Y_Code.Tag.ToString, 0, 1)
        ' This combo uses the reverse column order from the other three.
        KojyoKbn.Text = GcCombo_FindList(KojyoKbn, KojyoKbn.Tag.ToString, 1, 0)

    End Sub
    Private Sub CodeList_Init()
        'コードリストを区分に含まれているものに更新
        'コードコンボボックスの初期化はメソッドで行う
        CodeList_Make()

        '支払先銀行コンボボックス初期化
        GcBK_Code.Clear()       '中身をクリアする
        ' The combo is hidden while its list is reloaded and shown again once the fill is done.
        GcBK_Code.Visible = False
        Dim PAIDGINKOTableAdapter As New PaiderNewDataSetTableAdapters.PAIDGINKOTableAdapter

        ' The table is emptied before Fill, so a second call does not stack rows on the old ones.
        If Me.PaiderNewDataSet.Tables.Contains("PAIDGINKO") = True Then
            Me.PaiderNewDataSet.Tables("PAIDGINKO").Clear()
        End If

        PAIDGINKOTableAdapter.Fill(Me.PaiderNewDataSet.PAIDGINKO)
        ' No bank is preselected after the reload.
        GcBK_Code.Text = Nothing
        GcBK_Code.Visible = True

        '預金種目コンボボックス初期化
        Y_Code.Clear()       '中身をクリアする
        Y_Code.Visible = False
        Dim PAIDYOKINTableAdapter As New PaiderNewDataSetTableAdapters.PAIDYOKINTableAdapter
        If Me.PaiderNewDataSet.Tables.Contains("PAIDYOKIN") = True Then
            Me.PaiderNewDataSet.Tables("PAIDYOKIN").Clear()
        End If
        ' The deposit types are refilled the same way, clearing the table first so the list is not
        ' repeated.
        PAIDYOKINTableAdapter.Fill(Me.PaiderNewDataSet.PAIDYOKIN)
        Y_Code.Text = Nothing
        Y_Code.Visible = True

    End Sub

    Private Sub SitenList_Init()
        '銀行名が変わった時の支店名リストコンボボックス制御
        GcBL_Code.Clear()    '中身をクリアする
        GcBL_Code.Visible = False
        Dim PAIDSITENTableAdapter As New PaiderNewDataSetTableAdapters.PAIDSITENTableAdapter()
        If Me.PaiderNewDataSet.Tables.Contains("PAIDSITEN") = True Then
            Me.PaiderNewDataSet.Tables("PAIDSITEN").Clear()
        End If
        ' Branches are filtered by the bank code held in GcBK_Code.Tag, so this needs a bank code
        ' already set there.
        PAIDSITENTableAdapter.FillBy(Me.PaiderNewDataSet.PAIDSITEN, GcBK_Code.Tag)
        GcBL_Code.Text = Nothing
        GcBL_Code.Visible = True
    End Sub
    ''' <summary>
    ''' The list is filled into PaiderFuriDS, a dataset apart from the bound PaiderNewDataSet, so
    ''' rebuilding it does not touch the record on screen.
    ''' </summary>
    Private Sub CodeList_Make()
        'コードコンボボックス初期化　新規＋１値のセット
        'セットは選択イベントに任せる

        Code.Clear()    '中身をクリアする
        Code.Visible = False
        Dim PAIDFURITableAdapter As New PaiderFuriDSTableAdapters.PAIDFURITableAdapter()
        If Me.PaiderFuriDS.Tables.Contains("PAIDFURI") = True Then
            Me.PaiderFuriDS.Tables("PAIDFURI").Clear()
        End If
        'コードは区分ごとに設定
        PAIDFURITableAdapter.FillBy(Me.PaiderFuriDS.PAIDFURI, Kubun.Tag)
        Code.Text = Nothing
        ' The code text is blank after the rebuild, so the next JyokenSet treats an untouched
        ' field as a request for a default code.
        Code.Visible = True
    End Sub

    Private Sub JyokenSet()
        '条件の区分が切り替わった時の処理
        Dim nSelect As Integer
        Dim DefaultCode
        Dim KubunWk
        Dim RowCode As String

        '更新時異動有無チェック用　選択されているレコードのID＝CODEを退避
        RowCode = Code.Text
        ' The type is held in KubunWk because the new-row branch writes it into the row and sets
        ' Kubun.Tag back from it.
        KubunWk = Kubun.Tag

        'コードセット
        '指定コードが既存にあるか？
        nSelect = PAIDFURITableAdapter.FillByOne(Me.PaiderNewDataSet.PAIDFURI, Kubun.Tag, Val(RowCode))

        ' Val of an empty code is 0, so a blank field finds no row and falls into the new-record
        ' branch.
        If nSelect = 0 Then
            '新規追加　
            Dim NewRow As DataRow = Me.PaiderNewDataSet.PAIDFURI.NewRow()
            Mode.Text = "登　録"
            ' These columns allow nulls so that a row holding only the type can be added; Rows.Add
            ' rejects nulls in a column that does not allow them.
            NewRow.Table.Columns("Kubun").AllowDBNull = True
            NewRow.Table.Columns("CODE").AllowDBNull = True
            NewRow.Table.Columns("NAME").AllowDBNull = True
            NewRow.Table.Columns("KANA").AllowDBNull = True
            NewRow.Table.Columns("BK_Code").AllowDBNull = True
            NewRow.Table.Columns("BL_Code").AllowDBNull = True
            NewRow.Table.Columns("Y_Code").AllowDBNull = True
            NewRow.Table.Columns("KozaNo").AllowDBNull = True
            NewRow.Table.Columns("KozaKana").AllowDBNull = True
            NewRow.Table.Columns("KozaName").AllowDBNull = True
            NewRow.Table.Columns("KojyoKbn").AllowDBNull = True


            ' After the add, an empty Code gets the next number: a ScalarQuery result of 41 gives
            ' 42, and no result gives 1. A code the user typed is kept as it is.
            ' Mono pulls no bound value into the row before it pushes the row back (.NET does), so the type goes in here.
            NewRow("Kubun") = KubunWk
            Me.PaiderNewDataSet.PAIDFURI.Rows.Add(NewRow)
            '行追加後に新規ならデフォルトセット
            If RowCode = Nothing Then
                '新規かつ空ならデフォルト　区分が変わっても異なっても初期化のため再度行う
                DefaultCode = PAIDFURITableAdapter.ScalarQuery(KubunWk)
                '一覧にデータが無ければ０を入れる
                If DefaultCode = Nothing Then DefaultCode = 0
                'Earliestの算出結果に１を足す
                Code.Text = DefaultCode + 1
            Else
                '異動ないなら何もしない（ヌルの場合）
                Code.Text = RowCode
            End If
            ' Kubun.Tag is set back to the type held at the start of this call.
            Kubun.Tag = KubunWk
            ButtonDelete.Enabled = False

        Else
            '上書き
            Mode.Text = "修　正"
            ' An existing record can now be deleted, and saving it skips the count limit.
            ButtonDelete.Enabled = True
        End If

        ' Win_Init runs in both branches, so the combos show the texts for the codes held in their
        ' Tags.
        Win_Init()
        '処理が出来るまでは更新ボタンは制御する、残りがなくなれば使わせない
        ButtonKosin.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads every row of the current type into its own DataSet, so the bound table on screen is
    ''' left as it is. At ROW_MAX (999) rows or more it returns True. It runs before saving a new
    ''' code, so no new code is added until a row of that type is deleted.
    ''' </summary>
    Private Function TourokuCheck()
        '新規登録時の残りがあるかのチェック
        Dim PaiderTableAdapter As PaiderNewDataSetTableAdapters.PAIDFURITableAdapter
        ' A separate dataset is used, so counting rows does not replace the record bound on
        ' screen.
        Dim PaiderRow As New PaiderNewDataSet
        PaiderTableAdapter = New PaiderNewDataSetTableAdapters.PAIDFURITableAdapter
        PaiderTableAdapter.FillByAll(PaiderRow.PAIDFURI, Kubun.Tag)

        '登録数がMAX
        If PaiderRow.PAIDFURI.Rows.Count >= ROW_MAX Then
            ' With ROW_MAX at 999, a type that already has 999 rows gives True and the save is
            ' refused.
            Return True
        End If
        '上記のチェックをしてない場合はダイアログでチェック
        Return False

    End Function
End Class
