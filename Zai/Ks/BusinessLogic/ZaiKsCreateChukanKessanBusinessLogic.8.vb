' Builds closing-statement balance data for interim and quarterly output. Account rows and total
' rows each hold an opening balance and thirteen monthly balances, and small getter and setter
' helpers pick the column from a month index from 0 to 13. ReCalcGokeiZandaka works on one month
' at a time: it clears the 'B' totals for that month, adds each signed account balance into its
' parent total, then adds each signed total into its parent total. Further helpers look up element
' codes and return matching account rows, or switch off the amount on a lone detail line. The
' derived quarterly comparison class takes its period bounds from the quarterly month counts and
' reruns the quarterly recalculation.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data.UserData
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Cf.BusinessLogic

Partial Public Class ZaiKsCreateChukanKessanBusinessLogic
	Inherits BusinessLogicBase

#Region "定数・列挙子"

	''' <summary>
	''' Closing kind; the members carry explicit values 0, 1 and 2.
	''' </summary>
	Public Enum KessanKbn
		''' <remarks>決算</remarks>
		Kessan = 0
		''' <remarks>中間決算</remarks>
		ChukanKessan = 1
		''' <remarks>四半期決算</remarks>
		ShihankiKessan = 2
	End Enum

	''' <summary>
	''' Values are explicit and not in declaration order, so compare members by value and never by
	''' position. For most members from 11 to 53, the tens digit picks the statement and the units
	''' digit 1, 2 or 3 matches the Kanjo, Houkoku or Hikaku prefix, e.g. SeizoGenka 51, 52 and 53.
	''' HikakuFusaiJunShisan (14) and the 6x shareholder and surplus members do not follow this
	''' pattern.
	''' </summary>
	Public Enum ShoriKbn
		''' <remarks>クラン</remarks>
		Kuran = 0
		''' <remarks>表示</remarks>
		Hyoshi = 10
		''' <remarks>貸借対照表集計対象</remarks>
		KanjoTaishakuTaisho = 11
		''' <remarks>損益計算書</remarks>
		KanjoSonekiKeisan = 21
		''' <remarks>販売費及一般管理費</remarks>
		KanjoHanbaiIppan = 31
		''' <remarks>棚卸資産の取得価額及び期末棚卸高に関する明細書</remarks>
		KanjoTanaoroshi = 41
		''' <remarks>製造原価報告書</remarks>
		KanjoSeizoGenka = 51
		''' <remarks>貸借対照表集計対象</remarks>
		HoukokuTaishakuTaisho = 12
		''' <remarks>損益計算書</remarks>
		HoukokuSonekiKeisan = 22
		''' <remarks>製造原価報告書</remarks>
		HoukokuSeizoGenka = 52
		''' <remarks>貸借対照表、損益計算書前年比較</remarks>
		HikakuShisan = 13
		''' <remarks>剰余金計算書前年比較</remarks>
		HikakuFusaiJunShisan = 14
		''' <remarks>損益計算書前年比較</remarks>
		HikakuSonekiKeisan = 23
		''' <remarks>販売費及一般管理費前年比較</remarks>
		HikakuHanbaiIppan = 33
		''' <remarks>棚卸資産の取得価額及び期末棚卸高に関する明細書</remarks>
		HikakuTanaoroshi = 43
		''' <remarks>製造原価報告書前年比較</remarks>
		HikakuSeizoGenka = 53
		''' <remarks>株主資本（横形式）</remarks>
		KabunushiYokoGata = 61
		''' <remarks>株主資本（縦式報告書）</remarks>
		KabunushiTateHoukoku = 62
		''' <remarks>株主資本（縦式資産負債部）</remarks>
		KabunushiTateHyo = 63
		''' <remarks>貸借対照表作成対象</remarks>
		KanjoRiekikinShobun = 64
		''' <remarks>貸借対照表作成対象</remarks>
		HokokuRiekikinShobun = 65
		''' <remarks>貸借対照表作成対象</remarks>
		HikakuRiekikinShobun = 66
		''' <remarks>中期経営計画</remarks>
		Chuki = 70
		Yakuin = 80
	End Enum

#End Region

#Region "共通部品"

	''' <summary>
	''' 集計額および差引額の再計算を行います
	''' </summary>
	''' <param name="outputTsukisu">処理月数</param>
	''' <param name="kamokuZandakaDs">科目残高データセット</param>
	''' <param name="totalKamokuZandakaDs">集計科目残高データセット</param>
	''' <returns>計算後の集計科目残高データセット</returns>
	Protected Function ReCalcGokeiZandaka(ByVal outputTsukisu As Integer, ByVal kamokuZandakaDs As CZaiKamokuZandakaData, ByVal totalKamokuZandakaDs As CZaiGokeiKamokuZandakaExData) As CZaiGokeiKamokuZandakaExData

		'累積状態にする為に再計算を実施する
		Dim drGokei As CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow
		' Only the column for outputTsukisu is zeroed, and only on 'B' rows, so sums for other
		' months and for non-'B' totals are left as they were. The rows below are then rebuilt
		' from zero for that month.
		For Each drGokei In totalKamokuZandakaDs.C_ZaiGokeiKamokuZandakaEx.Select("BSPLKbn = 'B'")
			'残高ゼロクリア
			drGokei = Me.SetGokeiKessanAriZandaka(drGokei, outputTsukisu, 0)
		Next

		' First pass: account rows feed their direct parent totals. Only 'B' accounts take part.
		Dim drKamokus As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() = DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select("BSPLKbn = 'B'", "TotalHyoKbn,TotalLevelKbn,KamokuNaibuID,TotalSeifuKbn"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
		Dim drKamoku As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
		For Each drKamoku In drKamokus
			' An account with no parent ID is never rolled into any total.
			If Not drKamoku.IsShukeisakiNaibuIDNull() Then
				Dim strWhere As New StringBuilder("BSPLKbn = 'B'")
				strWhere.Append(" AND GokeiNaibuID = ")
				strWhere.Append(drKamoku.ShukeisakiNaibuID)
				Dim drGokeis As CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow() = DirectCast(totalKamokuZandakaDs.C_ZaiGokeiKamokuZandakaEx.Select(strWhere.ToString()), CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow())
				' If no 'B' total carries the parent ID, the account's balance is dropped without
				' error.
				If drGokeis.Length > 0 Then
					'小計集計先がある場合は小計に集計
					'集計科目の符号を取得
					Dim kamokuFugo As String = drKamoku.TotalSeifuKbn
					' Month 0 reads KishuZandaka, and months 1 to 13 read Zandaka1 to Zandaka13.
					' For example, a balance of 500 whose TotalSeifuKbn is "M" is added as -500,
					' so a total holding 1,200 ends at 700.
					Dim kamokuZandaka As Decimal = Me.GetKamokuKessanAriZandaka(drKamoku, outputTsukisu)
					' TotalSeifuKbn is compared with the name of the M (minus) member.
					If kamokuFugo.Equals(ZaiKsConst.SeiFuKbn.M.ToString()) Then
						kamokuZandaka *= -1
					End If
					'小計科目に集計額を加算する
					Dim drGokeiItem As CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow
					' Every total row matching the parent ID gets the amount, so duplicate
					' GokeiNaibuID rows are each credited in full.
					For Each drGokeiItem In drGokeis
						Dim gokeiZandaka As Decimal = Me.GetGokeiKessanAriZandaka(drGokeiItem, outputTsukisu)
						drGokeiItem = Me.SetGokeiKessanAriZandaka(drGokeiItem, outputTsukisu, gokeiZandaka + kamokuZandaka)
					Next
				End If
			End If
		Next

		' Second pass: totals feed their parent totals. Child rows come from every BSPLKbn, but
		' parents are matched only among 'B' rows. Each child's value is read at its own turn in
		' this sort order, so a total passes on only what it has received so far. The LevelKbn
		' ordering therefore decides how far sums climb in this single pass.
		Dim drGokeis2 As DataRow() = totalKamokuZandakaDs.C_ZaiGokeiKamokuZandakaEx.Select("", "HyoKbn,LevelKbn,GokeiNaibuID,SeifuKbn")
		For Each drGokei In drGokeis2
			If Not drGokei.IsShukeisakiNaibuIDNull() Then
				Dim strWhere As New StringBuilder("BSPLKbn = 'B'")
				strWhere.Append(" AND GokeiNaibuID = ")
				strWhere.Append(drGokei.ShukeisakiNaibuID)
				Dim drGokeis As CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow() = DirectCast(totalKamokuZandakaDs.C_ZaiGokeiKamokuZandakaEx.Select(strWhere.ToString()), CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow())
				If drGokeis.Length > 0 Then
					Dim gokeiFugo As String = drGokei.SeifuKbn
					' This reads the child's value after the first pass, plus anything already
					' pushed into it earlier in this loop. For example, a child total of 300 with
					' SeifuKbn "M" lowers a parent holding 1,000 to 700.
					Dim gokeiZandaka As Decimal = Me.GetGokeiKessanAriZandaka(drGokei, outputTsukisu)
					If gokeiFugo.Equals(ZaiKsConst.SeiFuKbn.M.ToString()) Then
						gokeiZandaka *= -1
					End If
					Dim drGokei2 As CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow
					For Each drGokei2 In drGokeis
						Dim gokeiZandaka2 As Decimal = Me.GetGokeiKessanAriZandaka(drGokei2, outputTsukisu)
						drGokei2 = Me.SetGokeiKessanAriZandaka(drGokei2, outputTsukisu, gokeiZandaka2 + gokeiZandaka)
					Next
				End If
			End If
		Next

		' The same dataset instance that was passed in is changed in place and returned.
		Return totalKamokuZandakaDs

	End Function

	''' <summary>
	''' 科目行の決算額の累積額を保持する
	''' </summary>
	''' <param name="row">科目データ行</param>
	''' <param name="tsukisu">セットする月数</param>
	''' <param name="zandaka">累積残高</param>
	Private Function SetKamokuKessanAriZandaka(ByVal row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer, ByVal zandaka As Decimal) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

		' Index 0 maps to KishuZandaka and 1 to 13 map to Zandaka1 to Zandaka13. Any other value
		' writes nothing and still returns the same row.
		Select Case tsukisu
			Case 0
				row.KishuZandaka = zandaka
			Case 1
				row.Zandaka1 = zandaka
			Case 2
				row.Zandaka2 = zandaka
			Case 3
				row.Zandaka3 = zandaka
			Case 4
				row.Zandaka4 = zandaka
			Case 5
				row.Zandaka5 = zandaka
			Case 6
				row.Zandaka6 = zandaka
			Case 7
				row.Zandaka7 = zandaka
			Case 8
				row.Zandaka8 = zandaka
			Case 9
				row.Zandaka9 = zandaka
			Case 10
				row.Zandaka10 = zandaka
			Case 11
				row.Zandaka11 = zandaka
			Case 12
				row.Zandaka12 = zandaka
			Case 13
				row.Zandaka13 = zandaka
		End Select
		Return row
	End Function

	''' <summary>
	''' 科目行の月ごとの残高を取得する
	''' </summary>
	''' <param name="row">科目データ行</param>
	''' <param name="tsukisu">取得する月数</param>
	Private Function GetKamokuKessanAriZandaka(ByVal row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal

		' Counterpart of SetKamokuKessanAriZandaka with the same index mapping. An index outside 0
		' to 13 matches no case, so the function returns the Decimal default of 0.
		Select Case tsukisu
			Case 0
				Return row.KishuZandaka
			Case 1
				Return row.Zandaka1
			Case 2
				Return row.Zandaka2
			Case 3
				Return row.Zandaka3
			Case 4
				Return row.Zandaka4
			Case 5
				Return row.Zandaka5
			Case 6
				Return row.Zandaka6
			Case 7
				Return row.Zandaka7
			Case 8
				Return row.Zandaka8
			Case 9
				Return row.Zandaka9
			Case 10
				Return row.Zandaka10
			Case 11
				Return row.Zandaka11
			Case 12
				Return row.Zandaka12
			Case 13
				Return row.Zandaka13
		End Select

	End Function

	''' <summary>
	''' 集計行の決算額の累積額を保持する
	''' </summary>
	''' <param name="row">科目データ行</param>
	''' <param name="tsukisu">セットする月数</param>
	''' <param name="zandaka">累積残高</param>
	Private Function SetGokeiKessanAriZandaka(ByVal row As CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow, ByVal tsukisu As Integer, ByVal zandaka As Decimal) As CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow

		' Same index mapping as the account-row setter, but applied to total rows. It returns the
		' row it was given, which lets callers reassign their loop variable harmlessly.
		Select Case tsukisu
			Case 0
				row.KishuZandaka = zandaka
			Case 1
				row.Zandaka1 = zandaka
			Case 2
				row.Zandaka2 = zandaka
			Case 3
				row.Zandaka3 = zandaka
			Case 4
				row.Zandaka4 = zandaka
			Case 5
				row.Zandaka5 = zandaka
			Case 6
				row.Zandaka6 = zandaka
			Case 7
				row.Zandaka7 = zandaka
			Case 8
				row.Zandaka8 = zandaka
			Case 9
				row.Zandaka9 = zandaka
			Case 10
				row.Zandaka10 = zandaka
			Case 11
				row.Zandaka11 = zandaka
			Case 12
				row.Zandaka12 = zandaka
			Case 13
				row.Zandaka13 = zandaka
		End Select
		Return row
	End Function

	''' <summary>
	''' 集計行の月ごとの残高を取得する
	''' </summary>
	''' <param name="row">科目データ行</param>
	''' <param name="tsukisu">取得する月数</param>
	Private Function GetGokeiKessanAriZandaka(ByVal row As CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow, ByVal tsukisu As Integer) As Decimal

		' Reads the column written by SetGokeiKessanAriZandaka. An index outside 0 to 13 returns
		' 0.
		Select Case tsukisu
			Case 0
				Return row.KishuZandaka
			Case 1
				Return row.Zandaka1
			Case 2
				Return row.Zandaka2
			Case 3
				Return row.Zandaka3
			Case 4
				Return row.Zandaka4
			Case 5
				Return row.Zandaka5
			Case 6
				Return row.Zandaka6
			Case 7
				Return row.Zandaka7
			Case 8
				Return row.Zandaka8
			Case 9
				Return row.Zandaka9
			Case 10
				Return row.Zandaka10
			Case 11
				Return row.Zandaka11
			Case 12
				Return row.Zandaka12
			Case 13
				Return row.Zandaka13
		End Select

	End Function

	''' <summary>
	''' 集計行の行区間をチェックする
	''' </summary>
	''' <param name="row">科目データ行</param>
	''' <param name="tsukisu">取得する月数</param>
	Private Function GetGokeiKessanAriItem(ByVal row As CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow, ByVal tsukisu As Integer) As Boolean

		' Only months 1 to 13 have IsItem flags. Index 0 or any other value falls through and
		' returns the Boolean default, False.
		Select Case tsukisu
			Case 1
				Return row.IsItem1
			Case 2
				Return row.IsItem2
			Case 3
				Return row.IsItem3
			Case 4
				Return row.IsItem4
			Case 5
				Return row.IsItem5
			Case 6
				Return row.IsItem6
			Case 7
				Return row.IsItem7
			Case 8
				Return row.IsItem8
			Case 9
				Return row.IsItem9
			Case 10
				Return row.IsItem10
			Case 11
				Return row.IsItem11
			Case 12
				Return row.IsItem12
			Case 13
				Return row.IsItem13
		End Select

	End Function

	''' <summary>
	''' 受取手形の行を取得します。
	''' </summary>
	''' <param name="kamokuZandakaDs">科目データセット</param>
	''' <returns>受取手形科目行</returns>
	Private Function GetUketoriTegataRow(ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

		' The element code for the identifier comes from YosoKanri.GetYosoKbn, with "0" passed as
		' its second argument. The code is then matched as a quoted string against 'B' account
		' rows. If nothing matches, an empty array is returned, not Nothing.
		Dim strYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.Uketoritegata.ToString(), "0")
		Dim strWhere As New StringBuilder("BSPLKbn = 'B' AND YosoKbn = '")
		strWhere.Append(strYosoKbn)
		strWhere.Append("'")
		Dim drKamokus() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
			 DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(strWhere.ToString()), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

		Return drKamokus

	End Function

	''' <summary>
	''' 割引手形の行を取得します。
	''' </summary>
	''' <param name="kamokuZandakaDs">科目データセット</param>
	''' <returns>割引手形科目行</returns>
	Private Function GetWaribikiTegataRow(ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

		' Same lookup as the receivable-note helper, keyed by the WaribikiTegata identifier.
		Dim strYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.WaribikiTegata.ToString(), "0")
		Dim strWhere As New StringBuilder("BSPLKbn = 'B' AND YosoKbn = '")
		strWhere.Append(strYosoKbn)
		strWhere.Append("'")
		Dim drKamokus() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
			 DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(strWhere.ToString()), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

		Return drKamokus

	End Function

	''' <summary>
	''' 裏書譲渡手形の行を取得します。
	''' </summary>
	''' <param name="kamokuZandakaDs">科目データセット</param>
	''' <returns>裏書譲渡手形科目行</returns>
	Private Function GetUragakiTegataRow(ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

		' Same lookup, keyed by the UragakiTegata identifier.
		Dim strYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.UragakiTegata.ToString(), "0")
		Dim strWhere As New StringBuilder("BSPLKbn = 'B' AND YosoKbn = '")
		strWhere.Append(strYosoKbn)
		strWhere.Append("'")
		Dim drKamokus() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
			 DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(strWhere.ToString()), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

		Return drKamokus

	End Function

	''' <summary>
	''' 関係会社受取手形の行を取得します。
	''' </summary>
	''' <param name="kamokuZandakaDs">科目データセット</param>
	''' <returns>関係会社受取手形科目行</returns>
	Private Function GetKaishaUketoriTegataRow(ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

		' Same lookup, keyed by the KankeigaishaUketoriTegata identifier.
		Dim strYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.KankeigaishaUketoriTegata.ToString(), "0")
		Dim strWhere As New StringBuilder("BSPLKbn = 'B' AND YosoKbn = '")
		strWhere.Append(strYosoKbn)
		strWhere.Append("'")
		Dim drKamokus() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
			 DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(strWhere.ToString()), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

		Return drKamokus

	End Function

	''' <summary>
	''' 関係会社割引手形の行を取得します。
	''' </summary>
	''' <param name="kamokuZandakaDs">科目データセット</param>
	''' <returns>関係会社割引手形科目行</returns>
	Private Function GetKaishaWaribikiTegataRow(ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

		' Same lookup, keyed by the KankeigaishaWaribikiTegata identifier.
		Dim strYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.KankeigaishaWaribikiTegata.ToString(), "0")
		Dim strWhere As New StringBuilder("BSPLKbn = 'B' AND YosoKbn = '")
		strWhere.Append(strYosoKbn)
		strWhere.Append("'")
		Dim drKamokus() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
			 DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(strWhere.ToString()), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

		Return drKamokus

	End Function

	''' <summary>
	''' 関係会社裏書手形の行を取得します。
	''' </summary>
	''' <param name="kamokuZandakaDs">科目データセット</param>
	''' <returns>関係会社裏書手形科目行</returns>
	Private Function GetKaishaUragakiTegataRow(ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

		' Same lookup, keyed by the KankeigaishaUragakiTegata identifier.
		Dim strYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.KankeigaishaUragakiTegata.ToString(), "0")
		Dim strWhere As New StringBuilder("BSPLKbn = 'B' AND YosoKbn = '")
		strWhere.Append(strYosoKbn)
		strWhere.Append("'")
		Dim drKamokus() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
			 DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(strWhere.ToString()), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

		Return drKamokus

	End Function

	''' <summary>
	''' 繰延税金資産行を取得します。
	''' </summary>
	''' <param name="kamokuZandakaDs">科目データセット</param>
	''' <returns>繰延税金資産行</returns>
	Private Function GetKurinobeZeikinShisanRow(ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

		' Same lookup, keyed by the KurinobeZeikinShisan identifier.
		Dim strYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.KurinobeZeikinShisan.ToString(), "0")
		Dim strWhere As New StringBuilder("BSPLKbn = 'B' AND YosoKbn = '")
		strWhere.Append(strYosoKbn)
		strWhere.Append("'")
		Dim drKamokus() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
			 DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(strWhere.ToString()), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

		Return drKamokus

	End Function

	''' <summary>
	''' 繰延税金負債行を取得します。
	''' </summary>
	''' <param name="kamokuZandakaDs">科目データセット</param>
	''' <returns>繰延税金負債行</returns>
	Private Function GetKurinobeZeikinFusaiRow(ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

		' Same lookup, keyed by the KurinobeZeikinFusai identifier.
		Dim strYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.KurinobeZeikinFusai.ToString(), "0")
		Dim strWhere As New StringBuilder("BSPLKbn = 'B' AND YosoKbn = '")
		strWhere.Append(strYosoKbn)
		strWhere.Append("'")
		Dim drKamokus() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
			 DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(strWhere.ToString()), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

		Return drKamokus

	End Function

	''' <summary>
	''' 長期繰延税金資産行を取得します。
	''' </summary>
	''' <param name="kamokuZandakaDs">科目データセット</param>
	''' <returns>長期繰延税金資産行</returns>
	Private Function GetChokiKurinobeZeikinShisanRow(ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

		' Same lookup, keyed by the ChokiKurinobeZeikinShisan identifier.
		Dim strYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.ChokiKurinobeZeikinShisan.ToString(), "0")
		Dim strWhere As New StringBuilder("BSPLKbn = 'B' AND YosoKbn = '")
		strWhere.Append(strYosoKbn)
		strWhere.Append("'")
		Dim drKamokus() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
			 DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(strWhere.ToString()), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

		Return drKamokus

	End Function

	''' <summary>
	''' 長期繰延税金負債行を取得します。
	''' </summary>
	''' <param name="kamokuZandakaDs">科目データセット</param>
	''' <returns>長期繰延税金負債行</returns>
	Private Function GetChokiKurinobeZeikinFusaiRow(ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

		' Same lookup, keyed by the ChokiKurinobeZeikinFusai identifier.
		Dim strYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.ChokiKurinobeZeikinFusai.ToString(), "0")
		Dim strWhere As New StringBuilder("BSPLKbn = 'B' AND YosoKbn = '")
		strWhere.Append(strYosoKbn)
		strWhere.Append("'")
		Dim drKamokus() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
			 DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka.Select(strWhere.ToString()), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

		Return drKamokus

	End Function

#End Region

#Region "四半期処理"

	''' <summary>
	''' 四半期処理を実行します。
	''' </summary>
	''' <param name="kessanData">決算数値</param>
	''' <param name="kamokuZandaka">科目残高データセット</param>
	''' <param name="gokeiZandaka">四半期残高データセット</param>
	Protected Overridable Sub ShihankiShori(ByVal kessanData As ZaiKsKessanshoResultData, ByVal kamokuzandaka As CZaiKamokuZandakaData, ByVal gokeiZandaka As CZaiGokeiKamokuZandakaExData)


	End Sub

#End Region


	''' <summary>
	''' PRINT:総括別異動データ固定
	''' </summary>
	''' <param name="kessansho">出力対象の異動データセット</param>
	''' <returns>編集対象の異動データセット</returns>
	Private Function ProcSosaiKamokuBetsuKojo(ByVal kessansho As CZaiKessanshoZandakaData) As CZaiKessanshoZandakaData

		Dim DrKeisanshoAll As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
		' Candidates are 'B' rows whose YosoKbn ends in "1"; in a DataColumn expression, '*' is
		' the wildcard. Each YosoKbn must be at least six characters long, because Substring with
		' a negative length raises ArgumentOutOfRangeException.
		For Each DrKeisanshoAll In DirectCast(kessansho.C_ZaiKessanshoZandaka.Select("BSPLKbn = 'B' AND YosoKbn like '*1'"), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
			If DrKeisanshoAll.Zandaka = 0 Then
				' The header code keeps everything except the last six characters and pads the end
				' with "000000". For example, "12345671" gives "12000000", and that header row
				' must have TokushuLineKbn '1'.
				Dim DrKeisanshoList() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = DirectCast(kessansho.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & DrKeisanshoAll.YosoKbn.Substring(0, DrKeisanshoAll.YosoKbn.Length - 6) & "000000' and TokushuLineKbn='1'"), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
				If DrKeisanshoList.Length > 0 Then
					' Detail rows sharing every character but the last, e.g. "1234567*", count
					' only if they have a nonzero balance or may print at zero.
					Dim DrKessanShoListKamokubetsu() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = DirectCast(kessansho.C_ZaiKessanshoZandaka.Select("YosoKbn like '" & DrKeisanshoAll.YosoKbn.Substring(0, DrKeisanshoAll.YosoKbn.Length - 1) & "*' and TokushuLineKbn='0' and (Zandaka<>0 or ZeroOutputKbn<>'0')"), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
					' Only when exactly one such detail line remains is its amount suppressed.
					' With zero lines, or two or more, nothing changes.
					If DrKessanShoListKamokubetsu.Length = 1 Then
						DrKessanShoListKamokubetsu(0).KingakuOutputKbn = False
					End If
				End If
			End If
		Next DrKeisanshoAll
		' Rows are edited in place, and the same dataset is returned.
		Return kessansho

	End Function


End Class

''' <summary>
''' Quarterly comparison variant. It keeps the interim-comparison base logic but takes its start and
''' end from the quarterly month counts, and it recalculates balances through ReCalcShihanki.
''' </summary>
Public Class ZaiKsCreateShihankiHikakuBusinessLogic
	Inherits ZaiKsCreateChukanHikakuBusinessLogic

#Region "コンストラクタ"

	''' <summary>
	''' コンストラクタ
	''' </summary>
	Public Sub New(ByVal userContext As UserContextData, ByVal shijiData As ZaiKsKessanshoShijiData)
		' All setup is passed on to the base constructor unchanged.
		MyBase.New(userContext, shijiData)
	End Sub

#End Region

#Region "共通部品"

	''' <summary>
	''' 基準となる対象年月の年度を取得します
	''' </summary>
	''' <param name="kessanshoDs">決算数値情報</param>
	''' <param name="kikbn">前期末を指定</param>
	''' <returns>基準となる対象年月の年度</returns>
	Protected Overrides Function GetfromNendo(ByVal kessanshoDs As ZaiKsKessanshoResultData, ByVal kikbn As ZaiKsConst.kikbn) As String

		'開始対象年月開始月を設定
		Dim targetNengetsubi As Date = Me.TsukisuKanri.ConvertTsukisuFromDate(UserContext, kessanshoDs.KessanshoShiji.FromShihankiOutputTsukisuu, kikbn)

		'文字列表現に変換
		Dim jpEra As JapaneseEra
		' The date from the quarterly start month count is shown as era, year, month and day, each
		' number padded on the left with spaces to two characters. For example, year 5, month 4,
		' day 1 gives era + " 5年 4月 1日".
		Dim dateutil As New DateUtil()
		jpEra = dateutil.ToJapaneseEra(targetNengetsubi)

		'戻り値を返す
		Return String.Format("{0}{1}年{2}月{3}日", jpEra.Era, jpEra.Year.ToString().PadLeft(2, " "c), jpEra.Month.ToString().PadLeft(2, " "c), jpEra.Day.ToString().PadLeft(2, " "c))
	End Function

	''' <summary>
	''' 基準となる対象月数を取得します
	''' </summary>
	''' <param name="kessanshoDs">決算数値情報</param>
	''' <returns>基準となる対象月数を0～13の間の値で返却します</returns>
	Protected Overrides Function GetFromTsukisu(ByVal kessanshoDs As ZaiKsKessanshoResultData) As Integer
		' Returns the quarterly start month count as is, with no range check here.
		Return kessanshoDs.KessanshoShiji.FromShihankiOutputTsukisuu
	End Function

	''' <summary>
	''' 対象年月の年度を取得します
	''' </summary>
	''' <param name="kessanshoDs">決算数値情報</param>
	''' <param name="kikbn">当期or前期を区分けする値</param>
	''' <returns>対象年月の年度</returns>
	Protected Overrides Function GetToNendo(ByVal kessanshoDs As ZaiKsKessanshoResultData, ByVal kikbn As Integer) As String

		'文字列表現に変換
		Dim jpEra As JapaneseEra
		' Mirrors GetfromNendo but converts the quarterly end month count with
		' ConvertTsukisuToDate. Here kikbn arrives as an Integer, not as the enum.
		Dim dateutil As New DateUtil()
		jpEra = dateutil.ToJapaneseEra(Me.TsukisuKanri.ConvertTsukisuToDate(UserContext, kessanshoDs.KessanshoShiji.ToShihankiOutputTsukisuu, kikbn))

		'戻り値を返す
		Return String.Format("{0}{1}年{2}月{3}日", jpEra.Era, jpEra.Year.ToString().PadLeft(2, " "c), jpEra.Month.ToString().PadLeft(2, " "c), jpEra.Day.ToString().PadLeft(2, " "c))

	End Function

	''' <summary>
	''' 対象月数を取得します
	''' </summary>
	''' <param name="kessanshoDs">決算数値情報</param>
	''' <returns>対象月数を0～13の間の値で返却します</returns>
	Protected Overrides Function GetToTsukisu(ByVal kessanshoDs As ZaiKsKessanshoResultData) As Integer
		' Returns the quarterly end month count as is, with no range check here.
		Return kessanshoDs.KessanshoShiji.ToShihankiOutputTsukisuu
	End Function

#End Region

#Region "四半期処理"

	''' <summary>
	''' 四半期処理を実行します。
	''' </summary>
	''' <param name="kessanData">決算数値</param>
	''' <param name="kamokuZandaka">科目残高データセット</param>
	''' <param name="gokeiZandaka">四半期残高データセット</param>
	Protected Overrides Sub ShihankiShori(ByVal kessanData As ZaiKsKessanshoResultData _
																	 , ByVal kamokuzandaka As CZaiKamokuZandakaData _
																	 , ByVal gokeiZandaka As CZaiGokeiKamokuZandakaExData)

		'処理月数と前月数を設定します。
		Dim outputTsukisu As Integer
		' The previous-month index is one before the start. For example, FromTsukisu 4 and
		' ToTsukisu 6 pass 3 and 6 to ReCalcShihanki. A FromTsukisu of 0 gives -1, which is passed
		' on unchecked.
		Dim zenTsukisu As Integer
		outputTsukisu = kessanData.ToTsukisu
		zenTsukisu = kessanData.FromTsukisu - 1
		'残高を計算します。
		Dim retData As ZaiKsShihankiZandakaData = ReCalcShihanki(Me.UserContext, zenTsukisu, outputTsukisu, kamokuzandaka, gokeiZandaka)
		kamokuzandaka = retData.KamokuZandakaDs
		gokeiZandaka = retData.TotalKamokuZandakaDs

	End Sub

	''' <summary>
	''' 前期中間期を含む処理を行っている場合の四半期処理を実行します。
	''' </summary>
	''' <param name="kessanData">決算数値</param>
	''' <param name="kamokuZandaka">科目残高データセット</param>
	''' <param name="gokeiZandaka">四半期残高データセット</param>
	Protected Overrides Sub ZenkiShihankiShori(ByVal kessanData As ZaiKsKessanshoResultData _
																	 , ByVal kamokuzandaka As CZaiKamokuZandakaData _
																	 , ByVal gokeiZandaka As CZaiGokeiKamokuZandakaExData)

		'処理月数と前月数を設定します。
		Dim outputTsukisu As Integer
		' Same month pair and same calculation as ShihankiShori, step for step, so a change to one
		' needs the same change in the other.
		Dim zenTsukisu As Integer
		outputTsukisu = kessanData.ToTsukisu
		zenTsukisu = kessanData.FromTsukisu - 1
		'残高を計算します。
		Dim retData As ZaiKsShihankiZandakaData = ReCalcShihanki(Me.UserContext, zenTsukisu, outputTsukisu, kamokuzandaka, gokeiZandaka)
		kamokuzandaka = retData.KamokuZandakaDs
		gokeiZandaka = retData.TotalKamokuZandakaDs
	End Sub

	''' <summary>
	''' 前期の処理月数を取得します。
	''' </summary>
	''' <param name="kessanData">決算数値</param>
	''' <returns>処理期間</returns>
	Protected Overrides Function GetZenkiNoTsukisu(ByVal kessanData As ZaiKsKessanshoResultData) As Integer

		' When ZenkiOutputKingaku is 0, the prior period uses month index 13, the last index the
		' balance getters accept. Any other value uses the quarterly end month count; for example,
		' a ToShihankiOutputTsukisuu of 6 gives 6.
		If kessanData.KessanshoShiji.ZenkiOutputKingaku = 0 Then
			Return 13
		Else
			Return kessanData.KessanshoShiji.ToShihankiOutputTsukisuu
		End If

	End Function

#End Region

End Class
