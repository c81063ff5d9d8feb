' Event handlers for a screen that maintains PAIDTORI records through a typed dataset, binding
' source and table adapter. Leaving the Code box loads the record for that code, or adds a blank
' row and switches to a new-entry mode when none exists. The update and delete buttons push the
' dataset's changes to the database and then clear the screen. Delete and update act on the row
' loaded during Code validation, so validation must run first.
Imports System.ComponentModel
Imports GrapeCity.Win.Editors

Partial Public Class PaidToriForm
    Inherits System.Windows.Forms.Form

    Private Sub PaidToriForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CodeList_Init()
        GamenClear()

    End Sub

    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
        Dim msgRet = MsgBox("削除しますか？", MsgBoxStyle.OkCancel)
        If msgRet <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        ' Rows(0) is the single row that FillBy loaded for the entered code. Delete only marks it,
        ' and the Update call below sends the delete.
        PaiderNewDataSet.PAIDTORI.Rows(0).Delete()
        PAIDTORIBindingSource.EndEdit()
        Try
            PAIDTORITableAdapter.Update(PaiderNewDataSet.PAIDTORI)
            ' The list is rebuilt only after a successful update. On an exception the handler
            ' exits before GamenClear, so the screen keeps its data for another try.
            CodeList_Make()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        GamenClear()
    End Sub


    Private Sub ButtonKosin_Click(sender As Object, e As EventArgs) Handles ButtonKosin.Click
        ' A True result stops the save before the confirmation prompt is shown.
        If TourokuCheck() = True Then
            MsgBox("最大登録件数を超えるのでこれ以上登録できません。不要になったデータを削除して下さい。")
            Exit Sub
        End If
        Dim msgRet = MsgBox("更新しますか？", MsgBoxStyle.OkCancel)
        If msgRet <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        ' EndEdit commits values still being edited in bound controls into the row, so Update sees
        ' them.
        PAIDTORIBindingSource.EndEdit()
        Try
            PAIDTORITableAdapter.Update(PaiderNewDataSet.PAIDTORI)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        GamenClear()
    End Sub


    Private Sub ButtonMenu_Click(sender As Object, e As EventArgs) Handles ButtonMenu.Click
        Close()
    End Sub

    Private Sub Code_Validated(sender As Object, e As EventArgs) Handles Code.Validated

    End Sub

    Private Sub Code_Validating(sender As Object, e As CancelEventArgs) Handles Code.Validating
        Dim iRes As Integer
        Dim rec As Object '件数取得用
        Dim tmpCode As String = Code.Text
        ' Val converts the leading digits of the text, so "12a" gives 12 and non-numeric text
        ' gives 0. The return value is the number of rows filled, and zero means new-entry mode.
        iRes = PAIDTORITableAdapter.FillBy(PaiderNewDataSet.PAIDTORI, Val(Code.Text))

        If iRes = 0 Then
            Dim row As DataRow
            row = PaiderNewDataSet.PAIDTORI.NewRow()
            Mode.Text = "登　録"
            ' Nulls are allowed on these columns so the blank row can be added before its fields
            ' are filled.
            row.Table.Columns("CODE").AllowDBNull = True
            row.Table.Columns("NAME").AllowDBNull = True
            row.Table.Columns("KANA").AllowDBNull = True
            row.Table.Columns("BK_Code").AllowDBNull = True
            row.Table.Columns("BL_Code").AllowDBNull = True
            row.Table.Columns("Y_Code").AllowDBNull = True
            row.Table.Columns("KozaNo").AllowDBNull = True
            row.Table.Columns("KozaKana").AllowDBNull = True
            row.Table.Columns("KozaName").AllowDBNull = True
            row.Table.Columns("FD_Umu").AllowDBNull = True
            row.Table.Columns("FX_Umu").AllowDBNull = True
            PaiderNewDataSet.PAIDTORI.Rows.Add(row)
            ToriTableSet()
            ' Mono does not show values set on the row being edited until told (.NET does).
            PAIDTORIBindingSource.ResetBindings(False)

            ' In VB an empty string equals Nothing, so a blank box gets a generated code.
            If tmpCode = Nothing Then
                ' 件数取得
                rec = PAIDTORITableAdapter.ScalarQuery()
                ' A Nothing result counts as 0, which makes the first code 1. If the query returns
                ' 5, the box becomes 6.
                If rec = Nothing Then rec = 0
                Code.Text = rec + 1
            Else
                Code.Text = tmpCode
            End If
            ' Delete is disabled because the new row does not exist in the database yet.
            ButtonDelete.Enabled = False
        Else
            Mode.Text = "修　正"
            ButtonDelete.Enabled = True
        End If
        Win_Init()
        ButtonKosin.Enabled = True
    End Sub

    Private Sub FolderBtn_Click(sender As Object, e As EventArgs) Handles FolderBtn.Click
        Dim open_file As New OpenFileDialog()

        Dim dr As DialogResult = open_file.ShowDialog()

        If dr = DialogResult.OK Then
            ' Only the directory of the chosen file is kept.
            FD_FolderName.Text = System.IO.Path.GetDirectoryName(open_file.FileName)
            Application.DoEvents()
        End If
    End Sub

    Private Sub GcBK_Code_DropDownClosed(sender As Object, e As EventArgs) Handles GcBK_Code.DropDownClosed
        If GcBK_Code.Modified = True Then
            ' The lookup result is stored in Tag only when the user changed the selection. The
            ' dependent list is then rebuilt for that choice.
            GcBK_Code.Tag = GcCombo_FindList(GcBK_Code, GcBK_Code.Text, 1, 0)
            SitenList_Init()
        End If
    End Sub

    Private Sub GcBK_Code_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GcBK_Code.SelectedIndexChanged

    End Sub

    Private Sub GcBL_Code_DropDownClosed(sender As Object, e As EventArgs) Handles GcBL_Code.DropDownClosed
        If GcBL_Code.Modified = True Then
            ' This box has no dependent list, so only its Tag is updated.
            GcBL_Code.Tag = GcCombo_FindList(GcBL_Code, GcBL_Code.Text, 1, 0)
        End If
    End Sub

    Private Sub Y_Code_DropDownClosed(sender As Object, e As EventArgs) Handles Y_Code.DropDownClosed
        If Y_Code.Modified = True Then
            Y_Code.Tag = GcCombo_FindList(Y_Code, Y_Code.Text, 1, 0)
        End If
    End Sub
End Class
