Imports System.Reflection
Imports BankPaider

' Jobs 21 to 24: transfer slip layouts (振込用紙作成), the FAX sheet a send is printed on.
Public Class LayoutJobTests
    ''' <summary>
    ''' Runs before each test, since xUnit builds a new instance per test: it empties the tables
    ''' these tests touch and seeds one deposit kind, bank, branch, company row and account, so
    ''' every test starts from the same rows.
    ''' </summary>
    Sub New()
        Db.Clear("PAIDYOSIHEAD", "PAIDYOSIMEISAI", "PAIDSENDHEAD", "PAIDGINKO", "PAIDSITEN", "PAIDYOKIN", "PAIDTORI", "PAIDJISYA")
        Db.Exec("INSERT INTO PAIDYOKIN (Code, Kana, Name, RKana, RName, RCode) VALUES (1, 'ﾌﾂｳ', '普通預金', 'ﾌﾂｳ', '普通', 1)")
        Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name, Ryaku) VALUES (1, 'ｻｸﾗ', 'さくら', 1)")
        Db.Exec("INSERT INTO PAIDSITEN (BkCode, Code, Kana, Name) VALUES (1, 100, 'ﾎﾝﾃﾝ', '本店')")
        Db.Exec("INSERT INTO PAIDJISYA (RowNo, JName, JKana, Tel) VALUES (1, '山田商事', 'ﾔﾏﾀﾞｼｮｳｼﾞ', '03-1234-5678')")
        ' The account refers to bank 1, branch 100 and deposit kind 1 as seeded just above; its
        ' FX_Umu is 1, FD_Umu is 0 and FX_SendMax is 1.
        Db.Exec("INSERT INTO PAIDTORI (Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, FD_Umu, FX_Umu, FX_CpCode, FX_SendMax) " &
                "VALUES (1, 'ｻｸﾗ', 'さくら本店', 1, 100, 1, 1234567, 'ﾔﾏﾀﾞｼｮｳｼﾞ', '山田商事', 0, 1, '1234567890', 1)")
    End Sub

    ''' <summary>
    ''' The AR_PRINTER_DIR environment variable wins when set; otherwise the fixed /tmp path is
    ''' used. The test-print test empties the .png files here first and then expects new ones to
    ''' appear.
    ''' </summary>
    Shared ReadOnly Printer As String = If(Environment.GetEnvironmentVariable("AR_PRINTER_DIR"), "/tmp/ActiveReportsPrinter")

    ' Types into (or picks from the list of) a grid cell through the grid's own editor.
    Shared Sub Cell(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal row As Integer, ByVal col As Integer, ByVal text As String)
        ' The grid's edit members are non-public, so they are reached through reflection on the
        ' FpSpread type.
        Dim t = GetType(FarPoint.Win.Spread.FpSpread), flags = BindingFlags.NonPublic Or BindingFlags.Instance
        spread.ActiveSheet.SetActiveCell(row, col)
        ' The active cell is set first because BeginEdit opens the editor on whichever cell is
        ' active.
        t.GetMethod("BeginEdit", flags).Invoke(spread, {Nothing, False})
        ' The editor field is read only after BeginEdit, so it holds the editor of this cell
        ' rather than an earlier one.
        Dim ed = t.GetField("editor", flags).GetValue(spread)
        Dim combo = TryCast(ed, FarPoint.Win.FpCombo)
        If combo IsNot Nothing Then
            ' The text has to match a list entry exactly.
            combo.SelectedIndex = combo.FindStringExact(text)
            ' Raising the combo-closed handler makes the grid take the picked entry as it does
            ' when a user closes the list, before EndEdit commits it.
            t.GetMethod("OnComboClosed", flags).Invoke(spread, {combo, EventArgs.Empty})
        Else
            ' Any editor that is not a combo is treated as a plain control and given the text.
            CType(ed, Control).Text = text
        End If
        t.GetMethod("EndEdit", flags).Invoke(spread, {True})
    End Sub

    ' One item line of the layout grid, as typed: kind, item, frame, top, left, height, width, repeats, spacing.
    Shared Sub Item(ByVal m As PaidYosiMeisaiForm, ByVal row As Integer, ByVal ParamArray values() As String)
        ' Values go to columns 0, 1, 2 … in order; a Nothing skips its column, and a short array
        ' leaves the later columns untouched (row 0 below gives 7 values, row 2 gives 9).
        For c = 0 To values.Length - 1
            If values(c) IsNot Nothing Then Cell(m.FpSpread1, row, c, values(c))
        Next
    End Sub

    ''' <summary>
    ''' Fills the detail form as a user would: the header fields first, then ButtonHead, then three
    ''' grid lines, then the save button. The Dialogs answers in the caller confirm the save.
    ''' </summary>
    Shared Sub NewLayout(ByVal m As PaidYosiMeisaiForm)
        m.TbCode.Text = "1"
        ' The box is marked modified, as typing would leave it, before its leave handling runs.
        m.TbCode.Modified = True
        RegisteredJobTests.Leave(m.TbCode)
        RegisteredJobTests.Pick(m.SbName, "普通")
        RegisteredJobTests.Pick(m.BtName, "FAX")
        RegisteredJobTests.Pick(m.ToName, "都度")
        m.YosiName.Text = "FAX依頼書"
        RegisteredJobTests.Leave(m.YosiName)
        m.YosiLeioutFile.Text = "/tmp/layouts/背景.png"
        RegisteredJobTests.Leave(m.YosiLeioutFile)
        ' Each pair holds a control and its value in an Object array, which is why both are cast
        ' back. The values are 3 lines down, 2 across, and spacings of 10 and 100.
        For Each n In {({m.Mei_Gyo, 3}), ({m.Mei_Ret, 2}), ({m.Mh_TatKan, 10}), ({m.Mh_YokKan, 100})}
            CType(n(0), GrapeCity.Win.Editors.GcNumber).Value = CInt(n(1))
            RegisteredJobTests.Leave(CType(n(0), Control))
        Next
        ' The grid lines are typed only after ButtonHead has been pressed.
        m.ButtonHead.PerformClick()
        ' The saved rows show what these texts become: kinds 1,2,2, item codes 1010,3090,3070 and
        ' frames 2,2,1.
        Item(m, 0, "ヘッダー", "依頼人名", "文字列", "10", "20", "8", "80")
        Item(m, 1, "明細", "受取人名", "文字列", "40", "10", "6", "60")
        ' Top 40, left 72, height 6 and width 4 for one box, then 7 repeats 5 apart. Only this
        ' line sets the last two columns.
        Item(m, 2, "明細", "口座番号", "一文字枠", "40", "72", "6", "4", "7", "5")
        m.ButtonKosin.PerformClick()
    End Sub

    ''' <summary>
    ''' Returns one column of every PAIDYOSIMEISAI row, comma-joined in Code then Gyo order. Rows
    ''' with no value there drop out, which is why Rp_Kaisu reads just "7".
    ''' </summary>
    Shared Function Items(ByVal col As String) As String
        ' The column name is pasted into the SQL text, so callers pass only fixed column names.
        Return CStr(Db.Exec("SELECT GROUP_CONCAT(CAST(v AS varchar), ',') FROM (SELECT " & col & " AS v FROM PAIDYOSIMEISAI ORDER BY Code, Gyo)"))
    End Function

    <Fact>
    Sub ALayoutIsCreatedWithItsItemsSavedAndReopened()
        Dim t = RegisteredJobTests.Instance(Of PaidYosiTitleForm)()
        t.Show()
        ' The handler receives the detail form that cmdNew opens. The two OK answers go to the two
        ' 更新しますか？ prompts asserted below.
        Using d As New Dialogs(New Action(Of Form)(
            Sub(f)
                NewLayout(CType(f, PaidYosiMeisaiForm))
                ' Closing the detail form inside the handler hands control back to the title form.
                f.Close()
            End Sub), DialogResult.OK, DialogResult.OK)
            t.cmdNew.PerformClick()
            Assert.Equal({"更新しますか？", "更新しますか？"}, d.Messages)
        End Using
        ' Mei_Sosu is never typed, yet it is stored as 6 = 3 lines × 2 across.
        Assert.Equal("FAX依頼書|3|2|6|/tmp/layouts/背景.png", CStr(Db.Exec("SELECT YosiName || '|' || CAST(Mei_Gyo AS varchar) || '|' || CAST(Mei_Ret AS varchar) || '|' || CAST(Mei_Sosu AS varchar) || '|' || YosiLeioutFile FROM PAIDYOSIHEAD")))
        Assert.Equal("1,2,2", Items("YosiLayoutKbn"))
        ' The title form is closed before the remaining checks, because they read only the
        ' database.
        t.Close()
        Assert.Equal("1010,3090,3070", Items("I_Code"))
        Assert.Equal("2,2,1", Items("WakuKbn"))
        Assert.Equal("10,40,40", Items("Ws_Top"))
        Assert.Equal("7", Items("Rp_Kaisu"))
    End Sub

    ' A saved layout as the screens leave it: 3 × 2 detail lines 10 mm apart down and 100 mm across,
    ' the company name once at the top, the payee's name and a 7-box account number on each detail line.
    Shared Sub SavedLayout(ByVal code As Integer)
        Db.Exec("INSERT INTO PAIDYOSIHEAD (Code, TbCode, SbCode, SbName, BtCode, BtName, ToCode, ToName, YosiName, Mei_Gyo, Mei_Ret, Mei_Sosu, Mh_TatKan, Mh_YokKan, YosiLeioutFile) " &
                "VALUES (@p0, 1, 1, '普通', 1, 'FAX', 1, '都度', @p1, 3, 2, 6, 10, 100, '')", code, "用紙" & code)
        ' Each array is Gyo, kind, item code, frame, top, left, height, width, repeats and
        ' spacing. Every item gets the same font and size.
        For Each r In {({1, 1, 1010, 2, 10, 20, 8, 80, 0, 0}), ({2, 2, 3090, 2, 40, 10, 6, 60, 0, 0}), ({3, 2, 3070, 1, 40, 72, 6, 4, 7, 5})}
            Db.Exec("INSERT INTO PAIDYOSIMEISAI (Code, Gyo, YosiLayoutKbn, I_Code, WakuKbn, Ws_Top, Ws_Left, Ws_Height, Ws_Width, Rp_Kaisu, Rp_Kan, Fn_Name, Fn_Size) " &
                    "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, 'ＭＳ ゴシック', 10)", code, r(0), r(1), r(2), r(3), r(4), r(5), r(6), r(7), r(8), r(9))
        Next
    End Sub

    <Fact>
    Sub AnExistingLayoutIsCopiedIntoANewOne()
        SavedLayout(1)
        ' The value is captured inside the handler, because the form is closed before the asserts
        ' run.
        Dim sosu As Decimal? = Nothing
        Dim t = RegisteredJobTests.Instance(Of PaidYosiTitleForm)()
        t.Show()
        Using d As New Dialogs(New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidYosiMeisaiForm)
                m.TbCode.Text = "1"
                m.TbCode.Modified = True
                RegisteredJobTests.Leave(m.TbCode)
                RegisteredJobTests.Pick(m.SbName, "普通")
                RegisteredJobTests.Pick(m.BtName, "FAX")
                RegisteredJobTests.Pick(m.ToName, "都度")
                m.ButtonHead.PerformClick()
                ' ButtonRyuyo opens the read form, which the second handler answers by
                ' double-clicking its first row, the only saved layout.
                m.ButtonRyuyo.PerformClick()
                ' The copied header is read here, before the save.
                sosu = m.Mei_Sosu.Value   ' the copied header shows before it is saved
                m.ButtonKosin.PerformClick()
                f.Close()
            End Sub), DialogResult.OK, New Action(Of Form)(
            Sub(r)
                RegisteredJobTests.RaiseGrid(CType(r, PaidYosiReadForm).FpSpread1, "CellDoubleClick", New FarPoint.Win.Spread.CellClickEventArgs(0, 0))
            End Sub), DialogResult.OK)
            t.cmdNew.PerformClick()
            Assert.Equal({"更新しますか？", "更新しますか？"}, d.Messages)
        End Using
        t.Close()
        ' Both layouts, 1 and the new one, end up with 3 items: the copy wrote every item of
        ' layout 1.
        Assert.Equal("3,3", CStr(Db.Exec("SELECT GROUP_CONCAT(CAST(n AS varchar), ',') FROM (SELECT COUNT(*) AS n FROM PAIDYOSIMEISAI GROUP BY Code)")))
        Assert.Equal(6, CInt(Db.Exec("SELECT Mei_Sosu FROM PAIDYOSIHEAD WHERE Code = 2")))
        Assert.Equal(6D, sosu)
        ' The copy keeps layout 1's item codes in their Gyo order.
        Assert.Equal("1010,3090,3070", CStr(Db.Exec("SELECT GROUP_CONCAT(CAST(v AS varchar), ',') FROM (SELECT I_Code AS v FROM PAIDYOSIMEISAI WHERE Code = 2 ORDER BY Gyo)")))
    End Sub

    ' テスト印刷 on a reopened layout: sample sends through PaidFaxARForm, each item where the layout puts it.
    <Fact>
    Sub ATestPrintPutsEachItemWhereTheLayoutSays()
        SavedLayout(1)
        ' CreateDirectory returns the directory whether or not it exists. Old .png files are
        ' deleted so that the NotEmpty check below sees only this run's output.
        For Each f In IO.Directory.GetFiles(IO.Directory.CreateDirectory(Printer).FullName, "*.png")
            IO.File.Delete(f)
        Next
        ' Filled inside the report handler and checked after the dialogs end.
        Dim boxes As New List(Of DataDynamics.ActiveReports.ARControl)
        Dim t = RegisteredJobTests.Instance(Of PaidYosiTitleForm)()
        t.Show()
        Using d As New Dialogs(New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidYosiMeisaiForm)
                ' The reopened layout is back in the grid: row 1 holds Gyo 2's item name.
                Assert.Equal("受取人名", m.FpSpread1_Sheet1.Cells(1, 1).Text)
                m.cmdTestPrint.PerformClick()
                f.Close()
            End Sub), DialogResult.OK, New Action(Of Form)(
            Sub(a)
                ' The value returned is used as the report form; its private rpt field and the
                ' report's non-public Detail section are read through reflection to get the placed
                ' controls.
                Dim ar = TransferJobTests.ReportReady(a)
                Dim rpt = CType(GetType(PaidFaxARForm).GetField("rpt", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(ar), PaidFaxPrintReport)
                Dim detail = CType(GetType(PaidFaxPrintReport).GetProperty("Detail", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(rpt), DataDynamics.ActiveReports.Section)
                boxes.AddRange(detail.Controls.Cast(Of DataDynamics.ActiveReports.ARControl)())
                ' The sheet is sent and the report form ended. The .png check after the using
                ' block looks for output in Printer.
                ar.ButtonSend.PerformClick()
                ar.ButtonEnd.PerformClick()
            End Sub))
            ' Double-clicking row 0 of the title grid reopens layout 1 in the detail form, which
            ' the first handler then drives.
            RegisteredJobTests.RaiseGrid(t.FpSpread1, "CellDoubleClick", New FarPoint.Win.Spread.CellClickEventArgs(0, 0))
        End Using
        t.Close()
        Assert.NotEmpty(IO.Directory.GetFiles(Printer, "*.png"))
        ' The header item once; each detail item on each of the 3 × 2 lines; the account number in 7 boxes 5 mm apart.
        Assert.Single(boxes.Where(Function(b) b.Name.StartsWith("PAID1")))
        ' 6 = 3 lines × 2 across, for the payee name.
        Assert.Equal(6, boxes.Where(Function(b) b.Name.StartsWith("PAID2")).Count())
        ' 42 = 6 detail lines × 7 boxes.
        Assert.Equal(42, boxes.Where(Function(b) b.Name.StartsWith("PAID3")).Count())
        Dim last = boxes.Single(Function(b) b.Name = "PAID302107")     ' line 3 (row 2, column 1), box 7
        ' Row index 2 × 10 mm spacing + top 40 = 60 mm, and 60 / 25.4 ≈ 2.362 inches, checked to 3
        ' places.
        Assert.Equal(CSng(((10 * 2) + 40) / 25.4), last.Top, 3)
        ' Column 1 × 100 mm + left 72 + 6 gaps × 5 mm for box 7 = 202 mm, and 202 / 25.4 ≈ 7.953
        ' inches.
        Assert.Equal(CSng((100 + 72 + 5 * 6) / 25.4), last.Left, 3)
    End Sub

    <Fact>
    Sub ALayoutInUseIsNotDeletedAnUnusedOneIsWithItsItems()
        SavedLayout(1)
        ' A send whose YosiCode is 1 marks layout 1 as in use.
        Db.Exec("INSERT INTO PAIDSENDHEAD (SndBan, SndKaisu, SndDay, TuBan, Ban, BtCode, YosiCode) VALUES (1, 1, '2026-12-01', 1, 1, 1, 1)")
        Dim t = RegisteredJobTests.Instance(Of PaidYosiTitleForm)()
        t.Show()
        RegisteredJobTests.SelectRow(t.FpSpread1, 0)
        ' Two OK answers: the first to the delete prompt, the second to the in-use notice.
        Using d As New Dialogs(DialogResult.OK, DialogResult.OK)
            t.ButtonDelete.PerformClick()
            Assert.Equal({"削除しますか？", "削除対象の用紙は既に使用されています。"}, d.Messages)
        End Using
        ' After the refusal all three items are still there.
        Assert.Equal(3, CInt(Db.Exec("SELECT COUNT(*) FROM PAIDYOSIMEISAI")))
        Db.Clear("PAIDSENDHEAD")
        ' With the send gone there is a single prompt, and the delete goes through.
        Using d As New Dialogs(DialogResult.OK)
            t.ButtonDelete.PerformClick()
        End Using
        ' The header and its items are removed together, and the grid row disappears as well.
        Assert.Equal(0, CInt(Db.Exec("SELECT COUNT(*) FROM PAIDYOSIHEAD")) + CInt(Db.Exec("SELECT COUNT(*) FROM PAIDYOSIMEISAI")))
        Assert.Equal(0, t.FpSpread1_Sheet1.RowCount)
        t.Close()
    End Sub
End Class
