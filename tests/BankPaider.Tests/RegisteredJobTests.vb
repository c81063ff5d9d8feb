Imports System.Reflection
Imports BankPaider

' Jobs 19 and 20: registered transfers (登録振込作成), a batch of payees a request can be built from.
Public Class RegisteredJobTests
    ''' <summary>
    ''' xUnit makes a new instance for each fact, so every test starts from these rows: one deposit
    ''' kind, one bank with one branch, one company row, one account and four 一般 payees, with the
    ''' batch tables empty.
    ''' </summary>
    Sub New()
        Db.Clear("PAIDTRKHEAD", "PAIDTRKMEISAI", "PAIDGINKO", "PAIDSITEN", "PAIDYOKIN", "PAIDFURI", "PAIDTORI", "PAIDJISYA")
        Db.Exec("INSERT INTO PAIDYOKIN (Code, Kana, Name, RKana, RName, RCode) VALUES (1, 'ﾌﾂｳ', '普通預金', 'ﾌﾂｳ', '普通', 1)")
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name, Ryaku) VALUES (1, 'ｻｸﾗ', 'さくら', 1)")
        Db.Exec("INSERT INTO PAIDSITEN (BkCode, Code, Kana, Name) VALUES (1, 100, 'ﾎﾝﾃﾝ', '本店')")
        Db.Exec("INSERT INTO PAIDJISYA (RowNo, JName, JKana) VALUES (1, '自社', 'ｼﾞｼﾔ')")
        ' The account takes at most 3 lines of 一般 payees (FX_SgTrkMax) and 2 of 社員 (FX_KyTrkMax).
        Db.Exec("INSERT INTO PAIDTORI (Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, FD_Umu, FX_Umu, FX_SgTrkMax, FX_KyTrkMax) " &
                "VALUES (1, 'ｻｸﾗ', 'さくら本店', 1, 100, 1, 1234567, 'ｼﾞｼﾔ', '自社', 0, 1, 3, 2)")
        ' Payees 1 to 4 each get account number 1000000 plus their code and the name 振込先 plus
        ' their code. Four is one more than the account's 一般 limit, so a read that keeps to the
        ' limit stops before payee 4.
        For i = 1 To 4
            Db.Exec("INSERT INTO PAIDFURI (Kubun, Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, KojyoKbn) " &
                    "VALUES (1, @p0, @p1, @p2, 1, 100, 1, @p3, @p1, @p2, 0)", i, "ﾌﾘｺﾐ" & i, "振込先" & i, 1000000 + i)
        Next
    End Sub

    ' The program's own instance of a form (My.Forms), as the menu and the other forms reach it.
    Shared Function Instance(Of T As Form)() As T
        ' VB generates My.MyProject in the program's assembly. Its hidden shared Forms property
        ' holds one default instance per form, read here through the property named after T, so a
        ' test drives the same object that other forms open and refresh.
        Dim my = GetType(PaidTrkTitleForm).Assembly.GetType("BankPaider.My.MyProject")
        Dim forms = my.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
    End Function

    ' Leaving a field: Validating (where bindings write back), then Validated.
    Shared Sub Leave(ByVal c As Control)
        ' OnValidating is called directly with a fresh CancelEventArgs whose Cancel is never
        ' looked at, so Validated follows even when the form refuses the value.
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New System.ComponentModel.CancelEventArgs()})
        Ui.Raise(c, "Validated")
    End Sub

    ' Picks an item of a header combo: choose, close the list, leave the field.
    Shared Sub Pick(ByVal c As GrapeCity.Win.Editors.GcComboBox, ByVal text As String)
        c.Text = text
        c.Modified = True
        GetType(ComboBox).GetMethod("OnDropDownClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Leave(c)
    End Sub

    ' A grid's event (CellDoubleClick, SelectionChanged), raised as the grid raises it on a click.
    Shared Sub RaiseGrid(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal name As String, ByVal e As EventArgs)
        ' The grid keeps each event's handlers in a private field named after the event plus
        ' Event. That delegate is invoked with the grid as sender, so an event with no handler
        ' leaves the field Nothing and the call fails.
        Dim h = CType(GetType(FarPoint.Win.Spread.FpSpread).GetField(name & "Event", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(spread), [Delegate])
        h.DynamicInvoke(spread, e)
    End Sub

    ' A click on a row of a list: the row becomes the selection.
    Shared Sub SelectRow(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal row As Integer)
        ' A column and column count of -1 make the selection the whole row. SelectionChanged is
        ' then raised by hand so the form learns of the new selection.
        spread.ActiveSheet.Models.Selection.SetSelection(row, -1, 1, -1)
        RaiseGrid(spread, "SelectionChanged", New FarPoint.Win.Spread.SelectionChangedEventArgs(spread))
    End Sub

    ''' <summary>
    ''' Reads one column of every batch line, ordered by batch and then line number, cast to text
    ''' and joined by commas; lines whose F_Code is 1 and 3 give 1,3.
    ''' </summary>
    Shared Function Lines(ByVal col As String) As String
        Return CStr(Db.Exec("SELECT GROUP_CONCAT(CAST(v AS varchar), ',') FROM (SELECT " & col & " AS v FROM PAIDTRKMEISAI ORDER BY Code, Gyo)"))
    End Function

    Shared Sub NewBatch(ByVal m As PaidTrkMeisaiForm)
        m.TbCode.Text = "1"
        m.TbCode.Modified = True
        Leave(m.TbCode)
        Pick(m.SbName, "一般")
        m.YosiName.Text = "月末払い"
        Leave(m.YosiName)
        m.ButtonHead.PerformClick()
    End Sub

    ''' <summary>
    ''' The Action drives the detail form that cmdNew opens. The three OK answers then go, in order,
    ''' to the header's confirmation, the confirmation of reading the payees and the save's
    ''' confirmation, as the message assert lists.
    ''' </summary>
    <Fact>
    Sub ABatchIsCreatedFromThePayeesEditedSavedReopenedAndDeleted()
        Dim medium As String = Nothing
        Dim t = Instance(Of PaidTrkTitleForm)()
        ' The list runs without a modal loop, so its buttons are pressed directly. Only the detail
        ' form it opens runs one, and the Dialogs timer answers nothing until that loop runs.
        t.Show()
        Using d As New Dialogs(New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidTrkMeisaiForm)
                medium = m.BtName.Text   ' a new batch starts as FAX
                NewBatch(m)
                m.ButtonRyuyo.PerformClick()
                m.FpSpread1.ActiveSheet.SetActiveCell(1, 1)
                m.SpreadRowDelete.PerformClick()
                m.ButtonKosin.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub), DialogResult.OK, DialogResult.OK, DialogResult.OK)
            t.cmdNew.PerformClick()
            Assert.Equal({"更新しますか？", "実行しますか？", "更新しますか？"}, d.Messages)
        End Using
        ' Each of the four selects yields one value from the single header: its number, account,
        ' kind and medium codes, all 1 for the first batch of account 1 with 一般 and FAX.
        Assert.Equal("1,1,1,1", CStr(Db.Exec("SELECT GROUP_CONCAT(v, ',') FROM (SELECT Code AS v FROM PAIDTRKHEAD UNION ALL SELECT TbCode FROM PAIDTRKHEAD UNION ALL SELECT SbCode FROM PAIDTRKHEAD UNION ALL SELECT BtCode FROM PAIDTRKHEAD)")))
        Assert.Equal("月末払い", CStr(Db.Exec("SELECT YosiName FROM PAIDTRKHEAD")))
        Assert.Equal("FAX", medium)
        ' Three payees (the account's limit) were read; the second line was deleted and the rest renumbered.
        Assert.Equal("1,2", Lines("Gyo"))
        Assert.Equal("1,3", Lines("F_Code"))
        Assert.Equal("月末払い", t.FpSpread1_Sheet1.Cells(0, 3).Text)

        Dim shown As String = Nothing
        Using d As New Dialogs(New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidTrkMeisaiForm)
                shown = m.FpSpread1_Sheet1.Cells(1, 1).Text & "," & m.TbkName.Text
                m.ButtonMenu.PerformClick()
            End Sub))
            RaiseGrid(t.FpSpread1, "CellDoubleClick", New FarPoint.Win.Spread.CellClickEventArgs(0, 0))
        End Using
        Assert.Equal("振込先3,さくら", shown)

        SelectRow(t.FpSpread1, 0)
        Using d As New Dialogs(DialogResult.OK)
            t.ButtonDelete.PerformClick()
            Assert.Equal({"削除しますか？"}, d.Messages)
        End Using
        Assert.Equal(0L, CLng(Db.Exec("SELECT COUNT(*) FROM PAIDTRKHEAD")) + CLng(Db.Exec("SELECT COUNT(*) FROM PAIDTRKMEISAI")))
        ' Closing the shown, non-modal default instance disposes it, so the next test's Instance
        ' call gets a new list form.
        t.Close()
    End Sub

    ' Lines deleted and inserted in the grid are saved in the order shown, numbered 1, 2, 3 again.
    <Fact>
    Sub EditedLinesAreSavedInTheirNewOrder()
        ' An existing 社員 batch numbered 5 makes the new one number 6, and the final assert finds
        ' 一般 under that number with kind 1.
        Db.Exec("INSERT INTO PAIDTRKHEAD (Code, TbCode, SbCode, SbName, BtCode, BtName, YosiName) VALUES (5, 1, 2, '社員', 1, 'FAX', '賞与')")
        Dim t = Instance(Of PaidTrkTitleForm)()
        t.Show()
        Using d As New Dialogs(New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidTrkMeisaiForm)
                NewBatch(m)
                m.ButtonRyuyo.PerformClick()
                m.FpSpread1.ActiveSheet.SetActiveCell(0, 1)
                m.SpreadRowDelete.PerformClick()
                m.FpSpread1.ActiveSheet.SetActiveCell(1, 1)
                m.SpreadRowInsert.PerformClick()
                LayoutJobTests.Cell(m.FpSpread1, 1, 0, "9")
                LayoutJobTests.Cell(m.FpSpread1, 1, 1, "振込先4")
                m.ButtonKosin.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub), DialogResult.OK, DialogResult.OK, DialogResult.OK)
            t.cmdNew.PerformClick()
        End Using
        Assert.Equal("1,2,3", Lines("Gyo"))
        Assert.Equal("2,9,3", Lines("G_Code"))
        Assert.Equal("2,4,3", Lines("F_Code"))
        Assert.Equal("一般", CStr(Db.Exec("SELECT SbName FROM PAIDTRKHEAD WHERE Code = 6 AND SbCode = 1")))
        t.Close()
    End Sub

    ' A saved line deleted, a line added, then another line deleted: the added line is kept with its data.
    <Fact>
    Sub ALineAddedAfterASavedLineWasDeletedIsKeptByTheNextDelete()
        Db.Exec("INSERT INTO PAIDTRKHEAD (Code, TbCode, SbCode, SbName, BtCode, BtName, YosiName) VALUES (1, 1, 1, '一般', 1, 'FAX', '月末払い')")
        Db.Exec("INSERT INTO PAIDTRKMEISAI (Code, Gyo, G_Code, F_Kubun, F_Code) VALUES (1, 1, 10, 1, 1), (1, 2, 20, 1, 2), (1, 3, 30, 1, 3)")
        Dim t = Instance(Of PaidTrkTitleForm)()
        t.Show()
        Using d As New Dialogs(New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidTrkMeisaiForm)
                m.FpSpread1.ActiveSheet.SetActiveCell(1, 1)
                m.SpreadRowDelete.PerformClick()
                LayoutJobTests.Cell(m.FpSpread1, 2, 0, "40")
                LayoutJobTests.Cell(m.FpSpread1, 2, 1, "振込先4")
                m.FpSpread1.ActiveSheet.SetActiveCell(0, 1)
                m.SpreadRowDelete.PerformClick()
                m.ButtonKosin.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub), DialogResult.OK)
            RaiseGrid(t.FpSpread1, "CellDoubleClick", New FarPoint.Win.Spread.CellClickEventArgs(0, 0))
            ' Only the save asks for confirmation; the deletes and the typing raise no message
            ' box.
            Assert.Equal({"更新しますか？"}, d.Messages)
        End Using
        Assert.Equal("1,2", Lines("Gyo"))
        Assert.Equal("30,40", Lines("G_Code"))
        Assert.Equal("3,4", Lines("F_Code"))
        t.Close()
    End Sub
End Class
