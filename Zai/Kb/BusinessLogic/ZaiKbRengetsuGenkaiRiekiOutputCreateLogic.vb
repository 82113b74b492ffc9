' Builds the data for a multi-column report of account amounts. For each month number from
' tsukisuFrom to tsukisuTo it produces one header data set and one detail data set, and bundles
' them with the output style, report number 12 and a cost title chosen by industry code.
' CreateReportData first calls GetData, which loads the style row, the line-order view and the
' account and total-account balances for the current period (1) and the prior period (2) into
' fields that later methods read. For each month, SetHeaderData fills the titles for the six
' preceding months, and GetKoseihiJunUriage sums net sales for seven month slots. SetMeisaiData
' then fills the kingaku1 to kingaku8 arrays, which are indexed by line number (GyoRenban), and
' SetMeisaiKoumokuData derives totals and writes rows 1 to 46. The style's
' KbRengetsuGenkaiHasseiKbn ("0" per-month, "1" cumulative) and KbRengetsuGenkaiKessanShiwakeKbn
' (False selects the KessanNashi columns) decide which column each amount is read from.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess

''' <summary>
''' Instances carry state between calls. GetData must run before any other method. The per-line
''' arrays (kingaku1 to kingaku8, the b-arrays, dataHantei) and isOutputFlag live on the instance
''' and are written by each month's pass in turn, because nothing inside CreateReportData clears
''' them between iterations.
''' </summary>
Public Class ZaiKbRengetsuGenkaiRiekiOutputCreateLogic
	Inherits BusinessLogicBase

#Region " 定数宣言 "
	''' <summary>
	''' 業種区分（工事業）
	''' </summary>
	''' <remarks></remarks>
	Private Const GyoshuKensetsu As String = "2"
	''' <summary>
	''' 純売上(工事業以外)
	''' </summary>
	''' <remarks></remarks>
	Private Const JunUriage As String = "JunUriage"
	''' <summary>
	''' 純売上高(工事業)
	''' </summary>
	''' <remarks></remarks>
	Private Const JunUriageKensetsu As String = "JunUriageKei"

	''' <summary>
	''' 法人個人区分(法人)
	''' </summary>
	''' <remarks></remarks>
	Private Const HojinKojinKbnHojin As Integer = 0
	''' <summary>
	''' 法人個人区分(個人)
	''' </summary>
	''' <remarks></remarks>
	Private Const HojinKojinKbnKojin As Integer = 1
#End Region

#Region " メンバー変数 "
	''' <summary>
	''' 文書出力スタイル
	''' </summary>
	''' <remarks></remarks>
	Private outputStyleData As ZaiOutputStyleData
	''' <summary>
	''' First style row. Its KbRengetsuGenkaiHasseiKbn and KbRengetsuGenkaiKessanShiwakeKbn decide
	''' the header labels and which balance column the amount-reading methods use, so GetData must
	''' set it before any header or detail work.
	''' </summary>
	Private outputStyleDataRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
	''' <summary>
	''' 帳票No
	''' </summary>
	''' <remarks></remarks>
	Private chohyoNumber As Integer

	''' <summary>
	''' 帳表表示順序情報
	''' </summary>
	''' <remarks></remarks>
	Private chohyoOrderExData As VZaiChohyoOrderExData
	''' <summary>
	''' Used order rows (KamokuShiyoKbn or GokeiShiyoKbn = 1) for the line that SetMeisaiData is
	''' handling. SetKamokuKingakuData reads element 0's GyoRenban from this field to pick its
	''' column family, so the field must point at the current line before any amount for that line
	''' is computed.
	''' </summary>
	Private chohyoOrderExDataRowNN() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
	Private chohyoOrderExRowRowC As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

	''' <summary>
	''' 科目残高情報（純売上額）
	''' </summary>
	''' <remarks></remarks>
	Private kamokuZandakaDataJunUriage As ZaiGokeiKamokuData
	''' <summary>
	''' Rows of the net-sales total account chosen in GetData. Only element 0's GokeiNaibuID is
	''' read. It is the filter key for the sales balance rows and the account ID whose sign
	''' GetSeifuKingaku looks up.
	''' </summary>
	Private kamokuZandakaDataRowJunUriage() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

	''' <summary>
	''' 期数情報Data
	''' </summary>
	''' <remarks></remarks>
	Private tsukisuData As CZaiTsukisuData
	''' <summary>
	''' Reused inside SetHeaderData. It first holds the valid row for the report month itself, then
	''' the valid rows of the seven-month window that ends at that month.
	''' </summary>
	Private tsukisuDataRow As CZaiTsukisuData.C_ZaiTsukisuRow()

	''' <summary>
	''' 合計科目残高情報(当期) 
	''' </summary>
	''' <remarks></remarks>
	Private gokeiKamokuZandakaTokiData As CZaiGokeiKamokuZandakaData
	''' <summary>
	''' 合計科目残高情報(前期) 
	''' </summary>
	''' <remarks></remarks>
	Private gokeiKamokuZandakaZenkiData As CZaiGokeiKamokuZandakaData
	''' <summary>
	''' 合計科目残高情報(当期) 
	''' </summary>
	''' <remarks></remarks>
	Private gokeiKamokuZandakaTokiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
	''' <summary>
	''' 合計科目残高情報(前期) 
	''' </summary>
	''' <remarks></remarks>
	Private gokeiKamokuZandakaZenkiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
	''' <summary>
	''' 科目残高、償却額、減価償却費情報（当期）
	''' </summary>
	''' <remarks></remarks>
	Private kamokuZandakaAndKoteihiTokiData As CZaiKamokuZandakaAndKoteihiData
	''' <summary>
	''' 科目残高、償却額、減価償却費情報（前期）
	''' </summary>
	''' <remarks></remarks>
	Private kamokuZandakaAndKoteihiZenkiData As CZaiKamokuZandakaAndKoteihiData
	''' <summary>
	''' 総額比用純売上額
	''' </summary>
	''' <remarks></remarks>
	Private koseihiJunUriageToki() As Decimal = New Decimal(6) {}
	''' <summary>
	''' 総額比用純売上額
	''' </summary>
	''' <remarks></remarks>
	Private koseihiJunUriageZenki() As Decimal = New Decimal(6) {}

	''' <summary>
	''' 表区分
	''' </summary>
	''' <remarks></remarks>
	Private bHyoKbn() As Integer = New Integer(46) {}

	''' <summary>
	''' 行連番
	''' </summary>
	''' <remarks></remarks>
	Private bGyoRenban() As Integer = New Integer(46) {}

	''' <summary>
	''' 行区分
	''' </summary>
	''' <remarks></remarks>
	Private bGyoKbn() As String = New String(46) {}

	''' <summary>
	''' 勘定科目名
	''' </summary>
	''' <remarks></remarks>
	Private bKamokuName() As String = New String(46) {}

	''' <summary>
	''' 金額１
	''' </summary>
	''' <remarks></remarks>
	Private kingaku1() As Decimal = New Decimal(46) {}

	''' <summary>
	''' 金額２
	''' </summary>
	''' <remarks></remarks>
	Private kingaku2() As Decimal = New Decimal(46) {}

	''' <summary>
	''' 金額３
	''' </summary>
	''' <remarks></remarks>
	Private kingaku3() As Decimal = New Decimal(46) {}

	''' <summary>
	''' 金額４
	''' </summary>
	''' <remarks></remarks>
	Private kingaku4() As Decimal = New Decimal(46) {}

	''' <summary>
	''' 金額５
	''' </summary>
	''' <remarks></remarks>
	Private kingaku5() As Decimal = New Decimal(46) {}

	''' <summary>
	''' 金額６
	''' </summary>
	''' <remarks></remarks>
	Private kingaku6() As Decimal = New Decimal(46) {}

	''' <summary>
	''' 金額７
	''' </summary>
	''' <remarks></remarks>
	Private kingaku7() As Decimal = New Decimal(46) {}

	''' <summary>
	''' 金額８
	''' </summary>
	''' <remarks></remarks>
	Private kingaku8() As Decimal = New Decimal(46) {}

	''' <summary>
	''' データ判定
	''' </summary>
	''' <remarks></remarks>
	Private dataHantei() As Integer = New Integer(46) {}

	''' <summary>
	''' 出力データの有無
	''' </summary>
	''' <remarks>TRUE:データ有　FALSE:データ無</remarks>
	Private isOutputFlag As Boolean = False

	''' <summary>
	''' 基本情報Data
	''' </summary>
	''' <remarks></remarks>
	Private basicInfoData As ZaiBasicInfoData

	''' <summary>
	''' 漢字科目　期間損益調整勘定
	''' </summary>
	''' <remarks></remarks>
	Private kanjoRangeSonnekiChosei As ZaiKanjoKamokuData

#End Region

#Region " 月次原価                        "
	''' <summary>
	''' 帳票データ作成
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <returns>月次原価帳票データ</returns>
	''' <remarks>月次原価帳票データを作成する</remarks>
	Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) As ZaiKbRengetsuGenkaiRiekiOutputResultData
		Dim todokedeInfoData As New ZaiKbRengetsuGenkaiRiekiOutputResultData
		' The report number is kept on the instance and copied into the result at the end. GetData
		' must run next, because every later step reads the fields it fills.
		chohyoNumber = 12

		GetData(userContext)

		' Months are inclusive, one header set and one detail set each. For example, 4 to 6 gives
		' count 3, so the arrays are indexed 0 to 2 and cover months 4, 5 and 6.
		Dim count As Integer = tsukisuTo - tsukisuFrom + 1

		' VB array declarations give the upper bound, so count - 1 yields exactly count elements.
		Dim rengetsuGenkaiRiekiHeaderDatas(count - 1) As CZaiRengetsuGenkaiRiekiHeaderData
		Dim rengetsuGenkaiRiekiHeaderDataRow As CZaiRengetsuGenkaiRiekiHeaderData.C_ZaiRengetsuGenkaiRiekiHeaderRow
		' Detail sets, one per month. SetMeisaiData adds rows to element i and hands the same
		' object back.
		Dim rengetsuGenkaiRiekiMeisaiDatas(count - 1) As CZaiRengetsuGenkaiRiekiMeisaiData
		Dim rengetsuGenkaiRiekiMeisaiDataRow As CZaiRengetsuGenkaiRiekiMeisaiData.C_ZaiRengetsuGenkaiRiekiMeisaiRow
		Dim tsukisu As Integer

		' The order inside each pass matters. The header comes first, then GetKoseihiJunUriage,
		' which fills the koseihiJunUriage arrays. SetMeisaiData then reads those arrays for this
		' same month through the derived sales lines and the ratio columns.
		For i As Integer = 0 To count - 1
			rengetsuGenkaiRiekiHeaderDatas(i) = New CZaiRengetsuGenkaiRiekiHeaderData
			rengetsuGenkaiRiekiMeisaiDatas(i) = New CZaiRengetsuGenkaiRiekiMeisaiData

			' Month number for this pass. The value 13 is handled as the settlement month
			' throughout the header and amount rules.
			tsukisu = tsukisuFrom + i
			'ヘッダー部の作成
			rengetsuGenkaiRiekiHeaderDataRow = rengetsuGenkaiRiekiHeaderDatas(i).C_ZaiRengetsuGenkaiRiekiHeader.NewC_ZaiRengetsuGenkaiRiekiHeaderRow()
			' SetHeaderData fills the new row in place and returns it. The row is added to its
			' table only after it is filled, which happens next.
			rengetsuGenkaiRiekiHeaderDataRow = SetHeaderData(userContext, tsukisu, rengetsuGenkaiRiekiHeaderDataRow)
			rengetsuGenkaiRiekiHeaderDatas(i).C_ZaiRengetsuGenkaiRiekiHeader.AddC_ZaiRengetsuGenkaiRiekiHeaderRow(rengetsuGenkaiRiekiHeaderDataRow)
			GetKoseihiJunUriage(tsukisu)
			'明細部の作成
			rengetsuGenkaiRiekiMeisaiDatas(i) = SetMeisaiData(userContext, tsukisu, i, rengetsuGenkaiRiekiMeisaiDatas, rengetsuGenkaiRiekiMeisaiDataRow)
		Next

		' Both arrays keep one entry per month in month order, with index i matching month
		' tsukisuFrom + i.
		todokedeInfoData.RengetsuGenkaiRiekiHeaderDs = rengetsuGenkaiRiekiHeaderDatas
		todokedeInfoData.RengetsuGenkaiRiekiMeisaiDs = rengetsuGenkaiRiekiMeisaiDatas

		' isOutputFlag becomes True in SetMeisaiKoumokuData as soon as any raw amount on any
		' emitted line of any month is nonzero. Otherwise the result reports that there is no
		' data.
		If Not isOutputFlag Then
			todokedeInfoData.OutputDataFlg = False
		Else
			todokedeInfoData.OutputDataFlg = True
		End If

		' The style set is returned as loaded, so the caller sees the same flags that drove the
		' amount selection.
		todokedeInfoData.OutputStyleDs = outputStyleData
		todokedeInfoData.ChohyoNumber = chohyoNumber
		' SetKomokuTitle returns Nothing when the basic info table is empty or its industry code
		' is outside 0 to 3.
		todokedeInfoData.KomokuTitle = SetKomokuTitle(userContext)

		Return todokedeInfoData
	End Function

	''' <summary>
	''' データ取得
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト情報</param>
	''' <remarks></remarks>
	Private Sub GetData(ByVal userContext As UserContextData)
		Dim outputStyleDac As New ZaiOutputStyleDac
		' Output style for this office and client. Only the first row is used, so at least one
		' style row must exist, or indexing element 0 throws.
		outputStyleData = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
		outputStyleDataRow = outputStyleData.M_ZaiOutputStyle(0)

		Dim chohyoOrderExDac As New ZaiFw2VChohyoOrderExDac
		' Line-order view for this report. Each row ties a line number (GyoRenban) to an account
		' or total (InyoKamokuNaibuID) and carries the GyoKbn, SeifuKbn and KamokuTotalSeifuKbn
		' flags that the detail build relies on.
		chohyoOrderExData = chohyoOrderExDac.SelectInfoFw2VChohyoOrderExGenkaiRieki(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

		Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic
		' Accounts registered under element ID RangeSonnekiChosei. For these accounts the sign
		' rule is reversed: they are negated when KamokuTotalSeifuKbn is P, while other accounts
		' are negated when it is M. The result may be Nothing, and every place that uses it checks
		' for that.
		kanjoRangeSonnekiChosei = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeSonnekiChosei")

		Dim basicInfoDac As New ZaiBasicInfoDac
		' Basic info supplies the industry code, used both for the sales-total choice below and
		' for the title in SetKomokuTitle. Its first row is assumed to exist here.
		basicInfoData = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
		basicInfoDac = Nothing

		Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic

		Dim junUriangeYosoShikibetsuID As String
		' Industry code 2 reads the net-sales total under JunUriageKei; any other code reads it
		' under JunUriage.
		If basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals(GyoshuKensetsu) Then
			junUriangeYosoShikibetsuID = JunUriageKensetsu
		Else
			junUriangeYosoShikibetsuID = JunUriage
		End If

		' Later code indexes element 0 of these rows without a check, so a net-sales total account
		' must exist for the client.
		kamokuZandakaDataJunUriage = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, junUriangeYosoShikibetsuID)
		If kamokuZandakaDataJunUriage IsNot Nothing Then
			kamokuZandakaDataRowJunUriage = kamokuZandakaDataJunUriage.M_ZaiGokeiKamoku.Select()
		End If

		Dim zandakaLogic As New ZaiFw2ZandakaLogic
		' Argument 1 loads the current period and 2 the prior period. Total lines (GyoKbn 2) read
		' the total-account sets and account lines (GyoKbn 0) read the account-level sets. In the
		' detail columns, prior-period data feeds kingaku7 only.
		gokeiKamokuZandakaTokiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)
		gokeiKamokuZandakaZenkiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
		' The account-level sets carry per-month Koteihi and Hendohi columns besides HasseiGaku
		' and Zandaka. SetKamokuKingakuData chooses among them by line number.
		kamokuZandakaAndKoteihiTokiData = zandakaLogic.GetKamokuZandakaAndKoteihiInfo(userContext, 1)
		kamokuZandakaAndKoteihiZenkiData = zandakaLogic.GetKamokuZandakaAndKoteihiInfo(userContext, 2)
	End Sub
#End Region

#Region " ヘッダー部のデータ作成処理     "
	''' <summary>
	''' ヘッダー部のデータ作成処理
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト情報</param>
	''' <param name="tsukisu">月数</param>
	''' <returns>作成した帳票情報（ヘッダー部）</returns>
	''' <remarks></remarks>
	Private Function SetHeaderData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal rengetsuGenkaiRiekiHeaderDataRow As CZaiRengetsuGenkaiRiekiHeaderData.C_ZaiRengetsuGenkaiRiekiHeaderRow) As CZaiRengetsuGenkaiRiekiHeaderData.C_ZaiRengetsuGenkaiRiekiHeaderRow

		Dim dateUtil As New DateUtil
		Dim jpEra As JapaneseEra
		'コード値の設定
		rengetsuGenkaiRiekiHeaderDataRow.KomonsakiID = userContext.Komonsaki.KomonsakiID
		rengetsuGenkaiRiekiHeaderDataRow.KomonsakiName = userContext.Komonsaki.Name

		Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
		' The period-1 month table is reloaded on every call, once per report month. Only rows
		' with YukoKbn True are used.
		tsukisuData = tsukisuLogic.GetTsukiInfo(userContext, 1)
		' Selects exactly the report month. The first match is assumed to exist; if there is none,
		' indexing element 0 throws.
		tsukisuDataRow = tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", tsukisu))

		' The submission era, year and month come from the KikanTo date of the report month,
		' converted by DateUtil.ToJapaneseEra.
		jpEra = dateUtil.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
		rengetsuGenkaiRiekiHeaderDataRow.TeishutsuGengo = jpEra.Era
		rengetsuGenkaiRiekiHeaderDataRow.TeishutsuNen = jpEra.Year
		rengetsuGenkaiRiekiHeaderDataRow.TeishutsuTsuki = jpEra.Month

		' Month 13 is labeled 【決算】 as the settlement month; months 1 to 12 get an empty label.
		If tsukisu = 13 Then
			rengetsuGenkaiRiekiHeaderDataRow.KessanKbn = "【決算】"
		Else
			rengetsuGenkaiRiekiHeaderDataRow.KessanKbn = ""
		End If
		' KeiKbn becomes 発生 for style "0" and 累計 for style "1". Any other value leaves KeiKbn
		' unset.
		If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
			rengetsuGenkaiRiekiHeaderDataRow.KeiKbn = "発生"
		ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
			rengetsuGenkaiRiekiHeaderDataRow.KeiKbn = "累計"
		End If

		' Window of seven month numbers ending at the report month. For example, tsukisu 9 selects
		' months 3 to 9, and months below 1 simply have no rows.
		tsukisuDataRow = tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu >= {0} AND Tsukisu <= {1} AND YukoKbn = True", tsukisu - 6, tsukisu))

		' All six column titles are cleared first, so columns whose month has no valid row, such
		' as those before month 1, print blank.
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra1 = String.Empty
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra2 = String.Empty
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra3 = String.Empty
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra4 = String.Empty
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra5 = String.Empty
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra6 = String.Empty
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen1 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen2 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen3 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen4 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen5 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen6 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki1 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki2 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki3 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki4 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki5 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki6 = 0
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitle1 = ""
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitle2 = ""
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitle3 = ""
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitle4 = ""
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitle5 = ""
		rengetsuGenkaiRiekiHeaderDataRow.GyoTitle6 = ""

		' The row for tsukisu - 6 fills column 1, and so on up to tsukisu - 1 in column 6. The
		' report month's own row matches no Case and is skipped, since the header carries it in
		' the Teishutsu fields. For tsukisu 3, only months 1 and 2 exist, and they land in columns
		' 5 and 6.
		For i As Integer = 0 To tsukisuDataRow.Length - 1
			jpEra = dateUtil.ToJapaneseEra(tsukisuDataRow(i).KikanTo)
			Select Case tsukisuDataRow(i).Tsukisu
				Case tsukisu - 6
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra1 = jpEra.Era
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen1 = jpEra.Year
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki1 = jpEra.Month
					' In cumulative mode each filled column title gets the suffix 迄; in per-month
					' mode it stays empty. The same rule repeats for columns 2 to 6.
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle1 = ""
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle1 = "迄"
					End If
				Case tsukisu - 5
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra2 = jpEra.Era
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen2 = jpEra.Year
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki2 = jpEra.Month
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle2 = ""
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle2 = "迄"
					End If
				Case tsukisu - 4
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra3 = jpEra.Era
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen3 = jpEra.Year
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki3 = jpEra.Month
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle3 = ""
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle3 = "迄"
					End If
				Case tsukisu - 3
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra4 = jpEra.Era
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen4 = jpEra.Year
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki4 = jpEra.Month
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle4 = ""
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle4 = "迄"
					End If
				Case tsukisu - 2
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra5 = jpEra.Era
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen5 = jpEra.Year
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki5 = jpEra.Month
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle5 = ""
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle5 = "迄"
					End If
				Case tsukisu - 1
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleEra6 = jpEra.Era
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleNen6 = jpEra.Year
					rengetsuGenkaiRiekiHeaderDataRow.GyoTitleTsuki6 = jpEra.Month
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle6 = ""
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						rengetsuGenkaiRiekiHeaderDataRow.GyoTitle6 = "迄"
					End If
			End Select
		Next

		' Columns 7 and 8 show 迄 in cumulative mode. In per-month mode they show it only for month
		' 13, because that case reads the Ruikei or Zandaka columns in the amount methods.
		If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
			If tsukisu = 13 Then
				rengetsuGenkaiRiekiHeaderDataRow.GyoTitle7 = "迄"
				rengetsuGenkaiRiekiHeaderDataRow.GyoTitle8 = "迄"
			Else
				' Per-month mode for months 1 to 12 leaves both titles blank.
				rengetsuGenkaiRiekiHeaderDataRow.GyoTitle7 = ""
				rengetsuGenkaiRiekiHeaderDataRow.GyoTitle8 = ""
			End If
		ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
			rengetsuGenkaiRiekiHeaderDataRow.GyoTitle7 = "迄"
			rengetsuGenkaiRiekiHeaderDataRow.GyoTitle8 = "迄"
		End If

		Return rengetsuGenkaiRiekiHeaderDataRow

	End Function

#Region " 総額比用純売上の取得     "

	''' <summary>
	''' 総額比用純売上の取得
	''' </summary>
	''' <param name="tsukisu">月数</param>
	''' <remarks></remarks>
	Private Sub GetKoseihiJunUriage(ByVal tsukisu As Integer)

		Dim gokeiKamokuZandakaDataTokiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
		Dim gokeiKamokuZandakaDataZenkiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
		Dim jissekiKingaku As Decimal = 0
		Dim seikyuGakuZenki As Decimal = 0
		Dim seikyuGakuToki As Decimal = 0
		'単月及び累計の指定
		'当期
		gokeiKamokuZandakaDataTokiDataRow = GetGokeiKamokuZandakaDataRow(1)
		'前期
		gokeiKamokuZandakaDataZenkiDataRow = GetGokeiKamokuZandakaDataRow(2)
		Dim sTsukisu As Integer

		' Slot i covers month tsukisu - (6 - i). Slots 0 to 5 match columns kingaku1 to kingaku6.
		' Slot 6 is the report month, read from the current period for kingaku8 and from the prior
		' period for kingaku7.
		For i As Integer = 0 To 6
			jissekiKingaku = 0
			seikyuGakuToki = 0
			' For example, with tsukisu 9, slot 0 is month 3, slot 5 is month 8 and slot 6 is
			' month 9.
			sTsukisu = tsukisu - (6 - i)

			' Month numbers below 1 lie before the period, so both slots are zeroed. For example,
			' tsukisu 4 zeroes slots 0 to 2 and starts at month 1 in slot 3.
			If sTsukisu < 1 Then
				koseihiJunUriageToki(i) = 0
				koseihiJunUriageZenki(i) = 0
				Continue For
			End If

			' When there are no sales balance rows for the current period, the slot is not written
			' in this pass.
			If gokeiKamokuZandakaDataTokiDataRow.Length <> 0 Then
				For j As Integer = 0 To gokeiKamokuZandakaDataTokiDataRow.Length - 1

					' Each sales total row contributes its amount for month sTsukisu, using the
					' column rule in GetKingakuFromGokei. The amount is sign-adjusted by the order
					' view's SeifuKbn for the sales total and added to the running sum.
					seikyuGakuToki = GetKingakuFromGokei(tsukisu, sTsukisu, gokeiKamokuZandakaDataTokiDataRow(j))
					'請求額全額の納入元科目コードの合算
					seikyuGakuToki = GetSeifuKingaku(chohyoOrderExData, kamokuZandakaDataRowJunUriage(0).GokeiNaibuID, seikyuGakuToki)
					' Several rows under the same GokeiNaibuID are added together.
					jissekiKingaku += seikyuGakuToki
				Next
				koseihiJunUriageToki(i) = jissekiKingaku
			End If

			' The accumulators are reset before the prior-period pass so that current-period
			' amounts do not carry into it. The prior period uses the same month number sTsukisu.
			jissekiKingaku = 0
			seikyuGakuToki = 0
			If gokeiKamokuZandakaDataZenkiDataRow.Length <> 0 Then
				For k As Integer = 0 To gokeiKamokuZandakaDataZenkiDataRow.Length - 1
					'前期の金額
					seikyuGakuToki = GetKingakuFromGokei(tsukisu, sTsukisu, gokeiKamokuZandakaDataZenkiDataRow(k))
					'請求額全額の納入元科目コードの合算
					seikyuGakuToki = GetSeifuKingaku(chohyoOrderExData, kamokuZandakaDataRowJunUriage(0).GokeiNaibuID, seikyuGakuToki)
					jissekiKingaku += seikyuGakuToki
				Next
				' Prior-period slots 0 to 5 are filled as well, but the detail columns and the
				' derived sales lines read only slot 6 of this array.
				koseihiJunUriageZenki(i) = jissekiKingaku
			End If
		Next

	End Sub


	''' <summary>
	''' 合計科目残高Rowの取得
	''' </summary>
	''' <param name="kikbn"></param>
	''' <remarks></remarks>
	Private Function GetGokeiKamokuZandakaDataRow(ByVal kikbn As Integer) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
		' The filter text is "GokeiNaibuID = " followed by the sales total ID, for example
		' "GokeiNaibuID = 57".
		Dim str As New System.Text.StringBuilder
		str.Append("GokeiNaibuID = ")
		str.Append(kamokuZandakaDataRowJunUriage(0).GokeiNaibuID.ToString) '純売上

		' kikbn 1 reads the current-period set and 2 the prior-period set. Any other value falls
		' through to the end of the function, which then returns Nothing.
		If kikbn = 1 Then
			Return gokeiKamokuZandakaTokiData.C_ZaiGokeiKamokuZandaka.Select(str.ToString)
		ElseIf kikbn = 2 Then
			Return gokeiKamokuZandakaZenkiData.C_ZaiGokeiKamokuZandaka.Select(str.ToString)
		End If

	End Function

	''' <summary>
	''' 合計科目残高から金額取得
	''' </summary>
	''' <param name="tsukisu">月数</param>
	''' <param name="taishoTsukisu">対象月数</param>
	''' <param name="gokeiKamokuZandakaDataRow">合計科目残高情報行データ</param>
	''' <remarks></remarks>
	Private Function GetKingakuFromGokei(ByVal tsukisu As Integer, ByVal taishoTsukisu As Integer, ByVal gokeiKamokuZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal
		' Column names are built as prefix + month + optional suffix. The prefix is HasseiGaku in
		' per-month mode or Zandaka in cumulative mode, and KessanNashi is appended when
		' KbRengetsuGenkaiKessanShiwakeKbn is False. For example, per-month, False, month 5 reads
		' HasseiGaku5KessanNashi. If HasseiKbn is neither "0" nor "1", the result stays 0.
		Dim hasseiKingaku As Decimal = 0
		' For report months other than 13, the target month is read directly.
		If tsukisu <> 13 Then
			If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then

				If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & taishoTsukisu.ToString & "KessanNashi"))
				ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & taishoTsukisu.ToString))
				End If

			ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then

				If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & taishoTsukisu.ToString & "KessanNashi"))
				ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & taishoTsukisu.ToString))
				End If
			End If
		Else
			' Report month 13 in per-month mode: targets up to 11 read their own month. Target 12
			' adds the month-13 amount to month 12, for example 400 + 50 = 450. Target 13 reads
			' the month-13 Zandaka, so the last column is a running balance rather than a single
			' month's amount.
			If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
				If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
					If taishoTsukisu <= 11 Then
						hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & taishoTsukisu.ToString & "KessanNashi"))
					ElseIf taishoTsukisu = 12 Then
						hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & taishoTsukisu.ToString & "KessanNashi")) + NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & tsukisu.ToString & "KessanNashi"))
					ElseIf taishoTsukisu = 13 Then
						hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & tsukisu.ToString & "KessanNashi"))
					End If
				ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
					If taishoTsukisu <= 11 Then
						hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & taishoTsukisu.ToString))
					ElseIf taishoTsukisu = 12 Then
						hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & taishoTsukisu.ToString)) + NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & tsukisu.ToString))
					ElseIf taishoTsukisu = 13 Then
						hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & tsukisu.ToString))
					End If
				End If
			ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
				' In cumulative mode, report month 13 reads the target month's Zandaka, the same
				' as every other report month.
				If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & taishoTsukisu.ToString & "KessanNashi"))
				ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & taishoTsukisu.ToString))
				End If
			End If
		End If

		Return hasseiKingaku

	End Function

	''' <summary>
	''' 請求額全額の納入元科目コードの合算
	''' </summary>
	''' <param name="chohyoOrderExData">帳票並び順</param>
	''' <param name="kamokuNaibuID">科目内部ID</param>
	''' <param name="kingaku">金額</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function GetSeifuKingaku(ByVal chohyoOrderExData As VZaiChohyoOrderExData, ByVal kamokuNaibuID As Integer, ByVal kingaku As Decimal) As Decimal
		' The amount starts unchanged; the only possible change is a sign flip.
		Dim seifuKingaku As Decimal = kingaku
		Dim kamokuKingakuDataRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
		' Finds the order rows that cite this account ID, and only the first match decides.
		' SeifuKbn M negates the amount, so 1,500 becomes -1,500. No match, or any other code,
		' returns the amount as given.
		kamokuKingakuDataRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " & kamokuNaibuID.ToString)
		'マイナス表示の科目の場合
		If kamokuKingakuDataRow.Length <> 0 Then
			If kamokuKingakuDataRow(0).SeifuKbn.Equals("M") = True Then
				seifuKingaku = kingaku * -1
			End If
		End If
		Return seifuKingaku
	End Function

#End Region

#End Region

#Region " データ作成処理                                           "

	''' <summary>
	''' 月次原価計算書帳票データ設定処理
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="tsukisu">月数</param>
	''' <param name="count">帳票数</param>
	''' <param name="rengetsuGenkaiRiekiMeisaiData">月次原価計算書帳票データ</param>
	''' <returns>設定データ</returns>
	''' <remarks></remarks>
	Private Function SetMeisaiData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal count As Integer, ByVal rengetsuGenkaiRiekiMeisaiData() As CZaiRengetsuGenkaiRiekiMeisaiData, ByVal rengetsuGenkaiRiekiMeisaiDataRow As CZaiRengetsuGenkaiRiekiMeisaiData.C_ZaiRengetsuGenkaiRiekiMeisaiRow) As CZaiRengetsuGenkaiRiekiMeisaiData
		' All view rows with the same GyoRenban, used or not. Its length is how many view rows are
		' skipped once the line is handled.
		Dim cChohyoOrderExRow() As DataRow

		Dim gokeiKamokuZandakaTokiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
		Dim gokeiKamokuZandakaZenkiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
		Dim kamokuZandakaAndKoteihiTokiDataRow() As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
		Dim kamokuZandakaAndKoteihiZenkiDataRow() As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
		Dim kuse As Integer = 1
		' dataFlag marks whether this iteration recorded a line in the b-arrays and dataHantei.
		Dim dataFlag As Boolean = False

		'月次原価計算書出力行編集
		For i As Integer = 0 To chohyoOrderExData.V_ZaiChohyoOrderEx.Count - 1
			' Walks the order view. For the current row's line number, this field receives the
			' used rows sorted by GyoRenban. It is stored on the instance so SetKamokuKingakuData
			' can see the line number.
			chohyoOrderExDataRowNN = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND (KamokuShiyoKbn = 1 OR GokeiShiyoKbn = 1)", chohyoOrderExData.V_ZaiChohyoOrderEx(i).GyoRenban), "GyoRenban ASC")
			cChohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0}", chohyoOrderExData.V_ZaiChohyoOrderEx(i).GyoRenban))

			' Exactly one used row means the line maps to a single account (GyoKbn 0) or a single
			' total (GyoKbn 2), and its amounts are read directly.
			If chohyoOrderExDataRowNN.Length = 1 Then
				If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then
					'行区分が0（科目の場合）
					kamokuZandakaAndKoteihiTokiDataRow = kamokuZandakaAndKoteihiTokiData.C_ZaiKamokuZandakaAndKoteihi.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
					' Current-period and prior-period rows for the cited account. The first of
					' each is used without a check, so both sets must contain the account.
					kamokuZandakaAndKoteihiZenkiDataRow = kamokuZandakaAndKoteihiZenkiData.C_ZaiKamokuZandakaAndKoteihi.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))

					' Columns map by months back (zenTuki). kingaku1 is six months before the
					' report month and kingaku6 is one month before, with kingaku8 the report
					' month itself, all from the current period. kingaku7 is the report month of
					' the prior period. For tsukisu 8, columns 1 to 6 are months 2 to 7.
					kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaAndKoteihiTokiDataRow(0), tsukisu, 6)
					kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaAndKoteihiTokiDataRow(0), tsukisu, 5)
					kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaAndKoteihiTokiDataRow(0), tsukisu, 4)
					kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaAndKoteihiTokiDataRow(0), tsukisu, 3)
					kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaAndKoteihiTokiDataRow(0), tsukisu, 2)
					kingaku6(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaAndKoteihiTokiDataRow(0), tsukisu, 1)
					kingaku7(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaAndKoteihiZenkiDataRow(0), tsukisu, 0)
					kingaku8(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaAndKoteihiTokiDataRow(0), tsukisu, 0)
					' Sign rule: an account listed under RangeSonnekiChosei is negated when
					' KamokuTotalSeifuKbn is P, and any other account is negated when it is M. The
					' flag stops the M rule from also applying to a listed account.
					Dim rangeSonnekiFlag As Boolean = False
					Dim kamokuIndex As Integer
					If kanjoRangeSonnekiChosei IsNot Nothing Then
						For kamokuIndex = 0 To kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku.Count - 1

							' Matching is by internal account ID against each listed account in
							' turn.
							If chohyoOrderExDataRowNN(0).InyoKamokuNaibuID = kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku(kamokuIndex).KamokuNaibuID Then
								rangeSonnekiFlag = True
								If chohyoOrderExDataRowNN(0).KamokuTotalSeifuKbn.Equals("P") Then
									kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) * -1
									kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) * -1
									kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) * -1
									kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) * -1
									kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) * -1
									kingaku6(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku6(chohyoOrderExDataRowNN(0).GyoRenban) * -1
									kingaku7(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku7(chohyoOrderExDataRowNN(0).GyoRenban) * -1
									kingaku8(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku8(chohyoOrderExDataRowNN(0).GyoRenban) * -1
								End If
								' The first listed account that matches settles the rule, so the
								' search ends there.
								Exit For
							End If
						Next
					End If

					If rangeSonnekiFlag = False AndAlso chohyoOrderExDataRowNN(0).KamokuTotalSeifuKbn.Equals("M") Then
						kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) * -1
						kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) * -1
						kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) * -1
						kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) * -1
						kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) * -1
						kingaku6(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku6(chohyoOrderExDataRowNN(0).GyoRenban) * -1
						kingaku7(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku7(chohyoOrderExDataRowNN(0).GyoRenban) * -1
						kingaku8(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku8(chohyoOrderExDataRowNN(0).GyoRenban) * -1
					End If
				ElseIf chohyoOrderExDataRowNN(0).GyoKbn = "2" Then

					'行区分が2（小計の場合）		
					gokeiKamokuZandakaTokiDataRow = gokeiKamokuZandakaTokiData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
					' Total lines look up total balances by GokeiNaibuID equal to the cited ID and
					' read them through SetGokeiKingakuData with the same column mapping. No
					' KamokuTotalSeifuKbn rule is applied to totals here.
					gokeiKamokuZandakaZenkiDataRow = gokeiKamokuZandakaZenkiData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
					' kingaku1 to 6 and kingaku8 come from the first current-period total row and
					' kingaku7 from the first prior-period row, each taken without a check.
					kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaTokiDataRow(0), tsukisu, 6)
					kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaTokiDataRow(0), tsukisu, 5)
					kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaTokiDataRow(0), tsukisu, 4)
					kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaTokiDataRow(0), tsukisu, 3)
					kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaTokiDataRow(0), tsukisu, 2)
					kingaku6(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaTokiDataRow(0), tsukisu, 1)
					kingaku7(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaZenkiDataRow(0), tsukisu, 0)
					kingaku8(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaTokiDataRow(0), tsukisu, 0)

				End If
				dataFlag = True

				chohyoOrderExRowRowC = chohyoOrderExDataRowNN(0)

				'Rowsが1の場合
				'chohyoOrderExData.V_ZaiChohyoOrderEx 文書表示順序ViewのRowの数 - 1 = 繰り返しの数
				i = i + (cChohyoOrderExRow.Length - 1) '現在の行番号 + ループ繰り返し回数をカウント(無駄なループ処理をしないため）
			ElseIf chohyoOrderExDataRowNN.Length > 1 Then
				'対象の科目が複数ある場合
				Dim lastKamokuHyouji As Integer = 0
				' Several used rows on one line: account lines (GyoKbn 0) are combined into one
				' set of amounts, while other row kinds record nothing for the line.
				dataFlag = False
				If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then
					' Builds an OR filter over the cited accounts. For example, IDs 101 and 102
					' give "(KamokuNaibuID = 101 OR KamokuNaibuID = 102) ".
					Dim strKamokuID As New System.Text.StringBuilder
					strKamokuID.Append("(")
					' Each cited ID is appended in turn; the last one closes the parenthesis
					' instead of adding OR.
					For j As Integer = 0 To chohyoOrderExDataRowNN.Length - 1
						strKamokuID.Append("KamokuNaibuID = ")
						strKamokuID.Append(chohyoOrderExDataRowNN(j).InyoKamokuNaibuID.ToString)

						If j <> chohyoOrderExDataRowNN.Length - 1 Then
							strKamokuID.Append(" OR ")
						Else
							strKamokuID.Append(") ")
						End If
					Next
					'科目コードの昇順にソート（該当の科目が複数ある場合に科目コードの若い科目を使用する為)
					kamokuZandakaAndKoteihiTokiDataRow = kamokuZandakaAndKoteihiTokiData.C_ZaiKamokuZandakaAndKoteihi.Select(strKamokuID.ToString, "KamokuCodeChar ASC")
					kamokuZandakaAndKoteihiZenkiDataRow = kamokuZandakaAndKoteihiZenkiData.C_ZaiKamokuZandakaAndKoteihi.Select(strKamokuID.ToString, "KamokuCodeChar ASC")


					' MakeKamokuZandakaData works on copies and, through ShoriKamokuZandakaData,
					' writes this line's kingaku slots as a side effect. The current-period pass
					' (1) writes kingaku1 to 6 and kingaku8; the prior-period pass (2) writes only
					' kingaku7.
					kamokuZandakaAndKoteihiTokiDataRow = MakeKamokuZandakaData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, kamokuZandakaAndKoteihiTokiDataRow, 1)
					If kamokuZandakaAndKoteihiTokiDataRow.Length <> 0 Then
						' The first returned row is the account that stands for the line. It is
						' the lowest-code account with a nonzero amount, or the only nonzero one.
						' If every account is zero, it is the lowest-code account.
						lastKamokuHyouji = kamokuZandakaAndKoteihiTokiDataRow(0).KamokuNaibuID
					End If
					kamokuZandakaAndKoteihiZenkiDataRow = MakeKamokuZandakaData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, kamokuZandakaAndKoteihiZenkiDataRow, 2)
					dataFlag = True

					'科目小計の画面を繰り返すため、
					Dim jChohyoOrderExDataRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
					' The order row of that representative account replaces element 0, so the
					' name, HyoKbn and GyoKbn recorded below come from it.
					jChohyoOrderExDataRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", chohyoOrderExDataRowNN(0).GyoRenban, lastKamokuHyouji))
					chohyoOrderExDataRowNN(0) = jChohyoOrderExDataRow(0)
					chohyoOrderExRowRowC = chohyoOrderExDataRowNN(0)
				End If
				' Adding the line's view-row count less one, on top of the loop's own step, moves
				' to the next line number. For example, a line with three view rows at i = 5
				' continues at i = 8. This relies on rows of one line being adjacent in the view.
				i = i + (cChohyoOrderExRow.Length - 1)
			Else
				' No used rows, so nothing is recorded and the loop moves on to the next view row.
				dataFlag = False
			End If

			' A recorded line keeps its table kind, line number and row kind in the b-arrays.
			' dataHantei 1 tells SetMeisaiKoumokuData to emit the line.
			If dataFlag Then
				' The b-arrays and dataHantei are all indexed by GyoRenban, so line numbers must
				' stay within 0 to 46, the arrays' bounds.
				bHyoKbn(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).HyoKbn
				bGyoRenban(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).GyoRenban
				bGyoKbn(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).GyoKbn

				'行区分が0（科目の場合）行区分が2（小計の場合）項目名の設定
				If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then
					' Display names drop half-width spaces and ChrW(12288), the full-width
					' ideographic space. Account lines take KamokuHyojiName and total lines take
					' GokeiHyojiName.
					bKamokuName(chohyoOrderExDataRowNN(0).GyoRenban) = Replace(Replace(chohyoOrderExDataRowNN(0).KamokuHyojiName, " ", ""), ChrW(12288), "")
				ElseIf chohyoOrderExDataRowNN(0).GyoKbn = "2" Then
					bKamokuName(chohyoOrderExDataRowNN(0).GyoRenban) = Replace(Replace(chohyoOrderExDataRowNN(0).GokeiHyojiName, " ", ""), ChrW(12288), "")
				End If

				dataHantei(chohyoOrderExDataRowNN(0).GyoRenban) = 1

			End If

		Next

		'月次原価計算書出力項目（任意項目）
		rengetsuGenkaiRiekiMeisaiData(count) = SetMeisaiKoumokuData(userContext, rengetsuGenkaiRiekiMeisaiData(count))
		' SetMeisaiKoumokuData adds the rows to this month's own data set at index count. The same
		' object is returned for CreateReportData to store back.
		Return rengetsuGenkaiRiekiMeisaiData(count)

	End Function

	''' <summary>
	''' 科目の合算処理
	''' </summary>
	''' <param name="tsukisu">月数</param>
	''' <param name="gyoRenban">行連番</param>
	''' <param name="kamokuZandakaAndKoteihiDataRow">科目残高、償却額、減価償却費情報行データ</param>
	''' <param name="kikbn">期区分</param>
	''' <returns>合算後の情報行データ</returns>
	''' <remarks></remarks>
	Private Function MakeKamokuZandakaData(ByVal tsukisu As Integer, ByVal gyoRenban As Integer, ByVal kamokuZandakaAndKoteihiDataRow() As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow, ByVal kikbn As Integer) As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow()
		' Works on a fresh CZaiKamokuZandakaAndKoteihiData, so combining rows leaves the loaded
		' balance sets unchanged.
		Dim kamokuZandakaAndKoteihiData As CZaiKamokuZandakaAndKoteihiData
		Dim kamokuZandakaAndKoteihiDataRowC As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
		Dim kamokuZandakaAndKoteihiRowRet() As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow

		If kamokuZandakaAndKoteihiDataRow.Length <> 0 Then
			kamokuZandakaAndKoteihiData = New CZaiKamokuZandakaAndKoteihiData
			' Rows are copied in the order given, which the caller sorted by KamokuCodeChar
			' ascending.
			For i As Integer = 0 To kamokuZandakaAndKoteihiDataRow.Length - 1
				' The new row gets this table's schema; CopyKamokuZandakaData fills every value
				' before the row is added.
				kamokuZandakaAndKoteihiDataRowC = kamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihi.NewC_ZaiKamokuZandakaAndKoteihiRow()
				kamokuZandakaAndKoteihiDataRowC = CopyKamokuZandakaData(kamokuZandakaAndKoteihiDataRowC, kamokuZandakaAndKoteihiDataRow(i))
				kamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihi.AddC_ZaiKamokuZandakaAndKoteihiRow(kamokuZandakaAndKoteihiDataRowC)
			Next
		Else
			' Empty input still gets an empty data set, so the Select below returns an empty
			' array.
			kamokuZandakaAndKoteihiData = New CZaiKamokuZandakaAndKoteihiData
		End If
		' An empty result skips ShoriKamokuZandakaData, so no kingaku slot is written for this
		' period.
		kamokuZandakaAndKoteihiRowRet = kamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihi.Select
		If kamokuZandakaAndKoteihiRowRet.Length <> 0 Then
			' ShoriKamokuZandakaData returns a set holding at most one row, the line's
			' representative, which is read back as an array.
			kamokuZandakaAndKoteihiData = ShoriKamokuZandakaData(kamokuZandakaAndKoteihiData, tsukisu, gyoRenban, kikbn)
			kamokuZandakaAndKoteihiRowRet = kamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihi.Select
		End If

		Return kamokuZandakaAndKoteihiRowRet

	End Function

	''' <summary>
	''' 科目の合算処理
	''' </summary>
	''' <param name="kamokuZandakaAndKoteihiDataRowC">科目残高、償却額、減価償却費情報行データ（結果）</param>
	''' <param name="kamokuZandakaAndKoteihiDataRow">科目残高、償却額、減価償却費情報行データ</param>
	''' <returns>科目残高、償却額、減価償却費情報行データ</returns>
	''' <remarks></remarks>
	Private Function CopyKamokuZandakaData(ByVal kamokuZandakaAndKoteihiDataRowC As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow, ByVal kamokuZandakaAndKoteihiDataRow As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow) As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
		' Assigning ItemArray copies all column values by position, so both rows must share the
		' same schema. Here they do, since both belong to CZaiKamokuZandakaAndKoteihiData tables.
		kamokuZandakaAndKoteihiDataRowC.ItemArray = kamokuZandakaAndKoteihiDataRow.ItemArray
		Return kamokuZandakaAndKoteihiDataRowC
	End Function

	''' <summary>
	''' 科目の合算処理
	''' </summary>
	''' <param name="kamokuZandakaAndKoteihiData">科目残高、償却額、減価償却費情報</param>
	''' <returns>科目残高、償却額、減価償却費情報</returns>
	''' <remarks></remarks>
	Private Function ShoriKamokuZandakaData(ByVal kamokuZandakaAndKoteihiData As CZaiKamokuZandakaAndKoteihiData, ByVal tsukisu As Integer, ByVal gyoRenban As Integer, ByVal kikbn As Integer) As CZaiKamokuZandakaAndKoteihiData
		' Holds the smallest KamokuCodeChar seen among all-zero rows; an empty string means none
		' has been seen yet.
		Dim wKeepKamokuCodeChar As String = String.Empty
		Dim sDataChk As Boolean
		Dim cChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
		Dim rowCount As Integer
		' tmpData collects copies of the rows that have any nonzero amount, and rowCount counts
		' them.
		Dim tmpData As New CZaiKamokuZandakaAndKoteihiData
		Dim wCkAndKZandakaData() As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
		Dim tmpDataRow As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
		Dim tmpDataRowC As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow

		'0円以外の金額がある行番号もしくは一番科目コードの小さい科目行目を探し、行番号をセット  
		wCkAndKZandakaData = kamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihi.Select
		' ChkKingaku returns True when every checked amount of the row is zero.
		For i As Integer = 0 To wCkAndKZandakaData.Length - 1
			sDataChk = ChkKingaku(wCkAndKZandakaData(i))
			If sDataChk Then
				'すべて0円の行は科目コードの一番小さい科目コードを保持
				If wKeepKamokuCodeChar.Equals(String.Empty) OrElse String.Compare(wCkAndKZandakaData(i).KamokuCodeChar, wKeepKamokuCodeChar) < 0 Then
					tmpDataRowC = tmpData.C_ZaiKamokuZandakaAndKoteihi.NewC_ZaiKamokuZandakaAndKoteihiRow()
					wKeepKamokuCodeChar = wCkAndKZandakaData(i).KamokuCodeChar
					tmpDataRowC = CopyKamokuZandakaData(tmpDataRowC, wCkAndKZandakaData(i))
				End If
			Else
				' Nonzero rows are appended in input order, that is, ascending KamokuCodeChar.
				tmpDataRow = tmpData.C_ZaiKamokuZandakaAndKoteihi.NewC_ZaiKamokuZandakaAndKoteihiRow()
				tmpDataRow = CopyKamokuZandakaData(tmpDataRow, wCkAndKZandakaData(i))
				tmpData.C_ZaiKamokuZandakaAndKoteihi.AddC_ZaiKamokuZandakaAndKoteihiRow(tmpDataRow)
				rowCount = rowCount + 1
			End If
		Next

		' When every row is zero, the lowest-code zero row is looked up by KamokuCode and
		' imported, so the line shows that account with zero amounts. No kingaku slot is written
		' in this case.
		If rowCount = 0 Then
			'すべて0円の場合、科目コードの一番小さい行をセット
			wCkAndKZandakaData = kamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihi.Select(String.Format("KamokuCode = {0}", wKeepKamokuCodeChar))

			' If the lookup finds nothing, tmpData stays empty.
			If wCkAndKZandakaData.Length > 0 Then
				tmpData.C_ZaiKamokuZandakaAndKoteihi.ImportRow(wCkAndKZandakaData(0))
			End If

		ElseIf rowCount = 1 Then
			' One nonzero row: its order row on this line is found, and its amounts go to the
			' line's slots with the same month mapping as a single account.
			cChohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, tmpDataRow.KamokuNaibuID.ToString), "KamokuCodeChar ASC")

			'ヘッダー用行
			If kikbn = 1 Then
				' In the current-period pass, kingaku7 is left for the prior-period pass to write.
				kingaku1(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow, tsukisu, 6)
				kingaku2(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow, tsukisu, 5)
				kingaku3(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow, tsukisu, 4)
				kingaku4(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow, tsukisu, 3)
				kingaku5(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow, tsukisu, 2)
				kingaku6(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow, tsukisu, 1)
				kingaku8(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow, tsukisu, 0)
			Else
				kingaku7(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow, tsukisu, 0)
			End If

			' The single-account sign rule is then applied to the slots just written: kingaku1 to
			' 6 and kingaku8 in the current-period pass.
			If kikbn = 1 Then
				Dim rangeSonnekiFlag As Boolean = False
				Dim kamokuIndex As Integer
				If kanjoRangeSonnekiChosei IsNot Nothing Then
					For kamokuIndex = 0 To kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku.Count - 1

						' Same listed-account test as in SetMeisaiData: P negates a listed
						' account, and M negates any other account.
						If cChohyoOrderExRow(0).InyoKamokuNaibuID = kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku(kamokuIndex).KamokuNaibuID Then
							rangeSonnekiFlag = True
							If cChohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("P") Then
								kingaku1(cChohyoOrderExRow(0).GyoRenban) = kingaku1(cChohyoOrderExRow(0).GyoRenban) * -1
								kingaku2(cChohyoOrderExRow(0).GyoRenban) = kingaku2(cChohyoOrderExRow(0).GyoRenban) * -1
								kingaku3(cChohyoOrderExRow(0).GyoRenban) = kingaku3(cChohyoOrderExRow(0).GyoRenban) * -1
								kingaku4(cChohyoOrderExRow(0).GyoRenban) = kingaku4(cChohyoOrderExRow(0).GyoRenban) * -1
								kingaku5(cChohyoOrderExRow(0).GyoRenban) = kingaku5(cChohyoOrderExRow(0).GyoRenban) * -1
								kingaku6(cChohyoOrderExRow(0).GyoRenban) = kingaku6(cChohyoOrderExRow(0).GyoRenban) * -1
								kingaku8(cChohyoOrderExRow(0).GyoRenban) = kingaku8(cChohyoOrderExRow(0).GyoRenban) * -1
							End If
							Exit For
						End If
					Next
				End If

				If rangeSonnekiFlag = False AndAlso cChohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("M") Then
					kingaku1(cChohyoOrderExRow(0).GyoRenban) = kingaku1(cChohyoOrderExRow(0).GyoRenban) * -1
					kingaku2(cChohyoOrderExRow(0).GyoRenban) = kingaku2(cChohyoOrderExRow(0).GyoRenban) * -1
					kingaku3(cChohyoOrderExRow(0).GyoRenban) = kingaku3(cChohyoOrderExRow(0).GyoRenban) * -1
					kingaku4(cChohyoOrderExRow(0).GyoRenban) = kingaku4(cChohyoOrderExRow(0).GyoRenban) * -1
					kingaku5(cChohyoOrderExRow(0).GyoRenban) = kingaku5(cChohyoOrderExRow(0).GyoRenban) * -1
					kingaku6(cChohyoOrderExRow(0).GyoRenban) = kingaku6(cChohyoOrderExRow(0).GyoRenban) * -1
					kingaku8(cChohyoOrderExRow(0).GyoRenban) = kingaku8(cChohyoOrderExRow(0).GyoRenban) * -1

				End If
			Else
				' The prior-period pass applies the same sign rule to kingaku7 only.
				Dim rangeSonnekiFlag As Boolean = False
				Dim kamokuIndex As Integer
				If kanjoRangeSonnekiChosei IsNot Nothing Then
					For kamokuIndex = 0 To kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku.Count - 1

						If cChohyoOrderExRow(0).InyoKamokuNaibuID = kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku(kamokuIndex).KamokuNaibuID Then
							rangeSonnekiFlag = True
							If cChohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("P") Then
								kingaku7(cChohyoOrderExRow(0).GyoRenban) = kingaku7(cChohyoOrderExRow(0).GyoRenban) * -1
							End If
							Exit For
						End If
					Next
				End If

				If rangeSonnekiFlag = False AndAlso cChohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("M") Then
					kingaku7(cChohyoOrderExRow(0).GyoRenban) = kingaku7(cChohyoOrderExRow(0).GyoRenban) * -1
				End If

			End If
		ElseIf rowCount > 1 Then
			' Two or more nonzero rows are summed into one new row.
			If 1 < tmpData.C_ZaiKamokuZandakaAndKoteihi.Count Then
				Dim tmpData1 As New CZaiKamokuZandakaAndKoteihiData
				Dim tmpDataRow1 As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
				' The combined row lives in its own data set tmpData1, which replaces tmpData at
				' the end.
				tmpDataRow1 = tmpData1.C_ZaiKamokuZandakaAndKoteihi.NewC_ZaiKamokuZandakaAndKoteihiRow()

				For j As Integer = 0 To tmpData.C_ZaiKamokuZandakaAndKoteihi.Count - 1
					cChohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, tmpData.C_ZaiKamokuZandakaAndKoteihi(j).KamokuNaibuID.ToString), "KamokuCodeChar ASC")
					' plusFlag becomes -1 under the same sign rule as for single accounts, so each
					' account is signed before it is added. For example, 300 under M plus 200
					' under an unlisted P gives -100.
					Dim plusFlag As Integer = 1

					Dim rangeSonnekiFlag As Boolean = False
					Dim kamokuIndex As Integer
					If kanjoRangeSonnekiChosei IsNot Nothing Then
						For kamokuIndex = 0 To kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku.Count - 1
							If cChohyoOrderExRow(0).InyoKamokuNaibuID = kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku(kamokuIndex).KamokuNaibuID Then
								rangeSonnekiFlag = True
								If cChohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("P") Then
									plusFlag = -1
								End If
								Exit For
							End If
						Next
					End If

					If rangeSonnekiFlag = False AndAlso cChohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("M") Then
						plusFlag = -1
					End If

					tmpDataRow1.KishuZandaka = tmpDataRow1.KishuZandaka + wCkAndKZandakaData(j).KishuZandaka * plusFlag
					' For months 1 to 13, the KarikataHasseiGaku and KashikataHasseiGaku columns
					' are added unsigned. HasseiGaku, Zandaka, Koteihi, Hendohi and their Ruikei
					' columns are added with plusFlag. Both the KessanNashi and plain variants are
					' summed.
					For i As Integer = 1 To 13
						tmpDataRow1.Item("KarikataHasseiGaku" & i.ToString & "KessanNashi") = NullReplace.NDec(tmpDataRow1.Item("KarikataHasseiGaku" & i.ToString & "KessanNashi")) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("KarikataHasseiGaku" & i.ToString & "KessanNashi"))
						tmpDataRow1.Item("KashikataHasseiGaku" & i.ToString & "KessanNashi") = NullReplace.NDec(tmpDataRow1.Item("KashikataHasseiGaku" & i.ToString & "KessanNashi")) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("KashikataHasseiGaku" & i.ToString & "KessanNashi"))
						tmpDataRow1.Item("HasseiGaku" & i.ToString & "KessanNashi") = NullReplace.NDec(tmpDataRow1.Item("HasseiGaku" & i.ToString & "KessanNashi")) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("HasseiGaku" & i.ToString & "KessanNashi")) * plusFlag
						tmpDataRow1.Item("Zandaka" & i.ToString & "KessanNashi") = NullReplace.NDec(tmpDataRow1.Item("Zandaka" & i.ToString & "KessanNashi")) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("Zandaka" & i.ToString & "KessanNashi")) * plusFlag
						tmpDataRow1.Item("Koteihi" & i.ToString & "KessanNashi") = NullReplace.NDec(tmpDataRow1.Item("Koteihi" & i.ToString & "KessanNashi")) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("Koteihi" & i.ToString & "KessanNashi")) * plusFlag
						tmpDataRow1.Item("Hendohi" & i.ToString & "KessanNashi") = NullReplace.NDec(tmpDataRow1.Item("Hendohi" & i.ToString & "KessanNashi")) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("Hendohi" & i.ToString & "KessanNashi")) * plusFlag
						tmpDataRow1.Item("KoteihiRuikei" & i.ToString & "KessanNashi") = NullReplace.NDec(tmpDataRow1.Item("KoteihiRuikei" & i.ToString & "KessanNashi")) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("KoteihiRuikei" & i.ToString & "KessanNashi")) * plusFlag
						tmpDataRow1.Item("HendohiRuikei" & i.ToString & "KessanNashi") = NullReplace.NDec(tmpDataRow1.Item("HendohiRuikei" & i.ToString & "KessanNashi")) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("HendohiRuikei" & i.ToString & "KessanNashi")) * plusFlag
						tmpDataRow1.Item("KarikataHasseiGaku" & i.ToString) = NullReplace.NDec(tmpDataRow1.Item("KarikataHasseiGaku" & i.ToString)) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("KarikataHasseiGaku" & i.ToString))
						tmpDataRow1.Item("KashikataHasseiGaku" & i.ToString) = NullReplace.NDec(tmpDataRow1.Item("KashikataHasseiGaku" & i.ToString)) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("KashikataHasseiGaku" & i.ToString))
						tmpDataRow1.Item("HasseiGaku" & i.ToString) = NullReplace.NDec(tmpDataRow1.Item("HasseiGaku" & i.ToString)) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("HasseiGaku" & i.ToString)) * plusFlag
						tmpDataRow1.Item("Zandaka" & i.ToString) = NullReplace.NDec(tmpDataRow1.Item("Zandaka" & i.ToString)) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("Zandaka" & i.ToString)) * plusFlag
						tmpDataRow1.Item("Koteihi" & i.ToString) = NullReplace.NDec(tmpDataRow1.Item("Koteihi" & i.ToString)) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("Koteihi" & i.ToString)) * plusFlag
						tmpDataRow1.Item("Hendohi" & i.ToString) = NullReplace.NDec(tmpDataRow1.Item("Hendohi" & i.ToString)) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("Hendohi" & i.ToString)) * plusFlag
						tmpDataRow1.Item("KoteihiRuikei" & i.ToString) = NullReplace.NDec(tmpDataRow1.Item("KoteihiRuikei" & i.ToString)) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("KoteihiRuikei" & i.ToString)) * plusFlag
						tmpDataRow1.Item("HendohiRuikei" & i.ToString) = NullReplace.NDec(tmpDataRow1.Item("HendohiRuikei" & i.ToString)) + NullReplace.NDec(tmpData.C_ZaiKamokuZandakaAndKoteihi(j).Item("HendohiRuikei" & i.ToString)) * plusFlag
					Next
					' The identity columns come from the first nonzero row, the lowest code, so
					' the caller treats that account as the line's representative.
					If j = 0 Then
						tmpDataRow1.KamokuNaibuID = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).KamokuNaibuID
						tmpDataRow1.HojoNaibuID = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).HojoNaibuID
						tmpDataRow1.KamokuCode = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).KamokuCode
						tmpDataRow1.KamokuCodeChar = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).KamokuCodeChar
						tmpDataRow1.HojoCode = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).HojoCode
						tmpDataRow1.KamokuHyojiName = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).KamokuHyojiName
						tmpDataRow1.HojoHyojiName = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).HojoHyojiName
						tmpDataRow1.YosoKbn = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).YosoKbn
						tmpDataRow1.KariKashiKbn = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).KariKashiKbn
						tmpDataRow1.BSPLKbn = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).BSPLKbn
						tmpDataRow1.TotalHyoKbn = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).TotalHyoKbn
						tmpDataRow1.TotalLevelKbn = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).TotalLevelKbn
						tmpDataRow1.TotalSeifuKbn = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).TotalSeifuKbn
						tmpDataRow1.ShukeisakiNaibuID = tmpData.C_ZaiKamokuZandakaAndKoteihi(j).ShukeisakiNaibuID
					End If
				Next
				' The row is added only after the loop, once all sums and identity columns are in
				' place.
				tmpData1.C_ZaiKamokuZandakaAndKoteihi.AddC_ZaiKamokuZandakaAndKoteihiRow(tmpDataRow1)
				' The combined amounts already carry their signs, so, unlike the single-row case,
				' no sign rule follows. cChohyoOrderExRow here belongs to the last summed account,
				' and its GyoRenban equals this line.
				If kikbn = 1 Then
					'ヘッダー用行
					kingaku1(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow1, tsukisu, 6)
					kingaku2(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow1, tsukisu, 5)
					kingaku3(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow1, tsukisu, 4)
					kingaku4(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow1, tsukisu, 3)
					kingaku5(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow1, tsukisu, 2)
					kingaku6(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow1, tsukisu, 1)
					kingaku8(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow1, tsukisu, 0)
				Else
					' The prior-period pass writes only the report-month column kingaku7.
					kingaku7(cChohyoOrderExRow(0).GyoRenban) = SetKamokuKingakuData(tmpDataRow1, tsukisu, 0)
				End If

				' The caller receives only the combined row.
				tmpData = tmpData1
			End If
		End If

		Return tmpData

	End Function

	''' <summary>
	'''  0円チェック処理
	''' </summary>
	''' <param name="kamokuZandakaAndKoteihiDataRow">科目残高、償却額、減価償却費情報行データ</param>
	''' <returns>True:すべて0円　False:0円以外の金額あり</returns>
	''' <remarks></remarks>
	Private Function ChkKingaku(ByVal kamokuZandakaAndKoteihiDataRow As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow) As Boolean
		' Starts True and turns False at the first nonzero value. KishuZandaka is checked first,
		' then, for each month 1 to 13, sixteen columns: eight with the KessanNashi suffix and
		' eight without. The loop stops at the start of the month after a nonzero value is found.
		Dim chkResult As Boolean = True

		If kamokuZandakaAndKoteihiDataRow.KishuZandaka <> 0 Then
			chkResult = False
		End If
		For i As Integer = 1 To 13
			If chkResult = False Then
				Exit For
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KarikataHasseiGaku" & i.ToString & "KessanNashi")) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KashikataHasseiGaku" & i.ToString & "KessanNashi")) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & i.ToString & "KessanNashi")) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & i.ToString & "KessanNashi")) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & i.ToString & "KessanNashi")) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & i.ToString & "KessanNashi")) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & i.ToString & "KessanNashi")) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & i.ToString & "KessanNashi")) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KarikataHasseiGaku" & i.ToString)) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KashikataHasseiGaku" & i.ToString)) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & i.ToString)) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & i.ToString)) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & i.ToString)) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & i.ToString)) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & i.ToString)) <> 0 Then
				chkResult = False
			End If
			If NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & i.ToString)) <> 0 Then
				chkResult = False
			End If
		Next

		Return chkResult

	End Function

	''' <summary>
	''' 月次原価計算書帳票データ設定処理（科目）
	''' </summary>
	''' <param name="kamokuZandakaAndKoteihiDataRow">科目残高、償却額、減価償却費情報行データ</param>
	''' <param name="tsukisu">対象月数</param>
	''' <returns>金額１</returns>
	''' <remarks></remarks>
	Private Function SetKamokuKingakuData(ByVal kamokuZandakaAndKoteihiDataRow As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow, ByVal tsukisu As Integer, ByVal zenTuki As Integer) As Decimal
		Dim hasseiKingaku As Decimal = 0
		Dim sTsukisu As Integer

		sTsukisu = tsukisu - zenTuki

		' Months before 1 give 0, for example tsukisu 4 with zenTuki 6.
		If sTsukisu < 1 Then
			hasseiKingaku = 0
		ElseIf zenTuki = 0 AndAlso tsukisu = 13 Then
			Select Case chohyoOrderExDataRowNN(0).GyoRenban
				Case 2 To 10
					If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
						hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & tsukisu.ToString & "KessanNashi"))
					ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
						hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & tsukisu.ToString))
					End If
				Case 13 To 29, 33
					If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
						hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & tsukisu.ToString & "KessanNashi"))
					ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
						hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & tsukisu.ToString))
					End If
				' Other lines, for example 30 to 32 or 34 and above, read the HasseiGaku and
				' Zandaka family.
				Case Else
					If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
						hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & tsukisu.ToString & "KessanNashi"))
					ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
						hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & tsukisu.ToString))
					End If

			End Select
		ElseIf zenTuki = 1 AndAlso tsukisu = 13 Then
			Select Case chohyoOrderExDataRowNN(0).GyoRenban
				Case 2 To 10
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & sTsukisu.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & tsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & sTsukisu.ToString)) + NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & tsukisu.ToString))
						End If
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & sTsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & sTsukisu.ToString))
						End If
					End If
				Case 13 To 29, 33
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & sTsukisu.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & tsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & sTsukisu.ToString)) + NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & tsukisu.ToString))
						End If
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & sTsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & sTsukisu.ToString))
						End If
					End If
				Case Else
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & sTsukisu.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & tsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & sTsukisu.ToString)) + NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & tsukisu.ToString))
						End If
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & sTsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & sTsukisu.ToString))
						End If
					End If
			End Select
		Else
			Select Case chohyoOrderExDataRowNN(0).GyoRenban
				Case 2 To 10
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & sTsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & sTsukisu.ToString))
						End If
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & sTsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & sTsukisu.ToString))
						End If
					End If
				Case 13 To 29, 33
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & sTsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & sTsukisu.ToString))
						End If
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & sTsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & sTsukisu.ToString))
						End If
					End If
				Case Else
					If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & sTsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & sTsukisu.ToString))
						End If
					ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
						If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & sTsukisu.ToString & "KessanNashi"))
						ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
							hasseiKingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & sTsukisu.ToString))
						End If
					End If
			End Select
		End If
		Return hasseiKingaku

	End Function

	''' <summary>
	''' 月次原価計算書帳票データ設定処理（小計）
	''' </summary>
	''' <param name="gokeiKamokuZandakaDataRow">合計科目残高情報行データ</param>
	''' <param name="tsukisu">月数</param>
	''' <returns>金額１</returns>
	''' <remarks></remarks>
	Private Function SetGokeiKingakuData(ByVal gokeiKamokuZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal tsukisu As Integer, ByVal zenTuki As Integer) As Decimal
		' Uses the same month arithmetic as SetKamokuKingakuData, but total rows have only
		' HasseiGaku and Zandaka columns, so the line number plays no part.
		Dim hasseiKingaku As Decimal = 0
		Dim sTsukisu As Integer
		sTsukisu = tsukisu - zenTuki

		If sTsukisu < 1 Then
			hasseiKingaku = 0
		ElseIf zenTuki = 0 AndAlso tsukisu = 13 Then
			' Report month 13 reads the month-13 Zandaka whatever HasseiKbn is.
			If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
				hasseiKingaku = (NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & tsukisu.ToString & "KessanNashi")))
			ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
				hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & tsukisu.ToString))
			End If
		ElseIf zenTuki = 1 AndAlso tsukisu = 13 Then
			' Month 12 when reporting month 13: per-month mode sums months 12 and 13, and
			' cumulative mode reads the month-12 Zandaka.
			If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
				If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
					hasseiKingaku = (NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & sTsukisu.ToString & "KessanNashi")) + NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & tsukisu.ToString & "KessanNashi")))
				ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
					hasseiKingaku = (NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & sTsukisu.ToString)) + NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & tsukisu.ToString)))
				End If
			ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
				If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & sTsukisu.ToString & "KessanNashi"))
				ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & sTsukisu.ToString))
				End If
			End If
		Else
			If outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "0" Then
				If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & sTsukisu.ToString & "KessanNashi"))
				ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & sTsukisu.ToString))
				End If
			ElseIf outputStyleDataRow.KbRengetsuGenkaiHasseiKbn = "1" Then
				If outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = False Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & sTsukisu.ToString & "KessanNashi"))
				ElseIf outputStyleDataRow.KbRengetsuGenkaiKessanShiwakeKbn = True Then
					hasseiKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & sTsukisu.ToString))
				End If
			End If
		End If

		Return hasseiKingaku

	End Function

	''' <summary>
	''' 月次原価計算書帳票データ設定処理（任意項目）
	''' </summary>
	''' <returns>任意項目</returns>
	''' <remarks></remarks>
	Private Function SetMeisaiKoumokuData(ByVal usercontext As UserContextData, ByVal rengetsuGenkaiRiekiMeisaiData As CZaiRengetsuGenkaiRiekiMeisaiData) As CZaiRengetsuGenkaiRiekiMeisaiData
		' SetKobetuKingakuData computes the derived totals first, from the amounts as
		' SetMeisaiData left them, before the SeifuKbn flips below change any slot.
		Dim rengetsuGenkaiRiekiMeisaiDataRow As CZaiRengetsuGenkaiRiekiMeisaiData.C_ZaiRengetsuGenkaiRiekiMeisaiRow

		'個別金額の計算
		Call SetKobetuKingakuData(usercontext)

		'明細既存データセット
		For i As Integer = 1 To 46

			If dataHantei(i) = 1 Then
			Else
				Select Case i
					Case 11, 12, 18, 22, 34, 35, 38, 40, 41, 42, 43, 44, 45, 46
						' Computed lines not recorded this run get HyoKbn 1 and their own number;
						' their GyoKbn and KamokuName are left as the b-arrays hold them.
						bHyoKbn(i) = 1
						bGyoRenban(i) = i
					Case Else
						Continue For
				End Select
			End If

			'罫線部分　-C-
			If i <> 11 AndAlso i <> 12 AndAlso i <> 18 AndAlso i <> 22 AndAlso i <> 34 AndAlso i <> 35 AndAlso i <> 38 Then
				If i <= 40 OrElse i >= 46 Then
					Dim chohyoOrderExRowC() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

					' The sign source is SeifuKbn of the first used order row on line i.
					chohyoOrderExRowC = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND (KamokuShiyoKbn = 1 OR GokeiShiyoKbn = 1)", i))
					'マイナス表示としたいフラグをセットしてあるデータは金額に「-1」を乗じる
					If chohyoOrderExRowC.Length > 0 Then
						If chohyoOrderExRowC(0).SeifuKbn.Equals("M") = True Then
							kingaku1(i) = kingaku1(i) * -1
							kingaku2(i) = kingaku2(i) * -1
							kingaku3(i) = kingaku3(i) * -1
							kingaku4(i) = kingaku4(i) * -1
							kingaku5(i) = kingaku5(i) * -1
							kingaku6(i) = kingaku6(i) * -1
							kingaku7(i) = kingaku7(i) * -1
							kingaku8(i) = kingaku8(i) * -1
						End If
					End If
				End If
			End If

			' Amounts are divided by 1000 and passed to Math.RoundDown with zero digits, so
			' 1,234,567 enters it as 1234.567.
			rengetsuGenkaiRiekiMeisaiDataRow = rengetsuGenkaiRiekiMeisaiData.C_ZaiRengetsuGenkaiRiekiMeisai.NewC_ZaiRengetsuGenkaiRiekiMeisaiRow()
			rengetsuGenkaiRiekiMeisaiDataRow.HyoKbn = bHyoKbn(i)
			rengetsuGenkaiRiekiMeisaiDataRow.GyoRenban = bGyoRenban(i)
			rengetsuGenkaiRiekiMeisaiDataRow.GyoKbn = bGyoKbn(i)
			rengetsuGenkaiRiekiMeisaiDataRow.KamokuName = bKamokuName(i)
			rengetsuGenkaiRiekiMeisaiDataRow.Kingaku1 = Math.RoundDown(kingaku1(i) / 1000, 0)
			'データ判定
			If isOutputFlag = False AndAlso kingaku1(i) <> 0 Then
				isOutputFlag = True
			End If
			rengetsuGenkaiRiekiMeisaiDataRow.Koseihi1 = GetMeisaiKoseihiData(kingaku1(i), kingaku1(11), kingaku1(34), koseihiJunUriageToki(0), i)
			rengetsuGenkaiRiekiMeisaiDataRow.Kingaku2 = Math.RoundDown(kingaku2(i) / 1000, 0)
			'データ判定
			If isOutputFlag = False AndAlso kingaku2(i) <> 0 Then
				isOutputFlag = True
			End If
			rengetsuGenkaiRiekiMeisaiDataRow.Koseihi2 = GetMeisaiKoseihiData(kingaku2(i), kingaku2(11), kingaku2(34), koseihiJunUriageToki(1), i)
			rengetsuGenkaiRiekiMeisaiDataRow.Kingaku3 = Math.RoundDown(kingaku3(i) / 1000, 0)
			'データ判定
			If isOutputFlag = False AndAlso kingaku3(i) <> 0 Then
				isOutputFlag = True
			End If
			rengetsuGenkaiRiekiMeisaiDataRow.Koseihi3 = GetMeisaiKoseihiData(kingaku3(i), kingaku3(11), kingaku3(34), koseihiJunUriageToki(2), i)
			rengetsuGenkaiRiekiMeisaiDataRow.Kingaku4 = Math.RoundDown(kingaku4(i) / 1000, 0)
			'データ判定
			If isOutputFlag = False AndAlso kingaku4(i) <> 0 Then
				isOutputFlag = True
			End If
			rengetsuGenkaiRiekiMeisaiDataRow.Koseihi4 = GetMeisaiKoseihiData(kingaku4(i), kingaku4(11), kingaku4(34), koseihiJunUriageToki(3), i)
			rengetsuGenkaiRiekiMeisaiDataRow.Kingaku5 = Math.RoundDown(kingaku5(i) / 1000, 0)
			'データ判定
			If isOutputFlag = False AndAlso kingaku5(i) <> 0 Then
				isOutputFlag = True
			End If
			rengetsuGenkaiRiekiMeisaiDataRow.Koseihi5 = GetMeisaiKoseihiData(kingaku5(i), kingaku5(11), kingaku5(34), koseihiJunUriageToki(4), i)
			rengetsuGenkaiRiekiMeisaiDataRow.Kingaku6 = Math.RoundDown(kingaku6(i) / 1000, 0)
			'データ判定
			If isOutputFlag = False AndAlso kingaku6(i) <> 0 Then
				isOutputFlag = True
			End If
			rengetsuGenkaiRiekiMeisaiDataRow.Koseihi6 = GetMeisaiKoseihiData(kingaku6(i), kingaku6(11), kingaku6(34), koseihiJunUriageToki(5), i)
			rengetsuGenkaiRiekiMeisaiDataRow.Kingaku7 = Math.RoundDown(kingaku7(i) / 1000, 0)
			'データ判定
			If isOutputFlag = False AndAlso kingaku7(i) <> 0 Then
				isOutputFlag = True
			End If
			' Column 7 is measured against prior-period sales slot 6, since its amount is the
			' prior-period report month. Column 8 uses current-period slot 6.
			rengetsuGenkaiRiekiMeisaiDataRow.Koseihi7 = GetMeisaiKoseihiData(kingaku7(i), kingaku7(11), kingaku7(34), koseihiJunUriageZenki(6), i)
			rengetsuGenkaiRiekiMeisaiDataRow.Kingaku8 = Math.RoundDown(kingaku8(i) / 1000, 0)
			'データ判定
			If isOutputFlag = False AndAlso kingaku8(i) <> 0 Then
				isOutputFlag = True
			End If
			rengetsuGenkaiRiekiMeisaiDataRow.Koseihi8 = GetMeisaiKoseihiData(kingaku8(i), kingaku8(11), kingaku8(34), koseihiJunUriageToki(6), i)
			' The change from the prior-period report month (kingaku7) to the current one
			' (kingaku8), in thousands.
			rengetsuGenkaiRiekiMeisaiDataRow.ZenkiZogen = Math.RoundDown((kingaku8(i) - kingaku7(i)) / 1000, 0)

			Dim zenkiHiritsu As Decimal
			' 0 when either amount is 0, otherwise kingaku8 / kingaku7 * 100 to two places. For
			' example, 300 against 200 gives 150.
			If kingaku7(i) = 0 Or kingaku8(i) = 0 Then
				zenkiHiritsu = 0
			Else
				zenkiHiritsu = Math.RoundDown((kingaku8(i) / kingaku7(i)) * 100, 2)
			End If
			' Values of 100000 or more are shown as 99999.99.
			If 100000 <= zenkiHiritsu Then
				rengetsuGenkaiRiekiMeisaiDataRow.ZenkiHiritsu = 99999.99D
			Else
				rengetsuGenkaiRiekiMeisaiDataRow.ZenkiHiritsu = zenkiHiritsu
			End If

			rengetsuGenkaiRiekiMeisaiData.C_ZaiRengetsuGenkaiRiekiMeisai.AddC_ZaiRengetsuGenkaiRiekiMeisaiRow(rengetsuGenkaiRiekiMeisaiDataRow)

		Next

		Return rengetsuGenkaiRiekiMeisaiData
	End Function

	''' <summary>
	''' 個別金額の計算
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetKobetuKingakuData(ByVal userContext As UserContextData)


		'合計データの計算　当月額（調製額合計）
		kingaku1(11) = kingaku1(2) + kingaku1(3) + kingaku1(4) +
									 kingaku1(5) + kingaku1(6) + kingaku1(7) + kingaku1(8) + kingaku1(9) + kingaku1(10)
		'合計データの計算　前月額
		kingaku2(11) = kingaku2(2) + kingaku2(3) + kingaku2(4) +
									 kingaku2(5) + kingaku2(6) + kingaku2(7) + kingaku2(8) + kingaku2(9) + kingaku2(10)
		'合計データの計算　増減額
		kingaku3(11) = kingaku3(2) + kingaku3(3) + kingaku3(4) +
									 kingaku3(5) + kingaku3(6) + kingaku3(7) + kingaku3(8) + kingaku3(9) + kingaku3(10)
		'合計データの計算　構成比
		kingaku4(11) = kingaku4(2) + kingaku4(3) + kingaku4(4) +
									 kingaku4(5) + kingaku4(6) + kingaku4(7) + kingaku4(8) + kingaku4(9) + kingaku4(10)
		'合計データの計算　前期額
		kingaku5(11) = kingaku5(2) + kingaku5(3) + kingaku5(4) +
									 kingaku5(5) + kingaku5(6) + kingaku5(7) + kingaku5(8) + kingaku5(9) + kingaku5(10)
		'合計データの計算　当期実績額
		kingaku6(11) = kingaku6(2) + kingaku6(3) + kingaku6(4) +
									 kingaku6(5) + kingaku6(6) + kingaku6(7) + kingaku6(8) + kingaku6(9) + kingaku6(10)
		'合計データの計算　前期実績額
		kingaku7(11) = kingaku7(2) + kingaku7(3) + kingaku7(4) +
									 kingaku7(5) + kingaku7(6) + kingaku7(7) + kingaku7(8) + kingaku7(9) + kingaku7(10)
		'合計データの計算　当累計額
		kingaku8(11) = kingaku8(2) + kingaku8(3) + kingaku8(4) +
									 kingaku8(5) + kingaku8(6) + kingaku8(7) + kingaku8(8) + kingaku8(9) + kingaku8(10)
		'計算データの計算　当月額（調製額合計）
		kingaku1(12) = koseihiJunUriageToki(0) - kingaku1(11) 'Sizai211
		'計算データの計算　前月額
		kingaku2(12) = koseihiJunUriageToki(1) - kingaku2(11) 'Sizai211
		'計算データの計算　増減額
		kingaku3(12) = koseihiJunUriageToki(2) - kingaku3(11) 'Sizai211
		'計算データの計算　構成比
		kingaku4(12) = koseihiJunUriageToki(3) - kingaku4(11) 'Sizai211
		'計算データの計算　前期額
		kingaku5(12) = koseihiJunUriageToki(4) - kingaku5(11) 'Sizai211
		'計算データの計算　当期実績額
		kingaku6(12) = koseihiJunUriageToki(5) - kingaku6(11) 'Sizai211
		'計算データの計算　前期実績額
		kingaku7(12) = koseihiJunUriageZenki(6) - kingaku7(11) 'Sizai211
		'計算データの計算　当累計額
		kingaku8(12) = koseihiJunUriageToki(6) - kingaku8(11) 'Sizai211

		'販管費合計データの計算　当月額（調製額合計）
		kingaku1(18) = kingaku1(14) + kingaku1(15) + kingaku1(16) + kingaku1(17)
		'販管費合計データの計算　前月額
		kingaku2(18) = kingaku2(14) + kingaku2(15) + kingaku2(16) + kingaku2(17)
		'販管費合計データの計算　増減額
		kingaku3(18) = kingaku3(14) + kingaku3(15) + kingaku3(16) + kingaku3(17)
		'販管費合計データの計算　構成比
		kingaku4(18) = kingaku4(14) + kingaku4(15) + kingaku4(16) + kingaku4(17)
		'販管費合計データの計算　前期額
		kingaku5(18) = kingaku5(14) + kingaku5(15) + kingaku5(16) + kingaku5(17)
		'販管費合計データの計算　当期実績額
		kingaku6(18) = kingaku6(14) + kingaku6(15) + kingaku6(16) + kingaku6(17)
		'販管費合計データの計算　前期実績額
		kingaku7(18) = kingaku7(14) + kingaku7(15) + kingaku7(16) + kingaku7(17)
		'販管費合計データの計算　当累計額
		kingaku8(18) = kingaku8(14) + kingaku8(15) + kingaku8(16) + kingaku8(17)

		'非営業損益合計データの計算　当月額（調製額合計）
		kingaku1(22) = kingaku1(19) + kingaku1(20) + kingaku1(21)
		'非営業損益合計データの計算　前月額
		kingaku2(22) = kingaku2(19) + kingaku2(20) + kingaku2(21)
		'非営業損益合計データの計算　増減額
		kingaku3(22) = kingaku3(19) + kingaku3(20) + kingaku3(21)
		'非営業損益合計データの計算　構成比
		kingaku4(22) = kingaku4(19) + kingaku4(20) + kingaku4(21)
		'非営業損益合計データの計算　前期額
		kingaku5(22) = kingaku5(19) + kingaku5(20) + kingaku5(21)
		'非営業損益合計データの計算　当期実績額
		kingaku6(22) = kingaku6(19) + kingaku6(20) + kingaku6(21)
		'非営業損益合計データの計算　前期実績額
		kingaku7(22) = kingaku7(19) + kingaku7(20) + kingaku7(21)
		'非営業損益合計データの計算　当累計額
		kingaku8(22) = kingaku8(19) + kingaku8(20) + kingaku8(21)

		'経常損益データの計算　当月額（調製額合計）
		kingaku1(34) = (kingaku1(13) + kingaku1(18) + kingaku1(22) + kingaku1(23) + kingaku1(24) + kingaku1(25) + kingaku1(26) + kingaku1(27) + kingaku1(28) + kingaku1(29)) - kingaku1(30) + kingaku1(31) + kingaku1(33)
		'経常損益データの計算　前月額
		kingaku2(34) = (kingaku2(13) + kingaku2(18) + kingaku2(22) + kingaku2(23) + kingaku2(24) + kingaku2(25) + kingaku2(26) + kingaku2(27) + kingaku2(28) + kingaku2(29)) - kingaku2(30) + kingaku2(31) + kingaku2(33)
		'経常損益データの計算　増減額
		kingaku3(34) = (kingaku3(13) + kingaku3(18) + kingaku3(22) + kingaku3(23) + kingaku3(24) + kingaku3(25) + kingaku3(26) + kingaku3(27) + kingaku3(28) + kingaku3(29)) - kingaku3(30) + kingaku3(31) + kingaku3(33)
		'経常損益データの計算　構成比
		kingaku4(34) = (kingaku4(13) + kingaku4(18) + kingaku4(22) + kingaku4(23) + kingaku4(24) + kingaku4(25) + kingaku4(26) + kingaku4(27) + kingaku4(28) + kingaku4(29)) - kingaku4(30) + kingaku4(31) + kingaku4(33)
		'経常損益データの計算　前期額
		kingaku5(34) = (kingaku5(13) + kingaku5(18) + kingaku5(22) + kingaku5(23) + kingaku5(24) + kingaku5(25) + kingaku5(26) + kingaku5(27) + kingaku5(28) + kingaku5(29)) - kingaku5(30) + kingaku5(31) + kingaku5(33)
		'経常損益データの計算　当期実績額
		kingaku6(34) = (kingaku6(13) + kingaku6(18) + kingaku6(22) + kingaku6(23) + kingaku6(24) + kingaku6(25) + kingaku6(26) + kingaku6(27) + kingaku6(28) + kingaku6(29)) - kingaku6(30) + kingaku6(31) + kingaku6(33)
		'経常損益データの計算　前期実績額
		kingaku7(34) = (kingaku7(13) + kingaku7(18) + kingaku7(22) + kingaku7(23) + kingaku7(24) + kingaku7(25) + kingaku7(26) + kingaku7(27) + kingaku7(28) + kingaku7(29)) - kingaku7(30) + kingaku7(31) + kingaku7(33)
		'経常損益データの計算　当累計額
		kingaku8(34) = (kingaku8(13) + kingaku8(18) + kingaku8(22) + kingaku8(23) + kingaku8(24) + kingaku8(25) + kingaku8(26) + kingaku8(27) + kingaku8(28) + kingaku8(29)) - kingaku8(30) + kingaku8(31) + kingaku8(33)

		'署名等直前損益データの計算　当月額（調製額合計）
		kingaku1(35) = kingaku1(12) - kingaku1(34)
		'署名等直前損益データの計算　前月額
		kingaku2(35) = kingaku2(12) - kingaku2(34)
		'署名等直前損益データの計算　増減額
		kingaku3(35) = kingaku3(12) - kingaku3(34)
		'署名等直前損益データの計算　構成比
		kingaku4(35) = kingaku4(12) - kingaku4(34)
		'署名等直前損益データの計算　前期額
		kingaku5(35) = kingaku5(12) - kingaku5(34)
		'署名等直前損益データの計算　当期実績額
		kingaku6(35) = kingaku6(12) - kingaku6(34)
		'署名等直前損益データの計算　前期実績額
		kingaku7(35) = kingaku7(12) - kingaku7(34)
		'署名等直前損益データの計算　当累計額
		kingaku8(35) = kingaku8(12) - kingaku8(34)

		'個人の方のみ
		If userContext.Komonsaki.Kubun = 0 Then
			'個人の方のみ表示　調整
			'個人の方のみ表示データの計算　当月額（調製額合計）
			kingaku1(38) = (kingaku1(35) + kingaku1(36)) - kingaku1(37)
			'個人の方のみ表示データの計算　前月額
			kingaku2(38) = (kingaku2(35) + kingaku2(36)) - kingaku2(37)
			'個人の方のみ表示データの計算　増減額
			kingaku3(38) = (kingaku3(35) + kingaku3(36)) - kingaku3(37)
			'個人の方のみ表示データの計算　構成比
			kingaku4(38) = (kingaku4(35) + kingaku4(36)) - kingaku4(37)
			'個人の方のみ表示データの計算　前期額
			kingaku5(38) = (kingaku5(35) + kingaku5(36)) - kingaku5(37)
			'個人の方のみ表示データの計算　当期実績額
			kingaku6(38) = (kingaku6(35) + kingaku6(36)) - kingaku6(37)
			'個人の方のみ表示データの計算　前期実績額
			kingaku7(38) = (kingaku7(35) + kingaku7(36)) - kingaku7(37)
			'個人の方のみ表示データの計算　当累計額
			kingaku8(38) = (kingaku8(35) + kingaku8(36)) - kingaku8(37)
		Else
			kingaku1(38) = 0
			kingaku2(38) = 0
			kingaku3(38) = 0
			kingaku4(38) = 0
			kingaku5(38) = 0
			kingaku6(38) = 0
			kingaku7(38) = 0
			kingaku8(38) = 0
		End If

		'売上高順
		'個人事業主の方 
		If userContext.Komonsaki.Kubun = 0 Then
			'合計行 
			kingaku1(40) = kingaku1(38) + kingaku1(39)
			kingaku2(40) = kingaku2(38) + kingaku2(39)
			kingaku3(40) = kingaku3(38) + kingaku3(39)
			kingaku4(40) = kingaku4(38) + kingaku4(39)
			kingaku5(40) = kingaku5(38) + kingaku5(39)
			kingaku6(40) = kingaku6(38) + kingaku6(39)
			kingaku7(40) = kingaku7(38) + kingaku7(39)
			kingaku8(40) = kingaku8(38) + kingaku8(39)
		Else
			'個人事業主以外
			kingaku1(40) = kingaku1(35) + kingaku1(36) - kingaku1(37)
			kingaku2(40) = kingaku2(35) + kingaku2(36) - kingaku2(37)
			kingaku3(40) = kingaku3(35) + kingaku3(36) - kingaku3(37)
			kingaku4(40) = kingaku4(35) + kingaku4(36) - kingaku4(37)
			kingaku5(40) = kingaku5(35) + kingaku5(36) - kingaku5(37)
			kingaku6(40) = kingaku6(35) + kingaku6(36) - kingaku6(37)
			kingaku7(40) = kingaku7(35) + kingaku7(36) - kingaku7(37)
			kingaku8(40) = kingaku8(35) + kingaku8(36) - kingaku8(37)
		End If
		'総額比
		'当月額
		kingaku1(41) = koseihiJunUriageToki(0)
		'前月額
		kingaku2(41) = koseihiJunUriageToki(1)
		'増減額
		kingaku3(41) = koseihiJunUriageToki(2)
		'構成比
		kingaku4(41) = koseihiJunUriageToki(3)
		'前期額
		kingaku5(41) = koseihiJunUriageToki(4)
		'当期実績額
		kingaku6(41) = koseihiJunUriageToki(5)
		'前期実績額
		kingaku7(41) = koseihiJunUriageZenki(6)
		'当累計額
		kingaku8(41) = koseihiJunUriageToki(6)

		kingaku1(42) = kingaku1(34)
		kingaku2(42) = kingaku2(34)
		kingaku3(42) = kingaku3(34)
		kingaku4(42) = kingaku4(34)
		kingaku5(42) = kingaku5(34)
		kingaku6(42) = kingaku6(34)
		kingaku7(42) = kingaku7(34)
		kingaku8(42) = kingaku8(34)

		kingaku1(43) = kingaku1(11)
		kingaku2(43) = kingaku2(11)
		kingaku3(43) = kingaku3(11)
		kingaku4(43) = kingaku4(11)
		kingaku5(43) = kingaku5(11)
		kingaku6(43) = kingaku6(11)
		kingaku7(43) = kingaku7(11)
		kingaku8(43) = kingaku8(11)

		kingaku1(44) = kingaku1(12)
		kingaku2(44) = kingaku2(12)
		kingaku3(44) = kingaku3(12)
		kingaku4(44) = kingaku4(12)
		kingaku5(44) = kingaku5(12)
		kingaku6(44) = kingaku6(12)
		kingaku7(44) = kingaku7(12)
		kingaku8(44) = kingaku8(12)

		'売上高対比	売上高0のチェック
		If 0 < kingaku1(44) Then
			kingaku1(45) = (kingaku1(42) * kingaku1(41)) / kingaku1(44)
		Else
			kingaku1(45) = 0
		End If
		If 0 < kingaku2(44) Then
			kingaku2(45) = (kingaku2(42) * kingaku2(41)) / kingaku2(44)
		Else
			kingaku2(45) = 0
		End If
		If 0 < kingaku3(44) Then
			kingaku3(45) = (kingaku3(42) * kingaku3(41)) / kingaku3(44)
		Else
			kingaku3(45) = 0
		End If
		If 0 < kingaku4(44) Then
			kingaku4(45) = (kingaku4(42) * kingaku4(41)) / kingaku4(44)
		Else
			kingaku4(45) = 0
		End If
		If 0 < kingaku5(44) Then
			kingaku5(45) = (kingaku5(42) * kingaku5(41)) / kingaku5(44)
		Else
			kingaku5(45) = 0
		End If

		If 0 < kingaku6(44) Then
			kingaku6(45) = (kingaku6(42) * kingaku6(41)) / kingaku6(44)
		Else
			kingaku6(45) = 0
		End If
		If 0 < kingaku7(44) Then
			kingaku7(45) = (kingaku7(42) * kingaku7(41)) / kingaku7(44)
		Else
			kingaku7(45) = 0
		End If
		If 0 < kingaku8(44) Then
			kingaku8(45) = (kingaku8(42) * kingaku8(41)) / kingaku8(44)
		Else
			kingaku8(45) = 0
		End If

		'純売上高－売上高対比（構成費以外）
		'当月額
		kingaku1(46) = kingaku1(41) - kingaku1(45)
		'前月額
		kingaku2(46) = kingaku2(41) - kingaku2(45)
		'増減額
		kingaku3(46) = kingaku3(41) - kingaku3(45)
		'構成比
		kingaku4(46) = kingaku4(41) - kingaku4(45)
		'前期額
		kingaku5(46) = kingaku5(41) - kingaku5(45)
		'当期実績額
		kingaku6(46) = kingaku6(41) - kingaku6(45)
		'前期実績額
		kingaku7(46) = kingaku7(41) - kingaku7(45)
		'当累計額
		kingaku8(46) = kingaku8(41) - kingaku8(45)

	End Sub

	Private Function GetMeisaiKoseihiData(ByVal kingaku As Decimal, ByVal kingaku11 As Decimal, ByVal kingaku34 As Decimal, ByVal koseihiJunUriage As Decimal, ByVal gyoRenban As Integer) As Decimal
		Dim result As Decimal = 0
		' A zero amount gives 0 before any base is consulted.
		If kingaku = 0 Then
			result = 0
		Else
			Select Case gyoRenban
				Case 2 To 10
					If kingaku11 = 0 Then
						result = 0
					Else
						result = Math.RoundDown((kingaku / kingaku11) * 100, 2)
					End If
				Case 13 To 33
					If kingaku34 = 0 Then
						result = 0
					Else
						result = Math.RoundDown((kingaku / kingaku34) * 100, 2)
					End If
				Case Else
					If koseihiJunUriage = 0 Then
						result = 0
					Else
						result = Math.RoundDown((kingaku / koseihiJunUriage) * 100, 2)
					End If
			End Select
		End If
		Return result
	End Function

	''' <summary>
	''' 帳票タイトル作成
	''' </summary>
	''' <returns>帳票タイトル</returns>
	''' <remarks></remarks>
	Private Function SetKomokuTitle(ByVal userContext As UserContextData) As String
		' The title follows the first basic info row's industry code: 0 製造費用, 1 医業費用, 2 工事費用, 3
		' 運送費用. Any other code leaves the title Nothing, and an empty table makes the function
		' return Nothing.
		Dim komokuTitle As String

		If basicInfoData.M_ZaiBasicInfo.Count <> 0 Then
			If basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn = "0" Then
				komokuTitle = "製造費用"
			ElseIf basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn = "1" Then
				komokuTitle = "医業費用"
			ElseIf basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn = "2" Then
				komokuTitle = "工事費用"
			ElseIf basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn = "3" Then
				komokuTitle = "運送費用"
			End If
			Return komokuTitle
		End If
	End Function

#End Region


End Class
