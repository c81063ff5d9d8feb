Imports System.Data.OleDb
Public Class PaidLoginForm
    ''' <summary>
    ''' Holds the PAIDPASSWORD rows that UserID_Validated loads. ButtonLogin_Click reads row 0 of
    ''' the same table, so the ID must be validated before the password check can work.
    ''' </summary>
    Dim PaiderDS As New PaiderNewDataSet
    Private Sub PaidLoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    'メインメニューへリンク
    Private Sub ButtonLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLogin.Click
        Dim Denied As Boolean = False
        Try
            ' The entered password is compared as a string against the first loaded row only.
            If PaiderDS.PAIDPASSWORD.Rows(0).Item("Password").ToString = Password.Text Then
            Else
                Dim Res As Object
                Res = MsgBox("パスワードが違います。パスワード設定を行ってください。", MsgBoxStyle.OkCancel)
                ' Any answer other than OK sets Denied, and that alone stops the Finally block
                ' from opening the menu.
                If Res <> vbOK Then
                    Denied = True
                    Exit Sub
                End If
            End If
            ' Exit Sub still runs Finally, so either a match or OK on a mismatch leads to the
            ' menu.
            Exit Sub
        Catch ex As Exception

        Finally
            If Not Denied Then
                Me.Visible = False
                ' Val keeps only the leading digits, so "12a" gives 12 and non-numeric text gives
                ' 0.
                PaidMenuForm.UserIDSet(Val(Me.UserID.Text), Me.Password.Text)
                PaidMenuForm.ShowDialog()
                ' Dispose runs only after the modal menu closes.
                Me.Dispose()
            End If
        End Try

    End Sub

    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        Me.Close()
    End Sub

    Private Sub UserID_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserID.Validated
        Dim PAIDPASSWORDTA As New PaiderNewDataSetTableAdapters.PAIDPASSWORDTableAdapter
        Dim PANum As Object
        ' FillBy returns the number of rows it loaded, so zero means there is no record for this
        ' ID.
        PANum = PAIDPASSWORDTA.FillBy(PaiderDS.PAIDPASSWORD, Val(Me.UserID.Text))
        If PANum = 0 Then
            UserName.Text = "ユーザー未登録"
        Else
            UserName.Text = PaiderDS.PAIDPASSWORD.Rows(0).Item("UserName").ToString & "さん"
        End If

    End Sub
End Class
