' Loads a saved ledger search pattern into the form's controls and turns the current control state
' into the two request objects the form passes on. SetData looks up the pattern row for the
' current JimushoID, Komonsaki NaibuID and the serial chosen in cboSearchPatternName. It then
' fills the account, bumon, kessan, colour and (when MotoChoKinoKbn is 1) the detailed narrowing
' controls. SetAppointZandakaData and SetMotochoData read those same controls back, so the values
' SetData leaves in uclKamokuHojoCode, uclBumonCode and the option buttons decide what both
' requests contain. All three rely on the shared data holders (MotoChoSearchPatternData,
' BasicInfoData, KomonsakiInfoData, myDataHolder) being loaded first.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwMotochoHyojiShiji
	Inherits Fw.UI.frmZaiFwFormBase

#Region "仕訳入力データモジュール"

#End Region

#Region "プロパティ"

#End Region

#Region "前処理:SetData"

	''' <summary>
	'''  選択した行のデータをセットする
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetData()

		' Row of the saved pattern whose values are copied into the controls; it stays Nothing
		' when the selected serial has no stored pattern.
		Dim searchPatternRow As ZaiMotoChoSearchPatternData.M_ZaiMotoChoSearchPatternRow	'検索パターンデータ行
		Dim kazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow	'課税区分データ行
		' Loop index used only when matching the Tokurei combo item further down.
		Dim iCnt As Integer
		Dim colShijiKbnData As ZaiFwColorSearchShijiData

		'検索行
		searchPatternRow = MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern.FindByJimushoIDNaibuIDSerialNumber(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NullReplace.NInt(cboSearchPatternName.SelectedItem.Value))
		'行がない場合、元帳情報のないシリアルナンバー使用とし、処理を終了する
		If searchPatternRow Is Nothing Then
			' Leaving here skips every assignment below, so all controls keep whatever values they
			' already had.
			Exit Sub
		End If

		'勘定科目コード情報をセット
		uclKamokuHojoCode.SetKamokuNaibuIDDBValue(searchPatternRow.KamokuNaibuID)
		'NULLが帰ってこない場合既に補助セットがある為スルー
		If searchPatternRow.HojoNaibuID = 0 AndAlso uclKamokuHojoCode.IsHojoNullSearch = False Then
			' A stored HojoNaibuID of 0 means no hojo was saved; it becomes -1 only when the
			' control reports IsHojoNullSearch as False, otherwise the 0 is passed through
			' unchanged.
			uclKamokuHojoCode.SetHojoNaibuIDDBValue(-1)
		Else
			uclKamokuHojoCode.SetHojoNaibuIDDBValue(searchPatternRow.HojoNaibuID)
		End If

		' KamokuCode -1 is treated as no account selected; only a real account gets name, kazei
		' label and bumon handling.
		If uclKamokuHojoCode.KamokuCode <> -1 Then

			'課税区分の設定
			Dim HojoKamokuData As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
			Dim KamokuKanjoData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

			' Row for the account now selected in the control, read back after the NaibuID was set
			' above.
			KamokuKanjoData = CType(uclKamokuHojoCode.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

			' An empty hojo code means the names and kazei kubun come from the account row alone.
			If uclKamokuHojoCode.HojoCode.Equals(String.Empty) Then
				'科目コードのみの場合
				lblKamokuHyojiName.Text = KamokuKanjoData.HyojiName
				kazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KamokuKanjoData.KazeiKbn)
			ElseIf uclKamokuHojoCode.KamokuCode <> -1 AndAlso Not uclKamokuHojoCode.HojoCode.Equals(String.Empty) Then
				'科目・補助コード両方がある場合
				HojoKamokuData = CType(uclKamokuHojoCode.GetSelectHojoRow, ZaiHojoKamokuData.M_ZaiHojoKamokuRow)

				lblKamokuHyojiName.Text = HojoKamokuData.HyojiName
				' The account's KazeiKbn is used unless it equals 99 and the hojo row has its own
				' KazeiKbn, in which case the hojo value wins; for example account 99 with hojo 10
				' looks up 10, while account 20 looks up 20 regardless of the hojo.
				If KamokuKanjoData.KazeiKbn <> 99 OrElse HojoKamokuData.IsKazeiKbnNull Then
					kazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KamokuKanjoData.KazeiKbn)
				Else
					kazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, HojoKamokuData.KazeiKbn)
				End If
			End If

			' No matching kazei kubun row, or no lookup made on either branch above, clears the
			' label.
			If kazeiKbnRow Is Nothing Then
				lblKazeiKbnHyojiName.Text = String.Empty
			Else
				' Reads the first KomonsakiInfo row, so that table must hold at least one row; the
				' flag picks HyojiName1 or HyojiName3 for the label.
				If Not KomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then		'0105 Add
					'【0000258】資酒法対応として 課税区分の「内容表示名」が『地方消費税』の物は、「内容表示名3」を表示
					lblKazeiKbnHyojiName.Text = kazeiKbnRow.HyojiName1
				Else
					lblKazeiKbnHyojiName.Text = kazeiKbnRow.HyojiName3
				End If

			End If

			' Bumon input opens only when both the account's BumonShiyoKbn and the basic-info
			' BumonKanriShiyoKbn are on; either being off disables both bumon controls and clears
			' the value to DBNull.
			If KamokuKanjoData.BumonShiyoKbn Then
				If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then
					uclBumon.Enabled = True
					uclBumonCode.Enabled = True
					uclBumonCode.SetNaibuIDDBValue(searchPatternRow.BumonNaibuID)
				Else
					uclBumon.Enabled = False
					uclBumonCode.Enabled = False
					uclBumonCode.DBValue = DBNull.Value
				End If
			Else
				uclBumon.Enabled = False
				uclBumonCode.Enabled = False
				uclBumonCode.DBValue = DBNull.Value
			End If

		ElseIf uclKamokuHojoCode.KamokuCode = -1 Then

			' With no account chosen the bumon controls are disabled and cleared the same way as
			' when bumon use is off.
			uclBumon.Enabled = False
			uclBumonCode.Enabled = False
			uclBumonCode.DBValue = DBNull.Value

		End If

		'決算仕訳を設定
		If searchPatternRow.KessanShiwakeKbn.Equals(CStr(0)) Then
			optKessanShiwakeKbn0.Checked = True
		ElseIf searchPatternRow.KessanShiwakeKbn.Equals(CStr(1)) Then
			optKessanShiwakeKbn1.Checked = True
		End If

		' Receives the matches for the import-shiwake lookup further down.
		Dim items As GrapeCity.Win.Input.MatchedComboItemCollection

		'色指示を設定
		colShijiKbnData = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData
		' Colour settings are written into the holder's ColorSearchShijiData before SetColorShiji
		' runs; null kazei from/to values are stored as -1.
		With colShijiKbnData
			.ColorInputKbn = searchPatternRow.MotoChoInputKbn
			.ColorZeiritsuKbn = searchPatternRow.MotoChoZeiritsuKbn
			If searchPatternRow.IsMotoChoKazeiKbnFromNull Then
				.ColorKazeiKbnFrom = -1
			Else
				.ColorKazeiKbnFrom = searchPatternRow.MotoChoKazeiKbnFrom
			End If
			If searchPatternRow.IsMotoChoKazeiKbnToNull Then
				.ColorKazeiKbnTo = -1
			Else
				.ColorKazeiKbnTo = searchPatternRow.MotoChoKazeiKbnTo
			End If
			.ColorSeikyuKbn = searchPatternRow.MotoChoSeikyuKbn
			.BackColorRed = searchPatternRow.MotoChoBackColorRed
			.BackColorGreen = searchPatternRow.MotoChoBackColorGreen
			.BackColorBlue = searchPatternRow.MotoChoBackColorBlue
			'軽減税色指示追加
			.KeigenZeiColorDisplayKbn = searchPatternRow.MotoChoKeigenZeiColorDisplayKbn
			.KeigenZeiBackColorRed = searchPatternRow.MotoChoKeigenZeiBackColorRed
			.KeigenZeiBackColorGreen = searchPatternRow.MotoChoKeigenZeiBackColorGreen
			.KeigenZeiBackColorBlue = searchPatternRow.MotoChoKeigenZeiBackColorBlue
		End With

		' 追加 12/04
		' 【要望】 色指示指定イベントを新規追加する。
		SetColorShiji()

		'元帳機能を設定
		'元帳機能が「0：指定なし」の場合
		If searchPatternRow.MotoChoKinoKbn.Equals(CStr(0)) Then
			' Kinbo kubun 0 only checks the option; the detailed narrowing controls below are left
			' as they were.
			optMotoChoKinoKbn0.Checked = True

			'元帳機能が「1：削減項目」の場合
		ElseIf searchPatternRow.MotoChoKinoKbn.Equals(CStr(1)) Then
			' Kubun 1 enables the search group and loads every narrowing field stored in the
			' pattern.
			gpbSearch.Enabled = True

			'元帳開始月
			txtFromSearchMonth.DBValue = searchPatternRow.NSearchMonthFrom
			'元帳開始日
			txtFromSearchDay.DBValue = searchPatternRow.NSearchDayFrom
			'元帳終了月
			txtToSearchMonth.DBValue = searchPatternRow.NSearchMonthTo
			'元帳終了日
			txtToSearchDay.DBValue = searchPatternRow.NSearchDayTo
			'元帳開始伝票
			txtFromSearchDenpyoNumber.DBValue = searchPatternRow.NSearchDenpyoNumberFrom
			'元帳終了伝票
			txtToSearchDenpyoNumber.DBValue = searchPatternRow.NSearchDenpyoNumberTo

			'開始科目ＩＤ(勘定科目ＩＤ)
			uclFromSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(searchPatternRow.SearchKamokuNaibuIDFrom)
			'開始補助ＩＤ
			uclFromSearchKamokuHojoCode.SetHojoNaibuIDDBValue(searchPatternRow.NSearchHojoNaibuIDFrom)

			'開始の科目コード有かつ開始の補助コードがなしならば終了科目無
			If uclFromSearchKamokuHojoCode.GetKamokuNaibuID() <> -1 AndAlso uclFromSearchKamokuHojoCode.GetHojoNaibuID() = 0 Then
				' A start account with no start hojo (ID 0) disables the end range and resets its
				' account and hojo to -1.
				uclToSearchKamokuHojoCode.Enabled = False
				uclToSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(-1)
				uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(-1)
			Else
				uclToSearchKamokuHojoCode.Enabled = True
				'終了科目ＩＤ(勘定科目ＩＤ)
				uclToSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(searchPatternRow.SearchKamokuNaibuIDTo)
				'終了補助ＩＤ
				uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(searchPatternRow.SearchHojoNaibuIDTo)
			End If

			'貸借区分
			If searchPatternRow.SearchKariKashiKbn.Equals(CStr(0)) Then
				'貸借区分に「0:すべて」を設定
				optSearchKariKashiKbn0.Checked = True
			ElseIf searchPatternRow.SearchKariKashiKbn.Equals(CStr(1)) Then
				'貸借区分に「1:借方」を設定
				optSearchKariKashiKbn1.Checked = True
			ElseIf searchPatternRow.SearchKariKashiKbn.Equals(CStr(2)) Then
				'貸借区分に「2:貸方」を設定
				optSearchKariKashiKbn2.Checked = True
			End If

			'部門管理使用区分=trueの場合
			If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
				'部門ID(開始)を設定
				uclFromSearchBumonCode.SetNaibuIDDBValue(searchPatternRow.NSearchBumonNaibuIDFrom)

				'開始部門が選択されている場合,終了部門を入力可能
				If uclFromSearchBumonCode.GetBumonNaibuID() = 0 Then
					' A start bumon ID of 0 disables the end bumon and resets it to -1; any other
					' start bumon loads the stored end bumon.
					uclToSearchBumonCode.Enabled = False
					uclToSearchBumonCode.SetNaibuIDDBValue(-1)
				Else
					uclToSearchBumonCode.Enabled = True
					'部門ID(終了)を設定
					uclToSearchBumonCode.SetNaibuIDDBValue(searchPatternRow.SearchBumonNaibuIDTo)
				End If
			End If
			'金額(開始)を設定
			txtFromSearchKingaku.DBValue = searchPatternRow.NSearchKingakuFrom
			'金額(終了)を設定
			txtToSearchKingaku.DBValue = searchPatternRow.NSearchKingakuTo
			'摘要を設定
			txtSearchTekiyo.Text = searchPatternRow.SearchTekiyo

			'インボイス対応　小規模特例が選択されている時だけ
			If KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") = False OrElse BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
				'入力区分を設定
				If searchPatternRow.IsSearchInputKbnNull Then
					' The input kubun, zeiritsu, kazei range, seikyu, zeikomi and tokurei fields
					' load only when KomonsakiInfo KazeiKbn is not "0" or MenzeiShohizeiCalcKbn is
					' on; otherwise those controls keep their earlier values.
					optSearchInputKbnNull.Checked = True
				ElseIf searchPatternRow.SearchInputKbn.Equals(CStr(0)) Then
					optSearchInputKbn0.Checked = True
				ElseIf searchPatternRow.SearchInputKbn.Equals(CStr(1)) Then
					optSearchInputKbn1.Checked = True
				ElseIf searchPatternRow.SearchInputKbn.Equals(CStr(2)) Then
					optSearchInputKbn2.Checked = True
				End If
				'税率区分を設定
				If searchPatternRow.IsSearchZeiritsuKbnNull Then
					uclSearchZeiritsuKbn.DBValue = DBNull.Value
				Else
					ZaiFwUIUtil.UpdateZeiritsuComboSelect(uclSearchZeiritsuKbn, searchPatternRow.SearchZeiritsuKbn)
				End If
				'課税区分開始を設定
				uclFromSearchKazeiKbn.DBValue = searchPatternRow.NSearchKazeiKbnFrom
				'課税区分終了を設定
				uclToSearchKazeiKbn.DBValue = searchPatternRow.NSearchKazeiKbnTo

				'請求区分を設定
				cmbSeikyuKbn.TargetDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.IND)
				' TargetDate is set before the lookup so the seikyu combo searches the items valid
				' for that date.
				cmbSeikyuKbn.SelectedIndex = cmbSeikyuKbn.FindObject(searchPatternRow.SearchSeikyuKbn, -1, TargetMember.ValueMember)

				'前受款、前払金、返金、残金精算利用 ADD START
				'元帳機能の検索)税込三万区分
				Select Case searchPatternRow.SearchZeikomiSanmanKbn
					' Stored values map in reverse order to the option buttons: 1 selects
					' optSearchZeikomiKbn4, 2 selects 3, 3 selects 2, 4 selects 1, and any other
					' value selects 0.
					Case 1
						optSearchZeikomiKbn4.Checked = True
					Case 2
						optSearchZeikomiKbn3.Checked = True
					Case 3
						optSearchZeikomiKbn2.Checked = True
					Case 4
						optSearchZeikomiKbn1.Checked = True
					Case Else
						optSearchZeikomiKbn0.Checked = True
				End Select

				' An empty TokureiName, or a disabled combo, always falls back to the first item.
				If searchPatternRow.TokureiName = String.Empty OrElse cmbTokurei.Enabled = False Then
					'特例が何も設定されていない場合
					cmbTokurei.SelectedIndex = 0
				Else
					Select Case searchPatternRow.TokureiName
						'特例が半角スペース、記号(*)の場合
						Case Space(1), "*"
							' A single space or "*" is looked up with FindString rather than a
							' substring scan.
							cmbTokurei.SelectedIndex = cmbTokurei.FindString(searchPatternRow.TokureiName, -1, CType(0, TargetMember))
						Case Else
							' Other names pick the first item whose text contains TokureiName; for
							' example "A" selects the first item with "A" anywhere in its text,
							' and with no match the index stays at 0.
							cmbTokurei.SelectedIndex = 0
							For iCnt = 0 To cmbTokurei.Items.Count - 1	'Ver2.2
								If cmbTokurei.Items(iCnt).ToString.LastIndexOf(searchPatternRow.TokureiName) <> -1 Then
									cmbTokurei.SelectedIndex = iCnt
									Exit For
								End If
							Next
					End Select

				End If
				'前受款、前払金、返金、残金精算利用 ADD END

			End If

			'3月21日 検索パターンに確認マーク追加
			'確認マーク
			If searchPatternRow.IsSearchKakuninMarkNaibuIDNull Then
				uclSearchKakuninMarkName.DBValue = DBNull.Value
			Else
				uclSearchKakuninMarkName.SetKakuninMarkNaibuID(searchPatternRow.SearchKakuninMarkNaibuID)
			End If

			'付箋を設定
			If searchPatternRow.IsSearchFusenColorKbnNull Then
				uclNarrowFusen.ColorType = ZaiFwConst.ClipNoteColorType.SEARCH
			Else
				' The stored kubun goes through CInt and is then cast to the ClipNoteColorType
				' enum; a null kubun uses the SEARCH colour.
				uclNarrowFusen.ColorType = CType(CInt(searchPatternRow.SearchFusenColorKbn), ZaiFwConst.ClipNoteColorType)
			End If
			'付箋を設定
			uclNarrowFusen.InputText = searchPatternRow.SearchFusenText

			'内部取引区分を設定
			If searchPatternRow.SearchNaibuTorihikiKbn.Equals(CStr(0)) Then
				optSearchNaibuTorihikiKbn0.Checked = True
			ElseIf searchPatternRow.SearchNaibuTorihikiKbn.Equals(CStr(1)) Then
				optSearchNaibuTorihikiKbn1.Checked = True
			ElseIf searchPatternRow.SearchNaibuTorihikiKbn.Equals(CStr(2)) Then
				optSearchNaibuTorihikiKbn2.Checked = True
			End If

			'ADD START
			items = cboImportShiwake.FindObject(searchPatternRow.ImportShiwake, TargetMember.ValueMember)

			' The import-shiwake item is selected only on exactly one match; zero or several
			' matches leave the combo unchanged.
			If items IsNot Nothing AndAlso items.Count = 1 Then
				cboImportShiwake.SelectedItem = items(0)
			End If
			'ADD END

			'開始残高を設定
			'INSERT START 2015/03/17
			txtSearchKaishiZandaka.Value = searchPatternRow.SearchKaishiZandaka

			'INSERT END 2015/03/17

			'元帳機能が既に「1:削減項目」の場合
			'色指示情報から処理を行う

			optMotoChoKinoKbn1.Checked = False
			' Clearing the option first makes the True assignment a real change, so the radio
			' button's CheckedChanged handling runs even if kubun 1 was already checked.
			optMotoChoKinoKbn1.Checked = True
		End If

	End Sub

#End Region

#Region "一般スレッド処理:SetRegistData(プロパティ)"

	''' <summary>
	''' Fills appointZandakaData from the account, hojo, bumon and month controls, choosing
	''' ProcessKbn by how specific the selection is.
	''' </summary>
	Private Sub SetAppointZandakaData(ByVal appointZandakaData As ZaiFw2AppointZandakaData)
		Dim bumonaNaibuID As Integer
		Dim kamokuNaibuID As Integer
		Dim HojoNaibuID As Integer
		Dim ProcessKbn As Integer

		' 科目名　補助科目名　部門名をセット
		kamokuNaibuID = uclKamokuHojoCode.GetKamokuNaibuID()
		HojoNaibuID = uclKamokuHojoCode.GetHojoNaibuID()

		' A hojo code that is blank after removing spaces forces HojoNaibuID to -1, whatever
		' GetHojoNaibuID returned.
		If String.Empty.Equals(Strings.RemoveSpace(uclKamokuHojoCode.HojoCode)) Then
			' 補助科目コードなし
			HojoNaibuID = -1
		End If
		bumonaNaibuID = uclBumonCode.GetBumonNaibuID()

		' ProcessKbn is 2 whenever a bumon is set, 1 for a hojo without bumon, and 0 for the
		' account alone; for example bumon -1 and hojo 5 gives 1.
		If bumonaNaibuID <> -1 Then
			'部門内部IDがある場合
			ProcessKbn = 2
		ElseIf bumonaNaibuID = -1 AndAlso HojoNaibuID <> -1 Then
			'部門内部IDがなく、かつ、科目名かつ補助科目内部IDがある場合
			ProcessKbn = 1
		Else
			ProcessKbn = 0
		End If

		appointZandakaData.ProcessKbn = ProcessKbn
		' One is subtracted from the start month's count, so a GetTsukisu of 3 is stored as 2.
		appointZandakaData.Tsukisu = uclFromMonth.GetTsukisu - 1
		appointZandakaData.KiKbn = CInt(myDataHolder.KiKbn)
		appointZandakaData.KanjyoNaibuID = kamokuNaibuID
		appointZandakaData.HojoNaibuID = HojoNaibuID
		appointZandakaData.BumonNaibuID = bumonaNaibuID
		appointZandakaData.BalanceAppoint = True

	End Sub

	''' <summary>
	''' Copies the form into motochoData as a single-account range: From and To share the same
	''' account, hojo and bumon, and all other filters are cleared.
	''' </summary>
	Private Sub SetMotochoData(ByVal motochoData As ZaiGtMotochoData)

		'入力しているデータを更新情報として保存
		motochoData.KiKbn = CInt(myDataHolder.KiKbn)        '期区分
		'月 開始
		motochoData.TsukiFrom = CInt(uclFromMonth.Value)
		'月 終了
		motochoData.TsukiTo = CInt(uclToMonth.Value)
		'決算仕訳区分
		If optKessanShiwakeKbn0.Checked Then
			'すべて
			motochoData.KessanShiwakeKbn = 0
		ElseIf optKessanShiwakeKbn1.Checked Then
			'決算仕訳
			motochoData.KessanShiwakeKbn = 1
		End If

		'出力科目区分
		motochoData.OutPutKamoku = 1
		'科目
		motochoData.JiKamokuCodeFrom = uclKamokuHojoCode.KamokuCode
		'補助科目
		motochoData.JiHojoCodeFrom = Strings.RemoveSpace(uclKamokuHojoCode.HojoCode)
		'ページ
		motochoData.JiPageFrom = 0
		'科目
		motochoData.JiKamokuCodeTo = uclKamokuHojoCode.KamokuCode
		'補助科目
		motochoData.JiHojoCodeTo = Strings.RemoveSpace(uclKamokuHojoCode.HojoCode)
		'ページ
		motochoData.JiPageTo = 0
		'部門
		motochoData.JiBumonCodeFrom = uclBumonCode.Text
		' Start and end bumon use the same control text, so the range covers one bumon, or blank
		' on both ends when none is entered.
		motochoData.JiBumonCodeTo = uclBumonCode.Text

		'その他
		'指定科目
		motochoData.JiShiteiKamoku1 = 0
		'補助科目
		motochoData.JiShiteiHojo1 = String.Empty
		'指定科目
		motochoData.JiShiteiKamoku2 = 0
		'補助科目
		motochoData.JiShiteiHojo2 = String.Empty
		'指定科目
		motochoData.JiShiteiKamoku3 = 0
		'補助科目
		motochoData.JiShiteiHojo3 = String.Empty
		'指定科目
		motochoData.JiShiteiKamoku4 = 0
		'補助科目
		motochoData.JiShiteiHojo4 = String.Empty
		'指定科目
		motochoData.JiShiteiKamoku5 = 0
		'補助科目
		motochoData.JiShiteiHojo5 = String.Empty
		'指定科目
		motochoData.JiShiteiKamoku6 = 0
		'補助科目
		motochoData.JiShiteiHojo6 = String.Empty
		'指定科目
		motochoData.JiShiteiKamoku7 = 0
		'補助科目
		motochoData.JiShiteiHojo7 = String.Empty
		'指定科目
		motochoData.JiShiteiKamoku8 = 0
		'補助科目
		motochoData.JiShiteiHojo8 = String.Empty
		'指定科目
		motochoData.JiShiteiKamoku9 = 0
		'補助科目
		motochoData.JiShiteiHojo9 = String.Empty
		'指定科目
		motochoData.JiShiteiKamoku10 = 0
		'補助科目
		motochoData.JiShiteiHojo10 = String.Empty
		'入力区分
		motochoData.ColorInputKbn = String.Empty
		'税率区分
		motochoData.ColorZeiritsuKbn = String.Empty
		'課税区分（開始）
		motochoData.ColorKazeiKbnFrom = -1
		'課税区分（終了）
		motochoData.ColorKazeiKbnTo = -1
		'請求区分
		motochoData.ColorSeikyuKbn = String.Empty

	End Sub

#End Region

End Class
