' Jobs 1 and 2: the login form and the menu.
Public Class StartTests
    ''' <summary>
    ''' xUnit runs this before each fact, so user 1, with password pass and name 管理者, is the only
    ''' login row.
    ''' </summary>
    Sub New()
        Db.Clear("PAIDPASSWORD")
        ' The lists that the menu opens start empty, whatever the other test classes (in any order) left.
        Db.Clear("PAIDHEAD", "PAIDMEISAI", "PAIDTRKHEAD", "PAIDTRKMEISAI", "PAIDYOSIHEAD", "PAIDYOSIMEISAI")
        Db.Exec("INSERT INTO PAIDPASSWORD (UserID, Password, UserName) VALUES (@p0, @p1, @p2)", 1, "pass", "管理者")
        ' A company row is added only when the table is empty, so an existing row keeps its
        ' values.
        If Db.Exec("SELECT COUNT(*) FROM PAIDJISYA") = 0 Then Db.Exec("INSERT INTO PAIDJISYA (RowNo, JName, JKana) VALUES (1, @p0, @p1)", "自社", "ｼﾞｼｬ")
    End Sub

    ''' <summary>
    ''' Validated on UserID looks the ID up and shows a known user's name followed by さん, or ユーザー未登録
    ''' for an ID with no row.
    ''' </summary>
    <Fact>
    Sub LeavingTheUserIdShowsTheUsersNameOrThatItIsUnknown()
        Using f As New BankPaider.PaidLoginForm
            f.Show()
            f.UserID.Text = "1"
            Ui.Raise(f.UserID, "Validated")
            Assert.Equal("管理者さん", f.UserName.Text)
            f.UserID.Text = "2"
            Ui.Raise(f.UserID, "Validated")
            Assert.Equal("ユーザー未登録", f.UserName.Text)
        End Using
    End Sub

    <Fact>
    Sub TheMenuOpensEachJobAndComesBack()
        Dim opened As New List(Of String)
        Dim enabled As Boolean
        ' Records the type of each form a menu button opens, then closes it, which ends its
        ' ShowDialog and returns to the menu.
        Dim closeIt As Action(Of Form) = Sub(form)
                                             opened.Add(form.GetType().Name)
                                             form.Close()
                                         End Sub
        Dim f As New BankPaider.PaidLoginForm
        f.Show()
        f.UserID.Text = "1"
        Ui.Raise(f.UserID, "Validated")
        f.Password.Text = "pass"
        ' The Action drives the menu that the login opens. The ten closeIt answers then go, in
        ' order, to the ten forms its buttons open.
        Using d As New Dialogs(New Action(Of Form)(
            Sub(m)
                Dim menu = CType(m, BankPaider.PaidMenuForm)
                enabled = menu.btnJisya.Enabled
                For Each b In {menu.btnGinko, menu.btnSiten, menu.btnKikan, menu.btnYokin, menu.btnJisya, menu.btnFuri, menu.btnTori, menu.btnPaidFuri, menu.btnTrk, menu.btnYosi}
                    b.PerformClick()
                    Assert.True(menu.Visible)
                Next
                menu.btnEnd.PerformClick()
            End Sub), closeIt, closeIt, closeIt, closeIt, closeIt, closeIt, closeIt, closeIt, closeIt, closeIt)
            f.ButtonLogin.PerformClick()
        End Using
        Assert.True(enabled)
        Assert.Equal({"PaidGinkoForm", "PaidSitenForm", "PaidKikanForm", "PaidYokinForm", "PaidJisyaForm", "PaidFuriForm",
                      "PaidToriForm", "PaidFuriTitleForm", "PaidTrkTitleForm", "PaidYosiTitleForm"}, opened)
    End Sub

    <Fact>
    Sub AWrongPasswordLeavesEveryJobDisabled()
        ' Starts True so the final assert fails if the menu never opens and the Action never runs.
        Dim anyEnabled As Boolean = True
        Dim f As New BankPaider.PaidLoginForm
        f.Show()
        f.UserID.Text = "1"
        Ui.Raise(f.UserID, "Validated")
        f.Password.Text = "wrong"
        ' Cancel on the warning stays at the login form.
        Dim opened As Boolean
        ' With Cancel on the password warning no menu opens, so the queued Action is never used
        ' and opened stays False.
        Using d As New Dialogs(DialogResult.Cancel, New Action(Of Form)(Sub(m)
                                                                              opened = True
                                                                              m.Close()
                                                                          End Sub))
            f.ButtonLogin.PerformClick()
        End Using
        Assert.False(opened)
        ' The second login answers the same warning with OK; the menu then opens with the three
        ' buttons checked here disabled.
        Using d As New Dialogs(DialogResult.OK, New Action(Of Form)(
            Sub(m)
                Dim menu = CType(m, BankPaider.PaidMenuForm)
                anyEnabled = menu.btnPaidFuri.Enabled Or menu.btnJisya.Enabled Or menu.btnGinko.Enabled
                menu.Close()
            End Sub))
            f.ButtonLogin.PerformClick()
            Assert.Equal({"パスワードが違います。パスワード設定を行ってください。"}, d.Messages)
        End Using
        Assert.False(anyEnabled)
    End Sub
End Class
