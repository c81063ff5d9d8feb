' Computes transfer fees and amounts for the rows of the payment detail grid, totals the grid, and
' builds send and resend records in the shared gPaiderDS send header and send detail tables.
' GetFurikomiRyo picks a fee either from a per-payee setting or from three amount tiers combined
' with the bank and branch match that DokoHantei reports; GetJisyaTable builds a one-row table of
' the kind it reads. Sending walks the PAIDMEISAI rows, and each unsent row gets a header from
' GetWorkRow, or from GetRirekiRow when GetWorkRow has none, before SendMeisaiCreate adds its
' detail row. Each detail row created is also recorded in arSndMeisai. Resend clears that state,
' registers header keys, calls SaisoDataCreate and then fills detail rows looked up under the next
' send count.
Partial Public Class PaidFuriMeisaiForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns the fee for row iRow of PAIDMEISAI, using SihaKin when nKbn is 0 and FuriKin
    ''' otherwise. The result is the per-payee fee, a tier fee taken from the first row of
    ''' DataJisya, or Nothing when no fee applies.
    ''' </summary>
    Private Function GetFurikomiRyo(ByVal DataJisya As DataTable, _
                                    ByVal iRow As Integer, _
                                    ByVal nKbn As Integer) As Object
        Dim nFgSakiDoko As Integer, nJKbn
        Dim nRet As Integer

        Dim nBkCode, nBlCode, nKin, nDoko, nDokoKbn, nSelKbn

        With Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow)
            nJKbn = Val(.Item("S_Kubun").ToString)
            nBkCode = Val(.Item("S_Code").ToString)
            If nKbn = 0 Then
                nKin = Val(.Item("SihaKin").ToString)
            Else
                nKin = Val(.Item("FuriKin").ToString)
            End If
        End With

        nDoko = Nothing

        ' A nonzero S_Code lets a per-payee setting in the first PAIDFURI row override the tiers.
        ' KojyoKbn 1 means no fee, and 3 returns KojyoKin. Any other value, or a zero result from
        ' GetFuriInf, falls through to the tier logic below.
        If nBkCode <> 0 Then

            nRet = GetFuriInf(Me.PaiderNewDataSet, Val(nJKbn.ToString), Val(nBkCode.ToString))
            If nRet <> 0 Then

                Select Case CInt(Val(Me.PaiderNewDataSet.PAIDFURI.Rows(0).Item("KojyoKbn").ToString))
                    Case 1    '実費
                        Return Nothing
                    Case 3    '手数料
                        Return Val(Me.PaiderNewDataSet.PAIDFURI.Rows(0).Item("KojyoKin").ToString)
                End Select
            End If

        End If


        nFgSakiDoko = 0
        ' Reads the payee's bank and branch codes for the same-bank test done by DokoHantei.
        With Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow)
            nBkCode = Val(.Item("BK_Code").ToString)
            nBlCode = Val(.Item("BL_Code").ToString)
        End With

        '振込先情報取得
        With DataJisya
            ' With no tier table there is no fee.
            If .Rows.Count = 0 Then
                Return Nothing
            End If

            With .Rows(0)
                ' Amounts below Hik_Kin carry no fee.
                If nKin < Val(.Item("Hik_Kin").ToString) Then
                    Return Nothing
                End If

                ' Tiers are tried in the order 1, 2, 3, and the first match wins. Code 1 matches
                ' when the amount is below the tier's Kin, and code 2 matches when it is at or
                ' above it. Any other code skips that tier, and tier 3 is the default. Example:
                ' K1_Code 1 with K1_Kin 30000 and amount 50000 misses tier 1, and K2_Code 2 with
                ' K2_Kin 30000 then selects tier 2.
                If Val(.Item("K1_Code").ToString) = 1 Then
                    If nKin < Val(.Item("K1_Kin").ToString) Then
                        nFgSakiDoko = 1
                    End If
                ElseIf Val(.Item("K1_Code").ToString) = 2 Then
                    If nKin >= Val(.Item("K1_Kin").ToString) Then
                        nFgSakiDoko = 1
                    End If
                End If

                If nFgSakiDoko = 0 Then
                    If Val(.Item("K2_Code").ToString) = 1 Then
                        If nKin < Val(.Item("K2_Kin").ToString) Then
                            nFgSakiDoko = 2
                        End If
                    ElseIf Val(.Item("K2_Code").ToString) = 2 Then
                        If nKin >= Val(.Item("K2_Kin").ToString) Then
                            nFgSakiDoko = 2
                        End If
                    End If
                    If nFgSakiDoko = 0 Then
                        If Val(.Item("K3_Code").ToString) = 1 Then
                            If nKin < Val(.Item("K3_Kin").ToString) Then
                                nFgSakiDoko = 3
                            End If
                        ElseIf Val(.Item("K3_Code").ToString) = 2 Then
                            If nKin >= Val(.Item("K3_Kin").ToString) Then
                                nFgSakiDoko = 3
                            End If
                        End If
                        If nFgSakiDoko = 0 Then
                            nFgSakiDoko = 3
                        End If
                    End If
                End If

                nDokoKbn = DokoHantei(Val(nBkCode.ToString), Val(nBlCode.ToString))
                ' Tier goes in the tens and the bank match in the units. Example: tier 2 with a
                ' payee at another branch of the sending bank (2) gives 22, which selects
                ' K2_DokoTaten.
                nSelKbn = nFgSakiDoko * 10 + nDokoKbn

                Select Case nSelKbn
                    Case 11
                        nDoko = .Item("K1_DokoDoten")
                    Case 12
                        nDoko = .Item("K1_DokoTaten")
                    Case 13
                        nDoko = .Item("K1_Tako")
                    Case 21
                        nDoko = .Item("K2_DokoDoten")
                    Case 22
                        nDoko = .Item("K2_DokoTaten")
                    Case 23
                        nDoko = .Item("K2_Tako")
                    Case 31
                        nDoko = .Item("K3_DokoDoten")
                    Case 32
                        nDoko = .Item("K3_DokoTaten")
                    Case 33
                        nDoko = .Item("K3_Tako")
                    Case Else
                End Select

                ' A null fee column means no fee.
                If IsDBNull(nDoko) Then
                    nDoko = Nothing
                End If

                ' For a nonzero amount, a fee that reaches or exceeds the amount is dropped.
                ' Example: a fee of 880 on an amount of 500 gives Nothing.
                If nDoko <> Nothing And nKin <> 0 Then
                    If nDoko >= nKin Then
                        nDoko = Nothing
                    End If
                End If
            End With
        End With

        Return nDoko
    End Function

    ''' <summary>
    ''' Builds a one-row table with the PAIDJISYA schema. The row holds placeholder names, the tier
    ''' thresholds and codes from the first PAIDTORI row, and nine fee columns. Those fee columns
    ''' are copied into positions 16 to 24 from a block of PAIDTORI columns chosen by the medium in
    ''' BtName.Tag.
    ''' </summary>
    Private Function GetJisyaTable() As Object
        Dim dt As DataTable, nRow As DataRow, WTBl As DataRow, i As Integer
        Dim nColFrom As Integer

        dt = Me.PaiderNewDataSet.PAIDJISYA.Clone

        nRow = dt.NewRow
        nRow.Item("RowNo") = 2
        nRow.Item("JName") = "仮想"
        nRow.Item("JKana") = "ｶｿｳ"
        WTBl = Me.PaiderToriDS.PAIDTORI.Rows(0)
        nRow.Item("K1_Kin") = WTBl.Item("K1_Kin")
        nRow.Item("K1_Code") = WTBl.Item("K1_Code")
        nRow.Item("K2_Kin") = WTBl.Item("K2_Kin")
        nRow.Item("K2_Code") = WTBl.Item("K2_Code")
        nRow.Item("K3_Kin") = WTBl.Item("K3_Kin")
        nRow.Item("K3_Code") = WTBl.Item("K3_Code")
        WTBl = Nothing

        ' FAX reads columns 44 to 52, FD reads 35 to 43, and PAPER reads 53 to 61. Any other tag
        ' leaves nColFrom at 0, so columns 0 to 8 are copied.
        Select Case BtName.Tag
            Case ENUM_BAITAI.FAX
                nColFrom = 44
            Case ENUM_BAITAI.FD
                nColFrom = 35
            Case ENUM_BAITAI.PAPER
                nColFrom = 53
        End Select

        For i = 0 To 8
            nRow.Item(16 + i) = Me.PaiderToriDS.PAIDTORI.Rows(0).Item(nColFrom + i)
        Next

        dt.Rows.Add(nRow)

        GetJisyaTable = dt
    End Function

    '仕向銀行支店と同一判定
    Private Function DokoHantei(ByVal nBkCode As Integer, ByVal nBlCode As Integer) As Object
        Dim nTbkCode As Integer, nTbsCode As Integer

        With Me.PaiderNewDataSet.PAIDHEAD.Rows(0)
            nTbkCode = Val(.Item("TbkCode").ToString)
            nTbsCode = Val(.Item("TbsCode").ToString)
        End With

        If nBkCode = nTbkCode And nBlCode = nTbsCode Then
            DokoHantei = 1
        ElseIf nBkCode = nTbkCode And nBlCode <> nTbsCode Then
            DokoHantei = 2
        Else
            DokoHantei = 3
        End If
    End Function

    ''' <summary>
    ''' Transfer amount for row iRow is SihaKin minus the deducted fee KjFurKin, e.g. 100000 − 660 =
    ''' 99340. Nothing is returned when both columns are null or when the difference is negative.
    ''' </summary>
    Private Function GetFurikomiKin(ByVal iRow As Integer) As Object
        Dim nMax

        With Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow)
            If IsDBNull(.Item("SihaKin")) And IsDBNull(.Item("KjFurKin")) Then
                Return Nothing
            End If
            nMax = Val(.Item("SihaKin").ToString) - Val(.Item("KjFurKin").ToString)

            If nMax < 0 Then
                nMax = Nothing
            End If

        End With
        Return nMax
    End Function


    '合計件数、金額を取得し、画面に表示
    Private Sub GetGoukeiInf()
        Dim i As Integer, nSu As Integer
        Dim nFuriKin As Integer, nKjFurKin As Integer, nSKin As Integer, nSihFurKin As Integer
        Dim nSort As Integer

        nFuriKin = 0
        nSu = 0
        With FpSpread1_Sheet1
            ' Each entry spans two sheet rows, so only every second row is read. Rows whose header
            ' shows ◆ or reads as zero are left out of the totals.
            For i = 0 To .Rows.Count - 1 Step 2
                If .RowHeader.Cells(i, 0).Text = "◆" Or Val(.RowHeader.Cells(i, 0).Text) = 0 Then
                Else
                    nFuriKin = nFuriKin + .Cells(i, 8).Value    '振込金額
                    nKjFurKin = nKjFurKin + .Cells(i, 7).Value '控除振込料
                    nSKin = nSKin + .Cells(i, 6).Value '請求額
                    nSihFurKin = nSihFurKin + .Cells(i, 9).Value    '支払振込料
                    nSu = nSu + 1
                End If
            Next i
        End With

        ' Row 0 of the totals sheet receives, in columns 1 to 4, the billed amount, the deducted
        ' fee, the transfer amount and the paid fee.
        SheetView1.SetValue(0, 1, nSKin)
        SheetView1.SetValue(0, 2, nKjFurKin)
        SheetView1.SetValue(0, 3, nFuriKin)
        SheetView1.SetValue(0, 4, nSihFurKin)
        FuriKin.Value = nFuriKin
        FuriSu.Value = nSu

        With Me.PaiderNewDataSet.PAIDHEAD
            nSort = Val(.Rows(0).Item("ToCode").ToString)
        End With

        ' Row insertion stays off when ToCode is 2 or when the counted entries have reached
        ' ROW_MAX.
        If nSort = 2 Then
            SpreadRowInsert.Enabled = False
        Else
            If Val(FuriSu.Text) >= ROW_MAX Then
                SpreadRowInsert.Enabled = False
            Else
                SpreadRowInsert.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the account data for the code in TbCode before the send loop uses it.
    ''' </summary>
    Private Sub ButtonFaxSendProc()
        '口座情報取得
        GetToriGinInf(Me.PaiderNewDataSet, Val(TbCode.Text))
        SndMeisaiLoop()
    End Sub

    ''' <summary>
    ''' Loads the account data for the code in TbCode before the resend loop uses it.
    ''' </summary>
    Private Sub ButtonSaisoProc()
        GetToriGinInf(Me.PaiderNewDataSet, Val(TbCode.Text))
        SndMeisaiLoopSai()
    End Sub

    '再送指示送信ループ処理
    Private Sub SndMeisaiLoopSai()
        Dim nSouban As DateTime
        Dim i As Integer, nState As Integer, nTuGyo As Integer
        Dim nSaiso As Integer, nTuki As Integer
        Dim HeadDR As DataRow, MeisaiDR As DataRow


        ' The same timestamp is passed to SaisoDataCreate for the whole resend.
        nSouban = Now

        SndLoopClear()  '再送指示前のデータ内容クリア

        '再送指示データ作成
        For i = 0 To Me.PaiderNewDataSet.PAIDMEISAI.Rows.Count - 1
            With Me.PaiderNewDataSet.PAIDMEISAI.Rows(i)
                nState = Val(.Item("S_State").ToString)
                nSaiso = Val(.Item("Fg_Saiso").ToString)
                nTuki = Val(.Item("Fg_Torikesi").ToString)

                If nState = 1 And (nSaiso = 1 Or nTuki = 1) Then
                    strSndHead.SndBan = .Item("SndBan")
                    strSndHead.SndKaisu = .Item("SndKaisu")
                    strSndHead.SndDay = .Item("SndDay")
                    strSndHead.TuBan = .Item("TuBan")
                    AraySndHeadSet(strSndHead)
                End If
            End With
        Next

        SaisoDataCreate(nSouban)

        For i = 0 To Me.PaiderNewDataSet.PAIDMEISAI.Rows.Count - 1
            With Me.PaiderNewDataSet.PAIDMEISAI.Rows(i)
                nState = Val(.Item("S_State").ToString)
                nSaiso = Val(.Item("Fg_Saiso").ToString)
                nTuki = Val(.Item("Fg_Torikesi").ToString)

                ' Every S_State 1 row has its header and detail rows looked up under SndKaisu + 1.
                ' When a lookup finds no row, the exception raised is swallowed and that row is
                ' not added to arSndMeisai.
                If nState = 1 Then
                    strSndHead.SndBan = .Item("SndBan")
                    strSndHead.SndKaisu = .Item("SndKaisu") + 1
                    strSndHead.TuBan = .Item("TuBan")

                    nTuGyo = Val(.Item("TuGyo").ToString)

                    HeadDR = gPaiderDS.PAIDSENDHEAD.FindBySndBanSndKaisuTuBan(strSndHead.SndBan, strSndHead.SndKaisu, strSndHead.TuBan)
                    MeisaiDR = gPaiderDS.PAIDSENDMEISAI.FindBySndBanSndKaisuTuBanTuGyo(strSndHead.SndBan, strSndHead.SndKaisu, strSndHead.TuBan, nTuGyo)

                    Try
                        SendMeisaiSet(i, nTuGyo, HeadDR, MeisaiDR)

                        strSndMeisai.SndBan = HeadDR.Item("SndBan")
                        strSndMeisai.SndKaisu = HeadDR.Item("SndKaisu")
                        strSndMeisai.SndDay = HeadDR.Item("SndDay")
                        strSndMeisai.TuBan = HeadDR.Item("TuBan")
                        strSndMeisai.TuGyo = MeisaiDR.Item("TuGyo")
                        strSndMeisai.Ban = .Item("Ban")
                        strSndMeisai.Gyo = .Item("Gyo")
                        arSndMeisai.Add(strSndMeisai)

                    Catch ex As Exception

                    End Try

                End If

            End With
        Next

    End Sub

    ''' <summary>
    ''' Returns the number of PAIDMEISAI rows visited before stopping. Only rows in S_State 0 are
    ''' processed: nBtType 1 sends them, and any other value uses the re-import handler. The loop
    ''' ends early when a handler returns True.
    ''' </summary>
    Private Function SndMeisaiLoop()
        Dim i As Integer, nSCnt As Integer, nSuu As Integer
        Dim nFgBreak As Boolean
        Dim nSouban As DateTime

        SndLoopClear()  '送信前のデータ内容クリア

        nSuu = MeiSosuGet()

        nSouban = Now

        nSCnt = 0

        With Me.PaiderNewDataSet.PAIDMEISAI
            For i = 0 To .Rows.Count - 1
                Select Case CInt(Val(.Rows(i).Item("S_State").ToString))
                    Case 0  '明細状態が未送信 0
                        If nBtType = 1 Then '送信指示の場合
                            nFgBreak = SndMiSousinProc(i, nSouban)
                        Else    '（もう一回取込ボタン）の場合
                            nFgBreak = SndMiMotikomiProc(i, nSouban)
                        End If
                    Case 1  '明細状態が送信指示済み 1
                    Case 2  '明細状態が送信済み 2
                    Case 3  '明細状態が回収済み 3
                    Case 4  'リジェクト４
                    Case 5  '明細状態が一部回収済み 5
                    Case 6  '明細状態が取消済み　6
                    Case 7
                    Case 8  '埋め込み中　８
                    Case 9  '振込不能
                End Select

                ' True means no header number could be assigned, so the remaining rows are not
                ' processed.
                If nFgBreak = True Then Exit For

                nSCnt = nSCnt + 1
            Next
        End With

        Return nSCnt
    End Function
    '明細状態が（未送信）の処理
    Private Function SndMiSousinProc(ByVal iRow As Integer, ByVal nDate As DateTime)
        Dim HeadRow As DataRow
        Dim nTuGyo As Integer

        HeadRow = GetWorkRow(nDate, nTuGyo)

        If nTuGyo = 0 Then
            HeadRow = GetRirekiRow(nDate, nTuGyo)
        End If

        If IsDBNull(HeadRow.Item("TuBan")) Then Return True

        SendMeisaiCreate(iRow, nTuGyo, HeadRow, True)

        Return False
    End Function

    ''' <summary>
    ''' Fills a new PAIDSENDMEISAI row for grid row iRow under HeadRow and line nTuGyo, and records
    ''' its key with Ban and Gyo in arSndMeisai. The row joins the table only when bAddFlg is set.
    ''' </summary>
    Private Sub SendMeisaiCreate(ByVal iRow As Integer, ByVal nTuGyo As Integer, _
                                 ByVal HeadRow As DataRow, ByVal bAddFlg As Boolean)
        Dim MeisaiRow As DataRow
        Const tblNm As String = "PAIDSENDMEISAI"

        MeisaiRow = gPaiderDS.Tables(tblNm).NewRow
        SendMeisaiSet(iRow, nTuGyo, HeadRow, MeisaiRow)

        With Me.PaiderNewDataSet.PAIDMEISAI.Rows(iRow)
            strSndMeisai.SndBan = HeadRow.Item("SndBan")
            strSndMeisai.SndKaisu = HeadRow.Item("SndKaisu")
            strSndMeisai.SndDay = HeadRow.Item("SndDay")
            strSndMeisai.TuBan = HeadRow.Item("TuBan")
            strSndMeisai.TuGyo = nTuGyo
            strSndMeisai.Ban = .Item("Ban")
            strSndMeisai.Gyo = .Item("Gyo")
            arSndMeisai.Add(strSndMeisai)
        End With

        If bAddFlg Then
            gPaiderDS.Tables(tblNm).Rows.Add(MeisaiRow)
        End If
    End Sub

    Private Function GetWorkRow(ByVal nDate As DateTime, ByRef nTuGyo As Integer) As Object
        Dim nCnt As Integer
        Dim SndHeadDR As DataRow, SndMeisaiDR As DataRow
        Dim WorkHeadDR As DataRow
        Dim ds As New PaiderSendHeadDS
        Dim HeadTA As New PaiderSendHeadDSTableAdapters.PAIDSENDHEADTableAdapter
        Dim MeisaiTA As New BankPaider.PaiderNewDataSetTableAdapters.PAIDSENDMEISAITableAdapter
        Dim YosiTA As New PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter

        SndHeadDR = Nothing

        nTuGyo = 0

        nCnt = gPaiderDS.PAIDSENDHEAD.Rows.Count
        If nCnt = 0 Then Return SndHeadDR
        WorkHeadDR = gPaiderDS.PAIDSENDHEAD.Rows(nCnt - 1)

        nCnt = gPaiderDS.PAIDSENDMEISAI.Rows.Count
        If nCnt = 0 Then
            nTuGyo = 1
            Return WorkHeadDR
        End If
        SndMeisaiDR = gPaiderDS.PAIDSENDMEISAI.Rows(nCnt - 1)

        If WorkHeadDR.Item("SndBan") = SndMeisaiDR.Item("SndBan") And _
           WorkHeadDR.Item("SndKaisu") = SndMeisaiDR.Item("SndKaisu") And _
           WorkHeadDR.Item("TuBan") = SndMeisaiDR.Item("TuBan") Then

            nTuGyo = Val(SndMeisaiDR.Item("TuGyo").ToString)
            If nTuGyo >= YosiTA.GetMeiSosuQuery(SbName.Tag, ToName.Tag, BtName.Tag, Val(TbCode.Text)) Then
                '通が上額を超える場合
                SndHeadDR = WorkHeadDR
                WorkHeadDR = gPaiderDS.Tables("PAIDSENDHEAD").NewRow
                DataRowCopy(WorkHeadDR, SndHeadDR)
                nTuGyo = 1
                WorkHeadDR.Item("TuBan") += 1
                ' Over the send limit, the copy returns with a null TuBan and is never added to
                ' the table.
                If MaxSendCheck(Val(WorkHeadDR.Item("TuBan").ToString), 0) Then
                    WorkHeadDR.Item("TuBan") = DBNull.Value
                    Return WorkHeadDR
                Else
                    nGPKei = nGPKei + 1

                    WorkHeadDR.Item("FuriKin") = DBNull.Value
                    WorkHeadDR.Item("FuriKen") = DBNull.Value
                    gPaiderDS.Tables("PAIDSENDHEAD").Rows.Add(WorkHeadDR)
                End If

            Else
                nTuGyo += 1
            End If
        Else
            nTuGyo = 1
        End If

        Return WorkHeadDR
    End Function

    Private Function GetRirekiRow(ByVal nDate As DateTime, ByRef nTuGyo As Integer) As Object
        Dim nBan As Decimal, nSu As Integer
        Dim SndHeadDR As DataRow
        Dim ds As New PaiderSendHeadDS
        Dim TA As New PaiderSendHeadDSTableAdapters.PAIDSENDHEADTableAdapter
        Dim nCnt As Integer, nRowCnt As Integer, nSouse As Integer
        Dim FgMode As Boolean

        nSouse = 1  '送信回数
        nSu = 1

        nTuGyo = 1
        nGPKei = 1
        FgMode = False

        SndHeadDR = gPaiderDS.Tables("PAIDSENDHEAD").NewRow

        '送信銀行情報より、総送信回数を取得し+1する。
        nCnt = TA.Fill(ds.Tables("PAIDSENDHEAD"))
        nRowCnt = ds.Tables("PAIDSENDHEAD").Rows.Count

        With ds.Tables("PAIDSENDHEAD")
            ' Cleared so that the filtered fill below does not mix with the rows of the full fill.
            .Clear()
        End With

        nCnt = TA.FillBySndBan(ds.Tables("PAIDSENDHEAD"), nDate, Val(TbCode.Text), Val(BtName.Tag.ToString))

        ' With no header for this date, a new batch starts: SndBan 1 on an empty table, otherwise
        ' MaxBanQuery + 1, with TuBan 1. Example: a maximum of 41 gives SndBan 42.
        If nCnt = 0 Then
            If nRowCnt = 0 Then
                nBan = 1
            Else
                nBan = TA.MaxBanQuery()
                nBan = nBan + 1
            End If
            SenHeadSet(SndHeadDR)
        Else
            nRowCnt = ds.Tables("PAIDSENDHEAD").Rows.Count
            With ds.Tables("PAIDSENDHEAD").Rows(nRowCnt - 1)
                ' An existing batch is reused, and the next letter number follows the highest
                ' TuBan stored for that SndBan.
                nBan = .Item("SndBan")
                nSu = TA.SndBanMaxQuery(nBan)
                FgMode = MaxSendCheck(nSu, 1)

                ' At the send limit the header comes back with a null TuBan and is not added,
                ' which SndMiSousinProc reads as the signal to stop.
                If FgMode Then
                    SndHeadDR.Item("TuBan") = DBNull.Value
                    Return SndHeadDR
                End If

                nSu += 1
            End With
            nGPKei = nGPKei + 1
            SenHeadSet(SndHeadDR)
        End If

        SndHeadDR.Item("SndBan") = nBan
        SndHeadDR.Item("SndKaisu") = nSouse
        SndHeadDR.Item("SndDay") = nDate
        SndHeadDR.Item("TuBan") = nSu
        SndHeadDR.Item("BtCode") = BtName.Tag

        gPaiderDS.Tables("PAIDSENDHEAD").Rows.Add(SndHeadDR)

        ' Registers the new header key through AraySndHeadSet, the same way resend registers its
        ' keys.
        With strSndHead
            .SndBan = nBan
            .SndKaisu = nSouse
            .SndDay = nDate
            .TuBan = nSu
            AraySndHeadSet(strSndHead)
        End With

        Return SndHeadDR
    End Function

End Class
