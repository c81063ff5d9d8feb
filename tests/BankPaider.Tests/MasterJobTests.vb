Imports System.Reflection

' Jobs 3 to 9: the master forms.
Public Class MasterJobTests
    ''' <summary>
    ''' Empties the bank, branch, institution kind and deposit kind tables before each test; tests
    ''' that use other tables clear those themselves.
    ''' </summary>
    Sub New()
        Db.Clear("PAIDGINKO", "PAIDSITEN", "PAIDKIKAN", "PAIDYOKIN")
    End Sub

    ' Presses a key on the grid as the user would (Enter moves on, raising LeaveCell).
    Private Shared Sub Press(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal key As Keys)
        ' An empty Message is passed; the key alone drives the grid's non-public ProcessCmdKey.
        Dim m As New Message
        spread.GetType().GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(spread, {m, key})
    End Sub

    ' Types text into a grid cell as the user does: the first key opens the editor, Enter closes it.
    Private Shared Sub TypeCell(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal row As Integer, ByVal col As Integer, ByVal text As String)
        spread.ActiveSheet.SetActiveCell(row, col)
        ' The first character opens the cell editor, so text must not be empty.
        spread.GetType().GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(spread, {New KeyPressEventArgs(text(0))})
        ' The open editor is taken to be the first TextBox inside the first Panel among the grid's
        ' child controls.
        Dim box = spread.Controls.OfType(Of Panel)().First().Controls.OfType(Of TextBox)().First()
        box.Text = text
        ' Enter closes the editor and moves on, which raises LeaveCell.
        Press(spread, Keys.Enter)
    End Sub

    ' Picks an item of a drop-down list as the user does; the list then closes.
    Private Shared Sub Pick(ByVal c As ComboBox, ByVal index As Integer)
        c.SelectedIndex = index
        ' Setting SelectedIndex from code does not raise SelectionChangeCommitted in WinForms, so
        ' it is raised here by hand, then the close, then validation, in the order a user's pick
        ' gives.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        GetType(ComboBox).GetMethod("OnDropDownClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Validate(c)
    End Sub

    ' Fills a field and leaves it.
    Private Shared Sub Fill(ByVal c As Control, ByVal value As Object)
        ' Number editors take the value itself (the callers pass Decimals); every other control
        ' gets its text.
        If TypeOf c Is GrapeCity.Win.Editors.GcNumber Then
            CType(c, GrapeCity.Win.Editors.GcNumber).Value = value
        Else
            c.Text = CStr(value)
        End If
        Validate(c)
    End Sub

    ' Raises a control's Validating as the focus leaving it does; returns whether it was cancelled.
    Private Shared Function Validate(ByVal c As Control) As Boolean
        Dim e As New System.ComponentModel.CancelEventArgs
        ' Validated is raised only when Validating was not cancelled, matching what a focus change
        ' does.
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        If Not e.Cancel Then Ui.Raise(c, "Validated")
        Return e.Cancel
    End Function

    ' Types one record into the grid's ◆ pair: the values of the top row, then those of the lower row.
    Private Shared Sub TypeRecord(ByVal s As FarPoint.Win.Spread.SheetView, ByVal top() As String, ByVal lower() As String)
        ' The ◆ pair is always the last two rows, so RowCount - 2 is its top row. A Nothing leaves
        ' that cell untouched.
        Dim r = s.RowCount - 2
        For c = 0 To top.Length - 1
            If top(c) IsNot Nothing Then s.Cells(r, c).Text = top(c)
        Next
        For c = 0 To lower.Length - 1
            If lower(c) IsNot Nothing Then s.Cells(r + 1, c).Text = lower(c)
        Next
    End Sub

    ' The texts of a grid's records, a record's top and lower rows joined by "/".
    Private Shared Function Shown(ByVal s As FarPoint.Win.Spread.SheetView) As String
        Dim r As New List(Of String)
        ' Records take two rows each, so the loop steps by 2. Each visible column gives
        ' "top/lower", and the row header leads, for example "1:20/,ｼﾌﾞﾔ/渋谷中央".
        For i = 0 To s.RowCount - 1 Step 2
            Dim f As New List(Of String)
            For c = 0 To s.ColumnCount - 1
                If s.Columns(c).Visible Then f.Add(s.Cells(i, c).Text & "/" & s.Cells(i + 1, c).Text)
            Next
            r.Add(s.RowHeader.Cells(i, 0).Text & ":" & String.Join(",", f))
        Next
        Return String.Join("|", r)
    End Function

    ' Deletes the first record and saves; the save takes the deleted row out of the table, and an edit of
    ' the next record (its lower row) after it still reaches that record's row when saved again.
    Private Shared Sub EditAfterASave(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal delete As ToolStripMenuItem, ByVal save As Button, ByVal text As String)
        ' Column 1 of row 0 is the first record's top row. After the delete the next record moves
        ' up to rows 0-1, so Cells(1, 1) below is its lower row.
        spread.ActiveSheet.SetActiveCell(0, 1)
        delete.PerformClick()
        Using d As New Dialogs(DialogResult.OK, DialogResult.OK)
            ' Each of the two saves is answered by one OK.
            save.PerformClick()
            spread.ActiveSheet.Cells(1, 1).Text = text
            save.PerformClick()
            Assert.Equal({"更新しますか？", "更新しますか？"}, d.Messages)
        End Using
    End Sub

    Private Shared Function Rows(ByVal sql As String) As String
        Dim r As New List(Of String)
        ' Opens a separate SqlClient connection with the application's own connection string and
        ' reads back what the forms saved.
        Using cn As New System.Data.SqlClient.SqlConnection(BankPaider.My.MySettings.Default.PaiderNewConnectionString)
            cn.Open()
            Using rd = New System.Data.SqlClient.SqlCommand(sql, cn).ExecuteReader()
                While rd.Read()
                    Dim f(rd.FieldCount - 1) As String
                    For i = 0 To rd.FieldCount - 1
                        ' Convert.ToString turns DBNull into an empty string, so a null field
                        ' shows as nothing between commas. Fields are joined with "," and rows
                        ' with "|".
                        f(i) = Convert.ToString(rd(i))
                    Next
                    r.Add(String.Join(",", f))
                End While
            End Using
        End Using
        Return String.Join("|", r)
    End Function

    <Fact>
    Sub BanksAreTypedEditedDeletedSavedAndShownBack()
        ' An institution kind must exist so that each bank row can take "銀行" in column 2; it is
        ' saved as Ryaku 1.
        Db.Exec("INSERT INTO PAIDKIKAN (Code, Name, RName) VALUES (1, '銀行', '銀行')")
        Using f As New BankPaider.PaidGinkoForm
            f.Show()
            Dim s = f.FpSpread1_Sheet1
            ' Each array holds code, kana and name. Code and kana go in the top row, the name in
            ' the lower row.
            For Each b In {New Object() {1, "ﾐｽﾞﾎ", "みずほ銀行"}, New Object() {5, "ﾐﾂﾋﾞｼ", "三菱銀行"}, New Object() {9, "ﾘｿﾅ", "りそな銀行"}}
                ' Recomputed for every bank, because the ◆ pair moves down two rows each time a
                ' record is typed into it.
                Dim r = s.RowCount - 2
                s.Cells(r, 0).Value = b(0)
                s.Cells(r, 1).Value = b(1)
                s.Cells(r + 1, 1).Value = b(2)
                s.Cells(r, 2).Text = "銀行"
            Next
            ' Row 3 is the second record's lower row, so this renames bank 5.
            s.Cells(3, 1).Value = "三菱UFJ銀行"
            ' Row 4 is the third record's top row, so code 9 is deleted before anything is saved.
            s.SetActiveCell(4, 0)
            f.SpreadRowDelete.PerformClick()
            Using d As New Dialogs(DialogResult.OK)
                f.ButtonKosin.PerformClick()
                ' Only the confirm prompt appears; no further message follows it.
                Assert.Empty(d.Messages.Skip(1))
            End Using
        End Using
        Assert.Equal("1,ﾐｽﾞﾎ,みずほ銀行,1|5,ﾐﾂﾋﾞｼ,三菱UFJ銀行,1", Rows("SELECT Code, Kana, Name, Ryaku FROM PAIDGINKO ORDER BY Code"))
        Using f As New BankPaider.PaidGinkoForm
            f.Show()
            ' On reopening, the two saved records fill rows 0-3 and the ◆ pair comes next at row
            ' 4.
            Assert.Equal({"1", "ﾐｽﾞﾎ", "みずほ銀行", "銀行", "5", "三菱UFJ銀行"}, {f.FpSpread1_Sheet1.Cells(0, 0).Text, f.FpSpread1_Sheet1.Cells(0, 1).Text, f.FpSpread1_Sheet1.Cells(1, 1).Text, f.FpSpread1_Sheet1.Cells(0, 2).Text, f.FpSpread1_Sheet1.Cells(2, 0).Text, f.FpSpread1_Sheet1.Cells(3, 1).Text})
            Assert.Equal("◆", f.FpSpread1_Sheet1.RowHeader.Cells(4, 0).Text)
        End Using
    End Sub

    ' RNO ties each Sheet1 record to its row in the table: deleting a loaded record keeps the others' rows,
    ' deleting a new one moves the later new ones down, so later edits still reach their own rows.
    <Fact>
    Sub EditsAfterDeletingLoadedAndNewRecordsReachTheirOwnRows()
        ' Loaded records 1 and 2 fill rows 0-3; typed records 3, 4 and 5 then fill rows 4-9.
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name) VALUES (1, 'A', 'a')")
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name) VALUES (2, 'B', 'b')")
        Using f As New BankPaider.PaidGinkoForm
            f.Show()
            Dim s = f.FpSpread1_Sheet1
            TypeRecord(s, {"3", "C"}, {Nothing, "c"})
            TypeRecord(s, {"4", "D"}, {Nothing, "d"})
            TypeRecord(s, {"5", "E"}, {Nothing, "e"})
            s.SetActiveCell(0, 0)
            ' Record 2 moves up to rows 0-1, new 3 to 2-3, 4 to 4-5 and 5 to 6-7.
            f.SpreadRowDelete.PerformClick()        ' loaded 1
            s.SetActiveCell(2, 0)
            ' Row 2 now holds new record 3. After the delete: 2 at 0-1, 4 at 2-3, 5 at 4-5, ◆ at
            ' 6-7.
            f.SpreadRowDelete.PerformClick()        ' new 3
            ' Row 0 column 1 is record 2's kana; rows 3 and 5 are the lower rows (names) of
            ' records 4 and 5.
            s.Cells(0, 1).Text = "BB"
            s.Cells(3, 1).Text = "dd"
            s.Cells(5, 1).Text = "ee"
            TypeRecord(s, {"6", "F"}, {Nothing, "f"})
            ' The save takes the deleted rows out of the table; an edit after it still reaches its own row.
            Using d As New Dialogs(DialogResult.OK, DialogResult.OK)
                f.ButtonKosin.PerformClick()
                ' F was typed into rows 6-7, so row 7 is its lower row.
                s.Cells(7, 1).Text = "ff"
                f.ButtonKosin.PerformClick()
                Assert.Equal({"更新しますか？", "更新しますか？"}, d.Messages)
            End Using
        End Using
        ' Codes 1 and 3 are gone; every edit landed on its own record.
        Assert.Equal("2,BB,b|4,D,dd|5,E,ee|6,F,ff", Rows("SELECT Code, Kana, Name FROM PAIDGINKO ORDER BY Code"))
    End Sub

    ' Leaving a record without a code is refused; at 99 kinds the ◆ pair becomes the last record.
    <Fact>
    Sub AnEmptyCodeIsRefusedAndTheGridStopsAtItsLimit()
        ' 98 kinds fill PaidKikanForm's grid to rows 0-195, putting its ◆ pair at row 196.
        For i = 1 To 98
            Db.Exec("INSERT INTO PAIDKIKAN (Code, Name) VALUES (@p0, @p1)", i, "K" & i)
        Next
        Using f As New BankPaider.PaidGinkoForm
            f.Show()
            Dim s = f.FpSpread1_Sheet1
            TypeRecord(s, {"1", "A"}, {Nothing, "a"})
            TypeRecord(s, {Nothing, "B"}, {Nothing, "b"})
            ' The code cell of the second record, at row 2, is left explicitly empty.
            s.Cells(2, 0).Value = Nothing
            f.FpSpread1.Focus()
            s.SetActiveCell(2, 1)
            Using d As New Dialogs(DialogResult.OK)
                ' Moving up out of the code-less record shows the message; the active cell stays
                ' on that record's code cell, as the next assert checks.
                Press(f.FpSpread1, Keys.Up)
                Assert.Equal({"コードを設定して下さい。"}, d.Messages)
            End Using
            Assert.Equal({2, 0}, {s.ActiveRowIndex, s.ActiveColumnIndex})
        End Using
        Using f As New BankPaider.PaidKikanForm
            f.Show()
            Dim s = f.FpSpread1_Sheet1
            Assert.Equal("◆", s.RowHeader.Cells(196, 0).Text)
            TypeRecord(s, {"99", "Z"}, {Nothing, "z"})
            ' The 99th record takes row 196's header and RowCount stays 198 = 99 × 2: no new ◆
            ' pair follows it.
            Assert.Equal({"99", "198"}, {s.RowHeader.Cells(196, 0).Text, CStr(s.RowCount)})
            Using d As New Dialogs(DialogResult.OK)
                f.ButtonKosin.PerformClick()
            End Using
        End Using
        Assert.Equal("99,Z,z", Rows("SELECT Code, Kana, Name FROM PAIDKIKAN WHERE Code = 99"))
    End Sub

    <Fact>
    Sub TheCompanyAndItsUsersAreSavedAndAnAddedUserCanLogIn()
        Db.Clear("PAIDJISYA", "PAIDPASSWORD")
        Db.Exec("INSERT INTO PAIDPASSWORD (UserID, Password, UserName) VALUES (1, 'pass', '管理者')")
        Db.Exec("INSERT INTO PAIDPASSWORD (UserID, Password, UserName) VALUES (2, 'old', '退職者')")
        Using f As New BankPaider.PaidJisyaForm
            f.Show()
            Assert.Equal("登　録", f.Mode.Text)
            Fill(f.TName, "株式会社テスト")
            Fill(f.TKana, "ｶﾌﾞｼｷｶﾞｲｼｬﾃｽﾄ")
            Fill(f.Tel, "03-1234-5678")
            ' The K1_Kin of 30000 is what produces the "30,000円未満" label asserted below.
            Fill(f.K1_Kin, 30000D)
            ' List index 0 is saved as K1_Code 1, and index 1 below as K2_Code 2. On reopening
            ' they show as 未満 and 以上.
            Pick(f.K1_Code, 0)
            Fill(f.K1_DokoDoten, 105D)
            Fill(f.K1_DokoTaten, 210D)
            Fill(f.K1_Tako, 420D)
            Fill(f.K2_Kin, 30000D)
            Pick(f.K2_Code, 1)
            Fill(f.K2_Tako, 630D)
            Fill(f.Hik_Kin, 525D)
            Assert.Equal("30,000円未満", f.K1_LBL.Text)
            ' The user grid has one row per user: rows 0 and 1 hold users 1 and 2, and row 2 is
            ' new. Columns are ID, name and password.
            TypeCell(f.FpSpread1, 2, 0, "3")
            TypeCell(f.FpSpread1, 2, 1, "経理")
            TypeCell(f.FpSpread1, 2, 2, "secret")
            TypeCell(f.FpSpread1, 0, 1, "社長")
            ' Row 1 is user 2, who is removed; the save drops that user's row.
            f.FpSpread1_Sheet1.SetActiveCell(1, 0)
            f.SpreadRowDelete.PerformClick()
            Using d As New Dialogs(DialogResult.OK)
                f.ButtonKosin.PerformClick()
                Assert.Equal({"更新しますか？"}, d.Messages)
            End Using
        End Using
        Assert.Equal("1,株式会社テスト,ｶﾌﾞｼｷｶﾞｲｼｬﾃｽﾄ,03-1234-5678,30000,1,105,210,420,30000,2,630,525", Rows("SELECT RowNo, JName, JKana, Tel, K1_Kin, K1_Code, K1_DokoDoten, K1_DokoTaten, K1_Tako, K2_Kin, K2_Code, K2_Tako, Hik_Kin FROM PAIDJISYA"))
        Assert.Equal("1,pass,社長|3,secret,経理", Rows("SELECT UserID, Password, UserName FROM PAIDPASSWORD ORDER BY UserID"))
        Using f As New BankPaider.PaidJisyaForm
            f.Show()
            Assert.Equal({"修　正", "株式会社テスト", "30000", "未満", "以上", "1", "社長", "3", "経理", "◆"},
                         {f.Mode.Text, f.TName.Text, CStr(f.K1_Kin.Value), f.K1_Code.Text, f.K2_Code.Text, f.FpSpread1_Sheet1.Cells(0, 0).Text, f.FpSpread1_Sheet1.Cells(0, 1).Text, f.FpSpread1_Sheet1.Cells(1, 0).Text, f.FpSpread1_Sheet1.Cells(1, 1).Text, f.FpSpread1_Sheet1.RowHeader.Cells(2, 0).Text})
        End Using
        Dim login As New BankPaider.PaidLoginForm
        login.Show()
        login.UserID.Text = "3"
        ' Validated is raised on the ID box as leaving it would, before the password is entered.
        Ui.Raise(login.UserID, "Validated")
        login.Password.Text = "secret"
        Dim enabled As Boolean
        ' The handler receives the menu form that a successful login opens, records whether
        ' btnJisya is enabled, and closes it.
        Using d As New Dialogs(New Action(Of Form)(Sub(m)
                                                        enabled = CType(m, BankPaider.PaidMenuForm).btnJisya.Enabled
                                                        m.Close()
                                                    End Sub))
            login.ButtonLogin.PerformClick()
            ' No message means the new user's ID and password were accepted.
            Assert.Empty(d.Messages)
        End Using
        Assert.True(enabled)
    End Sub

    ' Fills the payee fields of PaidFuriForm: name, kana, account name and kana, then bank, branch and deposit kind picked from
    ' their lists, account number and fee deduction.
    Private Shared Sub FillPayee(ByVal f As BankPaider.PaidFuriForm, ByVal name As String, ByVal kana As String, ByVal bank As Integer, ByVal branch As Integer, ByVal kozaNo As Decimal)
        Fill(f.TName, name)
        Fill(f.TKana, kana)
        Fill(f.KozaName, name)
        Fill(f.KozaKana, kana)
        ' Bank, branch and deposit kind are list indexes, not codes. The branch is picked after
        ' the bank because the branch list holds only the chosen bank's branches.
        Pick(f.GcBK_Code, bank)
        Pick(f.GcBL_Code, branch)
        Pick(f.Y_Code, 0)
        Fill(f.KozaNo, kozaNo)
        Pick(f.KojyoKbn, 0)
    End Sub

    <Fact>
    Sub PayeesTakeTheNextFreeCodeAndAreSavedEditedAndDeleted()
        Db.Clear("PAIDFURI")
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name) VALUES (1, 'ﾐｽﾞﾎ', 'みずほ銀行')")
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name) VALUES (5, 'ﾐﾂﾋﾞｼ', '三菱銀行')")
        Db.Exec("INSERT INTO PAIDSITEN (BkCode, Code, Kana, Name) VALUES (1, 100, 'ﾎﾝﾃﾝ', '本店')")
        Db.Exec("INSERT INTO PAIDSITEN (BkCode, Code, Kana, Name) VALUES (5, 200, 'ｼﾌﾞﾔ', '渋谷')")
        Db.Exec("INSERT INTO PAIDSITEN (BkCode, Code, Kana, Name) VALUES (5, 300, 'ｼﾝｼﾞｭｸ', '新宿')")
        Db.Exec("INSERT INTO PAIDYOKIN (Code, Kana, Name, RName) VALUES (1, 'ﾌﾂｳ', '普通預金', '普通')")
        ' Hidden, not closed: Mono validates every field on Close and Dispose.
        Dim f As New BankPaider.PaidFuriForm
        f.Show()
        Validate(f.Code)
        Assert.Equal({"1", "登　録"}, {f.Code.Text, f.Mode.Text})
        ' Index 1 is the second bank, code 5, and index 1 of its branch list is code 300, as the
        ' saved row shows.
        FillPayee(f, "山田商店", "ﾔﾏﾀﾞｼｮｳﾃﾝ", 1, 1, 1234567D)
        Assert.Equal({"渋谷", "新宿"}, f.GcBL_Code.Items.Cast(Of GrapeCity.Win.Editors.ListItem).Select(Function(i) CStr(i.SubItems(1).Value)))
        Using d As New Dialogs(DialogResult.OK)
            f.ButtonKosin.PerformClick()
            ' After the save the next free code becomes 2.
            Validate(f.Code)
            Assert.Equal("2", f.Code.Text)
            ' Index 0 gives bank 1 and its only branch, 100.
            FillPayee(f, "鈴木工業", "ｽｽﾞｷｺｳｷﾞｮｳ", 0, 0, 7654321D)
            f.ButtonKosin.PerformClick()
            f.Code.Text = "1"
            Validate(f.Code)
            Assert.Equal({"修　正", "山田商店", "三菱銀行", "新宿", "普通"}, {f.Mode.Text, f.TName.Text, f.GcBK_Code.Text, f.GcBL_Code.Text, f.Y_Code.Text})
            ' Only the name changes; KozaName keeps the first value, as the saved row shows.
            Fill(f.TName, "山田商事")
            f.ButtonKosin.PerformClick()
            f.Code.Text = "2"
            Validate(f.Code)
            f.ButtonDelete.PerformClick()
            ' Switching to the second kind restarts the free code at 1, since codes are counted
            ' within each Kubun.
            f.KubunRB2.Checked = True
            Validate(f.Code)
            Assert.Equal("1", f.Code.Text)
            FillPayee(f, "佐藤太郎", "ｻﾄｳﾀﾛｳ", 0, 0, 1111111D)
            f.ButtonKosin.PerformClick()
            Assert.Equal({"更新しますか？", "更新しますか？", "更新しますか？", "削除しますか？", "更新しますか？"}, d.Messages)
        End Using
        f.Hide()
        ' Payee 2 of kind 1 is gone, and kind 2 holds the new payee as code 1.
        Assert.Equal("1,1,山田商事,ﾔﾏﾀﾞｼｮｳﾃﾝ,5,300,1,1234567,山田商店,ﾔﾏﾀﾞｼｮｳﾃﾝ,1|2,1,佐藤太郎,ｻﾄｳﾀﾛｳ,1,100,1,1111111,佐藤太郎,ｻﾄｳﾀﾛｳ,1",
                     Rows("SELECT Kubun, Code, Name, Kana, BK_Code, BL_Code, Y_Code, KozaNo, KozaName, KozaKana, KojyoKbn FROM PAIDFURI ORDER BY Kubun, Code"))
    End Sub

    ' Fills an account of PaidToriForm: names, bank account, FD and FAX contract data and a fee of each table.
    Private Shared Sub FillAccount(ByVal f As BankPaider.PaidToriForm, ByVal name As String, ByVal kana As String, ByVal kozaNo As Decimal)
        Fill(f.TKana, kana)
        Fill(f.TName, name)
        ' Index 1 is bank 5, whose only branch, 200, is index 0.
        Pick(f.GcBK_Code, 1)
        Pick(f.GcBL_Code, 0)
        Pick(f.Y_Code, 0)
        Fill(f.KozaNo, kozaNo)
        Fill(f.KozaKana, kana)
        Fill(f.KozaName, name)
        ' FD_Umu index 0 is saved as 1, DataLeng index 1 as 2 (shown back as 126バイト), and FX_Umu
        ' index 0 as 1.
        Pick(f.FD_Umu, 0)
        Fill(f.FD_CpCode, "1234567890")
        Pick(f.DataLeng, 1)
        Pick(f.FX_Umu, 0)
        Fill(f.FX_TelNo, "0312345678")
        Fill(f.FD_K1_DokoDoten, 105D)
        Fill(f.FAX_K2_Tako, 630D)
        Fill(f.PA_K3_DokoTaten, 210D)
    End Sub

    <Fact>
    Sub AccountsTakeTheCompanysFeeBandsAndAreSavedEditedAndDeleted()
        Db.Clear("PAIDTORI", "PAIDJISYA")
        ' The company row supplies the fee bands that the account form shows and saves.
        Db.Exec("INSERT INTO PAIDJISYA (RowNo, JName, JKana, Hik_Kin, Hik_Code, K1_Kin, K1_Code, K2_Kin, K2_Code) VALUES (1, '自社', 'ｼﾞｼｬ', 525, 1, 10000, 1, 30000, 2)")
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name) VALUES (1, 'ﾐｽﾞﾎ', 'みずほ銀行')")
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name) VALUES (5, 'ﾐﾂﾋﾞｼ', '三菱銀行')")
        Db.Exec("INSERT INTO PAIDSITEN (BkCode, Code, Kana, Name) VALUES (5, 200, 'ｼﾌﾞﾔ', '渋谷')")
        Db.Exec("INSERT INTO PAIDYOKIN (Code, Kana, Name, RName) VALUES (1, 'ﾌﾂｳ', '普通預金', '普通')")
        ' Hidden, not closed: Mono validates every field on Close and Dispose.
        Dim f As New BankPaider.PaidToriForm
        f.Show()
        Validate(f.Code)
        ' The labels come from the company's K1_Kin of 10000 and K2_Kin of 30000.
        Assert.Equal({"1", "登　録", "10,000円未満", "30,000円以上"}, {f.Code.Text, f.Mode.Text, f.FD_K1_LBL.Text, f.FX_K2_LBL.Text})
        FillAccount(f, "本社口座", "ﾎﾝｼｬｺｳｻﾞ", 1234567D)
        Using d As New Dialogs(DialogResult.OK)
            f.ButtonKosin.PerformClick()
            ' Clearing the code and validating gives the next free code, 2.
            f.Code.Text = ""
            Validate(f.Code)
            Assert.Equal("2", f.Code.Text)
            FillAccount(f, "支店口座", "ｼﾃﾝｺｳｻﾞ", 7654321D)
            f.ButtonKosin.PerformClick()
            f.Code.Text = "1"
            Validate(f.Code)
            Assert.Equal({"修　正", "本社口座", "三菱銀行", "渋谷", "有", "126バイト", "105"}, {f.Mode.Text, f.TName.Text, f.GcBK_Code.Text, f.GcBL_Code.Text, f.FD_Umu.Text, f.DataLeng.Text, CStr(f.FD_K1_DokoDoten.Value)})
            Fill(f.TName, "本社決済口座")
            f.ButtonKosin.PerformClick()
            f.Code.Text = "2"
            Validate(f.Code)
            f.ButtonDelete.PerformClick()
            Assert.Equal({"更新しますか？", "更新しますか？", "更新しますか？", "削除しますか？"}, d.Messages)
        End Using
        f.Hide()
        ' Hik_Kin through K2_Code (525,1,10000,1,30000,2) are never filled on the form; they are
        ' the company row's values, saved with the account.
        Assert.Equal("1,本社決済口座,ﾎﾝｼｬｺｳｻﾞ,5,200,1,1234567,1,1234567890,2,1,0312345678,525,1,10000,1,30000,2,105,630,210",
                     Rows("SELECT Code, Name, Kana, BK_Code, BL_Code, Y_Code, KozaNo, FD_Umu, FD_CpCode, DataLeng, FX_Umu, FX_TelNo, Hik_Kin, Hik_Code, K1_Kin, K1_Code, K2_Kin, K2_Code, FD_K1_DokoDoten, FAX_K2_Tako, PA_K3_DokoTaten FROM PAIDTORI"))
    End Sub

    ' 振込先 refuses a save once 999 payees of the kind are stored, 取引金融機関 once 99 accounts are.
    <Fact>
    Sub PayeesAndAccountsStopAtTheirLimits()
        Db.Clear("PAIDFURI", "PAIDTORI", "PAIDJISYA")
        Db.Exec("INSERT INTO PAIDJISYA (RowNo, JName, JKana) VALUES (1, '自社', 'ｼﾞｼｬ')")
        ' 998 payees of kind 1 and 98 accounts leave exactly one free code each: 999 and 99.
        For i = 1 To 998
            Db.Exec("INSERT INTO PAIDFURI (Kubun, Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, KojyoKbn) VALUES (1, @p0, 'A', 'a', 1, 1, 1, 1, 'A', 'a', 1)", i)
        Next
        For i = 1 To 98
            Db.Exec("INSERT INTO PAIDTORI (Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, FD_Umu, FX_Umu) VALUES (@p0, 'A', 'a', 1, 1, 1, 1, 'A', 'a', 1, 1)", i)
        Next
        Dim limit = "最大登録件数を超えるのでこれ以上登録できません。不要になったデータを削除して下さい。"
        Dim furi As New BankPaider.PaidFuriForm
        furi.Show()
        Validate(furi.Code)
        Assert.Equal("999", furi.Code.Text)
        Dim tori As New BankPaider.PaidToriForm
        tori.Show()
        Validate(tori.Code)
        Assert.Equal("99", tori.Code.Text)
        ' The first two answers cancel the saves at 更新しますか？, so nothing is written. The limit
        ' notices are answered OK.
        Using d As New Dialogs(DialogResult.Cancel, DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
            furi.ButtonKosin.PerformClick()
            tori.ButtonKosin.PerformClick()
            ' The last free codes are filled outside the forms, so the next saves find the tables
            ' full.
            Db.Exec("INSERT INTO PAIDFURI (Kubun, Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, KojyoKbn) VALUES (1, 999, 'A', 'a', 1, 1, 1, 1, 'A', 'a', 1)")
            Db.Exec("INSERT INTO PAIDTORI (Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, FD_Umu, FX_Umu) VALUES (99, 'A', 'a', 1, 1, 1, 1, 'A', 'a', 1, 1)")
            ' At the limit the message comes in place of the confirm prompt, so the count is
            ' checked when saving.
            furi.ButtonKosin.PerformClick()
            tori.ButtonKosin.PerformClick()
            Assert.Equal({"更新しますか？", "更新しますか？", limit, limit}, d.Messages)
        End Using
        ' A payee already stored is still edited and saved.
        furi.Code.Text = "1"
        ' Reopening existing code 1 while the kind is full still allows an edit to be saved.
        Validate(furi.Code)
        Fill(furi.TName, "b")
        Using d As New Dialogs(DialogResult.OK)
            furi.ButtonKosin.PerformClick()
            Assert.Equal({"更新しますか？"}, d.Messages)
        End Using
        Assert.Equal("b", CStr(Db.Exec("SELECT Name FROM PAIDFURI WHERE Kubun = 1 AND Code = 1")))
        furi.Hide()
        tori.Hide()
    End Sub

    <Fact>
    Sub DeletingTheCompanyRemovesItsRowAndEveryUser()
        Db.Clear("PAIDJISYA", "PAIDPASSWORD")
        Db.Exec("INSERT INTO PAIDJISYA (RowNo, JName, JKana) VALUES (1, '自社', 'ｼﾞｼｬ')")
        Db.Exec("INSERT INTO PAIDPASSWORD (UserID, Password, UserName) VALUES (1, 'pass', '管理者')")
        Db.Exec("INSERT INTO PAIDPASSWORD (UserID, Password, UserName) VALUES (2, 'pass', '経理')")
        Using f As New BankPaider.PaidJisyaForm
            f.Show()
            Assert.Equal({"修　正", "自社"}, {f.Mode.Text, f.TName.Text})
            Using d As New Dialogs(DialogResult.OK)
                f.ButtonDelete.PerformClick()
                Assert.Equal({"削除しますか？"}, d.Messages)
            End Using
            ' After the delete the delete button is disabled.
            Assert.False(f.ButtonDelete.Enabled)
        End Using
        ' Both the company row and every user row are removed.
        Assert.Equal({0, 0}, {CInt(Db.Exec("SELECT COUNT(*) FROM PAIDJISYA")), CInt(Db.Exec("SELECT COUNT(*) FROM PAIDPASSWORD"))})
    End Sub

    <Fact>
    Sub BranchesOfTheChosenBankAreSavedAndShownBack()
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name) VALUES (1, 'ﾐｽﾞﾎ', 'みずほ銀行')")
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name) VALUES (5, 'ﾐﾂﾋﾞｼ', '三菱銀行')")
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name) VALUES (770, 'ﾅﾅﾅﾅ', '七七〇銀行')")   ' begins with the unknown 77
        ' A branch of bank 5 with code 1 shows that branches are kept per bank: deleting bank 1's
        ' code 1 leaves it alone.
        Db.Exec("INSERT INTO PAIDSITEN (BkCode, Code, Kana, Name) VALUES (5, 1, 'ﾎﾝﾃﾝ', '本店')")
        Using f As New BankPaider.PaidSitenForm
            f.Show()
            f.Code.Text = "1"
            ' Validating the bank code shows that bank's name and loads its branches, none at this
            ' point.
            Validate(f.Code)
            Assert.Equal("みずほ銀行", f.GinkoName.Text)
            Dim s = f.FpSpread1_Sheet1
            TypeRecord(s, {"1", "ﾎﾝﾃﾝ"}, {Nothing, "本店"})
            TypeRecord(s, {"20", "ｼﾌﾞﾔ"}, {Nothing, "渋谷"})
            TypeRecord(s, {"30", "ｼﾝｼﾞｭｸ"}, {Nothing, "新宿"})
            ' Row 3 is the lower row of code 20, so its name changes.
            s.Cells(3, 1).Text = "渋谷中央"
            s.SetActiveCell(0, 0)
            f.SpreadRowDelete.PerformClick()
            Using d As New Dialogs(DialogResult.OK)
                f.ButtonKosin.PerformClick()
                Assert.Equal({"更新しますか？"}, d.Messages)
            End Using
        End Using
        ' Bank 5's branch 1 survives, while bank 1's branch 1 was deleted.
        Assert.Equal("1,20,ｼﾌﾞﾔ,渋谷中央|1,30,ｼﾝｼﾞｭｸ,新宿|5,1,ﾎﾝﾃﾝ,本店", Rows("SELECT BkCode, Code, Kana, Name FROM PAIDSITEN ORDER BY BkCode, Code"))
        Using f As New BankPaider.PaidSitenForm
            f.Show()
            f.Code.Text = "1"
            Validate(f.Code)
            ' Row headers number the records 1, 2 rather than showing codes; code and kana/name
            ' are the visible columns.
            Assert.Equal("1:20/,ｼﾌﾞﾔ/渋谷中央|2:30/,ｼﾝｼﾞｭｸ/新宿|◆:/,/", Shown(f.FpSpread1_Sheet1))
            ' Deletes branch 20 and renames 30 across two saves.
            EditAfterASave(f.FpSpread1, f.SpreadRowDelete, f.ButtonKosin, "新宿西口")
            f.Code.Text = "77"
            Using d As New Dialogs(DialogResult.OK)
                ' An unregistered bank code brings the message and clears the bank name.
                Validate(f.Code)
                Assert.Equal({"銀行コードが未登録です。"}, d.Messages)
            End Using
            Assert.Equal("", f.GinkoName.Text)
        End Using
        Assert.Equal("30,新宿西口", Rows("SELECT Code, Name FROM PAIDSITEN WHERE BkCode = 1"))
    End Sub

    <Fact>
    Sub InstitutionKindsAreSavedWithTheirKubunAndShownBack()
        Using f As New BankPaider.PaidKikanForm
            f.Show()
            Dim s = f.FpSpread1_Sheet1
            ' The fourth top cell gives the kubun as text; it is saved as RCode 1 for 銀行 and 2 for
            ' 信用金庫, and shown back as that text.
            TypeRecord(s, {"1", "ｷﾞﾝｺｳ", "ｷﾞﾝｺｳ", "銀行"}, {Nothing, "銀行", "銀行"})
            TypeRecord(s, {"2", "ｼﾝｷﾝ", "ｼﾝｷﾝ", "信用金庫"}, {Nothing, "信用金庫", "信金"})
            TypeRecord(s, {"3", "ﾉｳｷｮｳ", "ﾉｳｷｮｳ", "農協"}, {Nothing, "農協", "農協"})
            ' Row 3 column 2 is the second record's lower row, its RName.
            s.Cells(3, 2).Text = "しんきん"
            ' Row 4 is the third record's top row, so kind 3 is dropped.
            s.SetActiveCell(4, 1)
            f.SpreadRowDelete.PerformClick()
            Using d As New Dialogs(DialogResult.OK)
                f.ButtonKosin.PerformClick()
                Assert.Equal({"更新しますか？"}, d.Messages)
            End Using
        End Using
        Assert.Equal("1,ｷﾞﾝｺｳ,銀行,ｷﾞﾝｺｳ,銀行,1|2,ｼﾝｷﾝ,信用金庫,ｼﾝｷﾝ,しんきん,2", Rows("SELECT Code, Kana, Name, RKana, RName, RCode FROM PAIDKIKAN ORDER BY Code"))
        Using f As New BankPaider.PaidKikanForm
            f.Show()
            Assert.Equal("1:1/,ｷﾞﾝｺｳ/銀行,ｷﾞﾝｺｳ/銀行,銀行/|2:2/,ｼﾝｷﾝ/信用金庫,ｼﾝｷﾝ/しんきん,信用金庫/|◆:/,/,/,/", Shown(f.FpSpread1_Sheet1))
            ' Deletes kind 1 and renames kind 2.
            EditAfterASave(f.FpSpread1, f.SpreadRowDelete, f.ButtonKosin, "信金")
        End Using
        Assert.Equal("2,信金", Rows("SELECT Code, Name FROM PAIDKIKAN"))
    End Sub

    <Fact>
    Sub DepositKindsAreSavedWithTheirKubunAndShownBack()
        Using f As New BankPaider.PaidYokinForm
            f.Show()
            Dim s = f.FpSpread1_Sheet1
            ' Here the kubun texts 普通 and 貯蓄 are saved as RCode 1 and 3.
            TypeRecord(s, {"1", "ﾌﾂｳ", "ﾌﾂｳ", "普通"}, {Nothing, "普通預金", "普通"})
            TypeRecord(s, {"2", "ﾄｳｻﾞ", "ﾄｳｻﾞ", "当座"}, {Nothing, "当座預金", "当座"})
            TypeRecord(s, {"4", "ﾁｮﾁｸ", "ﾁｮﾁｸ", "貯蓄"}, {Nothing, "貯蓄預金", "貯蓄"})
            s.Cells(1, 1).Text = "普通預金口座"
            ' Row 3 is the lower row of the second record; deleting from a lower row still removes
            ' the whole record, code 2.
            s.SetActiveCell(3, 0)
            f.SpreadRowDelete.PerformClick()
            Using d As New Dialogs(DialogResult.OK)
                f.ButtonKosin.PerformClick()
                Assert.Equal({"更新しますか？"}, d.Messages)
            End Using
        End Using
        Assert.Equal("1,ﾌﾂｳ,普通預金口座,ﾌﾂｳ,普通,1|4,ﾁｮﾁｸ,貯蓄預金,ﾁｮﾁｸ,貯蓄,3", Rows("SELECT Code, Kana, Name, RKana, RName, RCode FROM PAIDYOKIN ORDER BY Code"))
        Using f As New BankPaider.PaidYokinForm
            f.Show()
            Assert.Equal("1:1/,ﾌﾂｳ/普通預金口座,ﾌﾂｳ/普通,普通/|2:4/,ﾁｮﾁｸ/貯蓄預金,ﾁｮﾁｸ/貯蓄,貯蓄/|◆:/,/,/,/", Shown(f.FpSpread1_Sheet1))
            ' Deletes kind 1 and renames kind 4.
            EditAfterASave(f.FpSpread1, f.SpreadRowDelete, f.ButtonKosin, "貯蓄預金口座")
        End Using
        Assert.Equal("4,貯蓄預金口座", Rows("SELECT Code, Name FROM PAIDYOKIN"))
    End Sub
End Class
