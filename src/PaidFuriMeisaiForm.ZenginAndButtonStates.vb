' Writes the form's payment batch as a fixed-width transfer file, moves unapproved detail rows of
' a batch into a separate Kubn 2 batch, and sets which buttons and input fields on the form are
' enabled. Most methods read shared state rather than taking arguments: row 0 of PAIDHEAD, the
' PAIDMEISAI rows, row 0 of PAIDTORI (record length, CR/LF and EOF options), strStateKei, nMode,
' nFuriKbn and nFuriBan. File output goes FdSendProc, then ZenginProc, which writes HeaderMake
' once, DataMake for each paying row, then TrailerMake and EndDataMake. The send-numbering helpers
' read the last rows of gPaiderDS to work out the next line number.
Imports System.IO

Partial Public Class PaidFuriMeisaiForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Returns an ENUM_BANKSYU value. When the row's BK_Code equals the head's TbkCode, the result
	''' is DOKO whatever K_Code holds. For example, TbkCode "0005" and BK_Code "5" both become 5
	''' after Val. Otherwise K_Code picks the kind, and any unlisted code gives OTHER.
	''' </summary>
	Private Function BankSyuCheck(ByVal iRow As Integer)
		Dim DokoCode, BankCode As Object
		Dim DRow As DataRow

		DokoCode = Val(PaiderNewDataSet.Tables("PAIDHEAD").Rows(0).Item("TbkCode").ToString)

		DRow = PaiderNewDataSet.PAIDMEISAI.Rows(iRow)
		BankCode = Val(DRow.Item("BK_Code").ToString)

		If DokoCode = BankCode Then
			BankSyuCheck = ENUM_BANKSYU.DOKO
		Else
			Select Case Val(DRow.Item("K_Code").ToString)
				Case 1
					BankSyuCheck = ENUM_BANKSYU.BANK
				Case 2
					BankSyuCheck = ENUM_BANKSYU.SINKIN
				Case 3
					BankSyuCheck = ENUM_BANKSYU.SINSO
				Case 6
					BankSyuCheck = ENUM_BANKSYU.NOKYO
				Case Else
					BankSyuCheck = ENUM_BANKSYU.OTHER
			End Select
		End If
	End Function


	Public Function GetFuriBan()
		GetFuriBan = nFuriBan
	End Function

	Public Function GetFuriKbn()
		GetFuriKbn = nFuriKbn
	End Function

	'Ver0.0.3.7
	Private Sub SihaKosinProc()
		Dim idx, Gyo As Integer
		Dim FuriKin As Long
		Dim HeadAdp As New BankPaider.PaiderNewDataSetTableAdapters.PAIDHEADTableAdapter
		Dim MeisaiAdp As New BankPaider.PaiderNewDataSetTableAdapters.PAIDMEISAITableAdapter
		Dim TmpdDS As PaiderNewDataSet
		Dim InsRow As DataRow
		Dim MaxHead, MaxMeisai, HeadMax, MeisaiMax As Integer

		TmpdDS = New PaiderNewDataSet

		'手数料データを作成
		MaxHead = HeadAdp.FillBy(TmpdDS.PAIDHEAD, 2, nFuriBan)

		'既にレコードが存在していない場合は作成する
		If MaxHead = 0 Then
			'ヘッダーのコピー
			InsRow = TmpdDS.PAIDHEAD.NewRow
			' The new head starts as a copy of the source head. Its totals are nulled so that the
			' loop below starts them from the first row.
			DataRowCopy(InsRow, PaiderNewDataSet.PAIDHEAD.Rows(0))

			InsRow.Item("Kubn") = 2
			InsRow.Item("FuriKin") = Convert.DBNull
			InsRow.Item("FuriSu") = Convert.DBNull

			TmpdDS.PAIDHEAD.Rows.Add(InsRow)
		End If

		' The next line number follows the existing count. An existing FuriSu of 3 gives Gyo 4, so
		' copied rows get 4, 5, 6. A null FuriSu gives Val("") = 0, so numbering starts at 1.
		Gyo = Val(TmpdDS.PAIDHEAD.Rows(0).Item("FuriSu").ToString) + 1

		MaxMeisai = MeisaiAdp.FillByMiSyonin(PaiderNewDataSet.PAIDMEISAI, nFuriKbn, nFuriBan, &H9)

		' With no unapproved rows the sub leaves before any Update, so a head built above is never
		' written.
		If MaxMeisai = 0 Then
			Exit Sub
		End If

		' Each row is copied into TmpdDS. Its amount is added to the Kubn 2 head and taken off the
		' source head in memory. Null totals on the source head are left null rather than going
		' negative.
		With PaiderNewDataSet.PAIDMEISAI
			For idx = 0 To .Rows.Count - 1
				'添字から明細１行のデータ取得
				'コピー先メモリーに再度クリア
				InsRow = TmpdDS.Tables("PAIDMEISAI").NewRow
				DataRowCopy(InsRow, .Rows(idx))

				InsRow.Item("Kubn") = 2
				InsRow.Item("Gyo") = Gyo + idx

				TmpdDS.Tables("PAIDMEISAI").Rows.Add(InsRow)

				FuriKin = Val(.Rows(idx).Item("FuriKin").ToString)

				With TmpdDS.PAIDHEAD.Rows(0)
					If Not IsDBNull(.Item("FuriKin")) Then
						.Item("FuriKin") += FuriKin
					Else
						.Item("FuriKin") = FuriKin
					End If

					If Not IsDBNull(.Item("FuriSu")) Then
						.Item("FuriSu") += 1
					Else
						.Item("FuriSu") = 1
					End If
				End With


				With PaiderNewDataSet.PAIDHEAD.Rows(0)
					If Not IsDBNull(.Item("FuriKin")) Then
						.Item("FuriKin") -= FuriKin
					End If

					If Not IsDBNull(.Item("FuriSu")) Then
						.Item("FuriSu") -= 1
					End If
				End With
			Next
		End With

		Try
			' The head is stored before the detail rows. A failure here stops before any detail
			' row is written or deleted.
			HeadMax = HeadAdp.Update(TmpdDS.PAIDHEAD)
		Catch ex As Exception
			MsgBox(ex.Message)
			Exit Sub
		End Try

		'ヘッダーデータの更新
		Try
			' Only when both Updates are stored are the unapproved rows deleted from the source
			' batch and the batch reloaded; a failure leaves the source rows for the caller to reload.
			MeisaiMax = MeisaiAdp.Update(TmpdDS.PAIDMEISAI)
		Catch ex As Exception
			MsgBox(ex.Message)
			Exit Sub
		End Try
		'明細データの削除
		HeadMax = MeisaiAdp.DeleteSyoninQuery(nFuriKbn, nFuriBan, &H9)

		'手数料レコードの読み込み
		MaxMeisai = MeisaiAdp.FillBy(PaiderNewDataSet.PAIDMEISAI, nFuriKbn, nFuriBan)
		If MaxMeisai = 0 Then
			HeadMax = HeadAdp.DeleteQuery(nFuriKbn, nFuriBan)
		Else
			'取込データがある場合にのみ更新が必要
			'再表示し、各種情報を設定する
			Call HeadMeisaiKosin()
		End If
	End Sub

	''' <summary>
	''' The header call overwrites any existing file (append False). Every later write appends in
	''' the system default ANSI encoding. Rows with an amount of zero or less are skipped, so the
	''' written count can be below the head's FuriSu. The label shows both counts.
	''' </summary>
	Private Sub ZenginProc(ByVal sSndFileName As String)
		Dim idx As Integer
		Dim InsBuff As String
		Dim nCnt As Integer
		Dim nFuriKin As Long

		nFuriKin = 0
		nCnt = 0
		InsBuff = Nothing

		'データファイルへのレコードの書き込み
		'ヘッダレコード部の作成
		InsBuff = HeaderMake()
		My.Computer.FileSystem.WriteAllText(sSndFileName, InsBuff, False, System.Text.Encoding.Default)

		'データレコード部の作成
		For idx = 0 To PaiderNewDataSet.PAIDMEISAI.Rows.Count - 1
			'振込金額が無いものは作成しない
			If Val(PaiderNewDataSet.PAIDMEISAI.Rows(idx).Item("FuriKin").ToString) > 0 Then
				'通番情報１行をセット
				InsBuff = DataMake(idx)
				'作成データを書き込む
				My.Computer.FileSystem.WriteAllText(sSndFileName, InsBuff, True, System.Text.Encoding.Default)
				nFuriKin += Val(PaiderNewDataSet.PAIDMEISAI.Rows(idx).Item("FuriKin").ToString)
				nCnt += 1
			End If
			LblMes.Text = Format(Val(PaiderNewDataSet.PAIDHEAD.Rows(0).Item("FuriSu").ToString), " ####件中 ")
			LblMes.Text += Format(nCnt, "####件  ")
			LblMes.Text += Format(nFuriKin, "#,###,###,###円を出力しました。")
			' Lets the label repaint during a long loop, because the work runs on the UI thread.
			Application.DoEvents()
		Next

		' Trailer and end records are written only when something was written. Otherwise the file
		' holding just the header is deleted, and gPrintFlg is not set.
		If nFuriKin <> 0 And nCnt <> 0 Then
			'トレーラレコード部の作成
			InsBuff = TrailerMake(nFuriKin, nCnt)
			My.Computer.FileSystem.WriteAllText(sSndFileName, InsBuff, True, System.Text.Encoding.Default)

			'エンドレコード部の作成
			InsBuff = EndDataMake()
			'作成データを書き込む
			My.Computer.FileSystem.WriteAllText(sSndFileName, InsBuff, True, System.Text.Encoding.Default)
			gPrintFlg = True
		Else
			'出力したデータが無い場合　作成判定ファイルの削除
			File.Delete(sSndFileName)
			LblMes.Text = "出力したデータは有りませんでした。"
			Application.DoEvents()
		End If

	End Sub

	''' <summary>
	''' Builds the type 1 header. Before padding, the fields take 1+2+1+10+40+2+2+4+15+3+15+1+7 =
	''' 103 characters. The 17 or 23 spare spaces then give 120 when DataLeng is 1, or 126
	''' otherwise. Widths of the kana fields depend on PaidFixString.
	''' </summary>
	Private Function HeaderMake()
		Dim temp As String
		Dim Hrow As DataRow

		Dim Buf As String

		Hrow = PaiderNewDataSet.PAIDHEAD.Rows(0)

		temp = Nothing

		'データの作成
		'データ区分
		temp = "1"

		'種別
		Select Case Val(SbName.Tag.ToString)
			Case 1
				temp += "21"
			Case 2
				temp += "11"
			Case 3
				temp += "12"
		End Select
		'コード区分
		temp += "0"
		'依頼人コード
		Buf = Format(Val(PaiderToriDS.PAIDTORI.Rows(0).Item("FD_CpCode").ToString), "0000000000")
		temp += Buf

		'依頼人名 カナ
		Buf = PaiderNewDataSet.PAIDJISYA.Rows(0).Item("JKana").ToString
		Buf = PaidFixString(Buf, 40)
		temp += Buf

		' Only month and day of PayDay are written, as MMDD.
		Buf = Format(DatePart(DateInterval.Month, Hrow.Item("PayDay")), "00")
		temp += Buf
		Buf = Format(DatePart(DateInterval.Day, Hrow.Item("PayDay")), "00")
		temp += Buf

		'取引銀行コード
		Buf = Format(Val(Hrow.Item("TbkCode").ToString), "0000")
		temp += Buf
		'取引銀行名 カナ
		Buf = Hrow.Item("TbkKana").ToString
		Buf = PaidFixString(Buf, 15)
		temp += Buf

		'取引支店コード
		Buf = Format(Val(Hrow.Item("TbsCode").ToString), "000")
		temp += Buf
		'取引支店名 カナ
		Buf = Hrow.Item("TbsKana").ToString
		Buf = PaidFixString(Buf, 15)
		temp += Buf

		'取引預金種別
		Buf = Format(Val(Hrow.Item("TbyCode").ToString), "0")
		temp += Buf

		'取引口座番号
		Buf = Format(Val(Hrow.Item("TbKozaNo").ToString), "0000000")
		temp += Buf

		' The same DataLeng test appears in all four record builders, so every record in one file
		' has the same length.
		If PaiderNewDataSet.PAIDTORI.Rows(0).Item("DataLeng") = 1 Then
			'予備 17バイト
			Buf = Space(17)
		Else
			'予備 23バイト
			Buf = Space(23)
		End If
		temp += Buf

		'ＣＲＬＦある場合追加
		If PaiderNewDataSet.PAIDTORI.Rows(0).Item("CrLfUmu") = 1 Then
			temp += vbCr
			temp += vbLf
		End If

		HeaderMake = temp
	End Function

	''' <summary>
	''' Builds the type 2 record for one PAIDMEISAI row. The fields before padding sum to 111
	''' characters, and 9 or 15 spaces bring it to 120 or 126. The amount is zero-padded to 10
	''' digits.
	''' </summary>
	Private Function DataMake(ByVal iRow As Integer)
		Dim InsRow As DataRow
		Dim temp As String
		Dim buf As String


		'データの作成
		InsRow = PaiderNewDataSet.PAIDMEISAI.Rows(iRow)

		temp = Nothing
		'データ区分
		temp = "2"
		'振込先金融機関コード
		buf = Format(Val(InsRow.Item("BK_Code").ToString), "0000")
		temp += buf
		'振込先金融機関名 カナ
		buf = InsRow.Item("BK_Kana").ToString
		buf = PaidFixString(buf, 15)
		temp += buf

		'振込先支店番号
		buf = Format(Val(InsRow.Item("BL_Code").ToString), "000")
		temp += buf
		'振込先支店名 カナ
		buf = InsRow.Item("BL_Kana").ToString
		buf = PaidFixString(buf, 15)
		temp += buf
		'被振込人名義 漢字
		buf = Space(4)
		temp += buf
		'預金種別
		buf = Format(Val(InsRow.Item("Y_Code").ToString), "0")
		temp += buf

		'口座番号
		buf = Format(Val(InsRow.Item("KozaNo").ToString), "0000000")
		temp += buf

		'受取人名 カナ
		buf = InsRow.Item("KozaKana").ToString
		buf = PaidFixString(buf, 30)
		temp += buf

		'振込金額
		buf = Format(Val(InsRow.Item("FuriKin").ToString), "0000000000")
		temp += buf

		'新規コード（未利用）
		buf = Space(1)
		temp += buf
		'顧客コード１ （未利用）
		buf = Space(10)
		temp += buf
		'顧客コード２ （未利用）
		buf = Space(10)
		temp += buf

		If PaiderNewDataSet.PAIDTORI.Rows(0).Item("DataLeng") = 1 Then
			'予備
			buf = Space(9)
		Else
			'予備
			buf = Space(15)
		End If
		temp += buf

		'ＣＲＬＦある場合追加
		If PaiderNewDataSet.PAIDTORI.Rows(0).Item("CrLfUmu") = 1 Then
			temp += vbCr
			temp += vbLf
		End If

		'作成データを返す
		DataMake = temp
	End Function

	''' <summary>
	''' Receives the count and total that ZenginProc gathered from the rows it actually wrote, not
	''' the head's stored totals. The 19 characters of type, count and amount plus 101 or 107 spaces
	''' give 120 or 126.
	''' </summary>
	Private Function TrailerMake(ByVal nFuriKin As Long, ByVal nFuriKensu As Integer)
		Dim temp As String
		Dim buf As String

		Dim row As DataRow

		row = PaiderNewDataSet.PAIDHEAD.Rows(0)

		temp = Nothing
		'データ区分
		temp = "8"

		'総振込み件数
		buf = Format(nFuriKensu, "000000")
		temp += buf

		'総振込み金額
		buf = Format(nFuriKin, "000000000000")
		temp += buf

		If PaiderNewDataSet.PAIDTORI.Rows(0).Item("DataLeng") = 1 Then
			'予備
			buf = Space(101)
		Else
			'予備
			buf = Space(107)
		End If
		temp += buf

		'ＣＲＬＦある場合追加
		If PaiderNewDataSet.PAIDTORI.Rows(0).Item("CrLfUmu") = 1 Then
			temp += vbCr
			temp += vbLf
		End If


		'作成データを返す
		TrailerMake = temp
	End Function

	''' <summary>
	''' The end record is 1 + 119 or 125 characters. When EofUmu is 1, Chr(26) (Ctrl-Z) is added
	''' after any CR LF, so it is the last byte of the file.
	''' </summary>
	Private Function EndDataMake()
		Dim temp As String
		Dim buf As String

		temp = Nothing
		'データ区分
		temp = "9"

		If PaiderNewDataSet.PAIDTORI.Rows(0).Item("DataLeng") = 1 Then
			'予備
			buf = Space(119)
		Else
			'予備
			buf = Space(125)
		End If
		temp += buf

		'ＣＲＬＦある場合追加
		If PaiderNewDataSet.PAIDTORI.Rows(0).Item("CrLfUmu") = 1 Then
			temp += vbCr
			temp += vbLf
		End If

		'EOF有り
		If PaiderNewDataSet.PAIDTORI.Rows(0).Item("EofUmu") = 1 Then
			temp += Chr(26)
		End If

		EndDataMake = temp

	End Function

	Private Sub ButtonInit()
		Dim DtCode As Integer

		'データヘッダーテーブルの抽出
		With PaiderNewDataSet.PAIDHEAD
			' With no head row, the exception is swallowed and DtCode stays 0, which selects the
			' 持込 captions below.
			Try
				DtCode = Val(.Rows(0).Item("BtCode").ToString)
			Catch ex As Exception
				'データが無い場合には処理なし 種別０として処理
			End Try

			' In mode -1 only the header button is enabled here, and the grid and detail buttons
			' keep their LoadInit state.
			If nMode = -1 Then
				ButtonHead.Enabled = True
			Else
				ButtonHead.Enabled = False
				'ここで一覧部の抽出を行う
				FpSpread1.Enabled = True
				With PaiderNewDataSet.PAIDMEISAI
					If .Rows.Count = 0 Then
						'取消表示までならば
						'Ver5.0.0-3
						ButtonRyuyo.Enabled = True
						ButtonPrint.Enabled = False
					Else
						'Ver5.0.0-3
						ButtonRyuyo.Enabled = False

						' The update button is enabled only for FuriKbn 1, and only when detail
						' rows exist.
						If nFuriKbn = 1 Then
							ButtonKosin.Enabled = True
						Else
							ButtonKosin.Enabled = False
						End If
						ButtonPrint.Enabled = True

					End If
				End With
			End If

			Select Case DtCode
				Case 1
					ButtonFaxSend.Text = "送信"
					ButtonSaiso.Text = "再送"
				Case Else
					ButtonFaxSend.Text = "持込"
					ButtonSaiso.Text = "再持込"
			End Select


		End With
	End Sub

	''' <summary>
	''' Sets every action button except Menu to disabled, along with the grid. ButtonInit and
	''' ButtonStateInf then enable what applies.
	''' </summary>
	Private Sub LoadInit()
		'ボタン初期状態
		ButtonRyuyo.Enabled = False
		ButtonFaxSend.Enabled = False
		ButtonSaiso.Enabled = False
		ButtonSyonin.Enabled = False
		ButtonSKosin.Enabled = False
		ButtonKosin.Enabled = False
		ButtonPrint.Enabled = False
		ButtonMenu.Enabled = True
		ButtonHead.Enabled = False
		FpSpread1.Enabled = False
	End Sub

	''' <summary>
	''' Uses strStateKei entries 0, 1 and 2, the same three that StatusArrayClear resets. Counts
	''' must be tallied before this is called.
	''' </summary>
	Private Sub ButtonStateInf()
		'送信中が無いか
		If strStateKei(0).nKei = 0 Then
			'送信ボタン不可
			ButtonFaxSend.Enabled = False
		Else
			'送信ボタン可能
			ButtonFaxSend.Enabled = True
		End If

		If strStateKei(1).nKei = 0 Then
			'承認ボタン不可
			ButtonSyonin.Enabled = False
		Else
			ButtonSyonin.Enabled = True
		End If

		'同種別が有るか？
		If strStateKei(2).nKei = 0 Then
			'手数料作成ボタン不可
			ButtonSKosin.Enabled = False
		Else
			'手数料作成ボタン可能
			If nFuriKbn <> 2 Then
				ButtonSKosin.Enabled = True
			Else
				ButtonSKosin.Enabled = False
			End If
		End If

		If nSaiso_Flg = True Or nTorikesi_Flg = True Then
			ButtonSaiso.Enabled = True
		Else
			ButtonSaiso.Enabled = False
		End If

		'依頼日　、支払日の使用可能性を設定
		If strStateKei(1).nKei = 0 And strStateKei(2).nKei = 0 Then
			Me.IraiDay.Enabled = True
		Else
			If strStateKei(2).nKei = 0 Then
				Me.IraiDay.Enabled = True
			Else
				Me.IraiDay.Enabled = False
			End If
		End If

		If strStateKei(1).nKei = 0 And strStateKei(2).nKei = 0 Then
			Me.PayDay.Enabled = True
		Else
			Me.PayDay.Enabled = False
		End If

		'摘要の使用可能性を設定
		If strStateKei(1).nKei = 0 And strStateKei(2).nKei = 0 Then
			Me.Tekiyo.Enabled = True
		Else
			If strStateKei(2).nKei = 0 Then
				Me.Tekiyo.Enabled = True
			Else
				Me.Tekiyo.Enabled = False
			End If
		End If
	End Sub

	Private Sub HeaderEnabledSet()

		' Mode -1 opens the header fields for entry and clears TbCode. Any other mode locks them
		' and moves focus to the grid.
		If nMode = -1 Then
			GcNumBan.Enabled = True
			TbCode.Enabled = True
			SbName.Enabled = True
			BtName.Enabled = True
			ToName.Enabled = True

			TbCode.Text = Nothing
			TbCode.Focus()
		Else
			GcNumBan.Enabled = False
			TbCode.Enabled = False

			BtName.Enabled = False
			SbName.Enabled = False
			ToName.Enabled = False

			FpSpread1.Focus()
		End If
	End Sub

	Private Sub StatusArrayClear()
		Dim Cnt1 As Integer

		'状態数の計数 初期化
		For Cnt1 = 0 To 2
			strStateKei(Cnt1).nSihaKin = 0
			strStateKei(Cnt1).nKjFurKin = 0
			strStateKei(Cnt1).nFuriKin = 0
			strStateKei(Cnt1).nSihFurKin = 0
			strStateKei(Cnt1).nKei = 0
		Next
	End Sub
	''' <summary>
	''' The code passed as ToCode is read from BtCode, not from the head's ToCode column. The nVal
	''' argument is not used.
	''' </summary>
	Private Function CellStateInfSet(ByVal iRow As Integer, ByVal nVal As Integer)
		Dim ToCode, SbCode As Integer
		Dim State As String

		State = Nothing

		'データヘッダーテーブルの抽出
		With PaiderNewDataSet.PAIDHEAD
			ToCode = Val(.Rows(0).Item("BtCode").ToString)
		End With

		'種別コード
		SbCode = Val(FpSpread1_Sheet2.GetValue(iRow, ENUM_MEISAI2.S_STATE))

		State = S_StatusInfGet(ToCode, SbCode)
		CellStateInfSet = State
	End Function

	Private Sub FuriComboCreate()
		Dim ToCode, SbCode As Integer
		Dim ComboB As New FarPoint.Win.Spread.CellType.ComboBoxCellType
		Dim SiaiArray As New ArrayList

		'データヘッダーテーブルの抽出
		With PaiderNewDataSet.PAIDHEAD
			ToCode = Val(.Rows(0).Item("ToCode").ToString)
			SbCode = Val(.Rows(0).Item("SbCode").ToString)
		End With

		SiaiArray.Clear()

		' SbCode 1 uses the plain list. Any other SbCode builds the list from TrkCombiMake. The
		' combo is made read-only only under ToCode 1. For a ToCode other than 1 or 2, the fresh
		' empty combo type from the declaration is applied.
		Select Case ToCode
			Case 1	'振込み
				Select Case SbCode
					Case 1	'本体
						ComboB = FuriList_Make(PaiderNewDataSet)
					Case Else	'消費税
						SiaiArray = PaidSihaReadForm.TrkCombiMake()
						ComboB = FuriList_MakeNew(PaiderNewDataSet, 2, SiaiArray)
						ComboB.Editable = False
				End Select
			Case 2	'送金
				Select Case SbCode
					Case 1	'本体
						ComboB = FuriList_Make(PaiderNewDataSet)
					Case Else	'消費税
						SiaiArray = PaidSihaReadForm.TrkCombiMake()
						ComboB = FuriList_MakeNew(PaiderNewDataSet, 2, SiaiArray)
				End Select
		End Select

		ComboB.MaxLength = 64


		FpSpread1_Sheet1.Columns(ENUM_MEISAI.KOZANAME).CellType = ComboB

	End Sub

	'Ver0.0.3.6 追加
	'未送信未持込の状況の場合
	Private Function SndMiMotikomiProc(ByVal iRow As Integer, ByVal nDate As Date)
		Dim Drow As DataRow
		Dim TuBan As Integer

		'通番の取得（考察中)
		Drow = GetWorkRowYosi(nDate, TuBan)

		'履歴から情報取得
		If TuBan = 0 Then
			'履歴テーブルから検索
			Drow = GetRirekiRow(nDate, TuBan)
		End If

		If IsDBNull(Drow.Item("TuBan")) Then
			SndMiMotikomiProc = True
			Exit Function
		End If

		''履歴に有れば　通番内の通番で実施
		SendMeisaiCreate(iRow, TuBan, Drow, True)

		SndMiMotikomiProc = False
	End Function


	''' <summary>
	''' Returns the last PAIDSENDHEAD row and sets nTuGyo to the next line under it. If the last
	''' head has SndBan 5, SndKaisu 1 and TuBan 3, and the last detail row has the same three with
	''' TuGyo 4, the result is 5. A different last detail row, or none, gives 1. No head rows give
	''' Nothing and 0.
	''' </summary>
	Private Function GetWorkRowYosi(ByVal nDate As Date, ByRef nTuGyo As Integer)
		Dim Row, ReturnRow As DataRow
		Dim Max As Integer

		ReturnRow = Nothing
		nTuGyo = 0

		Max = gPaiderDS.PAIDSENDHEAD.Rows.Count
		If Max = 0 Then
			Exit Function
		End If

		'最終レコード参照
		ReturnRow = gPaiderDS.PAIDSENDHEAD.Rows(Max - 1)

		Max = gPaiderDS.PAIDSENDMEISAI.Rows.Count
		If Max = 0 Then
			nTuGyo = 1
			GetWorkRowYosi = ReturnRow
			Exit Function
		End If

		Row = gPaiderDS.PAIDSENDMEISAI.Rows(Max - 1)

		If ReturnRow.Item("SndBan") = Row.Item("SndBan") And _
			ReturnRow.Item("SndKaisu") = Row.Item("SndKaisu") And _
			ReturnRow.Item("TuBan") = Row.Item("TuBan") Then

			'通番行が有る　行を増やす
			nTuGyo = Val(Row.Item("TuGyo").ToString)
			nTuGyo = nTuGyo + 1
		Else
			'通番行が無い　１行作成
			nTuGyo = 1
		End If

		GetWorkRowYosi = ReturnRow
	End Function

	''' <summary>
	''' Resets the per-send lists and the three running totals before another send loop starts.
	''' </summary>
	Private Sub SndLoopClear()
		Call arSndHead.Clear()
		Call arSndMeisai.Clear()

		nGPKei = 0
		nGKei = 0
		nGKin = 0
	End Sub

	Private Sub FdSendProc()
		Dim sDialog As New SaveFileDialog
		Dim dlgResult As DialogResult
		Dim sFileName As String
		Dim drTori As DataRow

		'FD格納パスの設定
		drTori = PaiderNewDataSet.PAIDTORI.Rows(0)
		If drTori.Item("FD_FolderName").ToString <> Nothing Then
			sFileName = drTori.Item("FD_FolderName").ToString
			' A separator is inserted only when the folder text has no backslash at all; a folder
			' containing one is joined to the file name as it is.
			If sFileName.IndexOf("\") < 0 Then
				sFileName += Path.DirectorySeparatorChar + drTori.Item("FD_FileName").ToString
			Else
				sFileName += drTori.Item("FD_FileName").ToString
			End If
		Else
			sFileName = Nothing
		End If

		' An unusable default path only leaves the dialog without a suggested name instead of
		' stopping the export.
		Try
			sDialog.FileName = sFileName
		Catch ex As Exception
			sDialog.FileName = Nothing
		End Try

		drTori = Nothing
		'ファイル選択
		dlgResult = sDialog.ShowDialog()
		If dlgResult = System.Windows.Forms.DialogResult.OK Then
			'書き込みファイル名の取得
			sFileName = System.IO.Path.GetFullPath(sDialog.FileName)

			'データファイルへのレコードの書き込み
			Application.DoEvents()
			Call ZenginProc(sFileName)
		End If


	End Sub

	'通番最大数チェック処理
	Private Function MaxSendCheck(ByVal nTuBan As Integer, ByVal nTp As Integer)
		Dim nMax As Integer

		If BtName.Tag = 1 Then
			Dim Drow As DataRow
			'取引基本情報格納テーブル生成
			Drow = PaiderToriDS.PAIDTORI.Rows(0)

			nMax = Val(Drow.Item("FX_TubanMax").ToString)
			Drow = Nothing
		Else
			nMax = 9999
		End If


		If nTp = 0 Then
			If nTuBan > nMax Then
				LblMes.Text = "通番が一日当たり最大通番件数を超えています。今回送信出来なかったデータは後日送信して下さい。"
				Return True
			Else
				Return False
			End If
		Else
			If nTuBan >= nMax Then
				LblMes.Text = "通番が一日当たり最大通番件数を超えています。今回送信出来なかったデータは後日送信して下さい。"
				Return True
			Else
				Return False
			End If
		End If
	End Function


	'送信時の総件数の取得
	Private Function MeiSosuGet()
		Dim yAdapter As New BankPaider.PaiderNewDataSetTableAdapters.PAIDYOSIHEADTableAdapter
		Dim i As Object

		i = yAdapter.GetMeiSosuQuery(SbName.Tag, ToName.Tag, BtName.Tag, Val(TbCode.Text))

		Return i
	End Function


End Class
