Imports System.Reflection
Imports BankPaider

' Jobs 10 to 18: transfer requests (振込依頼書作成), their send by FAX or FD, print, approval and payment.
Public Class TransferJobTests
    ''' <summary>
    ''' xUnit runs this before each fact. The request, send and layout tables start empty; the
    ''' masters hold two banks, three branches, three payees, a company fee table and one account
    ''' set up for both FD and FAX.
    ''' </summary>
    Sub New()
        Db.Clear("PAIDHEAD", "PAIDMEISAI", "PAIDSENDHEAD", "PAIDSENDMEISAI", "PAIDYOSIHEAD", "PAIDYOSIMEISAI",
                 "PAIDGINKO", "PAIDSITEN", "PAIDYOKIN", "PAIDKIKAN", "PAIDFURI", "PAIDTORI", "PAIDJISYA")
        Db.Exec("INSERT INTO PAIDKIKAN (Code, Kana, Name, RKana, RName, RCode) VALUES (1, 'ｷﾞﾝｺｳ', '銀行', 'ｷﾞﾝｺｳ', '銀行', 1)")
        Db.Exec("INSERT INTO PAIDYOKIN (Code, Kana, Name, RKana, RName, RCode) VALUES (1, 'ﾌﾂｳ', '普通預金', 'ﾌﾂｳ', '普通', 1)")
        ' Bank 1 is the account's own bank and bank 5 another one; each array is read by position.
        For Each b In {({1, "ﾐｽﾞﾎ", "みずほ"}), ({5, "ﾐﾂﾋﾞｼ", "三菱"})}
            Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name, Ryaku) VALUES (@p0, @p1, @p2, 1)", b(0), b(1), b(2))
        Next
        For Each s In {({1, 100, "ﾎﾝﾃﾝ", "本店"}), ({1, 200, "ｼﾌﾞﾔ", "渋谷"}), ({5, 300, "ｼﾝｼﾞﾕｸ", "新宿"})}
            Db.Exec("INSERT INTO PAIDSITEN (BkCode, Code, Kana, Name) VALUES (@p0, @p1, @p2, @p3)", s(0), s(1), s(2), s(3))
        Next
        ' Payees at the account's own branch, another branch of its bank and another bank.
        For Each p In {({1, 1, 100, 1111111, "ｱｵｷ", "青木商店"}), ({2, 1, 200, 2222222, "ｲﾄｳ", "伊藤工業"}), ({3, 5, 300, 3333333, "ｳｴﾉ", "上野物産"})}
            ' Parameters map by position: code, kana and name, then bank, branch and account
            ' number. All three payees get KojyoKbn 2, and
            ' APayeesOwnDeductionRuleComesBeforeTheFeeBands changes two of them to 1 and 3.
            Db.Exec("INSERT INTO PAIDFURI (Kubun, Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, KojyoKbn) " &
                    "VALUES (1, @p0, @p1, @p2, @p3, @p4, 1, @p5, @p1, @p2, 2)", p(0), p(4), p(5), p(1), p(2), p(3))
        Next
        ' Fee bands: under 10,000 / under 30,000 / 30,000 and over.
        Db.Exec("INSERT INTO PAIDJISYA (RowNo, JName, JKana, Hik_Kin, Hik_Code, K1_Kin, K1_Code, K2_Kin, K2_Code, K3_Kin, K3_Code, " &
                "K1_DokoDoten, K1_DokoTaten, K1_Tako, K2_DokoDoten, K2_DokoTaten, K2_Tako, K3_DokoDoten, K3_DokoTaten, K3_Tako) " &
                "VALUES (1, '自社', 'ｼﾞｼﾔ', 0, 1, 10000, 1, 30000, 1, 30000, 2, 105, 210, 420, 210, 315, 525, 315, 420, 735)")
        ' Account 1 sits at bank 1, branch 100, with account 7654321. FD is on with a company
        ' code, FURIKOMI.DAT and FdFolder; FAX is on with its limits. The last three flags are on,
        ' and the FD test reads CR LF after each record and Chr(26) at the end.
        Db.Exec("INSERT INTO PAIDTORI (Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, " &
                "FD_Umu, FD_CpCode, FD_FileName, FD_FolderName, FX_Umu, FX_CpCode, FX_TelNo, FX_SendMax, FX_TubanMax, FX_SgTrkMax, FX_KyTrkMax, FX_SndMaxOneCal, " &
                "Hik_Kin, Hik_Code, K1_Kin, K1_Code, K2_Kin, K2_Code, K3_Kin, K3_Code, " &
                "FD_K1_DokoDoten, FD_K1_DokoTaten, FD_K1_Tako, FD_K2_DokoDoten, FD_K2_DokoTaten, FD_K2_Tako, FD_K3_DokoDoten, FD_K3_DokoTaten, FD_K3_Tako, " &
                "FAX_K1_DokoDoten, FAX_K1_DokoTaten, FAX_K1_Tako, FAX_K2_DokoDoten, FAX_K2_DokoTaten, FAX_K2_Tako, FAX_K3_DokoDoten, FAX_K3_DokoTaten, FAX_K3_Tako, " &
                "DataLeng, CrLfUmu, EofUmu) VALUES (1, 'ｼﾞｼﾔ', '自社口座', 1, 100, 1, 7654321, 'ｼﾞｼﾔ', '自社', " &
                "1, '0000012345', 'FURIKOMI.DAT', @p0, 1, '12345', '03-1234-5678', 10, 99, 99, 99, 10, " &
                "0, 1, 10000, 1, 30000, 1, 30000, 2, 0, 105, 210, 0, 210, 420, 0, 315, 630, 0, 100, 200, 0, 200, 400, 0, 300, 600, 1, 1, 1)", FdFolder)
    End Sub

    Shared ReadOnly FdFolder As String = "/tmp/transfers/fd"

    ' The program's own instance of a form (My.Forms), as the menu and the other forms reach it.
    Shared Function Instance(Of T As Form)() As T
        ' Reads the program's default instance from My.Forms; once that instance is disposed, the
        ' next read makes a new one, and the tests below rely on that.
        Dim my = GetType(PaidFuriTitleForm).Assembly.GetType("BankPaider.My.MyProject")
        Dim forms = my.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
    End Function

    ' Picks an item of a header combo as a user does: choose, close the list, leave the field.
    Shared Sub Pick(ByVal c As GrapeCity.Win.Editors.GcComboBox, ByVal text As String)
        ' Compares text with every sub-item of every item and selects the last item that has it.
        ' With no match the selection stays as it was, yet Modified and the closing of the list
        ' are still raised.
        For i = 0 To c.Items.Count - 1
            For Each s In c.Items(i).SubItems
                If CStr(s.Value.ToString()) = text Then c.SelectedIndex = i
            Next
        Next
        c.Modified = True
        GetType(ComboBox).GetMethod("OnDropDownClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Leave(c)
    End Sub

    ' Leaving a field: Validating (where bindings write back), then Validated.
    Shared Sub Leave(ByVal c As Control)
        GetType(Control).GetMethod("OnValidating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New System.ComponentModel.CancelEventArgs()})
        Ui.Raise(c, "Validated")
    End Sub

    ' Types into (or picks from the list of) a grid cell through the grid's own editor.
    Shared Sub Cell(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal row As Integer, ByVal col As Integer, ByVal text As String)
        ' The edit goes through the grid's private BeginEdit and EndEdit so the form sees it as a
        ' user's; the editor that BeginEdit creates is read from the grid's private editor field.
        Dim t = GetType(FarPoint.Win.Spread.FpSpread), flags = BindingFlags.NonPublic Or BindingFlags.Instance
        spread.ActiveSheet.SetActiveCell(row, col)
        t.GetMethod("BeginEdit", flags).Invoke(spread, {Nothing, False})
        Dim ed = t.GetField("editor", flags).GetValue(spread)
        If ed Is Nothing Then Return ' a check box toggles at once
        Dim combo = TryCast(ed, FarPoint.Win.FpCombo)
        If combo IsNot Nothing Then
            combo.SelectedIndex = combo.FindStringExact(text)
            If combo.SelectedIndex < 0 Then combo.Text = text   ' typed, not picked
            ' The combo's closing is raised after the choice so that the grid takes the value.
            t.GetMethod("OnComboClosed", flags).Invoke(spread, {combo, EventArgs.Empty})
        Else
            CType(ed, Control).Text = text
        End If
        t.GetMethod("EndEdit", flags).Invoke(spread, {True})
    End Sub

    ' Fills the header of a new request on the open detail form and presses 登録更新.
    Shared Sub NewHeader(ByVal m As PaidFuriMeisaiForm, ByVal medium As String)
        ' Account 1, request day 1 December 2026 and pay day 10 December 2026 are each left in
        ' turn so that each field's Validated runs; the kind is 普通 and the medium is the one
        ' given.
        m.TbCode.Text = "1"
        m.TbCode.Modified = True
        Leave(m.TbCode)
        m.IraiDay.Value = #12/1/2026#
        Leave(m.IraiDay)
        m.PayDay.Value = #12/10/2026#
        Leave(m.PayDay)
        Pick(m.SbName, "普通")
        Pick(m.BtName, medium)
        If m.ToName.Enabled Then Pick(m.ToName, "都度")   ' FD sets it in code
        m.ButtonHead.PerformClick()
    End Sub

    ' Three lines: each payee from the list, then the amount billed.
    Shared Sub ThreeLines(ByVal m As PaidFuriMeisaiForm)
        ' Line i goes to grid row 2·i because each line spans two rows. Payees 1, 2 and 3 get
        ' 5,000, 20,000 and 50,000: one in each fee band, at the own branch, another branch and
        ' another bank.
        Dim amounts = {5000, 20000, 50000}
        Dim names = {"青木商店", "伊藤工業", "上野物産"}
        For i = 0 To 2
            Cell(m.FpSpread1, i * 2, 5, names(i))
            Cell(m.FpSpread1, i * 2, 6, amounts(i).ToString())
        Next
    End Sub

    ' One column of the saved lines, in order, joined by commas (empty values left out).
    Shared Function Meisai(ByVal col As String, Optional ByVal where As String = "1 = 1") As String
        ' Reads every request's lines, ordered by Kubn, Ban and Gyo. Each value goes through
        ' Decimal, so only numeric columns can be read, and NULLs are skipped, so a column with no
        ' values gives an empty string.
        Dim vals As New List(Of String)
        Using cn As New System.Data.SqlClient.SqlConnection(BankPaider.My.MySettings.Default.PaiderNewConnectionString)
            cn.Open()
            Using r = New System.Data.SqlClient.SqlCommand("SELECT " & col & " FROM PAIDMEISAI WHERE " & where & " ORDER BY Kubn, Ban, Gyo", cn).ExecuteReader()
                While r.Read()
                    If Not r.IsDBNull(0) Then vals.Add(CStr(CDec(r(0))))
                End While
            End Using
        End Using
        Return String.Join(",", vals)
    End Function

    ' Raises one of the grid's events as the grid does for the mouse.
    Shared Sub RaiseGrid(ByVal spread As FarPoint.Win.Spread.FpSpread, ByVal name As String, ByVal e As EventArgs)
        Dim h = CType(GetType(FarPoint.Win.Spread.FpSpread).GetField(name & "Event", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(spread), [Delegate])
        h.DynamicInvoke(spread, e)
    End Sub

    Shared Function Listed(ByVal t As PaidFuriTitleForm) As String
        ' Column 0 of each listed row as a whole number, joined by commas; an empty list gives an
        ' empty string.
        Return String.Join(",", Enumerable.Range(0, t.FpSpread1_Sheet1.RowCount).Select(Function(i) CStr(CInt(t.FpSpread1_Sheet1.Cells(i, 0).Value))))
    End Function

    ''' <summary>
    ''' The list is shown modally so the Dialogs timer can drive it. Its Action opens the detail
    ''' form twice, by 新規登録 and by a double-click, and those two forms take the second and third
    ''' Actions.
    ''' </summary>
    <Fact>
    Sub ARequestIsCreatedWithFeesSavedReopenedAndALineDeleted()
        Dim lists As New List(Of String)
        Using d As New Dialogs(New Action(Of Form)(
            Sub(f)
                Dim t = CType(f, PaidFuriTitleForm)
                t.cmdNew.PerformClick()
                lists.Add(Listed(t))
                RaiseGrid(t.FpSpread1, "CellDoubleClick", New FarPoint.Win.Spread.CellClickEventArgs(0, 0))
                ' The list by 振込年月日: a later request shows only in its own range.
                Db.Exec("INSERT INTO PAIDHEAD (Kubn, Ban, IraiDay, PayDay, SbCode, BtCode, ToCode, TbCode) VALUES (1, 2, @p0, @p1, 1, 1, 1, 1)", #1/5/2027#, #1/20/2027#)
                t.PayDay_Start.Value = #1/1/2027#
                t.PayDay_End.Value = #1/31/2027#
                t.cmdSerch.PerformClick()
                lists.Add(Listed(t))
                t.PayDay_Start.Value = #12/1/2026#
                t.cmdSerch.PerformClick()
                lists.Add(Listed(t))
                t.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FAX")
                ThreeLines(m)
                ' The fees match the company table's bands: 105 for 5,000 at the own branch, 315
                ' for 20,000 at another branch of the bank, and 735 for 50,000 at another bank, so
                ' 75,000 − 1,155 = 73,845.
                Assert.Equal(73845, CInt(m.FuriKin.Value))
                Assert.Equal(3, CInt(m.FuriSu.Value))
                m.ButtonKosin.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(
            Sub(f)
                ' Reopened from the list, the second line is deleted and the request saved again.
                Dim m = CType(f, PaidFuriMeisaiForm)
                ' Row 2 holds the second line because each line takes two rows; the thousands
                ' separator is dropped before the compare.
                Assert.Equal("20000", m.FpSpread1_Sheet1.Cells(2, 6).Text.Replace(",", ""))
                m.FpSpread1_Sheet1.SetActiveCell(2, 6)
                m.SpreadRowDelete.PerformClick()
                ' Without the 20,000 line and its 315 fee: 55,000 − 840 = 54,160.
                Assert.Equal(54160, CInt(m.FuriKin.Value))
                m.ButtonKosin.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        Assert.Equal({"1", "2", "1,2"}, lists)
        Assert.Equal("5000,50000", Meisai("SihaKin"))
        Assert.Equal("105,735", Meisai("KjFurKin"))
        ' Each net amount is SihaKin less KjFurKin: 5,000 − 105 and 50,000 − 735.
        Assert.Equal("4895,49265", Meisai("FuriKin"))
    End Sub
    <Fact>
    Sub ARequestTakenToTheBankIsDeletedWithItsSendRecordsAfterTheWarning()
        ' A request whose line already has state 1 and send number 5, plus a send header and send
        ' line carrying the same numbers.
        Db.Exec("INSERT INTO PAIDHEAD (Kubn, Ban, IraiDay, PayDay, SbCode, BtCode, ToCode, TbCode) VALUES (1, 1, @p0, @p0, 1, 2, 1, 1)", #12/10/2026#)
        Db.Exec("INSERT INTO PAIDMEISAI (Kubn, Ban, Gyo, S_State, SndBan, SndKaisu, TuBan, TuGyo) VALUES (1, 1, 1, 1, 5, 1, 1, 1)")
        Db.Exec("INSERT INTO PAIDSENDHEAD (SndBan, SndKaisu, SndDay, TuBan, Ban, BtCode) VALUES (5, 1, @p0, 1, 1, 2)", #12/10/2026#)
        Db.Exec("INSERT INTO PAIDSENDMEISAI (SndBan, SndKaisu, TuBan, TuGyo) VALUES (5, 1, 1, 1)")
        Using d As New Dialogs(New Action(Of Form)(
            Sub(f)
                Dim t = CType(f, PaidFuriTitleForm)
                t.PayDay_Start.Value = #12/1/2026#
                t.PayDay_End.Value = #12/31/2026#
                t.cmdSerch.PerformClick()
                ' The selection is set in code, so SelectionChanged is raised by hand; the form
                ' then sees row 0 as chosen before ButtonDelete.
                t.FpSpread1_Sheet1.AddSelection(0, 0, 1, 1)
                RaiseGrid(t.FpSpread1, "SelectionChanged", New FarPoint.Win.Spread.SelectionChangedEventArgs(t.FpSpread1))
                t.ButtonDelete.PerformClick()
                t.ButtonMenu.PerformClick()
            End Sub), DialogResult.OK, DialogResult.OK)
            Instance(Of PaidFuriTitleForm)().ShowDialog()
            Assert.Equal({"削除しますか？", "削除対象のデータは既に持込処理されています。削除しますか?"}, d.Messages)
        End Using
        ' The second OK lets the delete go ahead, and all four tables, the send records included,
        ' end up empty.
        Assert.Equal(0, CInt(Db.Exec("SELECT (SELECT COUNT(*) FROM PAIDHEAD) + (SELECT COUNT(*) FROM PAIDMEISAI) + (SELECT COUNT(*) FROM PAIDSENDHEAD) + (SELECT COUNT(*) FROM PAIDSENDMEISAI)")))
    End Sub

    ' A FAX slip layout for the account: sheet number and total at the top, five lines a sheet.
    Shared Sub FaxLayout(Optional ByVal perSheet As Integer = 5)
        ' Mei_Gyo and Mei_Sosu both take perSheet, so the lines per sheet follow the argument. The
        ' layout belongs to account 1 with kind 1, medium 1 and registration kind 1.
        Db.Exec("INSERT INTO PAIDYOSIHEAD (Code, TbCode, SbCode, SbName, BtCode, BtName, ToCode, ToName, YosiName, Mei_Gyo, Mei_Ret, Mei_Sosu, " &
                "Mh_TatKan, Mh_YokKan, Mh_Colps, YosiSize, SndTaniKbn, SndGyoKbn) VALUES (1, 1, 1, '普通', 1, 'FAX', 1, '都度', 'FAX用紙', @p0, 1, @p0, 10, 0, 0, 1, 1, 0)", perSheet)
        ' Each array holds line, layout kind, item code, top and left; two items sit at top 10 and
        ' two at top 40.
        Dim items = {({1, 1, 2030, 10, 150}), ({2, 1, 2110, 10, 100}), ({3, 2, 3090, 40, 20}), ({4, 2, 3100, 40, 120})}
        For Each it In items
            Db.Exec("INSERT INTO PAIDYOSIMEISAI (Code, Gyo, YosiLayoutKbn, I_Code, Cl_Colps, Ws_Top, Ws_Left, Ws_Height, Ws_Width, Rp_Kaisu, Rp_Kan, " &
                    "Fn_Name, Fn_Size, Allign, PageKubn, WakuKbn, VertAllign) VALUES (1, @p0, @p1, @p2, 0, @p3, @p4, 6, 50, 1, 0, 'ＭＳ ゴシック', 10, 1, 1, 2, 1)",
                    it(0), it(1), it(2), it(3), it(4))
        Next
    End Sub

    ' The list's 新規登録, then back to the menu.
    Shared ReadOnly NewFromList As New Action(Of Form)(
        Sub(f)
            Dim t = CType(f, PaidFuriTitleForm)
            t.cmdNew.PerformClick()
            t.ButtonMenu.PerformClick()
        End Sub)

    ' Waits for PaidFaxARForm's report, sends it and closes.
    Shared Sub SendFax(ByVal f As Form)
        Dim fx = ReportReady(f)
        fx.ButtonSend.PerformClick()
        fx.ButtonEnd.PerformClick()
    End Sub

    ' The form makes its report from a message that it posts when shown.
    Shared Function ReportReady(ByVal f As Form) As PaidFaxARForm
        Dim fx = CType(f, PaidFaxARForm)
        ' DoEvents pumps messages outside any modal loop, so the Dialogs timer's ticks answer
        ' nothing while this waits. After 20 seconds the form is returned as it is.
        Dim until = Now.AddSeconds(20)
        Do
            Application.DoEvents()
        Loop While Not fx.ButtonEnd.Enabled AndAlso Now < until
        Return fx
    End Function

    ''' <summary>
    ''' The answers are the list's 新規登録, the detail form, and then the FAX form twice: once for the
    ''' send and once for the resend.
    ''' </summary>
    <Fact>
    Sub ARequestIsSentByFaxAndSentAgain()
        Dim sent As New List(Of String)
        FaxLayout()
        ' Each FAX send leaves one file in PrinterDir, so the folder is emptied first for the
        ' counts of 1 and then 2.
        For Each png In IO.Directory.GetFiles(PrinterDir)
            IO.File.Delete(png)
        Next
        Using d As New Dialogs(NewFromList, New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FAX")
                ThreeLines(m)
                m.ButtonKosin.PerformClick()
                m.ButtonFaxSend.PerformClick()
                sent.Add(Meisai("S_State") & "/" & Meisai("SndKaisu") & "/" & Meisai("TuBan") & "/" & Meisai("TuGyo"))
                Assert.Equal(1, IO.Directory.GetFiles(PrinterDir).Length)
                ' 再送 for the first line.
                Cell(m.FpSpread1, 0, 12, Nothing)
                ' ButtonSaiso opens the FAX form again, which the second SendFax answers.
                m.ButtonSaiso.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(AddressOf SendFax), New Action(Of Form)(AddressOf SendFax))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        Assert.Equal({"1,1,1/1,1,1/1,1,1/1,2,3"}, sent)
        Instance(Of PaidFaxARForm)().Dispose()   ' 再送 leaves the program's instance closed, not disposed; the next test's Dialogs needs a new one
        Assert.Equal("2,2,2", Meisai("SndKaisu"))   ' the whole sheet of the ticked line goes again
        Assert.Equal(2, IO.Directory.GetFiles(PrinterDir).Length)
    End Sub

    ' Two lines a sheet: each sheet shows the subtotal of its own lines (頁計金額), and an item kept for the
    ' last page (合計金額) shows on each sheet, the last page of its own letter.
    <Fact>
    Sub EachFaxSheetShowsItsOwnSubtotalAndTotal()
        FaxLayout(2)
        Db.Exec("UPDATE PAIDYOSIMEISAI SET PageKubn = 2 WHERE I_Code = 2110")
        Db.Exec("INSERT INTO PAIDYOSIMEISAI (Code, Gyo, YosiLayoutKbn, I_Code, Cl_Colps, Ws_Top, Ws_Left, Ws_Height, Ws_Width, Rp_Kaisu, Rp_Kan, " &
                "Fn_Name, Fn_Size, Allign, PageKubn, WakuKbn, VertAllign) VALUES (1, 5, 1, 5040, 0, 20, 150, 6, 50, 1, 0, 'ＭＳ ゴシック', 10, 1, 1, 2, 1)")
        Dim sheets As New List(Of String)
        Using d As New Dialogs(NewFromList, New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FAX")
                ThreeLines(m)
                m.ButtonKosin.PerformClick()
                m.ButtonFaxSend.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(
            Sub(f)
                Dim fx = ReportReady(f)
                ' The report is the form's private rpt field. Each page's text is gathered from
                ' the items named PAID500001 and PAID200001 and joined with a slash.
                Dim rpt = CType(GetType(PaidFaxARForm).GetField("rpt", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fx), PaidFaxPrintReport)
                Dim shown = Function(p As DataDynamics.ActiveReports.Document.Page, name As String) String.Concat(p.Items.Where(Function(i) i.ControlName = name).Select(Function(i) i.Text))
                sheets.AddRange(rpt.Document.Pages.Select(Function(p) shown(p, "PAID500001") & "/" & shown(p, "PAID200001")))
                fx.ButtonSend.PerformClick()
                fx.ButtonEnd.PerformClick()
            End Sub))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        ' With two lines a sheet, the 5,000 and 20,000 lines make sheet 1 with 4,895 + 19,685 =
        ' 24,580, and the 50,000 line makes sheet 2 with 49,265.
        Assert.Equal({"24580/24580", "49265/49265"}, sheets)
    End Sub

    ' A fixed-width field of the FD file is cut before a double-byte character that would not fit, and padded.
    <Fact>
    Sub AFixedFieldEndsBeforeADoubleByteCharacterThatWouldNotFit()
        ' Counted as Shift-JIS bytes, ｱ takes one and 漢 two. Width 2 cannot hold both, so it keeps
        ' ｱ and one space; width 4 holds all three bytes and pads one space.
        Assert.Equal("ｱ ", PaidFixString("ｱ漢", 2))
        Assert.Equal("ｱ漢 ", PaidFixString("ｱ漢", 4))
    End Sub

    ' 支払番号 shows the number that the form gives a new request, so leaving it keeps it; 媒体 FD sets
    ' 登録 in code. The names picked or set are saved and listed with their codes, also for the next
    ' request of the run.
    <Fact>
    Sub ANewHeaderShowsItsNumberAndSavesTheKindsPickedOrSetInCode()
        Dim shown As New List(Of String)
        Dim listed As String = Nothing
        ' Each detail form records the number it shows before any input, leaves that field, fills
        ' the header, and records the kind, medium and registration names.
        Dim header = Function(medium As String) New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                shown.Add(m.GcNumBan.Text)
                Leave(m.GcNumBan)
                NewHeader(m, medium)
                shown.Add(m.SbName.Text & "/" & m.BtName.Text & "/" & m.ToName.Text)
                m.ButtonMenu.PerformClick()
            End Sub)
        ' Two ShowDialog runs. In the first, 新規登録 opens the FD request; in the second, the list's
        ' Action opens the FAX request and then reads the list with both rows.
        Using d As New Dialogs(NewFromList, header("FD"), New Action(Of Form)(
            Sub(f)
                Dim t = CType(f, PaidFuriTitleForm)
                t.cmdNew.PerformClick()
                With t.FpSpread1_Sheet1   ' columns 8 to 10: 種別, 媒体, 登録
                    listed = String.Join(",", Enumerable.Range(0, .RowCount).Select(Function(r) .Cells(r, 8).Text & "/" & .Cells(r, 9).Text & "/" & .Cells(r, 10).Text))
                End With
                t.ButtonMenu.PerformClick()
            End Sub), header("FAX"))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
            Instance(Of PaidFuriTitleForm)().ShowDialog()
            ' One confirmation per header, both answered with OK by default.
            Assert.Equal({"更新しますか？", "更新しますか？"}, d.Messages)
        End Using
        Assert.Equal({"1", "普通/FD/都度", "2", "普通/FAX/都度"}, shown)
        Assert.Equal("普通/FD/都度,普通/FAX/都度", listed)
    End Sub

    <Fact>
    Sub ARequestIsTakenToTheBankAsAZenginFile()
        Dim message As String = Nothing
        Dim file = IO.Path.Combine(FdFolder, "FURIKOMI.DAT")
        IO.Directory.CreateDirectory(FdFolder)
        ' The file is deleted first so that the records read below come from this send; the folder
        ' has just been created, so Delete finds a path even when no file is there.
        IO.File.Delete(file)
        Using d As New Dialogs(NewFromList, New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FD")
                ThreeLines(m)
                m.ButtonKosin.PerformClick()
                m.ButtonFaxSend.PerformClick()
                message = m.LblMes.Text
                m.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(Sub(f) f.AcceptButton.PerformClick()))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        Assert.EndsWith("件中 3件  73,845円を出力しました。", message)
        Dim sjis = Text.Encoding.GetEncoding(932)
        ' The records are split on CR LF; the piece after the last break is the Chr(26) end mark,
        ' the seventh element.
        Dim records = sjis.GetString(IO.File.ReadAllBytes(file)).Split({vbCrLf}, StringSplitOptions.None)
        ' Header, three data records, trailer and end record, each 120 bytes in Shift-JIS.
        Assert.Equal({120, 120, 120, 120, 120, 120}, records.Take(6).Select(Function(r) sjis.GetByteCount(r)))
        ' Header: kind 21, company code, name, date, own bank, branch and account.
        Assert.StartsWith("1210" & "0000012345" & "ｼﾞｼﾔ".PadRight(40) & "1210" & "0001" & "ﾐｽﾞﾎ".PadRight(15) & "100" & "ﾎﾝﾃﾝ".PadRight(15) & "1" & "7654321", records(0))
        ' The third data record, for payee 3: bank 0005, branch 300, four spaces, account kind 1
        ' and number, the kana name in 30 places, and 50,000 − 735 as ten digits.
        Assert.Equal("2" & "0005" & "ﾐﾂﾋﾞｼ".PadRight(15) & "300" & "ｼﾝｼﾞﾕｸ".PadRight(15) & Space(4) & "1" & "3333333" & "ｳｴﾉ".PadRight(30) &
                     "0000049265" & Space(30), records(3))
        ' Trailer: 8, then the count 3 in six digits and the total 73,845 in twelve.
        Assert.Equal("8000003000000073845", records(4).TrimEnd())
        Assert.Equal("9", records(5).TrimEnd())
        Assert.Equal(Chr(26), records(6))
        Assert.Equal("1,1,1", Meisai("S_State"))
    End Sub

    ' Approves the first sheet the form lists (and withdraws the second, if asked).
    Shared Function Approve(ByVal number As String, ByVal sheets As Integer, Optional ByVal withdrawSecond As Boolean = False) As Action(Of Form)
        ' Column 6 gets the approval number, the tick in column 7 approves row 0, and the tick in
        ' column 8 of row 1 withdraws that sheet. The ticks pass Nothing because check boxes
        ' toggle.
        Return Sub(f)
                   Dim s = CType(f, PaidSyouninForm)
                   Assert.Equal(sheets, s.FpSpread1_Sheet1.RowCount)
                   Cell(s.FpSpread1, 0, 6, number)
                   Cell(s.FpSpread1, 0, 7, Nothing)
                   If withdrawSecond Then Cell(s.FpSpread1, 1, 8, Nothing)
                   s.ButtonKosin.PerformClick()
                   s.ButtonMenu.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Answers in order: the list, the first detail form, its FAX send, the approval of sheet 1
    ''' with sheet 2 withdrawn, the detail form reopened from the list, its FAX send, and the
    ''' approval of the one sheet left.
    ''' </summary>
    <Fact>
    Sub OneSheetIsApprovedAnotherWithdrawnAndTheApprovedLinesArePaidUntilNoneIsLeft()
        Dim sent As String = Nothing, paid As String = Nothing
        Dim lists As New List(Of String)
        FaxLayout(2)
        Using d As New Dialogs(New Action(Of Form)(
            Sub(f)
                ' The request is reopened from the list; the list is usable again after the last 支払更新
                ' has emptied the request and closed it.
                Dim t = CType(f, PaidFuriTitleForm)
                t.cmdNew.PerformClick()
                ' Runs after the first detail form has closed, and reopens the request that still
                ' holds the 50,000 line.
                RaiseGrid(t.FpSpread1, "CellDoubleClick", New FarPoint.Win.Spread.CellClickEventArgs(0, 0))
                ' Empty once the request has been paid out; with 支払済 picked, the search lists paid
                ' batch 1.
                lists.Add(Listed(t))
                Pick(t.SihaKubun, "支払済")
                t.cmdSerch.PerformClick()
                lists.Add(Listed(t))
                t.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FAX")
                ThreeLines(m)
                m.ButtonKosin.PerformClick()
                m.ButtonFaxSend.PerformClick()
                sent = Meisai("SndBan") & "/" & Meisai("TuBan") & "/" & Meisai("TuGyo")
                m.ButtonSyonin.PerformClick()
                ' ButtonSKosin moves the approved 5,000 and 20,000 lines into a Kubn 2 row with
                ' state 9, while the 50,000 line stays under Kubn 1.
                m.ButtonSKosin.PerformClick()
                paid = Meisai("SihaKin", "Kubn = 2") & "/" & Meisai("S_State", "Kubn = 2") & "/" & Meisai("SihaKin", "Kubn = 1") & "/" & Meisai("S_State", "Kubn = 1")
                m.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(AddressOf SendFax), Approve("K-0001", 2, True), New Action(Of Form)(
            Sub(f)
                ' The withdrawn line is sent again, approved and paid: nothing is left and the form closes.
                Dim m = CType(f, PaidFuriMeisaiForm)
                m.ButtonFaxSend.PerformClick()
                m.ButtonSyonin.PerformClick()
                ' A fee batch whose count is behind its lines: the moved line's number is taken, the
                ' save fails, and the approved line stays in the request.
                Db.Exec("UPDATE PAIDHEAD SET FuriSu = 1 WHERE Kubn = 2")
                m.ButtonSKosin.PerformClick()
                Assert.Equal("50000/9", Meisai("SihaKin", "Kubn = 1") & "/" & Meisai("S_State", "Kubn = 1"))
                Db.Exec("UPDATE PAIDHEAD SET FuriSu = 2 WHERE Kubn = 2")
                ' With the count back at 2 the save goes through; the request then has no line
                ' left and the form closes itself, so no ButtonMenu follows.
                m.ButtonSKosin.PerformClick()
            End Sub), New Action(Of Form)(AddressOf SendFax), Approve("K-0002", 1))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        ' Two lines a sheet: sheets 1 and 2 of send 1.
        Assert.Equal("1,1,1/1,1,2/1,2,1", sent)
        ' The withdrawn line goes back to unsent.
        Assert.Equal("5000,20000/9,9/50000/", paid)
        Assert.Equal("5000,20000,50000", Meisai("SihaKin", "Kubn = 2"))
        Assert.Equal("", Meisai("SihaKin", "Kubn = 1"))
        Assert.Equal({"", "1"}, lists)
        Instance(Of PaidFuriTitleForm)().Dispose()   ' the program's list keeps its 支払区分; the next test's starts anew
    End Sub

    <Fact>
    Sub TheRequestIsPrintedWithItsLinesAndTotals()
        ' Clears PrinterDir so that the single PaidPrintReport file asserted below comes from this
        ' print.
        For Each png In IO.Directory.GetFiles(PrinterDir)
            IO.File.Delete(png)
        Next
        Dim shown As String = Nothing, printed As String = Nothing
        Using d As New Dialogs(NewFromList, New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FAX")
                ThreeLines(m)
                m.ButtonKosin.PerformClick()
                m.ButtonPrint.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(
            Sub(f)
                Dim p = CType(f, PaidPrintARForm)
                ' The print form builds its pages after it is shown, so messages are pumped until
                ' ButtonPrint is enabled, for at most 20 seconds.
                Dim until = Now.AddSeconds(20)
                While Not p.ButtonPrint.Enabled AndAlso Now < until
                    Application.DoEvents()
                End While
                shown = p.LblMes.Text
                p.ButtonPrint.PerformClick()
                printed = p.LblMes.Text
                p.ButtonEnd.PerformClick()
            End Sub))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        Assert.Equal("1頁を作成しました。印刷ボタンで印刷して下さい。", shown)
        Assert.StartsWith("1頁を印刷しました。", printed)
        Assert.Single(IO.Directory.GetFiles(PrinterDir, "PaidPrintReport*"))
    End Sub

    <Fact>
    Sub TheFormsRefuseASendWithoutLayoutAndAHandTypedBankOnAnFdRequest()
        Dim fdMessage As String = Nothing
        ' No FAX layout is inserted here, and the constructor empties the layout tables, so the
        ' send is refused.
        Using d As New Dialogs(NewFromList, New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FAX")
                ThreeLines(m)
                m.ButtonKosin.PerformClick()
                m.ButtonFaxSend.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
            ' Contains is used because the confirmations of the header and the save are recorded
            ' too.
            Assert.Contains("用紙が未設定のため処理できません", d.Messages)
        End Using
        ' No line was marked sent, so Meisai skips every NULL state and returns an empty string.
        Assert.Equal("", Meisai("S_State"))
        Using d As New Dialogs(NewFromList, New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FD")
                ThreeLines(m)
                Cell(m.FpSpread1, 2, 0, "ﾃｳﾁ")
                fdMessage = m.LblMes.Text
                m.ButtonMenu.PerformClick()
            End Sub))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        Assert.Equal("FD振込の場合は銀行、支店の手打ちは許可されていません。", fdMessage)
    End Sub

    <Fact>
    Sub APaidRequestsLinesAreCopiedIntoANewOne()
        ' A paid request, Kubn 2 Ban 7, with lines for payees 1 and 3 of 8,000 and 40,000, both in
        ' state 9.
        Db.Exec("INSERT INTO PAIDHEAD (Kubn, Ban, IraiDay, PayDay, SbCode, BtCode, ToCode, TbCode) VALUES (2, 7, @p0, @p0, 1, 1, 1, 1)", #11/1/2026#)
        For Each l In {({1, 1, 1, 100, 1111111, 8000}), ({2, 3, 5, 300, 3333333, 40000})}
            ' Parameters by position: line, bank, branch, account number, payee code and amount.
            Db.Exec("INSERT INTO PAIDMEISAI (Kubn, Ban, Gyo, BK_Code, BK_Kana, BK_Name, BL_Code, Y_Code, KozaNo, S_Kubun, S_Code, KozaKana, KozaName, SihaKin, S_State) " &
                    "VALUES (2, 7, @p0, @p1, 'ｷﾞﾝｺｳ', '銀行', @p2, 1, @p3, 1, @p4, 'ｶﾅ', '名', @p5, 9)", l(0), l(2), l(3), l(4), l(1), l(5))
        Next
        Dim ryuyo As Boolean
        Using d As New Dialogs(NewFromList, New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FAX")
                ryuyo = m.ButtonRyuyo.Enabled
                m.ButtonRyuyo.PerformClick()
                m.ButtonKosin.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(
            Sub(f)
                Dim r = CType(f, PaidSihaReadForm)
                Assert.Equal(1, r.FpSpread1_Sheet1.RowCount)
                ' The read form lists the one paid request; a double-click on it copies its lines
                ' into the new request.
                RaiseGrid(r.FpSpread1, "CellDoubleClick", New FarPoint.Win.Spread.CellClickEventArgs(0, 0))
            End Sub))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        Assert.True(ryuyo)
        ' Payees and accounts are copied; amounts and send data are left for the new request.
        Assert.Equal("1,3", Meisai("S_Code", "Kubn = 1"))
        Assert.Equal("1,5", Meisai("BK_Code", "Kubn = 1"))
        ' SihaKin is NULL on the copied lines, so Meisai gives an empty string.
        Assert.Equal("", Meisai("SihaKin", "Kubn = 1"))
    End Sub

    <Fact>
    Sub ARequestOfKind登録TakesItsLinesFromTheRegisteredTransfer()
        ' The constructor does not clear the registered tables, so they are emptied here before
        ' batch 1 of account 1 is added with payees 2 and 3.
        Db.Clear("PAIDTRKHEAD", "PAIDTRKMEISAI")
        Db.Exec("INSERT INTO PAIDTRKHEAD (Code, TbCode, SbCode, BtCode) VALUES (1, 1, 1, 1)")
        Db.Exec("INSERT INTO PAIDTRKMEISAI (Code, Gyo, G_Code, F_Kubun, F_Code) VALUES (1, 1, 10, 1, 2), (1, 2, 20, 1, 3)")
        Using d As New Dialogs(NewFromList, New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                m.TbCode.Text = "1"
                m.TbCode.Modified = True
                Leave(m.TbCode)
                m.PayDay.Value = #12/10/2026#
                Leave(m.PayDay)
                Pick(m.SbName, "普通")
                Pick(m.BtName, "FAX")
                ' Picking 登録 makes ButtonHead take the header's lines from account 1's registered
                ' batch.
                Pick(m.ToName, "登録")
                m.ButtonHead.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        Assert.Equal("2,3", Meisai("S_Code"))
        Assert.Equal("10,20", Meisai("G_Code"))
        ' Bank, branch and account come from the payee rows: payee 2 at bank 1 branch 200, payee 3
        ' at bank 5 branch 300.
        Assert.Equal("1,5", Meisai("BK_Code"))
        Assert.Equal("200,300", Meisai("BL_Code"))
        Assert.Equal("2222222,3333333", Meisai("KozaNo"))
    End Sub

    <Fact>
    Sub SheetsOverTheDailyLimitAreLeftForAnotherDay()
        ' The daily limit drops from 99 to 1 while a sheet still takes two lines, so the three
        ' lines would need two sheets.
        Db.Exec("UPDATE PAIDTORI SET FX_TubanMax = 1")
        FaxLayout(2)
        Dim message As String = Nothing
        Using d As New Dialogs(NewFromList, New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FAX")
                ThreeLines(m)
                m.ButtonKosin.PerformClick()
                m.ButtonFaxSend.PerformClick()
                message = m.LblMes.Text
                m.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(AddressOf SendFax))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        ' One sheet a day: its two lines go, the third waits.
        Assert.Equal("1,1", Meisai("S_State"))
        ' TuGyo 1 and 2 are the sent sheet's lines; Meisai leaves out the third line's NULLs.
        Assert.Equal("1,2", Meisai("TuGyo"))
        Assert.Equal("通番が一日当たり最大通番件数を超えています。今回送信出来なかったデータは後日送信して下さい。", message)
    End Sub

    <Fact>
    Sub APayeesOwnDeductionRuleComesBeforeTheFeeBands()
        Db.Exec("UPDATE PAIDFURI SET KojyoKbn = 1 WHERE Code = 1")          ' 実費: nothing deducted
        Db.Exec("UPDATE PAIDFURI SET KojyoKbn = 3, KojyoKin = 300 WHERE Code = 2")   ' a fixed fee
        Using d As New Dialogs(NewFromList, New Action(Of Form)(
            Sub(f)
                Dim m = CType(f, PaidFuriMeisaiForm)
                NewHeader(m, "FAX")
                ThreeLines(m)
                m.ButtonKosin.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        ' Payee 1's fee is NULL and skipped, payee 2 pays its fixed 300 instead of the band's 315,
        ' and payee 3 keeps the band fee of 735.
        Assert.Equal("300,735", Meisai("KjFurKin"))
        ' 5,000 stays whole; 20,000 − 300 = 19,700 and 50,000 − 735 = 49,265.
        Assert.Equal("5000,19700,49265", Meisai("FuriKin"))
    End Sub

    ''' <summary>
    ''' AR_PRINTER_DIR when it is set, otherwise a folder under /tmp; the tests count the files that
    ''' printing and FAX sends leave there.
    ''' </summary>
    Shared ReadOnly PrinterDir As String = If(Environment.GetEnvironmentVariable("AR_PRINTER_DIR"), "/tmp/ActiveReportsPrinter")
End Class
