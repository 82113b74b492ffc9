' Builds a department-by-month report that sets this period's profit-and-loss and
' manufacturing-cost lines beside the prior period's, with differences, ratios and percentages of
' a denominator total. CreateReportData drives the work: GetData loads the departments in the
' requested code range, the month definitions, the current and prior department total balances and
' the report line layout into fields. GetGokeiKamokuNaibuID then resolves the total IDs used as
' denominators. For each month and department, CreateHeaderData builds the header rows and
' CalcKoseihiBunbo fills the eight denominator fields. CreateMeisaiData then walks the layout,
' using SelectBumonGokeiZandakaData to gather balance rows and CalcMeisaiKingaku to compute each
' line. These steps share state through the fields, so the denominators must be set before each
' detail build, and the Finally block of CreateReportData disposes and clears them.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' Holds per-call state in fields: CreateReportData fills them through GetData and
''' GetGokeiKamokuNaibuID, the loop methods read and overwrite them for each month and department,
''' and its Finally block disposes the data sets and sets the row fields and both lists to Nothing.
''' </summary>
<ClassVersion("10.2.1")> Public Class ZaiBmNikiHikakuSonnekiOutputCreateLogic
	Inherits BusinessLogicBase

	''' <summary>
	''' Unit codes from the input's Tanni: 0 keeps yen amounts, while 1 makes CreateMeisaiData
	''' divide each amount by 1000 and CreateHeaderData print 千円.
	''' </summary>
	Const TanniYen As Integer = 0              '単位:円
	Const TanniSenYen As Integer = 1           '単位:千円
	''' <summary>
	''' Allocation setting codes from the input's HaifuGakuSettei; GetData turns them into the
	''' Boolean passed to the balance query, and CreateMeisaiData picks the allocation sub-line
	''' label from them.
	''' </summary>
	Const HaifuGakuSetteiFukumu As Integer = 1 '配賦額:含む
	Const HaifuGakuSetteiFukumanai As Integer = 0 '配賦額:含まない
	''' <summary>
	''' Output style codes for the prior-period cumulative column: 0 reads the period-end column
	''' Zandaka13, 1 reads the same month's Zandaka column, e.g. Zandaka6 for month 6.
	''' </summary>
	Const ZenkiOutputKimatsu As String = "0"   '前期出力:期末
	Const ZenkiOutputDogetsu As String = "1"   '前期出力:同月
	''' <summary>
	''' Output style codes for the manufacturing-cost denominator: 0 reuses the net sales
	''' denominators, 1 uses the manufacturing cost total's own balances.
	''' </summary>
	Const SeizoGenkaKoseihiBunboJunuriage As String = "0" '構成比:純売上合計
	Const SeizoGenkaKoseihiBunboSeizoGenka As String = "1" '構成比:製造原価構成比
	''' <summary>
	''' Input codes for closing entries; CreateReportData maps them to the column suffix held in
	''' m_KessanShiwakeName.
	''' </summary>
	Const KessanShiwakeFukumu As Integer = 1   '決算仕訳:含む
	Const KessanShiwakeFukumanai As Integer = 0   '決算仕訳:含まない
	Const SeifuKbnP As String = "P"             '正負区分:Plus
	Const SeifuKbnM As String = "M"             '正負区分:Minus
	''' <summary>
	''' Layout rows with GyoKbn 0 are single accounts and are looked up with KamokuKbn 0; GyoKbn 2
	''' rows are totals and are looked up with KamokuKbn 1.
	''' </summary>
	Const GyoKbnKamoku As String = "0"          '行区分:科目
	Const GyoKbnGokei As String = "2"           '行区分:合計
	Const KamokuKbnKamoku As String = "0"       '科目区分:科目
	Const KamokuKbnGokei As String = "1"        '科目区分:合計
	''' <summary>
	''' Every header set holds one row of each title kind; detail rows take theirs from HyoKbn (3 or
	''' 4 gives 1, 5 gives 2), which selects the denominator set used for their percentages.
	''' </summary>
	Const TitleKbnSoneki As Integer = 1         '科目名区分:損益
	Const TitleKbnSeizoGenka As Integer = 2      '科目名区分:製造原価
	''' <summary>
	''' Edaban 0 marks a main line reading HasseiGaku and Zandaka columns; 1 marks the
	''' common-expense allocation sub-line reading the Haifu columns.
	''' </summary>
	Const EdabanTsujo As Integer = 0           '枝番:通常
	Const EdabanEdaban As Integer = 1           '枝番:枝番

	''' <summary>
	''' Output style read in GetData; only its first row is consulted, for the prior-period column
	''' choice and the manufacturing-cost denominator choice.
	''' </summary>
	Private m_OutputStyleDs As ZaiOutputStyleData

	Private m_BumonInfoDs As CmmZaiKomonsakiBumonInfoData
	Private m_CTsukisuDs As CZaiTsukisuData

	''' <summary>
	''' Current and prior period total balances for every selected department, loaded once; rows are
	''' found by department, KamokuKbn and GokeiNaibuID, and amount columns are named by kind, month
	''' and closing-entry suffix.
	''' </summary>
	Private m_CBumonGokeiZandakaTokiDs As CZaiBumonGokeiZandakaData
	Private m_CBumonGokeiZandakaZenkiDs As CZaiBumonGokeiZandakaData
	''' <summary>
	''' Report line layout; consecutive rows sharing HyoKbn and GyoRenban make up one printed line,
	''' and their order is the order of the detail rows.
	''' </summary>
	Private m_VChohyoOrderExDs As VZaiChohyoOrderExData

	''' <summary>
	''' Total rows of the department now being processed, refreshed by
	''' GetBumonGokeiZandakaKoseihiBunbo and left Nothing when that department has no such row.
	''' </summary>
	Private m_JunUriageTokiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
	Private m_JunUriageZenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
	Private m_SeizoGenkaTokiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
	Private m_SeizoGenkaZenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

	''' <summary>
	''' Department IDs in the order the department query returns them; within each month the output
	''' arrays follow this order.
	''' </summary>
	Private m_BumonNaibuIDList As New System.Collections.Generic.List(Of Integer)

	''' <summary>
	''' Total IDs resolved by GetGokeiKamokuNaibuID; they stay -1 when no total is returned, and the
	''' manufacturing cost ID is only looked up when the style's denominator code is 1.
	''' </summary>
	Private m_JunUriageKamokuNaibuID As Integer = -1
	Private m_SeizoGenkaKamokuNaibuID As Integer = -1
	''' <summary>
	''' Total IDs whose report lines are followed by a common-expense allocation sub-line in
	''' CreateMeisaiData.
	''' </summary>
	Private m_KyotsuhiKamokuNaibuID As New System.Collections.Generic.List(Of Integer)

	''' <summary>
	''' Sign codes of the net sales and manufacturing cost lines, taken from the first matching
	''' layout row; Nothing when no row matches.
	''' </summary>
	Private m_JunUriageSeifuKbn As String
	Private m_SeizoGenkaSeifuKbn As String

	''' <summary>
	''' Suffix appended to every amount column name read from the balance rows: empty when closing
	''' entries are included, KessanNashi when they are excluded, so month 4 reads HasseiGaku4 or
	''' HasseiGaku4KessanNashi.
	''' </summary>
	Private m_KessanShiwakeName As String = String.Empty

	''' <summary>
	''' Denominators for profit-and-loss percentages, set by CalcKoseihiBunbo for each month and
	''' department: Togetsu is the month's amount, Ruikei the cumulative one, Zen the prior period
	''' and Toki the current period.
	''' </summary>
	Private m_SonekiTogetsuZenKoseihiBunbo As Decimal
	Private m_SonekiTogetsuTokiKoseihiBunbo As Decimal
	Private m_SonekiRuikeiZenKoseihiBunbo As Decimal
	Private m_SonekiRuikeiTokiKoseihiBunbo As Decimal

	''' <summary>
	''' Matching denominators for manufacturing-cost lines; they copy the profit-and-loss values
	''' when the style's denominator code is 0.
	''' </summary>
	Private m_SeizoGenkaTogetsuZenKoseihiBunbo As Decimal
	Private m_SeizoGenkaTogetsuTokiKoseihiBunbo As Decimal
	Private m_SeizoGenkaRuikeiZenKoseihiBunbo As Decimal
	Private m_SeizoGenkaRuikeiTokiKoseihiBunbo As Decimal

	''' <summary>
	''' Returns an empty result with OutputDataFlg False when no department lies in the code range;
	''' otherwise it returns one header and one detail data set per month and department, plus the
	''' output style.
	''' </summary>
	Public Function CreateReportData(ByVal userContext As UserContextData, ByVal bumonNikiHikakuSonnekiInputData As ZaiBmNikiHikakuSonnekiInputData) As ZaiBmNikiHikakuSonnekiOutputResultData

		Try
			Dim result As New ZaiBmNikiHikakuSonnekiOutputResultData

			Dim canGetData As Boolean = GetData(userContext, bumonNikiHikakuSonnekiInputData)
			If canGetData = False Then
				Return result
			End If

			' Must follow GetData, which loads the output style this method reads to decide
			' whether the manufacturing cost total is needed.
			GetGokeiKamokuNaibuID(userContext)

			Dim vChohyoOrderRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
			' The sign of the net sales line comes from the first layout row that quotes the net
			' sales total; CalcKoseihiBunbo multiplies every net sales denominator by it.
			vChohyoOrderRows = CType(m_VChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", m_JunUriageKamokuNaibuID)), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
			If 0 < vChohyoOrderRows.Length Then
				m_JunUriageSeifuKbn = vChohyoOrderRows(0).SeifuKbn
			End If

			vChohyoOrderRows = CType(m_VChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", m_SeizoGenkaKamokuNaibuID)), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
			If 0 < vChohyoOrderRows.Length Then
				m_SeizoGenkaSeifuKbn = vChohyoOrderRows(0).SeifuKbn
			End If

			vChohyoOrderRows = Nothing

			If bumonNikiHikakuSonnekiInputData.KessanShiwake = KessanShiwakeFukumu Then
				m_KessanShiwakeName = String.Empty '決算仕訳含む場合、カラムサフィックスなし
			ElseIf bumonNikiHikakuSonnekiInputData.KessanShiwake = KessanShiwakeFukumanai Then
				m_KessanShiwakeName = "KessanNashi" '決算仕訳含まない場合、カラムサフィックスは決算なし
			End If

			' One report unit per month and department: months 3 to 5 with 4 departments give (5 -
			' 3 + 1) * 4 = 12 units, stored month by month with departments in list order.
			Dim executeCount As Integer = (bumonNikiHikakuSonnekiInputData.TsukisuTo - bumonNikiHikakuSonnekiInputData.TsukisuFrom + 1) * m_BumonNaibuIDList.Count

			Dim bumonNikiHikakuSonnekiOutputHeaders(executeCount - 1) As CZaiBumonNikiHikakuSonnekiOutputHeaderData
			Dim bumonNikiHikakuSonnekiOutputMeisai(executeCount - 1) As CZaiBumonNikiHikakuSonnekiOutputMeisaiData

			Dim index As Integer = 0
			For currentTsukisu As Integer = bumonNikiHikakuSonnekiInputData.TsukisuFrom To bumonNikiHikakuSonnekiInputData.TsukisuTo
				For Each currentBumon As Integer In m_BumonNaibuIDList.ToArray

					bumonNikiHikakuSonnekiOutputHeaders(index) = CreateHeaderData(userContext, currentTsukisu, currentBumon, bumonNikiHikakuSonnekiInputData.Tanni)

					' Sets the denominator fields that CreateMeisaiData reads through
					' CalcMeisaiKingaku, so it must run for the same month and department just
					' before it.
					CalcKoseihiBunbo(currentTsukisu, currentBumon)

					' The first header row is the profit-and-loss one, so its BumonCode labels
					' every detail row of this unit.
					bumonNikiHikakuSonnekiOutputMeisai(index) = CreateMeisaiData(currentTsukisu, currentBumon, bumonNikiHikakuSonnekiOutputHeaders(index).C_ZaiBumonNikiHikakuSonnekiOutputHeader(0).BumonCode, bumonNikiHikakuSonnekiInputData.Tanni, bumonNikiHikakuSonnekiInputData.HaifuGakuSettei)

					' Adjusts underline codes across neighbouring detail rows: a row whose
					' KasenKbn is lower than the next row's takes that value, e.g. codes 0 then 2
					' become 2 then 2; each row is compared with the next row before that row is
					' itself adjusted.
					For i As Integer = 0 To bumonNikiHikakuSonnekiOutputMeisai(index).C_ZaiBumonNikiHikakuSonnekiOutputMeisai.Count - 2
						If bumonNikiHikakuSonnekiOutputMeisai(index).C_ZaiBumonNikiHikakuSonnekiOutputMeisai(i).KasenKbn < bumonNikiHikakuSonnekiOutputMeisai(index).C_ZaiBumonNikiHikakuSonnekiOutputMeisai(i + 1).KasenKbn Then
							bumonNikiHikakuSonnekiOutputMeisai(index).C_ZaiBumonNikiHikakuSonnekiOutputMeisai(i).KasenKbn = bumonNikiHikakuSonnekiOutputMeisai(index).C_ZaiBumonNikiHikakuSonnekiOutputMeisai(i + 1).KasenKbn
						End If
						' When the next row is an allocation sub-line (Edaban 1 after 0), the main
						' line's KasenKbn is set to null while the sub-line keeps its own.
						If bumonNikiHikakuSonnekiOutputMeisai(index).C_ZaiBumonNikiHikakuSonnekiOutputMeisai(i).Edaban < bumonNikiHikakuSonnekiOutputMeisai(index).C_ZaiBumonNikiHikakuSonnekiOutputMeisai(i + 1).Edaban Then
							bumonNikiHikakuSonnekiOutputMeisai(index).C_ZaiBumonNikiHikakuSonnekiOutputMeisai(i).SetKasenKbnNull()
						End If
					Next

					index = index + 1
				Next
			Next

			' OutputDataFlg becomes True as soon as any unit has at least one detail row; units
			' whose lines were all zero add none.
			For i As Integer = 0 To bumonNikiHikakuSonnekiOutputMeisai.Length - 1
				If 0 < bumonNikiHikakuSonnekiOutputMeisai(i).C_ZaiBumonNikiHikakuSonnekiOutputMeisai.Count Then
					result.OutputDataFlg = True
					Exit For
				End If
			Next

			' The output style data set is handed to the result before the Finally block disposes
			' the field and sets it to Nothing.
			result.OutputStyleDs = Me.m_OutputStyleDs
			result.NikiHikakuSonnekiOutputHeaderDs = bumonNikiHikakuSonnekiOutputHeaders
			result.NikiHikakuSonnekiOutputMeisaiDs = bumonNikiHikakuSonnekiOutputMeisai

			Return result


		Finally
			' Runs on every exit, including the early return when GetData fails and any exception,
			' disposing the loaded data sets and dropping the cached rows and lists.
			If m_OutputStyleDs IsNot Nothing Then
				m_OutputStyleDs.Dispose()
				m_OutputStyleDs = Nothing
			End If

			If m_BumonInfoDs IsNot Nothing Then
				m_BumonInfoDs.Dispose()
				m_BumonInfoDs = Nothing
			End If

			If m_CTsukisuDs IsNot Nothing Then
				m_CTsukisuDs.Dispose()
				m_CTsukisuDs = Nothing
			End If

			If m_CBumonGokeiZandakaTokiDs IsNot Nothing Then
				m_CBumonGokeiZandakaTokiDs.Dispose()
				m_CBumonGokeiZandakaTokiDs = Nothing
			End If

			If m_CBumonGokeiZandakaZenkiDs IsNot Nothing Then
				m_CBumonGokeiZandakaZenkiDs.Dispose()
				m_CBumonGokeiZandakaZenkiDs = Nothing
			End If

			If m_VChohyoOrderExDs IsNot Nothing Then
				m_VChohyoOrderExDs.Dispose()
				m_VChohyoOrderExDs = Nothing
			End If

			m_JunUriageTokiRow = Nothing
			m_JunUriageZenkiRow = Nothing
			m_SeizoGenkaTokiRow = Nothing
			m_SeizoGenkaZenkiRow = Nothing

			m_BumonNaibuIDList = Nothing
			m_KyotsuhiKamokuNaibuID = Nothing

		End Try

	End Function

	''' <summary>
	''' Loads all source data into fields; it returns False, before loading anything past the
	''' department info, when the department code range matches no department.
	''' </summary>
	Private Function GetData(ByVal userContext As UserContextData, ByVal bumonNikiHikakuSonnekiInputData As ZaiBmNikiHikakuSonnekiInputData) As Boolean

		m_OutputStyleDs = (New ZaiFwEditBaseLogic).GetOutputStyle(userContext)

		m_BumonInfoDs = CType(New CmmFw2ZaiKomonsakiBumonInfoDac().SelectInfoFw2BumonKbnAndBumonCode(userContext.JimushoID, userContext.Komonsaki.NaibuID, bumonNikiHikakuSonnekiInputData.BumonKbn, bumonNikiHikakuSonnekiInputData.FromBumonCode, bumonNikiHikakuSonnekiInputData.ToBumonCode, Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)
		If m_BumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
			Return False
		End If

		For Each bumonInfoRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In m_BumonInfoDs.M_CmmZaiKomonsakiBumonInfo
			m_BumonNaibuIDList.Add(bumonInfoRow.BumonNaibuID)
		Next

		' Month definitions for the period; CreateHeaderData reads each month's end date from
		' them.
		m_CTsukisuDs = (New ZaiFwTsukisuCalcLogic).GetTsukiInfo(userContext, Fw.ZaiFwEnum.TsukiKbn.Ki)

		' HaifuGakuSettei 1 asks the balance query to include allocation amounts and 0 asks it to
		' exclude them; any other value leaves the Boolean False.
		Dim kessanShiwakeSelect As String = bumonNikiHikakuSonnekiInputData.KessanShiwake.ToString
		Dim haifuGakuSetteiKbn As Boolean
		If bumonNikiHikakuSonnekiInputData.HaifuGakuSettei = HaifuGakuSetteiFukumu Then
			haifuGakuSetteiKbn = True
		ElseIf bumonNikiHikakuSonnekiInputData.HaifuGakuSettei = HaifuGakuSetteiFukumanai Then
			haifuGakuSetteiKbn = False
		End If

		' Both periods are read for the same department list, so a department absent from one set
		' simply yields no row in the later lookups.
		m_CBumonGokeiZandakaTokiDs = (New ZaiFw2ZandakaLogic).GetGokeiBumonZandakaInfo(userContext, Fw.ZaiFwEnum.ZandakaTyoseiKbn.Toki, m_BumonNaibuIDList.ToArray, kessanShiwakeSelect, haifuGakuSetteiKbn)
		m_CBumonGokeiZandakaZenkiDs = (New ZaiFw2ZandakaLogic).GetGokeiBumonZandakaInfo(userContext, Fw.ZaiFwEnum.ZandakaTyoseiKbn.ZenKi, m_BumonNaibuIDList.ToArray, kessanShiwakeSelect, haifuGakuSetteiKbn)

		' Report line layout for this client, used for signs, names, codes and line order.
		m_VChohyoOrderExDs = CType(New ZaiFw2VChohyoOrderExDac().SelectInfoFw2NikiHikakuSonneki(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), VZaiChohyoOrderExData)


		Return True

	End Function

	''' <summary>
	''' Resolves the total IDs used as denominators and the common-expense total IDs from element
	''' identifier strings, looked up through ZaiFwGokeiKamokuLogic.
	''' </summary>
	Private Sub GetGokeiKamokuNaibuID(ByVal userContext As UserContextData)
		Dim bumonGokeiLogic As New ZaiFwGokeiKamokuLogic

		Dim zaiBasicInfo As ZaiBasicInfoData = (New ZaiFwBasicInfoLogic).GetBasicInfoData(userContext)
		Dim yosoShikibetsuID As String

		' GyoshuKbn 2 uses the JunUriageKei element as the net sales total; every other code uses
		' JunUriage.
		If Not ("2".Equals(zaiBasicInfo.M_ZaiBasicInfo(0).GyoshuKbn)) Then
			yosoShikibetsuID = "JunUriage"
		Else
			yosoShikibetsuID = "JunUriageKei"
		End If

		Dim gokeiKamokuData As ZaiGokeiKamokuData
		gokeiKamokuData = bumonGokeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, yosoShikibetsuID)
		If gokeiKamokuData IsNot Nothing Then
			' Only the first returned total row is used.
			m_JunUriageKamokuNaibuID = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
		End If

		If SeizoGenkaKoseihiBunboSeizoGenka.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo) Then
			gokeiKamokuData = bumonGokeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSeizoGenka")
			If gokeiKamokuData IsNot Nothing Then
				m_SeizoGenkaKamokuNaibuID = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
			End If
		End If

		' Every returned row is a common-expense total, so all of their IDs are kept.
		gokeiKamokuData = bumonGokeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeKyotsuhiOutput")
		If gokeiKamokuData IsNot Nothing Then
			For Each kamokuInfoRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow In gokeiKamokuData.M_ZaiGokeiKamoku
				m_KyotsuhiKamokuNaibuID.Add(kamokuInfoRow.GokeiNaibuID)
			Next
		End If
		bumonGokeiLogic = Nothing
		If gokeiKamokuData IsNot Nothing Then
			gokeiKamokuData.Dispose()
			gokeiKamokuData = Nothing
		End If
		zaiBasicInfo = Nothing

	End Sub

	''' <summary>
	''' Finds the department's net sales total rows in both periods, and its manufacturing cost
	''' total rows when the style's denominator code is 1; the fields are cleared first so a
	''' department without rows does not inherit the previous department's rows.
	''' </summary>
	Private Sub GetBumonGokeiZandakaKoseihiBunbo(ByVal bumonNaibuID As Integer)

		Dim selectRows() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

		m_JunUriageTokiRow = Nothing
		m_JunUriageZenkiRow = Nothing
		' Filter example: department 12 with net sales total 305 gives BumonNaibuID = 12 AND
		' KamokuKbn = '1' AND GokeiNaibuID = 305, where KamokuKbn 1 restricts the match to total
		' rows.
		selectRows = CType(m_CBumonGokeiZandakaTokiDs.C_ZaiBumonGokeiZandaka.Select(String.Format("BumonNaibuID = {0} AND KamokuKbn = '1' AND GokeiNaibuID = {1}", bumonNaibuID, m_JunUriageKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
		If 0 < selectRows.Length Then
			m_JunUriageTokiRow = selectRows(0)
		End If

		selectRows = CType(m_CBumonGokeiZandakaZenkiDs.C_ZaiBumonGokeiZandaka.Select(String.Format("BumonNaibuID = {0} AND KamokuKbn = '1' AND GokeiNaibuID = {1}", bumonNaibuID, m_JunUriageKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
		If 0 < selectRows.Length Then
			m_JunUriageZenkiRow = selectRows(0)
		End If

		If SeizoGenkaKoseihiBunboSeizoGenka.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo) Then
			m_SeizoGenkaTokiRow = Nothing
			m_SeizoGenkaZenkiRow = Nothing

			selectRows = CType(m_CBumonGokeiZandakaTokiDs.C_ZaiBumonGokeiZandaka.Select(String.Format("BumonNaibuID = {0} AND KamokuKbn = '1' AND GokeiNaibuID = {1}", bumonNaibuID, m_SeizoGenkaKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
			If 0 < selectRows.Length Then
				m_SeizoGenkaTokiRow = selectRows(0)
			End If

			selectRows = CType(m_CBumonGokeiZandakaZenkiDs.C_ZaiBumonGokeiZandaka.Select(String.Format("BumonNaibuID = {0} AND KamokuKbn = '1' AND GokeiNaibuID = {1}", bumonNaibuID, m_SeizoGenkaKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
			If 0 < selectRows.Length Then
				m_SeizoGenkaZenkiRow = selectRows(0)
			End If
		End If

	End Sub

	''' <summary>
	''' Builds two header rows for one month and department, one per title kind, each carrying the
	''' client name, the fiscal year dates in Japanese era form, the era, year and month of the
	''' month's end date, the unit label and the prior-period column caption.
	''' </summary>
	Private Function CreateHeaderData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal bumonNaibuID As Integer, ByVal tanniKbn As Integer) _
				As CZaiBumonNikiHikakuSonnekiOutputHeaderData

		Dim headerDs As New CZaiBumonNikiHikakuSonnekiOutputHeaderData
		Dim headerRow As CZaiBumonNikiHikakuSonnekiOutputHeaderData.C_ZaiBumonNikiHikakuSonnekiOutputHeaderRow

		' Month rows are filtered by month number, KiKbn 1 and YukoKbn True, and the KikanTo of
		' the first match gives the submission era fields.
		Dim tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow = CType(m_CTsukisuDs.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0} AND KiKbn = 1 AND YukoKbn = True", tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())

		' Looks up the department by client office, client and department ID.
		Dim bumonInfoRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = m_BumonInfoDs.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, bumonNaibuID)

		Dim dateUtil As New DateUtil
		Dim fromJigyoNendoEra As JapaneseEra = dateUtil.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
		Dim toJigyoNendoEra As JapaneseEra = dateUtil.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
		Dim teishutsuEra As JapaneseEra = dateUtil.ToJapaneseEra(tsukisuRows(0).KikanTo)
		dateUtil = Nothing

		For Each titleKbnItem As Integer In New Integer() {TitleKbnSoneki, TitleKbnSeizoGenka}

			headerRow = headerDs.C_ZaiBumonNikiHikakuSonnekiOutputHeader.NewC_ZaiBumonNikiHikakuSonnekiOutputHeaderRow

			headerRow.Tsukisu = tsukisu
			headerRow.NBumonCode = bumonInfoRow.NBumonCode
			headerRow.TitleKbn = titleKbnItem
			headerRow.KomonsakiID = userContext.Komonsaki.KomonsakiID
			headerRow.KomonsakiName = userContext.Komonsaki.Name
			headerRow.NBumonName = bumonInfoRow.NBumonName
			headerRow.FromJigyoNendoGGG = fromJigyoNendoEra.Era
			headerRow.FromJigyoNendoYY = fromJigyoNendoEra.Year
			headerRow.FromJigyoNendoMM = userContext.Komonsaki.FromJigyoNendo.Month
			headerRow.FromJigyoNendoDD = userContext.Komonsaki.FromJigyoNendo.Day
			headerRow.ToJigyoNendoGGG = toJigyoNendoEra.Era
			headerRow.ToJigyoNendoYY = toJigyoNendoEra.Year
			headerRow.ToJigyoNendoMM = userContext.Komonsaki.ToJigyoNendo.Month
			headerRow.ToJigyoNendoDD = userContext.Komonsaki.ToJigyoNendo.Day
			headerRow.TeishutsuGengo = teishutsuEra.Era
			headerRow.TeishutsuNen = teishutsuEra.Year
			headerRow.TeishutsuTsuki = teishutsuEra.Month

			' A unit code other than 0 or 1 leaves Tanni unset.
			If tanniKbn = TanniYen Then
				headerRow.Tanni = "円"
			ElseIf tanniKbn = TanniSenYen Then
				headerRow.Tanni = "千円"
			End If

			' The caption follows the same style code as the prior-period cumulative column in
			' CalcMeisaiKingaku.
			If ZenkiOutputKimatsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
				headerRow.RuiZen = "前  期  期  末"
			ElseIf ZenkiOutputDogetsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
				headerRow.RuiZen = "前  期  同  月"
			End If

			headerDs.C_ZaiBumonNikiHikakuSonnekiOutputHeader.AddC_ZaiBumonNikiHikakuSonnekiOutputHeaderRow(headerRow)

		Next


		Return headerDs


	End Function

	''' <summary>
	''' All eight denominators are reset to zero before reading, so a department without a net sales
	''' row gets zero denominators and every percentage of its lines becomes 0.
	''' </summary>
	Private Sub CalcKoseihiBunbo(ByVal tsukisu As Integer, ByVal bumonNaibuID As Integer)

		m_SonekiTogetsuZenKoseihiBunbo = 0
		m_SonekiTogetsuTokiKoseihiBunbo = 0
		m_SonekiRuikeiZenKoseihiBunbo = 0
		m_SonekiRuikeiTokiKoseihiBunbo = 0
		m_SeizoGenkaTogetsuZenKoseihiBunbo = 0
		m_SeizoGenkaTogetsuTokiKoseihiBunbo = 0
		m_SeizoGenkaRuikeiZenKoseihiBunbo = 0
		m_SeizoGenkaRuikeiTokiKoseihiBunbo = 0

		GetBumonGokeiZandakaKoseihiBunbo(bumonNaibuID)

		Dim seifuKbn As Decimal

		' A sign code other than P or M leaves the multiplier at 0, which also makes these
		' denominators 0.
		If SeifuKbnP.Equals(m_JunUriageSeifuKbn) Then
			seifuKbn = CDec(1)
		ElseIf SeifuKbnM.Equals(m_JunUriageSeifuKbn) Then
			seifuKbn = CDec(-1)
		End If

		If m_JunUriageZenkiRow IsNot Nothing Then
			' Example: month 4 with closing entries excluded reads HasseiGaku4KessanNashi, and a
			' sales amount of 1,000,000 with sign M becomes -1,000,000.
			m_SonekiTogetsuZenKoseihiBunbo = NullReplace.NDec(m_JunUriageZenkiRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn

			'前期出力:期末の場合、前期累計は期末期間累計
			If ZenkiOutputKimatsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
				m_SonekiRuikeiZenKoseihiBunbo = NullReplace.NDec(m_JunUriageZenkiRow(String.Format("Zandaka13{0}", m_KessanShiwakeName))) * seifuKbn

				'前期出力:同月の場合、累計は当月度末
			ElseIf ZenkiOutputDogetsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
				m_SonekiRuikeiZenKoseihiBunbo = NullReplace.NDec(m_JunUriageZenkiRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn
			End If

		End If

		If m_JunUriageTokiRow IsNot Nothing Then
			m_SonekiTogetsuTokiKoseihiBunbo = NullReplace.NDec(m_JunUriageTokiRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn
			' Current cumulative always comes from the month's Zandaka column, unlike the prior
			' cumulative, which follows the style.
			m_SonekiRuikeiTokiKoseihiBunbo = NullReplace.NDec(m_JunUriageTokiRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn
		End If

		' Denominator code 0 makes manufacturing-cost percentages use the net sales denominators
		' just computed.
		If SeizoGenkaKoseihiBunboJunuriage.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo) Then '純売上
			m_SeizoGenkaTogetsuZenKoseihiBunbo = m_SonekiTogetsuZenKoseihiBunbo
			m_SeizoGenkaTogetsuTokiKoseihiBunbo = m_SonekiTogetsuTokiKoseihiBunbo
			m_SeizoGenkaRuikeiZenKoseihiBunbo = m_SonekiRuikeiZenKoseihiBunbo
			m_SeizoGenkaRuikeiTokiKoseihiBunbo = m_SonekiRuikeiTokiKoseihiBunbo

		ElseIf SeizoGenkaKoseihiBunboSeizoGenka.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo) Then '製造原価

			' When the manufacturing cost sign is neither P nor M, the multiplier keeps the net
			' sales value set above.
			If SeifuKbnP.Equals(m_SeizoGenkaSeifuKbn) Then
				seifuKbn = CDec(1)
			ElseIf SeifuKbnM.Equals(m_SeizoGenkaSeifuKbn) Then
				seifuKbn = CDec(-1)
			End If

			If m_SeizoGenkaZenkiRow IsNot Nothing Then
				m_SeizoGenkaTogetsuZenKoseihiBunbo = NullReplace.NDec(m_SeizoGenkaZenkiRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn

				'前期出力:期末の場合、前期累計は期末期間累計
				If ZenkiOutputKimatsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
					m_SeizoGenkaRuikeiZenKoseihiBunbo = NullReplace.NDec(m_SeizoGenkaZenkiRow(String.Format("Zandaka13{0}", m_KessanShiwakeName))) * seifuKbn

					'前期出力:同月の場合、累計は当月度末
				ElseIf ZenkiOutputDogetsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
					m_SeizoGenkaRuikeiZenKoseihiBunbo = NullReplace.NDec(m_SeizoGenkaZenkiRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn
				End If
			End If

			If m_SeizoGenkaTokiRow IsNot Nothing Then
				m_SeizoGenkaTogetsuTokiKoseihiBunbo = NullReplace.NDec(m_SeizoGenkaTokiRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn
				m_SeizoGenkaRuikeiTokiKoseihiBunbo = NullReplace.NDec(m_SeizoGenkaTokiRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn
			End If

		End If

	End Sub

	''' <summary>
	''' Builds the detail rows for one month and department by walking the layout one group at a
	''' time. Each group becomes at most one main row, plus an allocation sub-line for
	''' common-expense totals, and groups whose amounts are all zero produce nothing.
	''' </summary>
	Private Function CreateMeisaiData(ByVal tsukisu As Integer, ByVal bumonNaibuID As Integer, ByVal bumonCode As String, ByVal tanniKbn As Integer, ByVal haifuGakuSetteiKbn As Integer) _
				As CZaiBumonNikiHikakuSonnekiOutputMeisaiData

		Dim meisaiDs As New CZaiBumonNikiHikakuSonnekiOutputMeisaiData
		Dim meisaiRow As CZaiBumonNikiHikakuSonnekiOutputMeisaiData.C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow

		Dim index As Integer
		Dim vChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

		Dim renbanCount As Integer
		Dim keyCount As Integer = 0
		Dim kyotsuhiFlg As Boolean

		Dim bumonGokeiZandakaTokiDs As New CZaiBumonGokeiZandakaData
		Dim bumonGokeiZandakaZenkiDs As New CZaiBumonGokeiZandakaData

		kyotsuhiFlg = False

		For i As Integer = 0 To m_VChohyoOrderExDs.V_ZaiChohyoOrderEx.Count - 1

			' keyCount counts rows within the current group; only the group's first row (keyCount
			' 0) does the work, and the rest are passed over.
			If keyCount = 0 Then
				vChohyoOrderExRow = m_VChohyoOrderExDs.V_ZaiChohyoOrderEx(i)

				index = i

				' Group size counts every layout row with this HyoKbn and GyoRenban, which relies
				' on those rows sitting next to each other in the layout.
				renbanCount = m_VChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1}", vChohyoOrderExRow.HyoKbn, vChohyoOrderExRow.GyoRenban)).Length

				' The two scratch data sets are reused for every group, so they are emptied before
				' SelectBumonGokeiZandakaData fills them.
				bumonGokeiZandakaTokiDs.Clear()
				bumonGokeiZandakaZenkiDs.Clear()

				' Returns the index of the group row whose names and code this line uses. For
				' a total it is the total's own row. For accounts it is the non-zero account
				' with the smallest KamokuCodeChar.
				index = SelectBumonGokeiZandakaData(bumonGokeiZandakaTokiDs, bumonGokeiZandakaZenkiDs, tsukisu, bumonNaibuID, vChohyoOrderExRow.GyoKbn, i, renbanCount)

				' The current-period scratch set is empty when no row of the group has a balance
				' row or every account in it is zero, and the group is then skipped.
				If 0 < bumonGokeiZandakaTokiDs.C_ZaiBumonGokeiZandaka.Count Then
					' From here on, the chosen row supplies the names, signs and flags for the
					' printed line.
					vChohyoOrderExRow = m_VChohyoOrderExDs.V_ZaiChohyoOrderEx(index)

					' Runs once for an ordinary line; for a common-expense total that has been
					' added, it runs a second time with kyotsuhiFlg True, producing the Edaban 1
					' allocation sub-line from the same balance rows.
					Do
						meisaiRow = meisaiDs.C_ZaiBumonNikiHikakuSonnekiOutputMeisai.NewC_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow

						meisaiRow.Tsukisu = tsukisu
						meisaiRow.BumonCode = bumonCode

						' HyoKbn 3 and 4 are profit-and-loss tables and 5 is the manufacturing
						' cost table; the title kind picks the denominators in CalcMeisaiKingaku.
						If vChohyoOrderExRow.HyoKbn = 3 OrElse _
							vChohyoOrderExRow.HyoKbn = 4 Then
							meisaiRow.TitleKbn = TitleKbnSoneki
						ElseIf vChohyoOrderExRow.HyoKbn = 5 Then
							meisaiRow.TitleKbn = TitleKbnSeizoGenka
						End If

						meisaiRow.NGyoRenban = vChohyoOrderExRow.NGyoRenban

						If kyotsuhiFlg = False Then
							meisaiRow.Edaban = EdabanTsujo
						Else
							meisaiRow.Edaban = EdabanEdaban
						End If

						meisaiRow.NGyoKbn = vChohyoOrderExRow.NGyoKbn

						' Brackets around the line name follow NameKakkoKbn only on the main line.
						If kyotsuhiFlg = False Then
							Select Case vChohyoOrderExRow.NameKakkoKbn
								Case "0"
									'行名括弧を出力しない場合
									meisaiRow.Kakko1 = String.Empty
									meisaiRow.Kakko2 = String.Empty
								Case "1"
									'行名の括弧が【 】括弧の場合
									meisaiRow.Kakko1 = "【"
									meisaiRow.Kakko2 = "】"
								Case "2"
									'行名の括弧が〔 〕括弧の場合
									meisaiRow.Kakko1 = "〔"
									meisaiRow.Kakko2 = "〕"
								Case "3"
									'行名の括弧が（ ）括弧の場合
									meisaiRow.Kakko1 = "（"
									meisaiRow.Kakko2 = "）"
							End Select
						Else
							meisaiRow.IsKakko1Null()
							meisaiRow.IsKakko2Null()
						End If


						If kyotsuhiFlg = False Then
							' NameKbn 0 takes the account or total display name according to the
							' line kind, and 1 takes the half-width specified name; the allocation
							' sub-line instead gets a fixed label chosen by the allocation
							' setting.
							If "0".Equals(vChohyoOrderExRow.NameKbn) Then
								'科目名区分が"科目名"の場合
								If GyoKbnKamoku.Equals(vChohyoOrderExRow.GyoKbn) Then
									'行区分が科目の場合
									meisaiRow.NKamokuName = vChohyoOrderExRow.NKamokuHyojiName
								ElseIf GyoKbnGokei.Equals(vChohyoOrderExRow.GyoKbn) Then
									'行区分が合計の場合
									meisaiRow.NKamokuName = vChohyoOrderExRow.NGokeiHyojiName
								End If
							ElseIf "1".Equals(vChohyoOrderExRow.NameKbn) Then
								'科目名区分が"表示名半角"の場合
								meisaiRow.NKamokuName = vChohyoOrderExRow.NShiteiHyojiNameH
							End If
							meisaiRow.KamokuName = Strings.RemoveSpace(meisaiRow.KamokuName)
						Else
							' With allocation included, the label presents the figure as the
							' allocated portion within the amount; otherwise it presents it as the
							' allocated amount itself.
							If haifuGakuSetteiKbn = HaifuGakuSetteiFukumu Then
								meisaiRow.KamokuName = "(内共通費配賦額)"
							ElseIf haifuGakuSetteiKbn = HaifuGakuSetteiFukumanai Then
								meisaiRow.KamokuName = "(共通費配賦額)"
							End If
						End If

						' An account line that merged several accounts has more than one
						' current-period scratch row, because SelectBumonGokeiZandakaData then
						' appends a marker row; with CodeOutputKbn 0 such a line shows ****
						' instead of a code.
						If GyoKbnKamoku.Equals(vChohyoOrderExRow.GyoKbn) Then
							'行区分が科目の場合
							If 1 < bumonGokeiZandakaTokiDs.C_ZaiBumonGokeiZandaka.Count AndAlso "0".Equals(vChohyoOrderExRow.CodeOutputKbn) Then
								meisaiRow.KamokuCode = "****"
							Else
								meisaiRow.NKamokuCode = vChohyoOrderExRow.NKamokuCode
							End If
						ElseIf GyoKbnGokei.Equals(vChohyoOrderExRow.GyoKbn) Then
							'行区分が合計の場合
							meisaiRow.SetKamokuCodeNull()
						End If

						' Amounts come from the first scratch rows, which hold either the total's
						' own rows or the summed account rows; the marker row is never read here.
						CalcMeisaiKingaku(meisaiRow, bumonGokeiZandakaTokiDs.C_ZaiBumonGokeiZandaka(0), bumonGokeiZandakaZenkiDs.C_ZaiBumonGokeiZandaka(0), tsukisu, vChohyoOrderExRow.SeifuKbn)

						meisaiRow.NKasenKbn = vChohyoOrderExRow.NKasenKbn
						meisaiRow.NAmikakeKbn = vChohyoOrderExRow.NKasenKbn

						' The zero test uses yen amounts before any unit conversion, and a skipped
						' row also ends the loop, so no sub-line follows a zero main line.
						If 0 = meisaiRow.TogetsuZenKingaku AndAlso 0 = meisaiRow.TogetsuTokiKingaku AndAlso 0 = meisaiRow.RuikeiZenKingaku AndAlso 0 = meisaiRow.RuikeiTokiKingaku Then
							'金額がすべてゼロの場合、明細行を出力しない
							kyotsuhiFlg = False
						Else
							' Thousands-of-yen output divides the six amounts by 1000 and passes
							' them to Math.RoundDown with zero decimals, e.g. 12,345,678 becomes
							' 12,345.678 before rounding; percentages and ratios were already
							' computed from yen amounts.
							If TanniSenYen = tanniKbn Then
								meisaiRow.TogetsuZenKingaku = Math.RoundDown(meisaiRow.TogetsuZenKingaku / 1000, 0)
								meisaiRow.TogetsuTokiKingaku = Math.RoundDown(meisaiRow.TogetsuTokiKingaku / 1000, 0)
								meisaiRow.TogetsuZogen = Math.RoundDown(meisaiRow.TogetsuZogen / 1000, 0)
								meisaiRow.RuikeiZenKingaku = Math.RoundDown(meisaiRow.RuikeiZenKingaku / 1000, 0)
								meisaiRow.RuikeiTokiKingaku = Math.RoundDown(meisaiRow.RuikeiTokiKingaku / 1000, 0)
								meisaiRow.RuikeiZogen = Math.RoundDown(meisaiRow.RuikeiZogen / 1000, 0)
							End If

							meisaiDs.C_ZaiBumonNikiHikakuSonnekiOutputMeisai.AddC_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow(meisaiRow)

							' Only a main total line whose total ID is in the common-expense list
							' asks for another pass; after a sub-line the flag goes back to False
							' and the loop ends.
							If kyotsuhiFlg = False AndAlso GyoKbnGokei.Equals(vChohyoOrderExRow.GyoKbn) Then
								If Me.m_KyotsuhiKamokuNaibuID.IndexOf(vChohyoOrderExRow.InyoKamokuNaibuID) <> -1 Then
									kyotsuhiFlg = True
								Else
									kyotsuhiFlg = False
								End If
							Else
								kyotsuhiFlg = False
							End If
						End If

					Loop While kyotsuhiFlg = True

				End If

			End If

			' Example: a group of 3 starting at row 5 is handled at row 5; keyCount reaches 3 at
			' row 7 and resets, so row 8 starts the next group.
			keyCount += 1

			If renbanCount <= keyCount Then
				keyCount = 0
			End If

		Next

		Return meisaiDs

	End Function

	''' <summary>
	''' Fills tokiDs and zenkiDs with the balance rows for one line group by scanning rows
	''' currentIndex through currentIndex + renbanCount - 1, and returns the layout index whose row
	''' describes the printed line.
	''' </summary>
	Private Function SelectBumonGokeiZandakaData(ByVal tokiDs As CZaiBumonGokeiZandakaData, ByVal zenkiDs As CZaiBumonGokeiZandakaData, ByVal tsukisu As Integer, ByVal bumonNaibuID As Integer, ByVal gyoKbn As String, ByVal currentIndex As Integer, ByVal renbanCount As Integer) As Integer

		Dim kamokuKbn As String
		Dim kamoku As String = String.Empty
		Dim selectIndex As Integer
		Dim resultIndex As Integer
		Dim seifuKbn As Decimal

		Dim teishutsuZandakaTokiData As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
		Dim zenkiTeishutsuZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
		Dim teishutsuGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
		Dim vChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

		Dim hasseiGakuCount As Integer = 0
		Dim hasseiGakuRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
		Dim zenkiHasseiGakuRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

		For i As Integer = currentIndex To currentIndex + renbanCount - 1

			vChohyoOrderExRow = m_VChohyoOrderExDs.V_ZaiChohyoOrderEx(i)

			If GyoKbnKamoku.Equals(vChohyoOrderExRow.GyoKbn) Then
				kamokuKbn = KamokuKbnKamoku
			ElseIf GyoKbnGokei.Equals(vChohyoOrderExRow.GyoKbn) Then
				kamokuKbn = KamokuKbnGokei
			End If

			' Both periods are looked up by the same key; a layout row with no current-period row
			' is ignored entirely.
			teishutsuZandakaTokiData = m_CBumonGokeiZandakaTokiDs.C_ZaiBumonGokeiZandaka.FindByBumonNaibuIDKamokuKbnGokeiNaibuID(bumonNaibuID, kamokuKbn, vChohyoOrderExRow.InyoKamokuNaibuID)
			zenkiTeishutsuZandakaDataRow = m_CBumonGokeiZandakaZenkiDs.C_ZaiBumonGokeiZandaka.FindByBumonNaibuIDKamokuKbnGokeiNaibuID(bumonNaibuID, kamokuKbn, vChohyoOrderExRow.InyoKamokuNaibuID)

			If Not teishutsuZandakaTokiData Is Nothing Then
				If KamokuKbnKamoku.Equals(kamokuKbn) Then
					' Accounts whose compared amounts are all zero are left out of both the sum
					' and the code choice.
					If Not Me.CheckBumonGokeiZandakaKingakuZero(teishutsuZandakaTokiData, zenkiTeishutsuZandakaDataRow, tsukisu) Then
						' The first non-zero account creates the two sum rows, keyed by its own
						' ID; later accounts only add to them.
						If hasseiGakuCount = 0 Then
							hasseiGakuRow = tokiDs.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
							zenkiHasseiGakuRow = zenkiDs.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
							For Each dataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow In New CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow() {hasseiGakuRow, zenkiHasseiGakuRow}
								dataRow.BumonNaibuID = bumonNaibuID
								dataRow.KamokuKbn = kamokuKbn
								dataRow.GokeiNaibuID = vChohyoOrderExRow.InyoKamokuNaibuID
							Next
						End If
						hasseiGakuCount = hasseiGakuCount + 1

						' Each account's amounts are signed by the layout's KamokuTotalSeifuKbn
						' before summing, e.g. sales of 500 with P and returns of 80 with M add up
						' to 420.
						If SeifuKbnP.Equals(vChohyoOrderExRow.KamokuTotalSeifuKbn) Then
							seifuKbn = 1
						ElseIf SeifuKbnM.Equals(vChohyoOrderExRow.KamokuTotalSeifuKbn) Then
							seifuKbn = -1
						End If

						' Only the month's HasseiGaku and Zandaka columns and the prior cumulative
						' column chosen by the style are summed; the other columns of the sum rows
						' stay as created.
						hasseiGakuRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName)) = NullReplace.NDec(hasseiGakuRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName))) + NullReplace.NDec(teishutsuZandakaTokiData(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn
						zenkiHasseiGakuRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName)) = NullReplace.NDec(zenkiHasseiGakuRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName))) + NullReplace.NDec(zenkiTeishutsuZandakaDataRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn

						hasseiGakuRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName)) = NullReplace.NDec(hasseiGakuRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName))) + NullReplace.NDec(teishutsuZandakaTokiData(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn

						'前期出力:期末の場合、前期累計は期末期間累計
						If ZenkiOutputKimatsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
							zenkiHasseiGakuRow(String.Format("Zandaka13{0}", m_KessanShiwakeName)) = NullReplace.NDec(zenkiHasseiGakuRow(String.Format("Zandaka13{0}", m_KessanShiwakeName))) + NullReplace.NDec(zenkiTeishutsuZandakaDataRow(String.Format("Zandaka13{0}", m_KessanShiwakeName))) * seifuKbn

							'前期出力:同月の場合、累計は当月度末
						ElseIf ZenkiOutputDogetsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
							zenkiHasseiGakuRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName)) = NullReplace.NDec(zenkiHasseiGakuRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName))) + NullReplace.NDec(zenkiTeishutsuZandakaDataRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName))) * seifuKbn

						End If

						' Keeps the account with the smallest KamokuCodeChar by String.Compare;
						' its index becomes the return value.
						If String.Empty.Equals(kamoku) = True OrElse _
								String.Compare(vChohyoOrderExRow.KamokuCodeChar, kamoku) < 0 Then
							kamoku = vChohyoOrderExRow.KamokuCodeChar
							selectIndex = i
						End If

					End If

				ElseIf KamokuKbnGokei.Equals(kamokuKbn) Then

					' A total line takes its own balance rows as they are and stops at once,
					' returning the total's index; later rows of the group are not examined.
					tokiDs.C_ZaiBumonGokeiZandaka.ImportRow(teishutsuZandakaTokiData)
					zenkiDs.C_ZaiBumonGokeiZandaka.ImportRow(zenkiTeishutsuZandakaDataRow)

					Return i
				End If
			End If


		Next

		' Sum rows are added only after the scan, so an all-zero group leaves both sets empty.
		If 0 < hasseiGakuCount Then
			tokiDs.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(hasseiGakuRow)
			zenkiDs.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(zenkiHasseiGakuRow)

			' When two or more accounts were summed, an extra row with GokeiNaibuID -1 is appended
			' to the current-period set only; CreateMeisaiData uses it solely through the row
			' count.
			If 1 < hasseiGakuCount Then
				'下線行を追加
				teishutsuGokeiZandakaDataRow = tokiDs.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow

				teishutsuGokeiZandakaDataRow.BumonNaibuID = bumonNaibuID
				teishutsuGokeiZandakaDataRow.KamokuKbn = kamokuKbn
				teishutsuGokeiZandakaDataRow.GokeiNaibuID = -1

				tokiDs.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(teishutsuGokeiZandakaDataRow)

			End If
		End If

		' With no non-zero account, resultIndex stays 0; the caller then sees an empty
		' current-period set and skips the group.
		If Not kamoku.Equals(String.Empty) Then
			resultIndex = selectIndex
		End If

		Return resultIndex

	End Function

	''' <summary>
	''' Returns False at the first non-zero value among the prior and current month amounts, the
	''' prior cumulative amount chosen by the style and the current cumulative amount; returns True
	''' only when every checked value is zero.
	''' </summary>
	Private Function CheckBumonGokeiZandakaKingakuZero(ByVal tokiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal zenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal tsukisu As Integer) As Boolean

		'前期発生額 <> 0 の場合
		If Not 0 = NullReplace.NDec(zenkiRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName))) Then

			Return False

			'当期発生額 <> 0 の場合
		ElseIf Not 0 = NullReplace.NDec(tokiRow(String.Format("HasseiGaku{0}{1}", tsukisu, m_KessanShiwakeName))) Then

			Return False

			'前期出力:期末で前期残高 <> 0の場合
		ElseIf ZenkiOutputKimatsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
			If Not 0 = NullReplace.NDec(zenkiRow(String.Format("Zandaka13{0}", m_KessanShiwakeName))) Then
				Return False
			End If

			'前期出力:同月で前期残高 <> 0の場合
		ElseIf ZenkiOutputDogetsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
			If Not 0 = NullReplace.NDec(zenkiRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName))) Then
				Return False
			End If
		End If

		'当月残高 <> 0 の場合
		If Not 0 = NullReplace.NDec(tokiRow(String.Format("Zandaka{0}{1}", tsukisu, m_KessanShiwakeName))) Then

			Return False

		End If

		Return True

	End Function


	''' <summary>
	''' Fills one detail row's four amounts, four percentages, two differences and two ratios from a
	''' current and a prior balance row. Amounts are signed by the line's SeifuKbn and divided by
	''' the denominator fields that CalcKoseihiBunbo set for this month and department.
	''' </summary>
	Private Sub CalcMeisaiKingaku(ByVal cMeisaiRow As CZaiBumonNikiHikakuSonnekiOutputMeisaiData.C_ZaiBumonNikiHikakuSonnekiOutputMeisaiRow, ByVal tokiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal zenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal tsukisu As Integer, ByVal seifuKbn As String)

		Dim sourceHasseigaku As String
		Dim sourceZandaka As String

		' Main lines read HasseiGaku and Zandaka columns; allocation sub-lines read
		' HaifuHasseiGaku and HaifuRuikeiGaku, e.g. HaifuRuikeiGaku6KessanNashi for month 6
		' without closing entries.
		If cMeisaiRow.Edaban = EdabanTsujo Then
			sourceHasseigaku = "HasseiGaku"
			sourceZandaka = "Zandaka"
		ElseIf cMeisaiRow.Edaban = EdabanEdaban Then
			sourceHasseigaku = "HaifuHasseiGaku"
			sourceZandaka = "HaifuRuikeiGaku"
		End If

		Dim seifuKbnDec As Decimal

		' A sign code other than P or M leaves the multiplier at 0, making every amount of the row
		' 0.
		If SeifuKbnP.Equals(seifuKbn) Then
			seifuKbnDec = 1
		ElseIf SeifuKbnM.Equals(seifuKbn) Then
			seifuKbnDec = -1
		End If

		'〈当月前期〉
		'発生額
		cMeisaiRow.TogetsuZenKingaku = NullReplace.NDec(zenkiRow(String.Format("{0}{1}{2}", sourceHasseigaku, tsukisu, m_KessanShiwakeName))) * seifuKbnDec
		'構成比
		If TitleKbnSoneki.Equals(cMeisaiRow.TitleKbn) Then
			' Each percentage is amount / denominator * 100 passed to Math.RoundDown with 2
			' decimals, e.g. 250,000 of sales of 1,000,000 gives 25.00; a zero denominator gives 0
			' instead of dividing.
			If 0 = m_SonekiTogetsuZenKoseihiBunbo Then
				cMeisaiRow.TogetsuZenKoseihi = 0
			Else
				cMeisaiRow.TogetsuZenKoseihi = Math.RoundDown((CDec(cMeisaiRow.TogetsuZenKingaku / m_SonekiTogetsuZenKoseihiBunbo) * 100), 2)
			End If
		ElseIf TitleKbnSeizoGenka.Equals(cMeisaiRow.TitleKbn) Then
			If 0 = m_SeizoGenkaTogetsuZenKoseihiBunbo Then
				cMeisaiRow.TogetsuZenKoseihi = 0
			Else
				cMeisaiRow.TogetsuZenKoseihi = Math.RoundDown((CDec(cMeisaiRow.TogetsuZenKingaku / m_SeizoGenkaTogetsuZenKoseihiBunbo) * 100), 2)
			End If
		End If
		' Percentages of 10000 or more are capped at 9999.99; negative values are not limited.
		If cMeisaiRow.TogetsuZenKoseihi >= 10000 Then
			cMeisaiRow.TogetsuZenKoseihi = 9999.99D
		End If

		'〈当月当期〉
		'発生額
		cMeisaiRow.TogetsuTokiKingaku = NullReplace.NDec(tokiRow(String.Format("{0}{1}{2}", sourceHasseigaku, tsukisu, m_KessanShiwakeName))) * seifuKbnDec
		'構成比
		If TitleKbnSoneki.Equals(cMeisaiRow.TitleKbn) Then
			If 0 = m_SonekiTogetsuTokiKoseihiBunbo Then
				cMeisaiRow.TogetsuTokiKoseihi = 0
			Else
				cMeisaiRow.TogetsuTokiKoseihi = Math.RoundDown((CDec(cMeisaiRow.TogetsuTokiKingaku / m_SonekiTogetsuTokiKoseihiBunbo) * 100), 2)
			End If
		ElseIf TitleKbnSeizoGenka.Equals(cMeisaiRow.TitleKbn) Then
			If 0 = m_SeizoGenkaTogetsuTokiKoseihiBunbo Then
				cMeisaiRow.TogetsuTokiKoseihi = 0
			Else
				cMeisaiRow.TogetsuTokiKoseihi = Math.RoundDown((CDec(cMeisaiRow.TogetsuTokiKingaku / m_SeizoGenkaTogetsuTokiKoseihiBunbo) * 100), 2)
			End If
		End If
		If cMeisaiRow.TogetsuTokiKoseihi >= 10000 Then
			cMeisaiRow.TogetsuTokiKoseihi = 9999.99D
		End If

		'増減
		cMeisaiRow.TogetsuZogen = cMeisaiRow.TogetsuTokiKingaku - cMeisaiRow.TogetsuZenKingaku

		'比率
		If cMeisaiRow.TogetsuZenKingaku = 0 Then
			' The month difference is current minus prior, and the ratio is current / prior * 100,
			' left null when the prior amount is 0; e.g. 500 against 400 gives 125.00.
			cMeisaiRow.SetTogetsuHiritsuNull()
		Else
			cMeisaiRow.TogetsuHiritsu = Math.RoundDown((CDec(cMeisaiRow.TogetsuTokiKingaku / cMeisaiRow.TogetsuZenKingaku) * 100), 2)
			If cMeisaiRow.TogetsuHiritsu >= 10000 Then
				cMeisaiRow.TogetsuHiritsu = 9999.99D
			End If
		End If


		'〈累計前期〉
		If ZenkiOutputKimatsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
			' Prior cumulative reads column 13 (period end) or the month's column according to the
			' style, matching the denominator choice in CalcKoseihiBunbo.
			cMeisaiRow.RuikeiZenKingaku = NullReplace.NDec(zenkiRow(String.Format("{0}{1}{2}", sourceZandaka, 13, m_KessanShiwakeName))) * seifuKbnDec
		ElseIf ZenkiOutputDogetsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonNikiHikakuSonnekiZenkiOutput) Then
			cMeisaiRow.RuikeiZenKingaku = NullReplace.NDec(zenkiRow(String.Format("{0}{1}{2}", sourceZandaka, tsukisu, m_KessanShiwakeName))) * seifuKbnDec
		End If
		If TitleKbnSoneki.Equals(cMeisaiRow.TitleKbn) Then
			If 0 = m_SonekiRuikeiZenKoseihiBunbo Then
				cMeisaiRow.RuikeiZenKoseihi = 0
			Else
				cMeisaiRow.RuikeiZenKoseihi = Math.RoundDown((CDec(cMeisaiRow.RuikeiZenKingaku / m_SonekiRuikeiZenKoseihiBunbo) * 100), 2)
			End If
		ElseIf TitleKbnSeizoGenka.Equals(cMeisaiRow.TitleKbn) Then
			If 0 = m_SeizoGenkaRuikeiZenKoseihiBunbo Then
				cMeisaiRow.RuikeiZenKoseihi = 0
			Else
				cMeisaiRow.RuikeiZenKoseihi = Math.RoundDown((CDec(cMeisaiRow.RuikeiZenKingaku / m_SeizoGenkaRuikeiZenKoseihiBunbo) * 100), 2)
			End If
		End If
		If cMeisaiRow.RuikeiZenKoseihi >= 10000 Then
			cMeisaiRow.RuikeiZenKoseihi = 9999.99D
		End If

		'〈累計当期〉
		cMeisaiRow.RuikeiTokiKingaku = NullReplace.NDec(tokiRow(String.Format("{0}{1}{2}", sourceZandaka, tsukisu, m_KessanShiwakeName))) * seifuKbnDec

		' Current cumulative always reads the month's column.
		If TitleKbnSoneki.Equals(cMeisaiRow.TitleKbn) Then
			If 0 = m_SonekiRuikeiTokiKoseihiBunbo Then
				cMeisaiRow.RuikeiTokiKoseihi = 0
			Else
				cMeisaiRow.RuikeiTokiKoseihi = Math.RoundDown((CDec(cMeisaiRow.RuikeiTokiKingaku / m_SonekiRuikeiTokiKoseihiBunbo) * 100), 2)
			End If
		ElseIf TitleKbnSeizoGenka.Equals(cMeisaiRow.TitleKbn) Then
			If 0 = m_SeizoGenkaRuikeiTokiKoseihiBunbo Then
				cMeisaiRow.RuikeiTokiKoseihi = 0
			Else
				cMeisaiRow.RuikeiTokiKoseihi = Math.RoundDown((CDec(cMeisaiRow.RuikeiTokiKingaku / m_SeizoGenkaRuikeiTokiKoseihiBunbo) * 100), 2)
			End If
		End If
		If cMeisaiRow.RuikeiTokiKoseihi >= 10000 Then
			cMeisaiRow.RuikeiTokiKoseihi = 9999.99D
		End If

		' The cumulative difference and ratio follow the same rules as the month figures, using
		' the cumulative amounts.
		cMeisaiRow.RuikeiZogen = cMeisaiRow.RuikeiTokiKingaku - cMeisaiRow.RuikeiZenKingaku

		If cMeisaiRow.RuikeiZenKingaku = 0 Then
			cMeisaiRow.SetRuikeiHiritsuNull()
		Else
			cMeisaiRow.RuikeiHiritsu = Math.RoundDown((CDec(cMeisaiRow.RuikeiTokiKingaku / cMeisaiRow.RuikeiZenKingaku) * 100), 2)
		End If

		If cMeisaiRow.RuikeiHiritsu >= 10000 Then
			cMeisaiRow.RuikeiHiritsu = 9999.99D
		End If

	End Sub

End Class
