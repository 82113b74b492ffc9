' Computes the summary block of the R01-October general-taxation form into row 0 of the caller's
' Decimal(,) array and returns that same array. A loop over zeiritsuKbnList10Per totals amounts by
' column name and kazei kbn through SumTotalShohizeiDenpyoKingaku. It converts them with the
' zeiritsuCalc10Per1 to 10Per4 arrays, which share the loop index, and adds them into result
' columns. It also writes each kbn's tax on the taxable base into kazeiHyojunShohizei("3") and
' records returns and bad-debt tax per kbn in two class-level collections. After the loop, the
' remaining columns come from the first rows of the shinkokusho, Fuhyo21 and Fuhyo22 tables and
' from ReCalcR01Y10MShohizei, which reads the loop's output, so the loop must run first.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
	Inherits BusinessLogicBase

	''' <summary>
	''' 「R01年10月」様式 本則課税 集計欄の計算処理
	''' </summary>
	''' <param name="calcKekkaList">計算結果リスト</param>
	''' <param name="kazeiHyojunShohizei">課税標準額に対する消費税額</param>
	''' <returns>計算結果リスト</returns>
	Private Function CalcR01Y10MYoshikiHonsokuZengaku(calcKekkaList As Decimal(,),
								kazeiHyojunShohizei As Dictionary(Of String, Dictionary(Of String, Decimal))) As Decimal(,)
		' Every write targets this single row. Columns 0, 1, 3 to 5, 7, 8, 10, 11, 16 and 17 use
		' +=, so whatever the caller already stored there is added to. Columns 2, 6, 9, 12 to 15,
		' 18 and 19 are overwritten.
		Dim rowNo As Integer = 0
		Dim kazeiUriageA, kazeiUriageB, kazeiUriageC As Decimal
		Dim yushutsuUriage, taikaHenkanYushutsuUriage, yushutsuUriageHikazeiShisan, taikaHenkanHikazeiYushutsu As Decimal
		Dim hikazeiUriage, taikaHenkanHikazeiUriage, yukashokenJoto As Decimal
		Dim kazeiShiireKazeiUriageA, kazeiShiireKazeiUriageB, kazeiShiireKazeiUriageC As Decimal
		Dim taikaHenkanKazeiUriageA, taikaHenkanKazeiUriageB, taikaHenkanKazeiUriageC As Decimal
		Dim tokuteiShiireKazei, tokuteiShiireHenkanKazei As Decimal
		Dim denkiTsushinKazeiA, denkiTsushinKazeiB, denkiTsushinKazeiC As Decimal
		Dim kamotsuKazeiUriageA, kamotsuKazeiUriageB, kamotsuKazeiUriageC As Decimal
		Dim kazeiShiireHikazeiUriageA, kazeiShiireHikazeiUriageB, kazeiShiireHikazeiUriageC As Decimal
		Dim taikaHenkanHikazeiUriageShiireA, taikaHenkanHikazeiUriageShiireB, taikaHenkanHikazeiUriageShiireC As Decimal
		Dim tokuteiShiireHikazei, tokuteiShiireHenkanHikazei As Decimal
		Dim denkiTsushinHikazeiA, denkiTsushinHikazeiB, denkiTsushinHikazeiC As Decimal
		Dim kamotsuHikazeiUriageA, kamotsuHikazeiUriageB As Decimal
		Dim kazeiShiireKyotsuA, kazeiShiireKyotsuB, kazeiShiireKyotsuC As Decimal
		Dim taikaHenkanKyotsuA, taikaHenkanKyotsuB, taikaHenkanKyotsuC As Decimal
		Dim tokuteiShiireKyotsu, tokuteiShiireHenkanKyotsu As Decimal
		Dim denkiTsushinKyotsuA, denkiTsushinKyotsuB, denkiTsushinKyotsuC As Decimal
		Dim kamotsuKyotsuA, kamotsuKyotsuB, kamotsuKyotsuC As Decimal
		Dim kashidaoreA, kashidaoreB, kashidaoreC As Decimal
		Dim tanaoroshiKazeiA, tanaoroshiKazeiB, tanaoroshiKazeiC As Decimal
		Dim tanaoroshiHikazeiA, tanaoroshiHikazeiB, tanaoroshiHikazeiC As Decimal
		Dim tanaoroshiKyotsuA, tanaoroshiKyotsuB, tanaoroshiKyotsuC As Decimal
		Dim taikaHenkan As Decimal
		Dim zeigakuByZeiritsuKbn As Dictionary(Of String, Decimal)
		Dim fhyo21Row, fhyo22Row As DataRow
		' Rows(0) on each of the three tables throws if a table is empty, so each dataset must
		' already hold at least one row.
		Dim shinkokushoRow As DataRow = shohizeiCalcInfoData.Shz10PerShinkokushoIppanDs.Tables(TableName10PerShinkokushoIppan).Rows(0)
		fhyo21Row = shohizeiCalcInfoData.Shz10PerFuhyo21Ds.Tables(TableName10PerFhyo21Ippan).Rows(0)
		fhyo22Row = shohizeiCalcInfoData.Shz10PerFuhyo22Ds.Tables(TableName10PerFhyo22Ippan).Rows(0)
		Dim reCalcResult As Dictionary(Of ReCalcR01Y10MShohizeiKey, Decimal)
		' Collects the non-taxable sales figures across all rate kbns. Column 18 is formed from
		' them only after the loop, so the 0.05 truncation is applied once to the grand total
		' rather than per kbn.
		Dim hikazeiTotals As New Dictionary(Of String, Decimal) From {{"34F", 0D}, {"35F", 0D}, {"36F", 0D}}
		Dim uriageTotal, kazeiUriageTotal, henkanZeigaku, kashidaoreZeigaku As Decimal
		Dim zeiritsuKbn As String
		Dim i As Integer

		' zeiritsuCalc10Per1 to zeiritsuCalc10Per4 are read with the same index i as
		' zeiritsuKbnList10Per, so they must be at least as long as the kbn list.
		For i = 0 To zeiritsuKbnList10Per.Length - 1
			zeiritsuKbn = zeiritsuKbnList10Per(i)
			kazeiUriageA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriage6Shu, zeiritsuKbnList10Per(i))
			kazeiUriageB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriage6Shu, zeiritsuKbnList10Per(i))
			kazeiUriageC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriage6Shu, zeiritsuKbnList10Per(i))
			' Returns are summed over columns A, B and C together because they feed only column 7
			' and the per-kbn returns tax, where no column-specific conversion is applied.
			taikaHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList10Per(i)) + SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList10Per(i)) + SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkan6Shu, zeiritsuKbnList10Per(i))
			' Export and non-taxable sales amounts are taken only from column F, unlike the A/B/C
			' split used for taxable sales and purchases.
			yushutsuUriage = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYushutsuUriage, zeiritsuKbnList10Per(i))
			taikaHenkanYushutsuUriage = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanYushutsuUriage, zeiritsuKbnList10Per(i))
			yushutsuUriageHikazeiShisan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYushutsuUriageHikazeiShisan, zeiritsuKbnList10Per(i))
			taikaHenkanHikazeiYushutsu = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanHikazeiYushutsu, zeiritsuKbnList10Per(i))
			hikazeiUriage = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHikazeiUriage, zeiritsuKbnList10Per(i))
			taikaHenkanHikazeiUriage = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanHikazeiUriage, zeiritsuKbnList10Per(i))
			yukashokenJoto = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYukashokenJoto, zeiritsuKbnList10Per(i))
			kazeiShiireKazeiUriageA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList10Per(i))
			kazeiShiireKazeiUriageB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList10Per(i))
			kazeiShiireKazeiUriageC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList10Per(i))
			taikaHenkanKazeiUriageA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList10Per(i))
			taikaHenkanKazeiUriageB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList10Per(i))
			taikaHenkanKazeiUriageC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList10Per(i))
			kamotsuKazeiUriageC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList10Per(i))
			kazeiShiireHikazeiUriageA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnList10Per(i))
			kazeiShiireHikazeiUriageB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnList10Per(i))
			kazeiShiireHikazeiUriageC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireHikazeiUriageShiire, zeiritsuKbnList10Per(i))
			taikaHenkanHikazeiUriageShiireA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnList10Per(i))
			taikaHenkanHikazeiUriageShiireB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnList10Per(i))
			taikaHenkanHikazeiUriageShiireC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanHikazeiUriageShiire, zeiritsuKbnList10Per(i))
			kazeiShiireKyotsuA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
			kazeiShiireKyotsuB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
			kazeiShiireKyotsuC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
			taikaHenkanKyotsuA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
			taikaHenkanKyotsuB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
			taikaHenkanKyotsuC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
			kamotsuKyotsuC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
			kashidaoreA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList10Per(i))
			kashidaoreB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList10Per(i))
			kashidaoreC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList10Per(i))
			tanaoroshiKazeiA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazei, zeiritsuKbnList10Per(i))
			tanaoroshiKazeiB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazei, zeiritsuKbnList10Per(i))
			tanaoroshiKazeiC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazei, zeiritsuKbnList10Per(i))
			tanaoroshiHikazeiA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnList10Per(i))
			tanaoroshiHikazeiB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnList10Per(i))
			tanaoroshiHikazeiC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiHiKazei, zeiritsuKbnList10Per(i))
			tanaoroshiKyotsuA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList10Per(i))
			tanaoroshiKyotsuB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList10Per(i))
			tanaoroshiKyotsuC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList10Per(i))
			' Specified-purchase and telecommunication amounts are fetched only for kbn "3" and
			' "5".
			If "3".Equals(zeiritsuKbnList10Per(i)) OrElse "5".Equals(zeiritsuKbnList10Per(i)) Then
				tokuteiShiireKazei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiire, zeiritsuKbnList10Per(i))
				tokuteiShiireHenkanKazei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiireHenkan, zeiritsuKbnList10Per(i))
				denkiTsushinKazeiA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
				denkiTsushinKazeiB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
				denkiTsushinKazeiC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
				tokuteiShiireHikazei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiire, zeiritsuKbnList10Per(i))
				tokuteiShiireHenkanHikazei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiireHenkan, zeiritsuKbnList10Per(i))
				denkiTsushinHikazeiA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnHiKazeiUriageDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
				denkiTsushinHikazeiB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnHiKazeiUriageDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
				denkiTsushinHikazeiC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnHiKazeiUriageDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
				tokuteiShiireKyotsu = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiire, zeiritsuKbnList10Per(i))
				tokuteiShiireHenkanKyotsu = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiireHenkan, zeiritsuKbnList10Per(i))
				denkiTsushinKyotsuA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
				denkiTsushinKyotsuB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
				denkiTsushinKyotsuC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
			Else
				tokuteiShiireKazei = 0
				tokuteiShiireHenkanKazei = 0
				denkiTsushinKazeiA = 0
				denkiTsushinKazeiB = 0
				denkiTsushinKazeiC = 0
				tokuteiShiireHikazei = 0
				tokuteiShiireHenkanHikazei = 0
				denkiTsushinHikazeiA = 0
				denkiTsushinHikazeiB = 0
				denkiTsushinHikazeiC = 0
				tokuteiShiireKyotsu = 0
				tokuteiShiireHenkanKyotsu = 0
				denkiTsushinKyotsuA = 0
				denkiTsushinKyotsuB = 0
				denkiTsushinKyotsuC = 0
			End If
			' Column A and B freight amounts are fetched only for kbns "3", "4" and "5" and are
			' zeroed otherwise for the same carry-over reason.
			If New String() {"3", "4", "5"}.Contains(zeiritsuKbnList10Per(i)) Then
				kamotsuKazeiUriageA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList10Per(i))
				kamotsuKazeiUriageB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList10Per(i))
				kamotsuHikazeiUriageA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuHiKazeiUriageShiire, zeiritsuKbnList10Per(i))
				kamotsuHikazeiUriageB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuHiKazeiUriageShiire, zeiritsuKbnList10Per(i))
				kamotsuKyotsuA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
				kamotsuKyotsuB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
			Else
				kamotsuKazeiUriageA = 0
				kamotsuKazeiUriageB = 0
				kamotsuHikazeiUriageA = 0
				kamotsuHikazeiUriageB = 0
				kamotsuKyotsuA = 0
				kamotsuKyotsuB = 0
			End If
			' For calculation method "0" or "1", column A is scaled by 100 / zeiritsuCalc10Per2(i)
			' and truncated to a whole number, then B is added and the sum is cut to thousands;
			' column C is left out. For example, A 110,000 with a divisor of 110 gives 100,000,
			' plus B 55,500 gives 155,500, which becomes 155,000.
			If "0".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse "1".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
				calcKekkaList(rowNo, 0) += Framework.Library.Math.RoundDown(Framework.Library.Math.RoundDown(kazeiUriageA * 100 / zeiritsuCalc10Per2(i), 0) + kazeiUriageB, -3)
			ElseIf "2".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse "3".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
				calcKekkaList(rowNo, 0) += Framework.Library.Math.RoundDown((kazeiUriageA + kazeiUriageB + kazeiUriageC) * 100 / zeiritsuCalc10Per2(i), -3)
			End If
			' Methods "0"/"1" take the tax on A's thousands-truncated base at
			' zeiritsuCalc10Per4(i) and add C times zeiritsuCalc10Per3(i), each truncated to
			' whole. B contributes no tax here even though it is part of column 0. For any other
			' method value the entry is left as it was and is still added to column 1.
			If "0".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse "1".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
				kazeiHyojunShohizei("3")(zeiritsuKbnList10Per(i)) = Framework.Library.Math.RoundDown(Framework.Library.Math.RoundDown(kazeiUriageA * 100 / zeiritsuCalc10Per2(i), -3) * zeiritsuCalc10Per4(i), 0) + Framework.Library.Math.RoundDown(kazeiUriageC * zeiritsuCalc10Per3(i), 0)
			ElseIf "2".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse "3".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
				kazeiHyojunShohizei("3")(zeiritsuKbnList10Per(i)) = Framework.Library.Math.RoundDown(Framework.Library.Math.RoundDown((kazeiUriageA + kazeiUriageB + kazeiUriageC) * 100 / zeiritsuCalc10Per2(i), -3) * zeiritsuCalc10Per4(i), 0)
			End If
			' The indexer read throws if the outer dictionary has no "3" key, so the caller must
			' supply it before calling.
			calcKekkaList(rowNo, 1) += kazeiHyojunShohizei("3")(zeiritsuKbnList10Per(i))
			calcKekkaList(rowNo, 3) += kazeiShiireKazeiUriageA + kazeiShiireKazeiUriageB + kazeiShiireKazeiUriageC - (taikaHenkanKazeiUriageA + taikaHenkanKazeiUriageB + taikaHenkanKazeiUriageC) + denkiTsushinKazeiA + denkiTsushinKazeiB + denkiTsushinKazeiC + Framework.Library.Math.RoundDown(kamotsuKazeiUriageA * 100 / zeiritsuCalc10Per2(i), 0) + kamotsuKazeiUriageB + tanaoroshiKazeiA + tanaoroshiKazeiB + tanaoroshiKazeiC
			calcKekkaList(rowNo, 4) += kazeiShiireHikazeiUriageA + kazeiShiireHikazeiUriageB + kazeiShiireHikazeiUriageC - (taikaHenkanHikazeiUriageShiireA + taikaHenkanHikazeiUriageShiireB + taikaHenkanHikazeiUriageShiireC) + denkiTsushinHikazeiA + denkiTsushinHikazeiB + denkiTsushinHikazeiC + Framework.Library.Math.RoundDown(kamotsuHikazeiUriageA * 100 / zeiritsuCalc10Per2(i), 0) + kamotsuHikazeiUriageB + tanaoroshiHikazeiA + tanaoroshiHikazeiB + tanaoroshiHikazeiC
			calcKekkaList(rowNo, 5) += kazeiShiireKyotsuA + kazeiShiireKyotsuB + kazeiShiireKyotsuC - (taikaHenkanKyotsuA + taikaHenkanKyotsuB + taikaHenkanKyotsuC) + denkiTsushinKyotsuA + denkiTsushinKyotsuB + denkiTsushinKyotsuC + Framework.Library.Math.RoundDown(kamotsuKyotsuA * 100 / zeiritsuCalc10Per2(i), 0) + kamotsuKyotsuB + tanaoroshiKyotsuA + tanaoroshiKyotsuB + tanaoroshiKyotsuC
			calcKekkaList(rowNo, 7) += taikaHenkan
			calcKekkaList(rowNo, 8) += kashidaoreA + kashidaoreB + kashidaoreC
			' The returns tax is the kbn's return total times zeiritsuCalc10Per1(i) /
			' zeiritsuCalc10Per2(i), truncated. For example, 110,000 with factors 10 and 110 gives
			' 10,000. Because the truncation happens per kbn, column 10 can be slightly lower than
			' one computation over the summed returns.
			henkanZeigaku = Framework.Library.Math.RoundDown(taikaHenkan * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0)
			calcKekkaList(rowNo, 10) += henkanZeigaku
			' Keeps the per-kbn amount under zeiritsuKbn in a class-level collection outside the
			' returned array, keyed once for each kbn in the list.
			m_ZeigakuListHenkantoTaikaR01October.Add(zeiritsuKbn, henkanZeigaku)
			kashidaoreZeigaku = Framework.Library.Math.RoundDown((kashidaoreA + kashidaoreB + kashidaoreC) * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0)
			calcKekkaList(rowNo, 11) += kashidaoreZeigaku
			m_ZeigakuListKashidaoreSonshitsuR01October.Add(zeiritsuKbn, kashidaoreZeigaku)
			' Export sales net of their returns go to column 16, and non-taxable-asset exports net
			' of their returns go to column 17. Both later form the numerator of the ratio in
			' column 19.
			calcKekkaList(rowNo, 16) += yushutsuUriage - taikaHenkanYushutsuUriage
			calcKekkaList(rowNo, 17) += yushutsuUriageHikazeiShisan - taikaHenkanHikazeiYushutsu
			hikazeiTotals("34F") += hikazeiUriage
			hikazeiTotals("35F") += taikaHenkanHikazeiUriage
			hikazeiTotals("36F") += yukashokenJoto
		Next

		calcKekkaList(rowNo, 2) = NullReplace.NDec(shinkokushoRow("IppanKingaku3"))
		' Column 6 is totalled here, before any later adjustment, so it stays the sum of the
		' loop-built columns 3 to 5.
		calcKekkaList(rowNo, 6) = calcKekkaList(rowNo, 3) + calcKekkaList(rowNo, 4) + calcKekkaList(rowNo, 5)
		' The string "3" matches only when the field value is the string "3". Any other value,
		' DBNull included, falls through to the Fuhyo21 sum.
		If "3".Equals(shinkokushoRow("KoujoZeigakuCalc")) Then
			calcKekkaList(rowNo, 9) = NullReplace.NDec(shinkokushoRow("IppanKingaku4"))
		Else
			calcKekkaList(rowNo, 9) = NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku10F")) + NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku13F")) + NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku14F"))
		End If

		' Builds the per-kbn amounts that ReCalcR01Y10MShohizei receives: kbns "1" to "3" come
		' from Fuhyo22 columns A to C, and kbns "4" and "5" come from Fuhyo21 columns D and E.
		' Kbns "1" and "2" draw on only 10 and 14, while the others also include 13.
		zeigakuByZeiritsuKbn = New Dictionary(Of String, Decimal)
		zeigakuByZeiritsuKbn.Add("1", NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku10A")) + NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku14A")))
		zeigakuByZeiritsuKbn.Add("2", NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku10B")) + NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku14B")))
		zeigakuByZeiritsuKbn.Add("3", NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku10C")) + NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku13C")) + NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku14C")))
		zeigakuByZeiritsuKbn.Add("4", NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku10D")) + NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku13D")) + NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku14D")))
		zeigakuByZeiritsuKbn.Add("5", NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku10E")) + NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku13E")) + NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku14E")))
		' Runs only after the loop, because the kazeiHyojunShohizei("3") entries it receives are
		' written there.
		reCalcResult = ReCalcR01Y10MShohizei(shohizeiCalcInfoData.Shz10PerFuhyo21Ds, shohizeiCalcInfoData.Shz10PerFuhyo22Ds, kazeiHyojunShohizei("3"), zeigakuByZeiritsuKbn)

		' Columns 12 and 13 each pass a ReCalcR01Y10MShohizei result through
		' PlusKingaku100UnderRoundDown separately, and column 14 adds the two already-processed
		' values.
		calcKekkaList(rowNo, 12) = PlusKingaku100UnderRoundDown(reCalcResult(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuF))
		calcKekkaList(rowNo, 13) = PlusKingaku100UnderRoundDown(reCalcResult(ReCalcR01Y10MShohizeiKey.JotoWarigakuF))
		calcKekkaList(rowNo, 14) = calcKekkaList(rowNo, 12) + calcKekkaList(rowNo, 13)
		calcKekkaList(rowNo, 15) = NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku1F"))
		' Column 18 is 34F minus 35F plus 0.05 times 36F truncated to whole. For example,
		' 2,000,000, 100,000 and 1,000,000 give 1,900,000 + 50,000 = 1,950,000.
		calcKekkaList(rowNo, 18) = hikazeiTotals("34F") - hikazeiTotals("35F") + Framework.Library.Math.RoundDown(hikazeiTotals("36F") * 0.05D, 0)

		' The numerator combines columns 15 to 17, and the denominator also includes column 18,
		' which can be negative if the 35F returns exceed the other non-taxable amounts.
		kazeiUriageTotal = calcKekkaList(rowNo, 15) + calcKekkaList(rowNo, 16) + calcKekkaList(rowNo, 17)
		uriageTotal = calcKekkaList(rowNo, 15) + calcKekkaList(rowNo, 16) + calcKekkaList(rowNo, 17) + calcKekkaList(rowNo, 18)
		' A numerator of zero or below gives 0. A positive numerator over a denominator of zero or
		' below gives 100, which also avoids dividing by zero.
		If kazeiUriageTotal <= 0 Then
			calcKekkaList(rowNo, 19) = 0
		ElseIf uriageTotal <= 0 Then
			calcKekkaList(rowNo, 19) = 100
		Else
			' The ratio is truncated to two decimals and capped at 100. For example, 9,000,000
			' over 10,000,000 gives 90.00, and a negative column 18 that pushes the ratio past 100
			' is clamped to 100.
			calcKekkaList(rowNo, 19) = Framework.Library.Math.RoundDown(kazeiUriageTotal / uriageTotal * 100, 2)
			If 100 < calcKekkaList(rowNo, 19) Then
				calcKekkaList(rowNo, 19) = 100
			End If
		End If

		' A negative column 9 is moved into column 2 as its absolute value plus Fuhyo21 25F,
		' replacing the earlier shinkokusho figure, and column 9 is set to 0. For example, -30,000
		' with 25F of 5,000 gives column 2 = 35,000.
		If calcKekkaList(rowNo, 9) < 0 Then
			calcKekkaList(rowNo, 2) = calcKekkaList(rowNo, 9) * -1 + NullReplace.NDec(fhyo21Row("Fhyo2_1Kingaku25F"))
			calcKekkaList(rowNo, 9) = 0
		End If

		' This is the same array the caller passed in, updated in place, so the caller's reference
		' already shows these values.
		Return calcKekkaList
	End Function
End Class
