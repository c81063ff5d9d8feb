Imports System.Reflection
Imports BankPaider

' Jobs 10 to 18: transfer requests (振込依頼書作成), their send by FAX or FD, print, approval and payment.
Public Class TransferJobTests
    Sub New()
        Db.Clear("PAIDHEAD", "PAIDMEISAI", "PAIDSENDHEAD", "PAIDSENDMEISAI", "PAIDYOSIHEAD", "PAIDYOSIMEISAI",
                 "PAIDGINKO", "PAIDSITEN", "PAIDYOKIN", "PAIDKIKAN", "PAIDFURI", "PAIDTORI", "PAIDJISYA")
        Db.Exec("INSERT INTO PAIDKIKAN (Code, Kana, Name, RKana, RName, RCode) VALUES (1, 'ｷﾞﾝｺｳ', '銀行', 'ｷﾞﾝｺｳ', '銀行', 1)")
        Db.Exec("INSERT INTO PAIDYOKIN (Code, Kana, Name, RKana, RName, RCode) VALUES (1, 'ﾌﾂｳ', '普通預金', 'ﾌﾂｳ', '普通', 1)")
        For Each b In {({1, "ﾐｽﾞﾎ", "みずほ"}), ({5, "ﾐﾂﾋﾞｼ", "三菱"})}
            Db.Exec("INSERT INTO PAIDGINKO (Code, Kana, Name, Ryaku) VALUES (@p0, @p1, @p2, 1)", b(0), b(1), b(2))
        Next
        For Each s In {({1, 100, "ﾎﾝﾃﾝ", "本店"}), ({1, 200, "ｼﾌﾞﾔ", "渋谷"}), ({5, 300, "ｼﾝｼﾞﾕｸ", "新宿"})}
            Db.Exec("INSERT INTO PAIDSITEN (BkCode, Code, Kana, Name) VALUES (@p0, @p1, @p2, @p3)", s(0), s(1), s(2), s(3))
        Next
        ' Payees at the account's own branch, another branch of its bank and another bank.
        For Each p In {({1, 1, 100, 1111111, "ｱｵｷ", "青木商店"}), ({2, 1, 200, 2222222, "ｲﾄｳ", "伊藤工業"}), ({3, 5, 300, 3333333, "ｳｴﾉ", "上野物産"})}
            Db.Exec("INSERT INTO PAIDFURI (Kubun, Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, KojyoKbn) " &
                    "VALUES (1, @p0, @p1, @p2, @p3, @p4, 1, @p5, @p1, @p2, 2)", p(0), p(4), p(5), p(1), p(2), p(3))
        Next
        ' Fee bands: under 10,000 / under 30,000 / 30,000 and over.
        Db.Exec("INSERT INTO PAIDJISYA (RowNo, JName, JKana, Hik_Kin, Hik_Code, K1_Kin, K1_Code, K2_Kin, K2_Code, K3_Kin, K3_Code, " &
                "K1_DokoDoten, K1_DokoTaten, K1_Tako, K2_DokoDoten, K2_DokoTaten, K2_Tako, K3_DokoDoten, K3_DokoTaten, K3_Tako) " &
                "VALUES (1, '自社', 'ｼﾞｼﾔ', 0, 1, 10000, 1, 30000, 1, 30000, 2, 105, 210, 420, 210, 315, 525, 315, 420, 735)")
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
        Dim my = GetType(PaidFuriTitleForm).Assembly.GetType("BankPaider.My.MyProject")
        Dim forms = my.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
    End Function

    ' Picks an item of a header combo as a user does: choose, close the list, leave the field.
    Shared Sub Pick(ByVal c As GrapeCity.Win.Editors.GcComboBox, ByVal text As String)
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
        Dim t = GetType(FarPoint.Win.Spread.FpSpread), flags = BindingFlags.NonPublic Or BindingFlags.Instance
        spread.ActiveSheet.SetActiveCell(row, col)
        t.GetMethod("BeginEdit", flags).Invoke(spread, {Nothing, False})
        Dim ed = t.GetField("editor", flags).GetValue(spread)
        Dim combo = TryCast(ed, FarPoint.Win.FpCombo)
        If combo IsNot Nothing Then
            combo.SelectedIndex = combo.FindStringExact(text)
            t.GetMethod("OnComboClosed", flags).Invoke(spread, {combo, EventArgs.Empty})
        Else
            CType(ed, Control).Text = text
        End If
        t.GetMethod("EndEdit", flags).Invoke(spread, {True})
    End Sub

    ' Fills the header of a new request on the open detail form and presses 登録更新.
    Shared Sub NewHeader(ByVal m As PaidFuriMeisaiForm, ByVal medium As String)
        m.TbCode.Text = "1"
        m.TbCode.Modified = True
        Leave(m.TbCode)
        m.IraiDay.Value = #12/1/2026#
        Leave(m.IraiDay)
        m.PayDay.Value = #12/10/2026#
        Leave(m.PayDay)
        Pick(m.SbName, "普通")
        Pick(m.BtName, medium)
        Pick(m.ToName, "都度")
        m.ButtonHead.PerformClick()
    End Sub

    ' Three lines: each payee from the list, then the amount billed.
    Shared Sub ThreeLines(ByVal m As PaidFuriMeisaiForm)
        Dim amounts = {5000, 20000, 50000}
        Dim names = {"青木商店", "伊藤工業", "上野物産"}
        For i = 0 To 2
            Cell(m.FpSpread1, i * 2, 5, names(i))
            Cell(m.FpSpread1, i * 2, 6, amounts(i).ToString())
        Next
    End Sub

    ' One column of the saved lines, in order, joined by commas (empty values left out).
    Shared Function Meisai(ByVal col As String, Optional ByVal where As String = "1 = 1") As String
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
        Return String.Join(",", Enumerable.Range(0, t.FpSpread1_Sheet1.RowCount).Select(Function(i) CStr(CInt(t.FpSpread1_Sheet1.Cells(i, 0).Value))))
    End Function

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
                Assert.Equal(73845, CInt(m.FuriKin.Value))
                Assert.Equal(3, CInt(m.FuriSu.Value))
                m.ButtonKosin.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub), New Action(Of Form)(
            Sub(f)
                ' Reopened from the list, the second line is deleted and the request saved again.
                Dim m = CType(f, PaidFuriMeisaiForm)
                Assert.Equal("20000", m.FpSpread1_Sheet1.Cells(2, 6).Text.Replace(",", ""))
                m.FpSpread1_Sheet1.SetActiveCell(2, 6)
                m.SpreadRowDelete.PerformClick()
                Assert.Equal(54160, CInt(m.FuriKin.Value))
                m.ButtonKosin.PerformClick()
                m.ButtonMenu.PerformClick()
            End Sub))
            Instance(Of PaidFuriTitleForm)().ShowDialog()
        End Using
        Assert.Equal({"1", "2", "1,2"}, lists)
        Assert.Equal("5000,50000", Meisai("SihaKin"))
        Assert.Equal("105,735", Meisai("KjFurKin"))
        Assert.Equal("4895,49265", Meisai("FuriKin"))
    End Sub
End Class
