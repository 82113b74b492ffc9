' Builds the result for the 経営内容調べ（対法人） report in a partial class whose instance fields hold
' balance data. CreateReportData first resets isOutputFlag. It then calls GetData,
' CallSummaryKamokuZandaka, CallGokeiKamokuZandaka and CreateSonotaZairyohiTable once each, in
' that order, before any per-month work. Next it walks the month numbers from tsukisuFrom to
' tsukisuTo and builds a header row and five sheet datasets for each month. Finally it packs those
' six parallel arrays, the output flag, style data and office details into one
' ZaiKbKeieiNaiyoShirabeOutputResultData. Calls on the same instance share all of these fields.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 経営内容調べ（対法人）帳票出力情報設定ロジック
''' </summary>
Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
	Inherits BusinessLogicBase
#Region "インスタンス変数"

	''' <summary>
	''' Per-account balance holders, mostly in toki/zenki/zenzenki sets for the same item, though
	''' some items only have a toki field. Each field is created with New, so it is never Nothing
	''' even before any loading step has run. CreateReportData itself never reassigns or clears
	''' them, so their contents stay on the instance after a call returns.
	''' </summary>
	Private tokiRangeIgyoHokenshinryoNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoHokenshinryoGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoJiyushinryoNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeIgyoJiyushinryoNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoJiyushinryoGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeIgyoJiyushinryoGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoYakuinhoshuData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeIgyoYakuinhoshuData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenzenkiRangeIgyoYakuinhoshuData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoIyakuhinhiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeIgyoIyakuhinhiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenzenkiRangeIgyoIyakuhinhiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoShinryoZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeIgyoShinryoZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenzenkiRangeIgyoShinryoZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoKyushokuZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeIgyoKyushokuZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenzenkiRangeIgyoKyushokuZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoIryoKiguBihinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeIgyoIryoKiguBihinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenzenkiRangeIgyoIryoKiguBihinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoItakuhiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeIgyoItakuhiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenzenkiRangeIgyoItakuhiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoKokuhoNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoKenhoNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoSeihoNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoSonotaNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoKokuhoGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoKenhoGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoSeihoGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoSonotaGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoJibaiNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoRosaiNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoIppanNyuinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoJibaiGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoRosaiGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoIppanGairaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoSonotaShunyuData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeIgyoSonotaShuekiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeIgyoSonotaShuekiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenzenkiRangeIgyoSonotaShuekiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeTozashisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeTozashisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenzenkiRangeTozashisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiIgyoKimatsuZairyoTanaoroshiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiIgyoKimatsuZairyoTanaoroshiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenzenkiIgyoKimatsuZairyoTanaoroshiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private tokiRangeSknGenkinAndRyudoseiYokinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenkiRangeSknGenkinAndRyudoseiYokinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData
	Private zenzenkiRangeSknGenkinAndRyudoseiYokinData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData

	''' <summary>
	''' Total-account balance holders of type CZaiGokeiKamokuZandakaData, in the same
	''' toki/zenki/zenzenki pattern. Like the fields above, each one is created up front, so it is
	''' never Nothing.
	''' </summary>
	Private tokiJunUriageData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiJunUriageData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenzenkiJunUriageData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiUriageGenkaData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiUriageGenkaData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenzenkiUriageGenkaData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiEigyogaiHiyoData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiKeijoSonekiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiKeijoSonekiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenzenkiKeijoSonekiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiTokubetsuSonshitsuData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiRangeIgyoKyuyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiRangeIgyoKyuyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenzenkiRangeIgyoKyuyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiZeibikimaeTokiRiekiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiZeibikimaeTokiRiekiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenzenkiZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiRyudoShisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiRyudoShisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiKoteiShisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiKoteiShisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiShisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiShisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiRyudoFusaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiRyudoFusaiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private tokiJunShisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiJunShisanData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	''' <summary>
	''' These three holders share the SonotaZairyohi name with CreateSonotaZairyohiTable, which
	''' CreateReportData calls once before the per-month loop.
	''' </summary>
	Private tokiSonotaZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenkiSonotaZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
	Private zenzenkiSonotaZairyohiData As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData

#End Region
	''' <summary>
	''' Produces one set of report sheets for each month number in the inclusive range
	''' tsukisuFrom..tsukisuTo. All loading and table preparation runs once, up front, so the
	''' per-month loop only fills fresh datasets.
	''' </summary>
	Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) As ZaiKbKeieiNaiyoShirabeOutputResultData
		'''''''''''''''''''''''登録処理''''''''''''''''''''''''''''''''''''''''''''
		Dim ret As ZaiKbKeieiNaiyoShirabeOutputResultData = New ZaiKbKeieiNaiyoShirabeOutputResultData
		' Reset before any loading step runs, so any True value read after the loop was set during
		' this call and not carried over from an earlier call on the same instance.
		isOutputFlag = False
		GetData(userContext)
		' The two balance steps and CreateSonotaZairyohiTable run in this fixed order after
		' GetData, and all of them run outside the month loop, so none of them repeats per month.
		CallSummaryKamokuZandaka(userContext)
		CallGokeiKamokuZandaka(userContext)

		''***その他財務比率のテーブル作成
		CreateSonotaZairyohiTable()

		''''''''''''''''''''''''出力''''''''''''''''''''''''''''''''''''''''''''''''
		Dim i As Integer
		Dim j As Integer
		Dim tsukisuCnt As Integer = 0
		' The month count is inclusive: tsukisuFrom = 4 and tsukisuTo = 6 give 6 - 4 + 1 = 3. When
		' tsukisuTo = tsukisuFrom - 1 the count is 0, the arrays are empty and the loop body never
		' runs. A smaller tsukisuTo gives an upper bound below -1, which makes the array
		' declarations throw.
		tsukisuCnt = tsukisuTo - tsukisuFrom + 1
		tsukisuCnt = tsukisuTo - tsukisuFrom + 1
		' A VB array declared with upper bound tsukisuCnt - 1 has tsukisuCnt elements. Index i in
		' every one of these six arrays belongs to the month tsukisuFrom + i.
		Dim headerData(tsukisuCnt - 1) As CZaiKeieiNaiyoShirabeHeaderData
		Dim eigyoShunyuData(tsukisuCnt - 1) As CZaiIgyoShunyuUchiwakeMeisaiData
		Dim eigyoShuekiData(tsukisuCnt - 1) As CZaiIgyoShuekiKeikatoMikomiMeisaiData
		Dim keijoSonekiData(tsukisuCnt - 1) As CZaiIgyoSuiteiShotokuKeisanMeisaiData
		Dim sknJissekiData(tsukisuCnt - 1) As CZaiIgyoShikinguriJissekiMeisaiData
		Dim keieiBunsekiData(tsukisuCnt - 1) As CZaiIgyoKeieiBunsekiMeisaiData
		' Each slot gets a fresh, empty dataset, so no rows from one month can show up in another
		' month's sheets.
		For i = 0 To tsukisuCnt - 1 Step 1
			headerData(i) = New CZaiKeieiNaiyoShirabeHeaderData
			eigyoShunyuData(i) = New CZaiIgyoShunyuUchiwakeMeisaiData
			eigyoShuekiData(i) = New CZaiIgyoShuekiKeikatoMikomiMeisaiData
			keijoSonekiData(i) = New CZaiIgyoSuiteiShotokuKeisanMeisaiData
			sknJissekiData(i) = New CZaiIgyoShikinguriJissekiMeisaiData
			keieiBunsekiData(i) = New CZaiIgyoKeieiBunsekiMeisaiData
			'経営内容調べヘッダーDTのセット
			Dim tsukisu As Integer
			' Maps the array index back to the month number: with tsukisuFrom = 4, index 2 gives
			' 6. The last pass always gives tsukisuTo.
			tsukisu = tsukisuFrom + i
			' The typed table's New…Row creates a row with the table's columns that is not yet
			' part of the table. It is filled by SetHeaderData first and only then added, so the
			' table receives exactly the row that SetHeaderData returns.
			Dim headerDataRow As CZaiKeieiNaiyoShirabeHeaderData.C_ZaiKeieiNaiyoShirabeHeaderRow = headerData(i).C_ZaiKeieiNaiyoShirabeHeader.NewC_ZaiKeieiNaiyoShirabeHeaderRow
			headerDataRow = SetHeaderData(userContext, tsukisu, headerDataRow)
			headerData(i).C_ZaiKeieiNaiyoShirabeHeader.AddC_ZaiKeieiNaiyoShirabeHeaderRow(headerDataRow)
			'各シートのＤＴをセット
			eigyoShunyuData(i) = SetIgyoShunyuUchiwakeMeisaiData(userContext, tsukisu, eigyoShunyuData(i))
			eigyoShuekiData(i) = SetIgyoShuekiKeikatoMikomiMeisaiData(userContext, tsukisu, eigyoShuekiData(i))
			keijoSonekiData(i) = SetIgyoSuiteiShotokuKeisanMeisaiData(userContext, tsukisu, keijoSonekiData(i))
			sknJissekiData(i) = SetIgyoShikinguriJissekiMeisaiData(userContext, tsukisu, sknJissekiData(i))
			keieiBunsekiData(i) = SetIgyoKeieiBunsekiMeisaiData(userContext, tsukisu, keieiBunsekiData(i))
		Next
		' The If/ElseIf copies the Boolean value across unchanged, so the net effect is
		' ret.OutputDataFlg = isOutputFlag.
		If isOutputFlag = True Then
			ret.OutputDataFlg = True
		ElseIf isOutputFlag = False Then
			ret.OutputDataFlg = False
		End If
		ret.OutputStyleDs = outputStyleData
		''''帳票ヘッダーセット
		ret.JimushoName = jimushoInfoDataRow.JimushoName
		ret.GyoshuKbn = gyoshuKbn
		' The arrays are assigned by reference, so the result shares the same array objects that
		' the loop filled.
		ret.KeieiNaiyoShirabeHeaderDs = headerData

		' These five sheet arrays stay index-aligned with KeieiNaiyoShirabeHeaderDs, so element i
		' of every array describes the same month.
		ret.IgyoShunyuUchiwakeMeisai = eigyoShunyuData
		ret.IgyoShuekiKeikatoMikomiMeisai = eigyoShuekiData
		ret.IgyoSuiteiShotokuKeisanMeisai = keijoSonekiData
		ret.IgyoShikinguriJissekiMeisai = sknJissekiData
		ret.IgyoKeieiBunsekiMeisai = keieiBunsekiData
		Return ret
	End Function
End Class
