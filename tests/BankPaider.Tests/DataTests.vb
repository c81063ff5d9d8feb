Imports BankPaider
Imports BankPaider.PaiderNewDataSetTableAdapters

' The data layer: the program's TableAdapters against the SQL Server stand-in, checked for what their callers rely on.
Public Class DataTests
    Sub New()
        Db.Clear("PAIDTORI", "PAIDFURI", "PAIDHEAD", "PAIDMEISAI", "PAIDSENDHEAD", "PAIDTRKMEISAI",
                 "PAIDYOSIHEAD", "PAIDYOSIMEISAI", "PAIDPASSWORD")
    End Sub

    Private Sub AddHead(ByVal kubn As Integer, ByVal ban As Integer, ByVal payDay As Date)
        Db.Exec("INSERT INTO PAIDHEAD (Kubn, Ban, PayDay, SbCode, BtCode, ToCode, TbCode) VALUES (@p0, @p1, @p2, 1, 1, 1, 1)", kubn, ban, payDay)
    End Sub

    Private Sub AddMeisai(ByVal kubn As Integer, ByVal ban As Integer, ByVal gyo As Integer, ByVal state As Object, ByVal sndDay As Object)
        Db.Exec("INSERT INTO PAIDMEISAI (Kubn, Ban, Gyo, S_State, SndDay) VALUES (@p0, @p1, @p2, @p3, @p4)", kubn, ban, gyo, state, sndDay)
    End Sub

    Private Sub AddSendHead(ByVal sndBan As Integer, ByVal tuBan As Integer, ByVal sndDay As Date, ByVal tbCode As Integer, ByVal btCode As Integer)
        Db.Exec("INSERT INTO PAIDSENDHEAD (SndBan, SndKaisu, SndDay, TuBan, Ban, BtCode, TbCode) VALUES (@p0, 1, @p1, @p2, 1, @p3, @p4)", sndBan, sndDay, tuBan, btCode, tbCode)
    End Sub

    Private Shared Function Column(ByVal table As DataTable, ByVal name As String) As Integer()
        Return table.Rows.Cast(Of DataRow).Select(Function(r) CInt(r(name))).ToArray()
    End Function

    ' PaiderToriDS's own adapter keeps kana and kanji in varchar columns
    ' and finds a row by its original values, so a row changed behind its back is not overwritten.
    <Fact>
    Sub TheToriAdapterSavesJapaneseRowsAndRefusesARowChangedBehindItsBack()
        Dim ta As New PaiderToriDSTableAdapters.PAIDTORITableAdapter
        Dim ds As New PaiderToriDS
        Dim r As DataRow = ds.PAIDTORI.NewRow()
        r("Code") = 1 : r("Kana") = "ﾄｳｷﾖｳｼﾖｳｼﾞ" : r("Name") = "東京商事株式会社" : r("Jyusyo") = "東京都千代田区丸の内１－１"
        r("BK_Code") = 1 : r("BL_Code") = 1 : r("Y_Code") = 1 : r("KozaNo") = 1234567
        r("KozaKana") = "ｶ)ﾄｳｷﾖｳｼﾖｳｼﾞ" : r("KozaName") = "東京商事" : r("FD_Umu") = 1 : r("FX_Umu") = 0
        r("FX_StartTime") = New Date(2024, 4, 1, 9, 0, 0)
        ds.PAIDTORI.Rows.Add(r)
        Assert.Equal(1, ta.Update(ds.PAIDTORI))

        Dim ds2 As New PaiderToriDS
        Assert.Equal(1, ta.Fill(ds2.PAIDTORI))
        Dim r2 As DataRow = ds2.PAIDTORI.Rows(0)
        Assert.Equal({"ﾄｳｷﾖｳｼﾖｳｼﾞ", "東京商事株式会社", "東京都千代田区丸の内１－１", "ｶ)ﾄｳｷﾖｳｼﾖｳｼﾞ", "東京商事"},
                     {r2("Kana"), r2("Name"), r2("Jyusyo"), r2("KozaKana"), r2("KozaName")})

        r2("Name") = "大阪商事株式会社"
        Assert.Equal(1, ta.Update(ds2.PAIDTORI))
        Assert.Equal("大阪商事株式会社", Db.Exec("SELECT Name FROM PAIDTORI WHERE Code = 1"))

        Db.Exec("UPDATE PAIDTORI SET KozaName = @p0 WHERE Code = 1", "西日本商事")
        r2("Tel") = "03-1234-5678"
        Assert.Throws(Of DBConcurrencyException)(Sub() ta.Update(ds2.PAIDTORI))
        Assert.Equal("西日本商事", Db.Exec("SELECT KozaName FROM PAIDTORI WHERE Code = 1"))

        Dim ds3 As New PaiderToriDS
        ta.Fill(ds3.PAIDTORI)
        ds3.PAIDTORI.Rows(0).Delete()
        Assert.Equal(1, ta.Update(ds3.PAIDTORI))
        Assert.Equal(0, ta.GetData().Rows.Count)
    End Sub

    ' A request's, a registered batch's and a layout's lines come in line order, not in the order they were written.
    <Fact>
    Sub LineListsComeOrderedByGyo()
        For Each gyo In {10, 2, 1}
            AddMeisai(1, 7, gyo, DBNull.Value, DBNull.Value)
            Db.Exec("INSERT INTO PAIDTRKMEISAI (Code, Gyo) VALUES (7, @p0)", gyo)
            Db.Exec("INSERT INTO PAIDYOSIMEISAI (Code, Gyo) VALUES (7, @p0)", gyo)
        Next
        Dim ds As New PaiderNewDataSet
        Call New PAIDMEISAITableAdapter().FillBy(ds.PAIDMEISAI, 1, 7)
        Call New PAIDTRKMEISAITableAdapter().FillBy(ds.PAIDTRKMEISAI, 7)
        Call New PAIDYOSIMEISAITableAdapter().FillBy(ds.PAIDYOSIMEISAI, 7)
        Assert.Equal({1, 2, 10}, Column(ds.PAIDMEISAI, "Gyo"))
        Assert.Equal({1, 2, 10}, Column(ds.PAIDTRKMEISAI, "Gyo"))
        Assert.Equal({1, 2, 10}, Column(ds.PAIDYOSIMEISAI, "Gyo"))
    End Sub

    ' The next number: Nothing on an empty table (the callers start at 1), otherwise the largest number in use.
    <Fact>
    Sub NumberQueriesGiveNothingWhenEmptyAndTheLargestOtherwise()
        Dim tori As New PAIDTORITableAdapter
        Dim furi As New PAIDFURITableAdapter
        Dim sendHead As New PaiderSendHeadDSTableAdapters.PAIDSENDHEADTableAdapter
        Assert.Null(tori.ScalarQuery())
        Assert.Null(furi.ScalarQuery(1))

        For Each code In {7, 12, 3}
            Db.Exec("INSERT INTO PAIDTORI (Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, FD_Umu, FX_Umu) " &
                    "VALUES (@p0, 'ｶﾅ', '名', 1, 1, 1, 1, 'ｶﾅ', '名', 0, 0)", code)
        Next
        For Each kc In {New Integer() {1, 9}, New Integer() {1, 41}, New Integer() {2, 100}}
            Db.Exec("INSERT INTO PAIDFURI (Kubun, Code, Kana, Name, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, KojyoKbn) " &
                    "VALUES (@p0, @p1, 'ｶﾅ', '名', 1, 1, 1, 1, 'ｶﾅ', '名', 0)", kc(0), kc(1))
        Next
        AddHead(1, 5, Today)
        AddHead(2, 8, Today)
        AddSendHead(1, 1, Today, 1, 1)
        AddSendHead(1, 2, Today, 1, 1)
        AddSendHead(2, 1, Today, 1, 1)

        Assert.Equal(12, CInt(tori.ScalarQuery()))
        Assert.Equal(41, CInt(furi.ScalarQuery(1)))
        Assert.Equal(100, CInt(furi.ScalarQuery(2)))
        Assert.Equal(8, CInt(New PAIDHEADTableAdapter().MaxBanQuery()))
        Assert.Equal(2, CInt(sendHead.MaxBanQuery()))
        Assert.Equal(2, CInt(sendHead.SndBanMaxQuery(1)))
    End Sub

    ' Send days and pay days are compared by the day: the time of day on either side does not matter.
    <Fact>
    Sub DateQueriesCompareWholeDays()
        Dim day As New Date(2024, 4, 10)
        AddSendHead(1, 1, day.AddHours(9), 1, 1)
        AddSendHead(2, 1, day.AddMinutes(-1), 1, 1)
        AddSendHead(3, 1, day.AddHours(9), 1, 2)
        Dim sds As New PaiderSendHeadDS
        Call New PaiderSendHeadDSTableAdapters.PAIDSENDHEADTableAdapter().FillBySndBan(sds.PAIDSENDHEAD, day.AddHours(15), 1, 1)
        Assert.Equal({1}, Column(sds.PAIDSENDHEAD, "SndBan"))

        Dim sendHead As New PAIDSENDHEADTableAdapter
        Assert.Equal(0, sendHead.DeleteQuery(1, 1, day.AddDays(1).AddHours(9), 1))
        Assert.Equal(1, sendHead.DeleteQuery(1, 1, day.AddHours(17), 1))

        AddHead(1, 1, day.AddDays(-1).AddHours(23))
        AddHead(1, 2, day.AddHours(9))
        AddHead(1, 3, day.AddDays(20).AddHours(18))
        AddHead(1, 4, day.AddDays(21))
        AddHead(2, 5, day.AddHours(9))
        Dim ds As New PaiderNewDataSet
        Call New PAIDHEADTableAdapter().FillByHead(ds.PAIDHEAD, day.AddHours(12), day.AddDays(20).AddHours(12), 1)
        Assert.Equal({2, 3}, Column(ds.PAIDHEAD, "Ban"))

        ' Lines sent on an earlier day are taken back on opening the request; those sent today stay.
        AddMeisai(1, 9, 1, 1, day.AddMinutes(-1))
        AddMeisai(1, 9, 2, 1, day.AddMinutes(1))
        AddMeisai(1, 9, 3, 9, day.AddDays(-1))
        Call New PAIDMEISAITableAdapter().FillByDayChange(ds.PAIDMEISAI, day.AddHours(12), 1, 9, 1)
        Assert.Equal({1}, Column(ds.PAIDMEISAI, "Gyo"))
    End Sub

    ' Approval moves the lines of one state out of one request: both the list and the delete keep to that state and request.
    <Fact>
    Sub MiSyoninQueriesKeepToTheStateAndTheRequest()
        AddMeisai(1, 5, 1, 9, DBNull.Value)
        AddMeisai(1, 5, 2, 1, DBNull.Value)
        AddMeisai(1, 5, 3, DBNull.Value, DBNull.Value)
        AddMeisai(1, 5, 4, 9, DBNull.Value)
        AddMeisai(1, 6, 1, 9, DBNull.Value)
        AddMeisai(2, 5, 1, 9, DBNull.Value)
        Dim ta As New PAIDMEISAITableAdapter
        Dim ds As New PaiderNewDataSet
        Assert.Equal(2, ta.FillByMiSyonin(ds.PAIDMEISAI, 1, 5, 9))
        Assert.Equal({1, 4}, Column(ds.PAIDMEISAI, "Gyo"))

        Assert.Equal(2, ta.DeleteSyoninQuery(1, 5, 9))
        ta.FillBy(ds.PAIDMEISAI, 1, 5)
        Assert.Equal({2, 3}, Column(ds.PAIDMEISAI, "Gyo"))
        Assert.Equal(2, CInt(Db.Exec("SELECT COUNT(*) FROM PAIDMEISAI WHERE S_State = 9")))
    End Sub

    ' The layout of a send is looked up by account, kind, medium and rows; GetMeiSosuQuery takes them in another order.
    <Fact>
    Sub LayoutLookupsTakeTheirArgumentsInTheirOwnOrder()
        Db.Exec("INSERT INTO PAIDYOSIHEAD (Code, TbCode, SbCode, BtCode, ToCode, Mei_Sosu) VALUES (1, 1, 2, 3, 4, 12)")
        Db.Exec("INSERT INTO PAIDYOSIHEAD (Code, TbCode, SbCode, BtCode, ToCode, Mei_Sosu) VALUES (2, 4, 3, 2, 1, 20)")
        Dim ta As New PAIDYOSIHEADTableAdapter
        Assert.Equal(1, CInt(ta.GetYosiCode(1, 2, 3, 4)))
        Assert.Equal(12, CInt(ta.GetMeiSosuQuery(2, 4, 3, 1)))
        Assert.Null(ta.GetYosiCode(1, 2, 3, 3))
    End Sub

    ' PaidYosiTitleForm relies on the trigger: deleting a layout's header removes its items and no other layout's.
    <Fact>
    Sub DeletingALayoutRemovesItsItems()
        For Each code In {1, 2}
            Db.Exec("INSERT INTO PAIDYOSIHEAD (Code, TbCode, SbCode, BtCode, ToCode) VALUES (@p0, 1, 1, 1, 1)", code)
            Db.Exec("INSERT INTO PAIDYOSIMEISAI (Code, Gyo) VALUES (@p0, 1)", code)
            Db.Exec("INSERT INTO PAIDYOSIMEISAI (Code, Gyo) VALUES (@p0, 2)", code)
        Next
        Assert.Equal(1, New PAIDYOSIHEADTableAdapter().DeleteQuery(1))
        Assert.Equal(0, CInt(Db.Exec("SELECT COUNT(*) FROM PAIDYOSIMEISAI WHERE Code = 1")))
        Assert.Equal(2, CInt(Db.Exec("SELECT COUNT(*) FROM PAIDYOSIMEISAI WHERE Code = 2")))
    End Sub

    ' 削除 on the company master removes every login user.
    <Fact>
    Sub PasswordDeleteQueryRemovesAllUsers()
        For Each id In {1, 2, 3}
            Db.Exec("INSERT INTO PAIDPASSWORD (UserID, Password, UserName) VALUES (@p0, 'pass', '利用者')", id)
        Next
        Dim ta As New PAIDPASSWORDTableAdapter
        ta.DeleteQuery()
        Assert.Equal(0, ta.Fill(New PaiderNewDataSet().PAIDPASSWORD))
    End Sub

    ' Every code list the screens ask CommonModule for has entries with names.
    <Fact>
    Sub EveryKubunTheProgramAsksForHasNamedEntries()
        Dim ds As New PaiderNewDataSet
        For Each kubun As Integer In [Enum].GetValues(GetType(CommonModule.ENUM_KUBUN))
            Dim items As String() = KubunList_Make(kubun, ds, New PAIDKUBUNTableAdapter).Items
            Assert.True(items.Length > 0, "PAIDKUBUN " & kubun & " is empty")
            Assert.DoesNotContain("", items)
        Next
    End Sub

    ' A payee saved from 振込先マスター comes back with its Japanese text in the list, can be edited and deleted.
    <Fact>
    Sub APayeeWithJapaneseTextMakesTheRoundTrip()
        Dim ta As New PAIDFURITableAdapter
        Dim ds As New PaiderNewDataSet
        ds.PAIDFURI.Rows.Add(2, 1, "ﾔﾏﾀﾞ ﾀﾛｳ", "山田太郎", "100-0001", "東京都千代田区千代田１－１", Nothing, Nothing,
                             1, 1, 1, 7654321, "ﾔﾏﾀﾞ ﾀﾛｳ", "山田太郎", 1, 220)
        Assert.Equal(1, ta.Update(ds.PAIDFURI))

        Dim fds As New PaiderFuriDS
        Call New PaiderFuriDSTableAdapters.PAIDFURITableAdapter().FillBy(fds.PAIDFURI, 2)
        Dim r As DataRow = fds.PAIDFURI.Rows(0)
        Assert.Equal({"ﾔﾏﾀﾞ ﾀﾛｳ", "山田太郎", "東京都千代田区千代田１－１", "ﾔﾏﾀﾞ ﾀﾛｳ", "山田太郎"},
                     {r("Kana"), r("Name"), r("Jyusyo"), r("KozaKana"), r("KozaName")})

        ta.FillByOne(ds.PAIDFURI, 2, 1)
        ds.PAIDFURI.Rows(0)("KozaName") = "山田花子"
        Assert.Equal(1, ta.Update(ds.PAIDFURI))
        Assert.Equal("山田花子", Db.Exec("SELECT KozaName FROM PAIDFURI WHERE Kubun = 2 AND Code = 1"))

        ds.PAIDFURI.Rows(0).Delete()
        Assert.Equal(1, ta.Update(ds.PAIDFURI))
        Assert.Equal(0, ta.FillByAll(ds.PAIDFURI, 2))
    End Sub
End Class
