' Prints a paid or unpaid detail list with ActiveReports, with pages of MAX_ROWCOUNT detail rows,
' a subtotal per page and a grand total. ReportStart loads the header and detail rows for the
' class and number read from PaidFuriMeisaiForm into the shared dataset gPaiderDS. ReportInit then
' sets the page count and the per-page subtotal list arSyokei. FetchData walks the rows, pads the
' last page with blank rows, and adds each data row to its page slot and to stGKei. PageStart
' fills the header from the first PAIDHEAD row, Detail_Format turns dates and status codes into
' text, and the page footer prints the finished totals.
Imports DataDynamics.ActiveReports.Document
Imports System.Globalization

Partial Public Class PaidPrintReport
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Positions of the detail columns, counted from 0 in the order listed.
    ''' </summary>
    Private Enum ENUM_MEISAI
        KUBN
        BAN
        GYO
        BK_CODE
        BK_KANA
        BK_NAME
        K_CODE
        K_NAME
        BL_CODE
        BL_KANA
        BL_NAME
        Y_CODE
        Y_NAME
        KOZANO
        S_KUBUN
        S_CODE
        G_CODE
        KOZAKANA
        KOZANAME
        SIHAKIN
        KJFURKIN
        FURIKIN
        SIHFURKIN
        S_STATE
        FG_TOUROK
        FG_SAISO
        FG_TORIKESI
        SNDBAN
        SNDKAISU
        SNDDAY
        TUBAN
        TUGYO
        CT_UKDAY
        CT_HNKAISU
        CT_UKTIME
        CT_UKBANGO
        CT_EVIDENCE
    End Enum

    ''' <summary>
    ''' Running totals for one page or for the whole report: a row count and four amount sums. Being
    ''' a structure, a copy taken out of arSyokei must be stored back after it changes.
    ''' </summary>
    Private Structure _stKei
        Dim nKen As Decimal
        Dim nSihaKin As Decimal
        Dim nKjFurKin As Decimal
        Dim nFuriKin As Decimal
        Dim nSihFurKin As Decimal
    End Structure

    ''' <summary>
    ''' Registers the field names that FetchData blanks and that GokeiCulc and Detail_Format read,
    ''' so the names used there must match these exactly.
    ''' </summary>
    Private Sub PaidPrintReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("Gyo")
        Fields.Add("BK_Kana")
        Fields.Add("BK_Name")
        Fields.Add("K_Name")
        Fields.Add("BL_Kana")
        Fields.Add("BL_Name")
        Fields.Add("Y_Name")
        Fields.Add("KozaNo")
        Fields.Add("S_Code")
        Fields.Add("G_Code")
        Fields.Add("KozaKana")
        Fields.Add("KozaName")
        Fields.Add("SihaKin")
        Fields.Add("KjFurKin")
        Fields.Add("FuriKin")
        Fields.Add("SihFurKin")
        Fields.Add("S_State")
        Fields.Add("SndDay")
        Fields.Add("SndKaisu")
        Fields.Add("TuBan")
        Fields.Add("CT_Evidence")
    End Sub

    ''' <summary>
    ''' Runs once per detail row and yields MAX_ROWCOUNT * m_Pages rows in all, so the last page is
    ''' filled out with blank rows. With 25 data rows and MAX_ROWCOUNT 10 there are 3 pages, and
    ''' rows 26 to 30 come out blank.
    ''' </summary>
    Private Sub PaidPrintReport_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        ' Static keeps the fetched-row count across calls on this report instance, and nothing
        ' here resets it.
        Static l As Integer

        'データの最終行まで印刷する
        If l < MAX_ROWCOUNT * m_Pages Then
            l += 1
            nCnt = nCnt + 1

            ' Past the last data row, bSpaceGyo marks the row as blank so that GokeiCulc skips it
            ' and Detail_Format prints no status. Blank rows only follow data rows, so once set it
            ' stays set.
            If l > nDataCnt Then		'If SPC change over.
                bSpaceGyo = True
                Me.Fields("Gyo").Value = Nothing
                Me.Fields("BK_Kana").Value = Nothing
                Me.Fields("BK_Name").Value = Nothing
                Me.Fields("K_Name").Value = Nothing
                Me.Fields("BL_Kana").Value = Nothing
                Me.Fields("BL_Name").Value = Nothing
                Me.Fields("Y_Name").Value = Nothing
                Me.Fields("KozaNo").Value = Nothing
                Me.Fields("S_Code").Value = Nothing
                Me.Fields("G_Code").Value = Nothing
                Me.Fields("KozaKana").Value = Nothing
                Me.Fields("KozaName").Value = Nothing
                Me.Fields("SihaKin").Value = Nothing
                Me.Fields("KjFurKin").Value = Nothing
                Me.Fields("FuriKin").Value = Nothing
                Me.Fields("SihFurKin").Value = Nothing
                ' These two fields get DBNull rather than Nothing because Detail_Format tests them
                ' with IsDBNull.
                Me.Fields("S_State").Value = Convert.DBNull
                Me.Fields("SndDay").Value = Convert.DBNull
                Me.Fields("SndKaisu").Value = Nothing
                Me.Fields("TuBan").Value = Nothing
                Me.Fields("CT_Evidence").Value = Nothing
                ' EOF stays False so that blank rows keep coming until the padded count is
                ' reached.
                eArgs.EOF = False
            Else
                eArgs.EOF = False
                Dim nSyokeiKey As Integer
                ' The page number of this row is the ceiling of nCnt / MAX_ROWCOUNT. With
                ' MAX_ROWCOUNT 10, row 10 gives 1, and row 11 gives 1 + 1 = 2.
                nSyokeiKey = Fix(nCnt / MAX_ROWCOUNT)
                If nCnt Mod MAX_ROWCOUNT <> 0 Then
                    nSyokeiKey = nSyokeiKey + 1
                End If
                ' The page slot is copied out, added to, and stored back, because the structure in
                ' the list is not changed in place. The same row also goes into the grand total
                ' stGKei.
                stKei = arSyokei.Item(nSyokeiKey - 1)
                GokeiCulc(stKei)
                GokeiCulc(stGKei)
                arSyokei.Item(nSyokeiKey - 1) = stKei
            End If
        Else
            ' All padded rows have been returned, which ends the detail data.
            eArgs.EOF = True
        End If
    End Sub

    Private Sub PaidPrintReport_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        '何かあればここで
    End Sub

    Private Sub PaidPrintReport_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        ' nPages counts pages as they start, so HeaderPrint and FooterPrint both read it as the
        ' current page number.
        nPages = nPages + 1
        HeaderPrint()
    End Sub

    Private Sub PaidPrintReport_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd

    End Sub

    Private Sub PaidPrintReport_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim i As Integer

        Dim ad2 As New BankPaider.PaiderNewDataSetTableAdapters.PAIDHEADTableAdapter

        ' Clearing first means FillBy leaves only this run's rows in the shared tables.
        If gPaiderDS.Tables.Contains("PAIDHEAD") = True Then
            gPaiderDS.Tables("PAIDHEAD").Clear()
        End If
        Dim ad3 As New BankPaider.PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter

        If gPaiderDS.Tables.Contains("PAIDMEISAI") = True Then
            gPaiderDS.Tables("PAIDMEISAI").Clear()
        End If

        Me.DataSource = gPaiderDS.PAIDMEISAI

        nFuriKbn = CType(BankPaider.PaidFuriMeisaiForm.GetFuriKbn, Integer)
        nFuriBan = CType(BankPaider.PaidFuriMeisaiForm.GetFuriBan, Integer)

        i = ad2.FillBy(gPaiderDS.PAIDHEAD, nFuriKbn, nFuriBan)
        ' i is the number of header rows loaded, and any non-zero count counts as true. Only then
        ' are GetBankInf (keyed by TbkCode) and GetKikanInf (keyed by Ryaku on the first PAIDGINKO
        ' row) called.
        If i Then
            With gPaiderDS.PAIDHEAD.Rows(0)
                GetBankInf(gPaiderDS, Val(.Item("TbkCode").ToString))
                GetKikanInf(gPaiderDS, CInt(Val(gPaiderDS.PAIDGINKO.Rows(0).Item("Ryaku").ToString())))
            End With
        End If

        ad3.FillBy(gPaiderDS.PAIDMEISAI, nFuriKbn, nFuriBan)

        'Get Jisya
        GetJisyaInf(gPaiderDS)
        ' This runs last because it counts the PAIDMEISAI rows just loaded.
        ReportInit()
    End Sub

    Private Sub Detail_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.AfterPrint
        '印刷後
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint
        '何か操作をする場合はここで行う
    End Sub

    Private Sub Detail_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Disposed
        '破棄される時の処理
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '出力される直前
        '詳細項目でレイアウトによって出力したいものは属性の設定をここで行う

        If System.Convert.IsDBNull(Me.Fields("SndDay").Value) = False Then
            Me.SndDay.Text = CStr(WarekiStrGet(Me.Fields("SndDay").Value))
        Else
            Me.SndDay.Text = Nothing
        End If

        ' A stored status code is looked up together with the header's BtCode. A data row with no
        ' code is shown as code 0, and a blank padding row shows nothing.
        If System.Convert.IsDBNull(Me.Fields("S_State").Value) = False Then
            Me.S_State.Text = CStr(S_StatusInfGet(CInt(gPaiderDS.PAIDHEAD.Rows(0).Item("BtCode")), CInt(Me.Fields("S_State").Value)))
        ElseIf bSpaceGyo = False Then
            Me.S_State.Text = CStr(S_StatusInfGet(CInt(gPaiderDS.PAIDHEAD.Rows(0).Item("BtCode")), 0))
        Else
            Me.S_State.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Sets nDataCnt and m_Pages and gives arSyokei one slot per page. With no detail rows, m_Pages
    ''' is 0 and FetchData ends at once.
    ''' </summary>
    Private Sub ReportInit()
        Dim nKey As Integer

        nDataCnt = gPaiderDS.PAIDMEISAI.Rows.Count

        ' Ceiling of nDataCnt / MAX_ROWCOUNT, so the page count and the subtotal slots agree with
        ' FetchData.
        m_Pages = Fix(nDataCnt / MAX_ROWCOUNT)
        If nDataCnt Mod MAX_ROWCOUNT <> 0 Then
            m_Pages = m_Pages + 1
        End If

        Call arSyokei.Clear()

        For nKey = 0 To m_Pages - 1
            ' Each slot starts as a copy of the current stKei value.
            Call arSyokei.Add(stKei)
        Next

    End Sub

    ''' <summary>
    ''' Fills the page header from the first PAIDHEAD row, and does nothing when no header row was
    ''' loaded.
    ''' </summary>
    Private Sub HeaderPrint()
        If gPaiderDS.PAIDHEAD.Rows.Count = 0 Then
            Exit Sub
        End If
        With gPaiderDS.PAIDHEAD.Rows(0)

            If nFuriKbn = 1 Then
                Me.SihaKbn.Text = "未  払"
            Else
                Me.SihaKbn.Text = "支払済"
            End If


            ' Val followed by an eight-digit pattern pads the number with zeros, so 123 becomes
            ' 00000123.
            Me.Ban.Text = Strings.Format(Val(.Item("Ban").ToString), "00000000")
            Me.TbkName.Text = .Item("TbkName").ToString
            Me.Kikan.Text = gPaiderDS.PAIDKIKAN.Rows(0).Item("RNAME").ToString
            Me.TbsName.Text = .Item("TbsName").ToString
            Me.TbyName.Text = .Item("TbyName").ToString
            Me.TbKozaNo.Text = .Item("TbKozaNo").ToString
            Me.TbKozaKana.Text = .Item("TbKozaKana").ToString
            Me.TbKozaName.Text = .Item("TbKozaName").ToString
            Me.SbName.Text = .Item("SbName").ToString
            Me.BtName.Text = .Item("BtName").ToString

            Me.ToName.Text = .Item("ToName").ToString
            '摘要
            Me.Tekiyo.Text = .Item("Tekiyo").ToString

            Me.IraiDay.Value = .Item("IraiDay")
            If System.Convert.IsDBNull(Me.IraiDay.Value) = False Then
                Me.IraiDay.Text = CStr(WarekiStrGet(Me.IraiDay.Value))
            Else
                Me.IraiDay.Text = Nothing
            End If

            Me.PayDay.Value = .Item("PayDay")
            If System.Convert.IsDBNull(Me.PayDay.Value) = False Then
                Me.PayDay.Text = CStr(WarekiStrGet(Me.PayDay.Value))
            Else
                Me.PayDay.Text = Nothing
            End If


            ' The header's total amount and count appear only on the first page.
            If nPages = 1 Then
                Me.GFuriKin.Value = .Item("FuriKin")
                Me.FuriSu.Value = .Item("FuriSu")
            Else
                Me.GFuriKin.Value = Nothing
                Me.FuriSu.Value = Nothing
            End If

            ' Prints the page position as current/total, so page 2 of 5 prints 2/5.
            Me.Page.Text = Strings.Format(nPages, "##/") + Strings.Format(m_Pages, "##")

            Me.PrintDay.Text = CStr(WarekiStrGet(Now))

            Me.JisyaName.Text = gPaiderDS.PAIDJISYA.Rows(0).Item("JNAME").ToString

        End With
    End Sub

    ''' <summary>
    ''' Called from PageFooter.BeforePrint, it relies on the page's rows having already passed
    ''' through FetchData so that the slot is complete. Grand totals print only on the last page.
    ''' </summary>
    Private Sub FooterPrint()

        ' A page beyond the subtotal list clears stKei and prints zeros instead of indexing past
        ' the end.
        If nPages <= arSyokei.Count Then
            stKei = arSyokei.Item(nPages - 1)
        Else
            GokeiClear(stKei)
        End If
        Me.FuriSu_S.Value = stKei.nKen
        Me.SihaKin_S.Value = stKei.nSihaKin
        Me.KjFurKin_S.Value = stKei.nKjFurKin
        Me.FuriKin_S.Value = stKei.nFuriKin
        Me.SihFurKin_S.Value = stKei.nSihFurKin
        ' The overall amount is FuriKin plus SihFurKin, so 1000 and 200 print 1200.
        Me.Sokei_S.Value = stKei.nFuriKin + stKei.nSihFurKin

        If nPages = m_Pages Then
            Me.FuriSu_G.Value = stGKei.nKen
            Me.SihaKin_G.Value = stGKei.nSihaKin
            Me.KjFurKin_G.Value = stGKei.nKjFurKin
            Me.FuriKin_G.Value = stGKei.nFuriKin
            Me.SihFurKin_G.Value = stGKei.nSihFurKin
            Me.Sokei_G.Value = stGKei.nFuriKin + stGKei.nSihFurKin
        Else
            Me.FuriSu_G.Value = Nothing
            Me.SihaKin_G.Value = Nothing
            Me.KjFurKin_G.Value = Nothing
            Me.FuriKin_G.Value = Nothing
            Me.SihFurKin_G.Value = Nothing
            Me.Sokei_G.Value = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Formats a date in the Japanese era calendar as era name, two-digit era year, month, day and
    ''' short weekday. The Date is turned into text and parsed back under the current culture before
    ''' formatting.
    ''' </summary>
    Private Function WarekiStrGet(ByVal nDate As Date)

        Dim stNendo As String
        Dim myElang As New CultureInfo("ja-JP")
        Dim myWareki As New JapaneseCalendar()
        myElang.DateTimeFormat.Calendar = myWareki

        Dim dt As DateTime = DateTime.Parse(nDate)
        stNendo = dt.ToString("ggyy年MM月dd日(ddd)", myElang)

        Return stNendo

    End Function

    ''' <summary>
    ''' Adds the current row's field values into st, which is passed ByRef so the caller's copy
    ''' changes. The count goes up by one per data row, while each amount is added only when its
    ''' field is not DBNull. Blank padding rows add nothing.
    ''' </summary>
    Private Sub GokeiCulc(ByRef st As _stKei)
        If bSpaceGyo = True Then
            Exit Sub
        End If

        st.nKen = st.nKen + 1
        If System.Convert.IsDBNull(Me.Fields("SihaKin").Value) = False Then
            st.nSihaKin = st.nSihaKin + Me.Fields("SihaKin").Value
        End If
        If System.Convert.IsDBNull(Me.Fields("KjFurKin").Value) = False Then
            st.nKjFurKin = st.nKjFurKin + Me.Fields("KjFurKin").Value
        End If
        If System.Convert.IsDBNull(Me.Fields("FuriKin").Value) = False Then
            st.nFuriKin = st.nFuriKin + Me.Fields("FuriKin").Value
        End If
        If System.Convert.IsDBNull(Me.Fields("SihFurKin").Value) = False Then
            st.nSihFurKin = st.nSihFurKin + Me.Fields("SihFurKin").Value
        End If
    End Sub


    ''' <summary>
    ''' Zeros every member of st. FooterPrint uses it when a page has no subtotal slot.
    ''' </summary>
    Private Sub GokeiClear(ByRef st As _stKei)
        st.nKen = 0
        st.nSihaKin = 0
        st.nKjFurKin = 0
        st.nFuriKin = 0
        st.nSihFurKin = 0
    End Sub

    Private Sub PageFooter_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.BeforePrint
        FooterPrint()
    End Sub

End Class
