''' <summary>
''' A menu form that enables or disables ten function buttons depending on whether the stored user's
''' password matches a row in the PAIDPASSWORD table, and opens the matching child form when a
''' button is pressed. UserIDSet must be called before the form loads, because PasswordCheck reads
''' the ID and password it stores. Both Load and Activated run PasswordCheck and then pass its
''' result to ButtonSet, so the button states are refreshed each time the form becomes active. Each
''' button calls CallListform with a fixed key string. CallListform hides the menu, shows the child
''' modally, disposes it and then shows the menu again.
''' </summary>
Public Class PaidMenuForm
    ''' <summary>
    ''' Holds the user ID and password given to UserIDSet. PasswordCheck reads them, and the
    ''' parameterless UserIDSet returns the ID.
    ''' </summary>
    Private nUserID As Decimal
    Private sPassword As String

    '***************************************************
    'アクティブ時起動
    '***************************************************
    Private Sub PaidMenuForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Repeats the Load logic on every activation, so the button states follow the table's
        ' current contents whenever the menu becomes active again.
        Dim iRet As Object

        'パスワードチェック
        iRet = PasswordCheck()

        'ボタンセット
        Call ButtonSet(iRet)

    End Sub

    '***************************************************
    '業務終了ボタン押下時
    '***************************************************
    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        ' The end button stays enabled in every state, so the user can always leave this way.
        Me.Close()
    End Sub

    '***************************************************
    '振込先マスターボタン押下時
    '***************************************************
    Private Sub btnFuri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFuri.Click
        ' Each button handler passes a key that must match a Case in CallListform exactly.
        Call CallListform("PAIDFURI")
    End Sub

    '***************************************************
    '金融機関名マスターボタン押下時
    '***************************************************
    Private Sub btnGinko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGinko.Click
        Call CallListform("PAIDGINKO")
    End Sub

    '***************************************************
    '自社マスターボタン押下時
    '***************************************************
    Private Sub btnJisya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJisya.Click
        Call CallListform("PAIDJISYA")
    End Sub

    '***************************************************
    '金融機関種別マスターボタン押下時
    '***************************************************
    Private Sub btnKikan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKikan.Click
        Call CallListform("PAIDKIKAN")
    End Sub

    '***************************************************
    '振込依頼書作成ボタン押下時
    '***************************************************
    Private Sub btnPaidFuri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaidFuri.Click
        Call CallListform("PAIDMEISAI")
    End Sub

    '***************************************************
    '店名ボタン押下時
    '***************************************************
    Private Sub btnSiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiten.Click
        Call CallListform("PAIDSITEN")
    End Sub

    '***************************************************
    '取引金融機関マスターボタン押下時
    '***************************************************
    Private Sub btnTori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTori.Click
        Call CallListform("PAIDTORI")
    End Sub

    '***************************************************
    '登録振込作成ボタン押下時
    '***************************************************
    Private Sub btnTrk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrk.Click
        Call CallListform("PAIDTRK")
    End Sub

    '***************************************************
    '預金種別マスターボタン押下時
    '***************************************************
    Private Sub btnYokin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYokin.Click
        Call CallListform("PAIDYOKIN")
    End Sub

    '***************************************************
    '振込用紙作成ボタン押下時
    '***************************************************
    Private Sub btnYosi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYosi.Click
        Call CallListform("PAIDYOSI")
    End Sub

    '***************************************************
    'フォームコール処理
    '***************************************************
    Private Sub CallListform(ByVal sForm As String)

        '非表示設定
        Me.Visible = False

        'フォームロード
        Select Case sForm
            ' A key with no matching Case shows no dialog, and the menu is simply hidden and shown
            ' again.
            Case "PAIDFURI"
                ' ShowDialog blocks until the child closes. Disposing the default instance
                ' afterwards means the next reference to it creates a fresh form, not the closed
                ' one.
                PaidFuriForm.ShowDialog(Me)
                PaidFuriForm.Dispose()
            Case "PAIDGINKO"
                PaidGinkoForm.ShowDialog(Me)
                PaidGinkoForm.Dispose()
            Case "PAIDJISYA"
                PaidJisyaForm.ShowDialog(Me)
                PaidJisyaForm.Dispose()
            Case "PAIDKIKAN"
                PaidKikanForm.ShowDialog(Me)
                PaidKikanForm.Dispose()
            Case "PAIDMEISAI"
                ' The mapping is by key, not by name: PAIDMEISAI opens PaidFuriTitleForm.
                PaidFuriTitleForm.ShowDialog(Me)
                PaidFuriTitleForm.Dispose()
            Case "PAIDSITEN"
                PaidSitenForm.ShowDialog(Me)
                PaidSitenForm.Dispose()
            Case "PAIDTORI"
                PaidToriForm.ShowDialog(Me)
                PaidToriForm.Dispose()
            Case "PAIDTRK"
                PaidTrkTitleForm.ShowDialog(Me)
                PaidTrkTitleForm.Dispose()
            Case "PAIDYOKIN"
                PaidYokinForm.ShowDialog(Me)
                PaidYokinForm.Dispose()
            Case "PAIDYOSI"
                PaidYosiTitleForm.ShowDialog(Me)
                PaidYosiTitleForm.Dispose()
        End Select

        '表示設定
        Me.Visible = True
    End Sub

    '***************************************************
    'ロード時起動
    '***************************************************
    Private Sub PaidMenuForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Uses the same check-then-set sequence as the Activated handler, so the buttons are
        ' correct before the form is first shown.
        Dim iRet As Object

        'パスワードチェック
        iRet = PasswordCheck()

        'ボタンセット
        Call ButtonSet(iRet)

    End Sub

    '***************************************************
    'ユーザー名、パスワード名設定
    '    nUID   : ユーザーID
    '    sStr   : パスワード
    '***************************************************
    Public Sub UserIDSet(ByVal nUID As Decimal, ByVal sStr As String)
        ' Only stores the values. The buttons do not change until the next Load or Activated event
        ' runs PasswordCheck.
        nUserID = nUID
        sPassword = sStr
    End Sub

    '***************************************************
    'ユーザーID取得
    '***************************************************
    Public Function UserIDSet() As Object

        ' This overload takes no arguments and is told apart from the two-argument setter by
        ' argument count. It returns the stored Decimal ID boxed as Object.
        Return nUserID

    End Function

    '***************************************************
    'ボタンの可否
    '***************************************************
    Private Sub ButtonSet(ByVal iRet As Object)

        ' Every block tests the same value. A result of 0 disables all ten function buttons, and
        ' any other value enables them. For example, one row whose password matches gives 1, which
        ' enables them; a mismatch or no row gives 0, which disables them.
        If iRet = 0 Then
            btnPaidFuri.Enabled = False                     'P@振込依頼書作成
        Else
            btnPaidFuri.Enabled = True                     'P@振込依頼書作成
        End If
        If iRet = 0 Then
            btnYosi.Enabled = False                         'P@振込用紙作成
        Else
            btnYosi.Enabled = True                          'P@振込用紙作成
        End If
        If iRet = 0 Then
            btnTrk.Enabled = False                          'P@登録振込作成
        Else
            btnTrk.Enabled = True                          'P@登録振込作成
        End If
        If iRet = 0 Then
            btnGinko.Enabled = False                        'P@金融機関名マスター
        Else
            btnGinko.Enabled = True                        'P@金融機関名マスター
        End If
        If iRet = 0 Then
            btnSiten.Enabled = False                        'P@店名マスター
        Else
            btnSiten.Enabled = True                        'P@店名マスター
        End If
        If iRet = 0 Then
            btnKikan.Enabled = False                        'P@金融機関種別マスター
        Else
            btnKikan.Enabled = True                        'P@金融機関種別マスター
        End If
        If iRet = 0 Then
            btnYokin.Enabled = False                        'P@預金名マスター
        Else
            btnYokin.Enabled = True                        'P@預金名マスター
        End If
        If iRet = 0 Then
            btnTori.Enabled = False                         'P@取引金融機関マスター
        Else
            btnTori.Enabled = True                         'P@取引金融機関マスター
        End If
        If iRet = 0 Then
            btnFuri.Enabled = False                         'P@振込先マスター
        Else
            btnFuri.Enabled = True                         'P@振込先マスター
        End If
        If iRet = 0 Then
            btnJisya.Enabled = False                        'P@自社マスター
        Else
            btnJisya.Enabled = True                         'P@自社マスター
        End If
        ' The end button is set outside the test, so it is enabled whatever PasswordCheck
        ' returned.
        btnEnd.Enabled = True                          '業務終了

    End Sub

    '***************************************************
    'パスワードチェック
    '***************************************************
    Private Function PasswordCheck() As Object
        ' A new adapter and dataset are built on every call, so no rows carry over from an earlier
        ' check.
        Dim oAdapter As PaiderNewDataSetTableAdapters.PAIDPASSWORDTableAdapter
        Dim oDataSet As PaiderNewDataSet
        Dim iRet As Object

        oAdapter = New PaiderNewDataSetTableAdapters.PAIDPASSWORDTableAdapter
        oDataSet = New PaiderNewDataSet

        ' FillBy filters PAIDPASSWORD by the stored user ID and returns the number of rows loaded.
        ' That count is the value ButtonSet later tests.
        iRet = oAdapter.FillBy(oDataSet.PAIDPASSWORD, nUserID)
        If iRet = 1 Then
            ' The password comparison runs only when exactly one row was loaded. The row's
            ' Password value is converted with ToString and compared to the stored password, and a
            ' mismatch forces the result to 0.
            If oDataSet.PAIDPASSWORD.Rows(0).Item("Password").ToString() <> sPassword Then
                iRet = 0
            End If
        End If

        ' The returned value is either the row count from FillBy or 0 after a failed comparison.
        ' ButtonSet treats only 0 as "disable".
        Return iRet

    End Function

End Class
