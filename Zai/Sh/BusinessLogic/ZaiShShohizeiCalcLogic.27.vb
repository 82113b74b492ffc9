' Builds one row of twelve-month consumption-tax figures for the M_ZaiZenkiZenzenkiShohizeigaku
' table and hands it to UpdateTokiShohizeigaku. UpdateZenkiZenzenkiShohizeigaku reads
' ShinkokushoYoshikiKbn and runs one branch per code, "0" to "6". Each branch takes totals from
' the calculated Ippan and Kani report rows and schedule rows, and sums the voucher totals table
' by tax code and by rate. After the branch it turns fromMonth and toMonth into a month count and
' scales every amount by 12 over that count. It then rounds and bounds each amount, stamps keys
' and update info, attaches the row and saves it.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
	Inherits BusinessLogicBase

#Region "業務処理"

#Region "前期・前前期の消費税額を集計する"

	''' -----------------------------------------------------------------------------
	''' <summary>
	''' 前期・前前期の消費税額を集計する
	''' </summary>
	''' -----------------------------------------------------------------------------
	Private Function UpdateZenkiZenzenkiShohizeigaku(ByVal userContext As UserContextData,
	  ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData,
	  ByVal honsokuCalcData As ZaiShHonsokuCalcData,
	  ByVal kanniCalcData As ZaiShKanniCalcData,
	  ByVal fromMonth As Integer,
	  ByVal toMonth As Integer) As Boolean

		' Number of months the input amounts cover. It is computed after the branch as
		' toShohizeiTsukisu - fromShohizeiTsukisu + 1 and is the divisor when every column is
		' scaled to twelve months.
		Dim distributionMonth As Integer
		Dim ippanCalcRow As DataRow
		' True when KazeiKbn in the client's first M_CmmKomonsakiInfo row is "1". Calling
		' "1".Equals on the literal means a Nothing KazeiKbn gives False rather than an exception.
		' Branches "3" to "6" use this flag to take Kani rather than Ippan figures, and to leave
		' out the 43/53/63 additions to the returns.
		Dim kannifuzei As Boolean = "1".Equals(CType(New CmmKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmKomonsakiInfoData).M_CmmKomonsakiInfo(0).KazeiKbn)
		Dim ShouhizeiKanniCalcRow As DataRow
		' The single output row. Every branch writes its columns into it, either by plain
		' assignment or by adding onto the current value, and it is scaled before it is attached.
		Dim syorokuRow As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow
		' Picks the branch: "0", "1"/"2", "3", "4"/"5" or "6". Any other value runs no branch, so
		' the row reaches the month step holding only its initial column values.
		Dim shinkokushoYoshikiKbn As String = NullReplace.NStr(honsokuCalcData.ShzBaseDs.Tables(0).Rows(0)("ShinkokushoYoshikiKbn"))
		Dim fromShohizeiTsukisu As Integer
		Dim toShohizeiTsukisu As Integer
		' Created only in the month step and released in its Finally block.
		Dim tsukisuCalc As ZaiFwTsukisuCalcLogic
		' Used once in whichever branch runs and then set to Nothing there. The later steps need
		' no rate data beyond the zeiritsu result.
		Dim zeiritsuDac As ZaiZeiritsuDac = New ZaiZeiritsuDac
		Dim zeiritsu As ZaiZeiritsuData
		Dim zeiritsuKbn As String
		Dim zenzenkiShohizeigakuDs As ZaiZenkiZenzenkiShohizeigakuData = New ZaiZenkiZenzenkiShohizeigakuData
		' The new row follows the table's schema but stays detached until
		' AddM_ZaiZenkiZenzenkiShohizeigakuRow near the end. If an exception stops the method
		' earlier, the dataset holds nothing.
		syorokuRow = zenzenkiShohizeigakuDs.M_ZaiZenkiZenzenkiShohizeigaku.NewM_ZaiZenkiZenzenkiShohizeigakuRow
		Dim komonsakiInfoDac As CmmKomonsakiInfoDac
		Dim komonsakiInfoData As CmmKomonsakiInfoData
		' Reused for every Select result in all branches. Each block assigns a fresh array before
		' reading it.
		Dim TotalDenpyoKekkaRows As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow()
		Dim TotalDenpyoKekkaRow As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
		Dim Fhyo21Row As DataRow
		Dim Fhyo22Row As DataRow
		Dim Fhyo2_1Or1_3Ds As DataRow
		' Scratch running total for the blocks in branches "0" and "1"/"2", reset to zero before
		' each block. In branch "0" it still holds the bad-debt sum when KashidaoreZeigaku is
		' computed.
		Dim ShiireZeigaku As Decimal
		Dim TaikaHenkankakaku As Decimal
		Dim henkanFilter As String
		' tabeShohinKasekiURHantei, kazeiURHantei, kasekiURHantei, kasekiURHanteiKanni,
		' kazeiHanteiRate and kashidaoreGaku are per-block accumulators despite their names. For
		' example, kazeiHanteiRate holds the returns total for one rate.
		Dim tabeShohinKasekiURHantei As Decimal
		Dim kazeiURHantei As Decimal
		Dim kasekiURHantei As Decimal
		Dim kasekiURHanteiKanni As Decimal
		Dim kazeiHanteiRate As Decimal
		Dim kashidaoreGaku As Decimal
		Dim kazeiKanni As Decimal
		Dim kazeiKanniZeiritsu As Decimal
		' Sums of 2-2 schedule columns that feed only the 95% test in branch "3".
		Dim shzV272Fhyo22Keta4Sum As Decimal
		Dim shzV272Fhyo22Keta5Sum As Decimal
		' True when the taxable-sales share is under 95%. It gates every addition built from the
		' 42/43, 52/53 and 62/63 amounts.
		Dim shzHanteiUse8parShinkokushoFlg As Boolean
		' Marks the pass that uses the explicit code lists and the 42/43-style handling. In branch
		' "3" that is the rate-8 pass; in branches "4" to "6" it is any pass whose rate code is
		' "3" or "5".
		Dim keisanShuhouHantei As Boolean
		' In branches "4" to "6", True for rate codes "1" or "2". Those passes drop codes 45, 55
		' and 65 from the lists.
		Dim kyuZeiritsuHantei As Boolean
		Dim shzVR030Flg As Boolean
		Dim fuhyoYoshikiKbn As String
		Dim fhyoKoumokuDic As Dictionary(Of Integer, String)
		' Holds the SonotaKingakku of rows with codes 42, 43, 52, 53, 62 and 63 under keys such as
		' "42F". These rows are kept out of the normal sums and are added back only as differences
		' or totals.
		Dim shzKazeiKasekiZeiritsuDic As Dictionary(Of String, Decimal)
		Dim zeiritsuKbnArry As Decimal()
		Dim zeiritsuKbnShuhouArry As Decimal()
		Dim zeiritsuKbnKokuzeiArry As Decimal()
		Dim zeiritsuKeigenArry As Boolean()
		' Holds the tax-included divisor for the current pass in branches "4" to "6", for example
		' 110 at rate 10.
		Dim koujyoSentakuZeiritsuHantei As Decimal
		' The comma-separated code list placed inside IN (...) for the current block.
		Dim taishoKasekiZeiritsu As String

		'///////////////////////////////////////////////////////
		'消費税計算報告書一般用
		'///////////////////////////////////////////////////////
		If "0".Equals(shinkokushoYoshikiKbn) Then
			'消費税額計算集計表
			zeiritsu = zeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
			' Only one branch runs per call, so the DAC is not needed again once the rate data is
			' read.
			zeiritsuDac = Nothing

			' Branch "0" looks at a single rate. The code GetZeiritsuKbn returns for rate 5 goes
			' into every filter below, so vouchers of any other rate are ignored here.
			zeiritsuKbn = GetZeiritsuKbn(userContext, zeiritsu, 5, False)
			'消費税計算報告書一般用
			ippanCalcRow = honsokuCalcData.ShinkokushoIppanDs.Tables(0).Rows(0)
			'消費税額計算簡易課税用
			ShouhizeiKanniCalcRow = kanniCalcData.ShinkokushoKanniDs.Tables(0).Rows(0)

			'1.課税標準額
			syorokuRow.KazeiHyojungaku =
			 NullReplace.NDec(ippanCalcRow("IppanKingaku1"))
			syorokuRow.KazeiHyojungakuShohizei =
			 NullReplace.NDec(ippanCalcRow("IppanKingaku2"))

			'2.課税売上げに係る金額
			TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
			   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", KazeiUriageKazeiShiireKazeiKbn, zeiritsuKbn), "KazeiKbn")
			' Sums rows whose KazeiKbn is in KazeiUriageKazeiShiireKazeiKbn for the chosen rate.
			' That constant is a comma list inserted as is into the IN clause, and the rows come
			' sorted by KazeiKbn.
			ShiireZeigaku = 0
			For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
				' Code 41 rows are subtracted in full, meaning the tax-included, tax-excluded and
				' tax amounts together. The block total can go negative when they outweigh the
				' other rows.
				If TotalDenpyoKekkaRows(i).KazeiKbn = 41 Then	'免除売上げは-
					ShiireZeigaku = ShiireZeigaku -
					 (TotalDenpyoKekkaRows(i).ZeikomiKingaku +
					  TotalDenpyoKekkaRows(i).ZeinukiKingaku +
					  TotalDenpyoKekkaRows(i).ZeigakuKingaku)
				ElseIf TotalDenpyoKekkaRows(i).KazeiKbn = 45 Then
					' Code 45 rows convert the tax-included amount to tax-excluded at 105, add the
					' tax-excluded amount and ignore ZeigakuKingaku. For example, ZeikomiKingaku
					' 10,500 and ZeinukiKingaku 2,000 add 10,000 + 2,000 = 12,000.
					ShiireZeigaku = ShiireZeigaku +
						(Math.RoundDown((TotalDenpyoKekkaRows(i).ZeikomiKingaku * 100) / 105, 0) +
						  TotalDenpyoKekkaRows(i).ZeinukiKingaku)
				Else
					' Every other code in the list adds all three amount columns as they stand.
					ShiireZeigaku = ShiireZeigaku +
						(TotalDenpyoKekkaRows(i).ZeikomiKingaku +
						 TotalDenpyoKekkaRows(i).ZeinukiKingaku +
						 TotalDenpyoKekkaRows(i).ZeigakuKingaku)
				End If
			Next
			' Branch "0" assigns the block total directly. The rate branches below add onto the
			' column instead.
			syorokuRow.KazeiUriageKazeiShiire = ShiireZeigaku

			'非課税売上げに係る金額
			TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
			   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", HikazeiUriageKazeiShiireKazeiKbn, zeiritsuKbn), "KazeiKbn")
			ShiireZeigaku = 0
			For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
				' Same pattern as the taxable block, over HikazeiUriageKazeiShiireKazeiKbn: 51 is
				' subtracted, 55 is converted at 105 and all other codes are summed.
				If TotalDenpyoKekkaRows(i).KazeiKbn = 51 Then
					ShiireZeigaku = ShiireZeigaku -
					 (TotalDenpyoKekkaRows(i).ZeikomiKingaku +
					  TotalDenpyoKekkaRows(i).ZeinukiKingaku +
					  TotalDenpyoKekkaRows(i).ZeigakuKingaku)
				ElseIf TotalDenpyoKekkaRows(i).KazeiKbn = 55 Then
					ShiireZeigaku = ShiireZeigaku +
						(Math.RoundDown((TotalDenpyoKekkaRows(i).ZeikomiKingaku * 100) / 105, 0) +
						  TotalDenpyoKekkaRows(i).ZeinukiKingaku)
				Else
					ShiireZeigaku = ShiireZeigaku +
						(TotalDenpyoKekkaRows(i).ZeikomiKingaku +
						 TotalDenpyoKekkaRows(i).ZeinukiKingaku +
						 TotalDenpyoKekkaRows(i).ZeigakuKingaku)
				End If
			Next
			syorokuRow.HikazeiUriageKazeiShiire = ShiireZeigaku

			'課税・非課税売上げに係る金額
			TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
			   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", KazeiHikazeiUriageKazeiShiireKazeiKbn, zeiritsuKbn), "KazeiKbn")
			ShiireZeigaku = 0
			For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
				' Same pattern over KazeiHikazeiUriageKazeiShiireKazeiKbn: 61 is subtracted, 65 is
				' converted at 105 and all other codes are summed.
				If TotalDenpyoKekkaRows(i).KazeiKbn = 61 Then
					ShiireZeigaku = ShiireZeigaku -
					 (TotalDenpyoKekkaRows(i).ZeikomiKingaku +
					  TotalDenpyoKekkaRows(i).ZeinukiKingaku +
					  TotalDenpyoKekkaRows(i).ZeigakuKingaku)
				ElseIf TotalDenpyoKekkaRows(i).KazeiKbn = 65 Then
					ShiireZeigaku = ShiireZeigaku +
						(Math.RoundDown((TotalDenpyoKekkaRows(i).ZeikomiKingaku * 100) / 105, 0) +
						  TotalDenpyoKekkaRows(i).ZeinukiKingaku)
				Else
					ShiireZeigaku = ShiireZeigaku +
						(TotalDenpyoKekkaRows(i).ZeikomiKingaku +
						 TotalDenpyoKekkaRows(i).ZeinukiKingaku +
						 TotalDenpyoKekkaRows(i).ZeigakuKingaku)
				End If
			Next
			syorokuRow.KazeiHikazeiUriageKazeiShiire = ShiireZeigaku

			'3.返還等対価
			henkanFilter = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", TaikaHenkanKazeiKbn, zeiritsuKbn)
			' Returns use TaikaHenkanKazeiKbn here, while the rate branches use
			' TaikaHenkanKazeiKbn6Shu. All three amounts of every matching row are added, with no
			' sign change by code.
			TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(henkanFilter)
			TaikaHenkankakaku = 0
			For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
				TaikaHenkankakaku = TaikaHenkankakaku +
					(TotalDenpyoKekkaRows(i).ZeikomiKingaku +
					 TotalDenpyoKekkaRows(i).ZeinukiKingaku +
					 TotalDenpyoKekkaRows(i).ZeigakuKingaku)
			Next

			syorokuRow.HenkantoTaika =
			 TaikaHenkankakaku
			'4.貸倒れに係る金額
			TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
			   String.Format("KazeiKbn = {0} AND ZeiritsuKbn = '{1}'", KashidaoreSonshitsuKazeiKbn, zeiritsuKbn))
			ShiireZeigaku = 0
			' Only the first matching row is read, so any further rows with
			' KashidaoreSonshitsuKazeiKbn and this rate are not counted. With no row the amount
			' stays zero.
			If 0 < TotalDenpyoKekkaRows.Length Then
				ShiireZeigaku =
				 (TotalDenpyoKekkaRows(0).ZeikomiKingaku +
				  TotalDenpyoKekkaRows(0).ZeinukiKingaku +
				  TotalDenpyoKekkaRows(0).ZeigakuKingaku)
			End If
			' ShiireZeigaku is not changed again before the bad-debt tax below, which is
			' RoundDown(ShiireZeigaku * 4 / 105, 0). The returns tax uses the same 4/105 on
			' TaikaHenkankakaku; for example, 105,000 gives 4,000.
			syorokuRow.KashidaoreSonshitsu =
			 ShiireZeigaku
			'7.控除対象仕入税額
			komonsakiInfoDac = New CmmKomonsakiInfoDac
			' Reads the client info again through a new DAC. KazeiKbn "1" takes the deductible
			' purchase tax from KaniKingaku4, and any other value takes it from IppanKingaku4.
			komonsakiInfoData = komonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
			komonsakiInfoDac = Nothing
			If komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") Then
				syorokuRow.KojoTaishoShiireZeigaku =
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku4"))	'控除対象仕入税額
			Else
				syorokuRow.KojoTaishoShiireZeigaku =
					NullReplace.NDec(ippanCalcRow("IppanKingaku4"))	'控除対象仕入税額
			End If
			'8.返還等対価に係る税額
			syorokuRow.HenkantoTaikaZeigaku =
			 Math.RoundDown((TaikaHenkankakaku * 4) / 105, 0)
			'9.貸倒れに係る税額
			syorokuRow.KashidaoreZeigaku =
			 Math.RoundDown((ShiireZeigaku * 4) / 105, 0)
			'12.本則課税用 消費税額計算集計表　差引税額
			syorokuRow.ShohizeiHonsoku =
			 NullReplace.NDec(ippanCalcRow("IppanKingaku9")) -
			 NullReplace.NDec(ippanCalcRow("IppanKingaku8"))
			'消費税額計算簡易課税用
			syorokuRow.ShohizeiKanni =
			 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) -
			 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))

			'課税売上額
			syorokuRow.KazeiUriagedaka =
			 NullReplace.NDec(honsokuCalcData.Fhyo2IppanDs.Tables(0).Rows(0)("Fhyo2Kingaku1"))
			'輸出売上額
			TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
			   String.Format("KazeiKbn IN (30, 31) AND ZeiritsuKbn = '{0}'", zeiritsuKbn), "KazeiKbn")
			' Export amounts use SonotaKingakku only: code 30 adds and 31 subtracts. The block
			' after it treats 32 and 33 the same way.
			ShiireZeigaku = 0
			For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
				If TotalDenpyoKekkaRows(i).KazeiKbn = 31 Then
					ShiireZeigaku = ShiireZeigaku - TotalDenpyoKekkaRows(i).SonotaKingakku
				Else
					ShiireZeigaku = ShiireZeigaku + TotalDenpyoKekkaRows(i).SonotaKingakku
				End If
			Next
			syorokuRow.YushutuUriagedaka = ShiireZeigaku
			'非課税輸出売上額
			TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
			   String.Format("KazeiKbn IN (32, 33) AND ZeiritsuKbn = '{0}'", zeiritsuKbn), "KazeiKbn")
			' 32 adds and 33 subtracts SonotaKingakku, mirroring 30 and 31.
			ShiireZeigaku = 0
			For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
				If TotalDenpyoKekkaRows(i).KazeiKbn = 33 Then
					ShiireZeigaku = ShiireZeigaku - TotalDenpyoKekkaRows(i).SonotaKingakku
				Else
					ShiireZeigaku = ShiireZeigaku + TotalDenpyoKekkaRows(i).SonotaKingakku
				End If
			Next
			syorokuRow.HiKazeiYushutuUriagedaka = ShiireZeigaku

			'非課税売上額
			TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
			   String.Format("KazeiKbn IN (34, 35, 36) AND ZeiritsuKbn = '{0}'", zeiritsuKbn), "KazeiKbn")
			' Non-taxable sales: 34 adds SonotaKingakku, 35 subtracts it, and 36 adds 5% of it
			' through RoundDown at 0 digits. For example, 1,000 under code 36 adds 50. The filter
			' admits only these three codes.
			tabeShohinKasekiURHantei = 0
			For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
				Select Case TotalDenpyoKekkaRows(i).KazeiKbn
					Case 34
						tabeShohinKasekiURHantei =
						  tabeShohinKasekiURHantei + TotalDenpyoKekkaRows(i).SonotaKingakku
					Case 35
						tabeShohinKasekiURHantei =
						  tabeShohinKasekiURHantei - TotalDenpyoKekkaRows(i).SonotaKingakku
					Case 36
						tabeShohinKasekiURHantei =
						  tabeShohinKasekiURHantei + Math.RoundDown(TotalDenpyoKekkaRows(i).SonotaKingakku * 0.05D, 0)
				End Select
			Next
			syorokuRow.HiKazeiUriagedaka = tabeShohinKasekiURHantei

			'10.地方消費税本則課税用 地方消費税額　差引税額
			syorokuRow.ChihoShohizeiHonsoku =
			 (NullReplace.NDec(ippanCalcRow("IppanKingaku20"))) -
			 (NullReplace.NDec(ippanCalcRow("IppanKingaku19")))
			'地方消費税額計算簡易課税用
			syorokuRow.ChihoShohizeiKanni =
			 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku20")) -
			 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku19"))

		Else
			'///////////////////////////////////////////////////////
			'消費税計算報告書８％軽減用
			'///////////////////////////////////////////////////////
			If "1".Equals(shinkokushoYoshikiKbn) OrElse
				"2".Equals(shinkokushoYoshikiKbn) Then

				'税率区分取得用の税率・税込金額の除数・国税の税率（順番は一致していること）
				zeiritsuKbnArry = New Decimal() {3D, 5D, 8D}
				' For index cnt, the divisor is 100 plus the rate (103, 105, 108). The national
				' rate (3, 4, 6.3) goes into the returns and bad-debt taxes. Rate 10 is not in
				' these arrays.
				zeiritsuKbnShuhouArry = New Decimal() {103D, 105D, 108D}
				zeiritsuKbnKokuzeiArry = New Decimal() {3D, 4D, 6.3D}

				'消費税額計算集計表（８％軽減を含む）
				ippanCalcRow = honsokuCalcData.Shz8perShinkokushoIppanDs.Tables(0).Rows(0)
				'消費税額計算集計表（簡易用）
				If "1".Equals(shinkokushoYoshikiKbn) Then
					' Code "1" takes the Kani row from Shz8perShinkokushoKanniDs and code "2" from
					' Shz6ShuShinkokushoKanniDs. The Ippan row and the 2-2 schedule row are the
					' same for both codes.
					ShouhizeiKanniCalcRow = kanniCalcData.Shz8perShinkokushoKanniDs.Tables(0).Rows(0)
				Else
					ShouhizeiKanniCalcRow = kanniCalcData.Shz6ShuShinkokushoKanniDs.Tables(0).Rows(0)
				End If
				'付表2-2データ
				Fhyo22Row = honsokuCalcData.Shz8perFhyo22Ds.Tables(0).Rows(0)

				zeiritsu =
				 zeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
				zeiritsuDac = Nothing

				'取引のある税率が一つだけの場合、その税率を求める
				kazeiKanniZeiritsu = Decimal.MinusOne
				' Finds the only rate with activity. For each of 3, 5, 8 and 10 it counts voucher
				' rows with that rate code and any non-zero amount. The first rate found is kept;
				' a second one resets the result to -1 and ends the loop, and with none it stays
				' -1. For example, activity at 8 alone gives 8, while activity at 5 and 8 gives
				' -1.
				For Each kazeiKanni In New Decimal() {3D, 5D, 8D, 10D}
					' Compute yields an object, which is passed through NullReplace.NInt before
					' the comparison with zero.
					If 0 < NullReplace.NInt(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute(
							"COUNT(ZeiritsuKbn)",
							String.Format("ZeiritsuKbn='{0}' AND (ZeikomiKingaku<>0 OR ZeinukiKingaku<>0 OR ZeigakuKingaku<>0)",
									GetZeiritsuKbn(userContext, zeiritsu, kazeiKanni, False)))) Then
						If kazeiKanniZeiritsu = Decimal.MinusOne Then
							kazeiKanniZeiritsu = kazeiKanni
						Else
							kazeiKanniZeiritsu = Decimal.MinusOne
							Exit For
						End If
					End If
				Next

				'1.-1.課税標準額
				syorokuRow.KazeiHyojungaku =
				 NullReplace.NDec(ippanCalcRow("IppanKingaku1"))
				'1.-2.課税標準額に対する消費税額
				syorokuRow.KazeiHyojungakuShohizei =
				 NullReplace.NDec(ippanCalcRow("IppanKingaku2"))

				'4.控除対象仕入れ税額
				komonsakiInfoDac = New CmmKomonsakiInfoDac
				komonsakiInfoData = komonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
				komonsakiInfoDac = Nothing
				' Same second client read as in branch "0": only KazeiKbn "1" selects
				' KaniKingaku4.
				If komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") Then
					syorokuRow.KojoTaishoShiireZeigaku =
						NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku4")) '控除対象仕入税額
				Else
					syorokuRow.KojoTaishoShiireZeigaku =
					 NullReplace.NDec(ippanCalcRow("IppanKingaku4"))	'控除対象仕入税額
				End If

				'６．差引税額
				syorokuRow.ShohizeiHonsoku =
				 NullReplace.NDec(ippanCalcRow("IppanKingaku9")) -
				 NullReplace.NDec(ippanCalcRow("IppanKingaku8"))
				'6.差引税額　簡易課税
				syorokuRow.ShohizeiKanni =
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) -
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))

				'2.課税売上額
				syorokuRow.KazeiUriagedaka =
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku1A")) +
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku1B")) +
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku1C"))

				'3.免税売上額
				syorokuRow.YushutuUriagedaka =
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku2D"))

				'4.非課税資産の輸出等の金額
				syorokuRow.HiKazeiYushutuUriagedaka =
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku3D"))

				'5.非課税売上額
				syorokuRow.HiKazeiUriagedaka =
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku6D"))

				'地方消費税額　本則課税用
				Select Case kazeiKanniZeiritsu
					' With a single rate, the local tax is derived from IppanKingaku9 -
					' IppanKingaku8. It is zero at 3, a quarter at 5 (for example, 40,000 gives
					' 10,000) and a fixed factor at 8 or 10. With -1, meaning several or no rates,
					' IppanKingaku20 - IppanKingaku19 is used.
					Case 3
						syorokuRow.ChihoShohizeiHonsoku = 0
					Case 5
						syorokuRow.ChihoShohizeiHonsoku = (NullReplace.NDec(ippanCalcRow("IppanKingaku9")) - NullReplace.NDec(ippanCalcRow("IppanKingaku8"))) * 0.25D
					Case 8
						syorokuRow.ChihoShohizeiHonsoku = (NullReplace.NDec(ippanCalcRow("IppanKingaku9")) - NullReplace.NDec(ippanCalcRow("IppanKingaku8"))) * 0.2698412698412698412698412698D
					Case 10
						syorokuRow.ChihoShohizeiHonsoku = (NullReplace.NDec(ippanCalcRow("IppanKingaku9")) - NullReplace.NDec(ippanCalcRow("IppanKingaku8"))) * 0.2820512820512820512820512821D
					Case Else
						'地方消費税額　差引税額
						syorokuRow.ChihoShohizeiHonsoku =
						 (NullReplace.NDec(ippanCalcRow("IppanKingaku20"))) -
						 (NullReplace.NDec(ippanCalcRow("IppanKingaku19")))
				End Select
				' Only derived values are rounded: a positive result goes through RoundDown at -2
				' digits, and a zero or negative one at 0 digits. The -1 case keeps the report
				' difference as it is.
				If kazeiKanniZeiritsu <> Decimal.MinusOne Then
					syorokuRow.ChihoShohizeiHonsoku = If(Decimal.Zero < syorokuRow.ChihoShohizeiHonsoku,
													Math.RoundDown(syorokuRow.ChihoShohizeiHonsoku, -2),
													Math.RoundDown(syorokuRow.ChihoShohizeiHonsoku, 0))
				End If

				'地方消費税額計算簡易課税用
				Select Case kazeiKanniZeiritsu
					' The Kani local tax follows the same single-rate rule using KaniKingaku9 -
					' KaniKingaku8. When the rate is -1 it falls back to KaniKingaku20 -
					' KaniKingaku19.
					Case 3
						syorokuRow.ChihoShohizeiKanni = 0
					Case 5
						syorokuRow.ChihoShohizeiKanni = (NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) - NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))) * 0.25D
					Case 8
						syorokuRow.ChihoShohizeiKanni = (NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) - NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))) * 0.2698412698412698412698412698D
					Case 10
						syorokuRow.ChihoShohizeiKanni = (NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) - NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))) * 0.2820512820512820512820512821D
					Case Else
						'地方消費税額　差引税額
						syorokuRow.ChihoShohizeiKanni =
						 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku20")) - NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku19"))
				End Select
				If kazeiKanniZeiritsu <> Decimal.MinusOne Then
					syorokuRow.ChihoShohizeiKanni = If(Decimal.Zero < syorokuRow.ChihoShohizeiKanni,
													Math.RoundDown(syorokuRow.ChihoShohizeiKanni, -2),
													Math.RoundDown(syorokuRow.ChihoShohizeiKanni, 0))
				End If

				'税率ごとに集計する
				For cnt As Integer = 0 To zeiritsuKbnArry.Length - 1

					' Each pass fetches the code for zeiritsuKbnArry(cnt) and adds that rate's
					' sums onto the row. After three passes each column holds the total over rates
					' 3, 5 and 8.
					zeiritsuKbn = GetZeiritsuKbn(userContext, zeiritsu, zeiritsuKbnArry(cnt), False)

					'課税売上額
					ShiireZeigaku = 0
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", KazeiUriageKazeiShiireKazeiKbn, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						If TotalDenpyoKekkaRows(i).KazeiKbn = 41 Then	'免除売上げは-
							ShiireZeigaku = ShiireZeigaku -
							 (TotalDenpyoKekkaRows(i).ZeikomiKingaku +
							  TotalDenpyoKekkaRows(i).ZeinukiKingaku +
							  TotalDenpyoKekkaRows(i).ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRows(i).KazeiKbn = 45 Then
							' Codes 45, 55 and 65 convert at the current pass's divisor. For
							' example, at rate 8 a ZeikomiKingaku of 10,800 counts as 10,000.
							ShiireZeigaku = ShiireZeigaku +
							  (Math.RoundDown((TotalDenpyoKekkaRows(i).ZeikomiKingaku *
							  100) / zeiritsuKbnShuhouArry(cnt), 0) +
							  TotalDenpyoKekkaRows(i).ZeinukiKingaku)
						Else
							ShiireZeigaku = ShiireZeigaku +
								(TotalDenpyoKekkaRows(i).ZeikomiKingaku +
								 TotalDenpyoKekkaRows(i).ZeinukiKingaku +
								 TotalDenpyoKekkaRows(i).ZeigakuKingaku)
						End If
					Next

					' Adds onto the row's current value, so whatever value the new row starts with
					' is carried into the total.
					syorokuRow.KazeiUriageKazeiShiire =
					 syorokuRow.KazeiUriageKazeiShiire + ShiireZeigaku

					'非課税売上げに係る金額
					ShiireZeigaku = 0
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", HikazeiUriageKazeiShiireKazeiKbn, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						If TotalDenpyoKekkaRows(i).KazeiKbn = 51 Then
							ShiireZeigaku = ShiireZeigaku -
							 (TotalDenpyoKekkaRows(i).ZeikomiKingaku +
							  TotalDenpyoKekkaRows(i).ZeinukiKingaku +
							  TotalDenpyoKekkaRows(i).ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRows(i).KazeiKbn = 55 Then
							ShiireZeigaku = ShiireZeigaku +
							  (Math.RoundDown((TotalDenpyoKekkaRows(i).ZeikomiKingaku *
							  100) / zeiritsuKbnShuhouArry(cnt), 0) +
							  TotalDenpyoKekkaRows(i).ZeinukiKingaku)
						Else
							ShiireZeigaku = ShiireZeigaku +
								(TotalDenpyoKekkaRows(i).ZeikomiKingaku +
								 TotalDenpyoKekkaRows(i).ZeinukiKingaku +
								 TotalDenpyoKekkaRows(i).ZeigakuKingaku)
						End If
					Next
					syorokuRow.HikazeiUriageKazeiShiire =
					 syorokuRow.HikazeiUriageKazeiShiire + ShiireZeigaku

					'課税・非課税売上げに係る金額
					ShiireZeigaku = 0
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", KazeiHikazeiUriageKazeiShiireKazeiKbn, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						If TotalDenpyoKekkaRows(i).KazeiKbn = 61 Then
							ShiireZeigaku = ShiireZeigaku -
							 (TotalDenpyoKekkaRows(i).ZeikomiKingaku +
							  TotalDenpyoKekkaRows(i).ZeinukiKingaku +
							  TotalDenpyoKekkaRows(i).ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRows(i).KazeiKbn = 65 Then
							ShiireZeigaku = ShiireZeigaku +
							  (Math.RoundDown((TotalDenpyoKekkaRows(i).ZeikomiKingaku *
							  100) / zeiritsuKbnShuhouArry(cnt), 0) +
							  TotalDenpyoKekkaRows(i).ZeinukiKingaku)
						Else
							ShiireZeigaku = ShiireZeigaku +
								(TotalDenpyoKekkaRows(i).ZeikomiKingaku +
								 TotalDenpyoKekkaRows(i).ZeinukiKingaku +
								 TotalDenpyoKekkaRows(i).ZeigakuKingaku)
						End If
					Next
					syorokuRow.KazeiHikazeiUriageKazeiShiire =
					 syorokuRow.KazeiHikazeiUriageKazeiShiire + ShiireZeigaku

					'3.返還等対価
					TaikaHenkankakaku = 0
					' Returns in the rate branches use TaikaHenkanKazeiKbn6Shu, and all three
					' amounts of each matching row are added.
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'",
									  TaikaHenkanKazeiKbn6Shu, zeiritsuKbn))
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TaikaHenkankakaku = TaikaHenkankakaku +
						 (TotalDenpyoKekkaRows(i).ZeikomiKingaku + TotalDenpyoKekkaRows(i).ZeinukiKingaku + TotalDenpyoKekkaRows(i).ZeigakuKingaku)
					Next
					syorokuRow.HenkantoTaika =
					 syorokuRow.HenkantoTaika + TaikaHenkankakaku

					'4.貸倒れに係る金額
					ShiireZeigaku = 0
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn = {0} AND ZeiritsuKbn = '{1}'",
									 KashidaoreSonshitsuKazeiKbn, zeiritsuKbn))
					If 0 < TotalDenpyoKekkaRows.Length Then
						ShiireZeigaku =
						 (TotalDenpyoKekkaRows(0).ZeikomiKingaku +
						TotalDenpyoKekkaRows(0).ZeinukiKingaku +
						TotalDenpyoKekkaRows(0).ZeigakuKingaku)
					End If
					' The returns and bad-debt taxes for each rate are RoundDown(amount * national
					' rate / divisor, 0), summed over the passes. For example, returns of 108,000
					' at 8 give 6,300, and 103,000 at 3 give 3,000.
					syorokuRow.KashidaoreSonshitsu =
					 syorokuRow.KashidaoreSonshitsu + ShiireZeigaku

					'7.返還等対価に係る税額
					syorokuRow.HenkantoTaikaZeigaku =
					 syorokuRow.HenkantoTaikaZeigaku + Math.RoundDown((TaikaHenkankakaku * zeiritsuKbnKokuzeiArry(cnt)) / zeiritsuKbnShuhouArry(cnt), 0)
					'8.貸倒れに係る税額
					syorokuRow.KashidaoreZeigaku =
					 syorokuRow.KashidaoreZeigaku + Math.RoundDown((ShiireZeigaku * zeiritsuKbnKokuzeiArry(cnt)) / zeiritsuKbnShuhouArry(cnt), 0)
				Next

			ElseIf "3".Equals(shinkokushoYoshikiKbn) Then
				'税率区分取得用の税率・税込金額の除数・国税の税率（順番は一致していること）
				zeiritsuKbnArry = New Decimal() {3D, 5D, 8D}
				zeiritsuKbnShuhouArry = New Decimal() {103D, 105D, 108D}
				zeiritsuKbnKokuzeiArry = New Decimal() {3D, 4D, 6.3D}

				' Code "3" reads the ShzV272 report and 2-2 schedule rows, and always the Shz6Shu
				' Kani row.
				ippanCalcRow = honsokuCalcData.ShzV272ShinkokushoIppanDs.Tables(0).Rows(0)
				ShouhizeiKanniCalcRow = kanniCalcData.Shz6ShuShinkokushoKanniDs.Tables(0).Rows(0)
				Fhyo22Row = honsokuCalcData.ShzV272Fhyo22Ds.Tables(0).Rows(0)

				'課税売上割合が95%未満かどうか
				shzV272Fhyo22Keta4Sum =
				  NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku1D")) +
				  NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku2D")) +
				  NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku3D"))
				' Keta4Sum is 1D + 2D + 3D, and Keta5Sum adds 6D to it. A ratio under 0.95 sets
				' the flag; for example, 900 against 1,000 gives 0.9. A zero Keta5Sum also sets
				' the flag, and OrElse skips the division in that case.
				shzV272Fhyo22Keta5Sum = shzV272Fhyo22Keta4Sum +
				  NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku6D"))
				shzHanteiUse8parShinkokushoFlg = False
				If shzV272Fhyo22Keta5Sum = Decimal.Zero OrElse
				 shzV272Fhyo22Keta4Sum / shzV272Fhyo22Keta5Sum < 0.95 Then
					shzHanteiUse8parShinkokushoFlg = True
				End If

				zeiritsu =
				 zeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
				zeiritsuDac = Nothing

				'取引のある税率が一つだけの場合、その税率を求める
				kazeiKanniZeiritsu = Decimal.MinusOne
				' Same single-rate detection as in branch "1"/"2", using a rate data read of its
				' own.
				For Each kazeiKanni In New Decimal() {3D, 5D, 8D, 10D}
					If 0 < NullReplace.NInt(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute(
							  "COUNT(ZeiritsuKbn)",
							  String.Format("ZeiritsuKbn='{0}' AND (ZeikomiKingaku<>0 OR ZeinukiKingaku<>0 OR ZeigakuKingaku<>0)",
									  GetZeiritsuKbn(userContext, zeiritsu, kazeiKanni, False)))) Then
						If kazeiKanniZeiritsu = Decimal.MinusOne Then
							kazeiKanniZeiritsu = kazeiKanni
						Else
							kazeiKanniZeiritsu = Decimal.MinusOne
							Exit For
						End If
					End If
				Next

				'1-1.課税標準額
				If kannifuzei Then '簡易課税
					' Branch "3" takes the base, its tax and the deductible purchase tax from the
					' Kani row when kannifuzei is True, and from the Ippan row otherwise. The two
					' difference taxes still read both rows.
					syorokuRow.KazeiHyojungaku =
					 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku1"))
				Else
					syorokuRow.KazeiHyojungaku =
					NullReplace.NDec(ippanCalcRow("IppanKingaku1"))
				End If

				'1-2.課税標準額に対する消費税額
				If kannifuzei Then '簡易課税
					syorokuRow.KazeiHyojungakuShohizei =
					 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku2"))
				Else
					syorokuRow.KazeiHyojungakuShohizei =
					 NullReplace.NDec(ippanCalcRow("IppanKingaku2"))
				End If

				'4.控除対象仕入れ税額
				If kannifuzei Then '簡易課税
					syorokuRow.KojoTaishoShiireZeigaku =
					 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku4"))	'控除対象仕入税額
				Else
					syorokuRow.KojoTaishoShiireZeigaku =
					 NullReplace.NDec(ippanCalcRow("IppanKingaku4"))	'控除対象仕入税額
				End If

				'消費税額計算集計表　差引税額
				syorokuRow.ShohizeiHonsoku = NullReplace.NDec(ippanCalcRow("IppanKingaku9")) -
				 NullReplace.NDec(ippanCalcRow("IppanKingaku8"))

				'6.差引税額　簡易課税
				syorokuRow.ShohizeiKanni =
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) -
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))

				'2.課税売上額
				syorokuRow.KazeiUriagedaka =
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku1D"))

				'3.免税売上額
				syorokuRow.YushutuUriagedaka =
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku2D"))

				'4.非課税資産の輸出等の金額
				syorokuRow.HiKazeiYushutuUriagedaka =
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku3D"))

				'5.非課税売上額
				syorokuRow.HiKazeiUriagedaka =
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku6D"))

				'地方消費税額　本則課税用
				Select Case kazeiKanniZeiritsu
					' The local taxes use the same single-rate factors and rounding as branch
					' "1"/"2".
					Case 3
						syorokuRow.ChihoShohizeiHonsoku = 0
					Case 5
						syorokuRow.ChihoShohizeiHonsoku = (NullReplace.NDec(ippanCalcRow("IppanKingaku9")) - NullReplace.NDec(ippanCalcRow("IppanKingaku8"))) * 0.25D
					Case 8
						syorokuRow.ChihoShohizeiHonsoku = (NullReplace.NDec(ippanCalcRow("IppanKingaku9")) - NullReplace.NDec(ippanCalcRow("IppanKingaku8"))) * 0.2698412698412698412698412698D
					Case 10
						syorokuRow.ChihoShohizeiHonsoku = (NullReplace.NDec(ippanCalcRow("IppanKingaku9")) - NullReplace.NDec(ippanCalcRow("IppanKingaku8"))) * 0.2820512820512820512820512821D
					Case Else
						syorokuRow.ChihoShohizeiHonsoku =
						 NullReplace.NDec(ippanCalcRow("IppanKingaku20")) - NullReplace.NDec(ippanCalcRow("IppanKingaku19"))
				End Select
				If kazeiKanniZeiritsu <> Decimal.MinusOne Then
					syorokuRow.ChihoShohizeiHonsoku = If(Decimal.Zero < syorokuRow.ChihoShohizeiHonsoku,
													Math.RoundDown(syorokuRow.ChihoShohizeiHonsoku, -2),
													Math.RoundDown(syorokuRow.ChihoShohizeiHonsoku, 0))
				End If

				'地方消費税額計算簡易課税用
				Select Case kazeiKanniZeiritsu
					Case 3
						syorokuRow.ChihoShohizeiKanni = 0
					Case 5
						syorokuRow.ChihoShohizeiKanni = (NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) - NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))) * 0.25D
					Case 8
						syorokuRow.ChihoShohizeiKanni = (NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) - NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))) * 0.2698412698412698412698412698D
					Case 10
						syorokuRow.ChihoShohizeiKanni = (NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) - NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))) * 0.2820512820512820512820512821D
					Case Else
						syorokuRow.ChihoShohizeiKanni =
						 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku20")) -
						 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku19"))
				End Select
				If kazeiKanniZeiritsu <> Decimal.MinusOne Then
					syorokuRow.ChihoShohizeiKanni = If(Decimal.Zero < syorokuRow.ChihoShohizeiKanni,
													Math.RoundDown(syorokuRow.ChihoShohizeiKanni, -2),
													Math.RoundDown(syorokuRow.ChihoShohizeiKanni, 0))
				End If

				' These accumulators are zeroed again inside each block, so their values never
				' carry from one rate pass into the next.
				kazeiURHantei = Decimal.Zero
				kasekiURHantei = Decimal.Zero
				kasekiURHanteiKanni = Decimal.Zero
				kazeiHanteiRate = Decimal.Zero
				kashidaoreGaku = Decimal.Zero
				keisanShuhouHantei = False
				taishoKasekiZeiritsu = String.Empty
				' The dictionary is created once for the whole loop. An amount stored during the 3
				' or 5 pass is therefore still present in the rate-8 pass, where it is read.
				' Stores replace the value, so with several rows of one code the last one read
				' wins.
				shzKazeiKasekiZeiritsuDic = New Dictionary(Of String, Decimal)
				shzKazeiKasekiZeiritsuDic.Add("42F", Decimal.Zero)
				shzKazeiKasekiZeiritsuDic.Add("43F", Decimal.Zero)
				shzKazeiKasekiZeiritsuDic.Add("52F", Decimal.Zero)
				shzKazeiKasekiZeiritsuDic.Add("53F", Decimal.Zero)
				shzKazeiKasekiZeiritsuDic.Add("62F", Decimal.Zero)
				shzKazeiKasekiZeiritsuDic.Add("63F", Decimal.Zero)
				For cnt As Integer = 0 To zeiritsuKbnArry.Length - 1

					' Only the rate-8 pass uses the explicit code lists and the flag-dependent
					' additions. The 3 and 5 passes use the constant lists.
					keisanShuhouHantei = (8D = zeiritsuKbnArry(cnt))
					zeiritsuKbn = GetZeiritsuKbn(userContext, zeiritsu, zeiritsuKbnArry(cnt), False)

					'課税売上額
					taishoKasekiZeiritsu = If(keisanShuhouHantei, "40, 41, 45, 74, 42, 43, 44",
											   KazeiUriageKazeiShiireKazeiKbn)
					' At rate 8 the list is "40, 41, 45, 74, 42, 43, 44". Codes 74 and 44 fall
					' through to the plain three-amount sum.
					kazeiURHantei = 0
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", taishoKasekiZeiritsu, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						If TotalDenpyoKekkaRow.KazeiKbn = 41 Then	'免除売上げは-
							kazeiURHantei = kazeiURHantei -
							 (TotalDenpyoKekkaRow.ZeikomiKingaku +
							  TotalDenpyoKekkaRow.ZeinukiKingaku +
							  TotalDenpyoKekkaRow.ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRow.KazeiKbn = 45 Then
							kazeiURHantei = kazeiURHantei +
							  (Math.RoundDown((TotalDenpyoKekkaRow.ZeikomiKingaku * 100) / zeiritsuKbnShuhouArry(cnt), 0) +
							  TotalDenpyoKekkaRow.ZeinukiKingaku)
						ElseIf 42 = TotalDenpyoKekkaRow.KazeiKbn OrElse
						  43 = TotalDenpyoKekkaRow.KazeiKbn Then
							' Codes 42 and 43 are not summed. Their SonotaKingakku is stored for
							' the difference added after this row loop.
							shzKazeiKasekiZeiritsuDic(TotalDenpyoKekkaRow.KazeiKbn.ToString() & "F") = TotalDenpyoKekkaRow.SonotaKingakku
						Else
							kazeiURHantei = kazeiURHantei +
								(TotalDenpyoKekkaRow.ZeikomiKingaku +
								 TotalDenpyoKekkaRow.ZeinukiKingaku +
								 TotalDenpyoKekkaRow.ZeigakuKingaku)
						End If
					Next

					syorokuRow.KazeiUriageKazeiShiire = syorokuRow.KazeiUriageKazeiShiire + kazeiURHantei
					' With the flag set, the rate-8 pass adds 42F - 43F; for example, 5,000 and
					' 1,200 add 3,800. Without the flag these codes add nothing.
					If keisanShuhouHantei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'42'、'43'の差額を加算
							syorokuRow.KazeiUriageKazeiShiire = syorokuRow.KazeiUriageKazeiShiire +
															   (shzKazeiKasekiZeiritsuDic("42F") -
																shzKazeiKasekiZeiritsuDic("43F"))
						End If
					End If

					'非課税売上げに係る金額
					taishoKasekiZeiritsu = If(keisanShuhouHantei, "50, 51, 55, 75, 52, 53, 54",
											   HikazeiUriageKazeiShiireKazeiKbn)
					' The non-taxable block repeats the taxable one with 51, 55, 52 and 53 in
					' place of 41, 45, 42 and 43.
					kasekiURHantei = 0
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", taishoKasekiZeiritsu, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						If TotalDenpyoKekkaRow.KazeiKbn = 51 Then
							kasekiURHantei = kasekiURHantei -
							 (TotalDenpyoKekkaRow.ZeikomiKingaku +
							  TotalDenpyoKekkaRow.ZeinukiKingaku +
							  TotalDenpyoKekkaRow.ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRow.KazeiKbn = 55 Then
							kasekiURHantei = kasekiURHantei +
							  (Math.RoundDown((TotalDenpyoKekkaRow.ZeikomiKingaku * 100) / zeiritsuKbnShuhouArry(cnt), 0) +
							  TotalDenpyoKekkaRow.ZeinukiKingaku)
						ElseIf 52 = TotalDenpyoKekkaRow.KazeiKbn OrElse
						  53 = TotalDenpyoKekkaRow.KazeiKbn Then
							shzKazeiKasekiZeiritsuDic(TotalDenpyoKekkaRow.KazeiKbn.ToString() & "F") = TotalDenpyoKekkaRow.SonotaKingakku
						Else
							kasekiURHantei = kasekiURHantei +
								(TotalDenpyoKekkaRow.ZeikomiKingaku +
								 TotalDenpyoKekkaRow.ZeinukiKingaku +
								 TotalDenpyoKekkaRow.ZeigakuKingaku)
						End If
					Next
					syorokuRow.HikazeiUriageKazeiShiire =
					 syorokuRow.HikazeiUriageKazeiShiire + kasekiURHantei
					' With the flag set, the rate-8 pass adds 52F - 53F.
					If keisanShuhouHantei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'52'、'53'の差額を加算
							syorokuRow.HikazeiUriageKazeiShiire = syorokuRow.HikazeiUriageKazeiShiire +
															   (shzKazeiKasekiZeiritsuDic("52F") -
																shzKazeiKasekiZeiritsuDic("53F"))
						End If
					End If

					'課税・非課税売上げに係る金額
					taishoKasekiZeiritsu = If(keisanShuhouHantei, "60, 61, 65, 76, 62, 63, 64",
											   KazeiHikazeiUriageKazeiShiireKazeiKbn)
					' The mixed block repeats the pattern with 61, 65, 62 and 63.
					kasekiURHanteiKanni = 0
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", taishoKasekiZeiritsu, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						If TotalDenpyoKekkaRow.KazeiKbn = 61 Then
							kasekiURHanteiKanni = kasekiURHanteiKanni -
							 (TotalDenpyoKekkaRow.ZeikomiKingaku +
							  TotalDenpyoKekkaRow.ZeinukiKingaku +
							  TotalDenpyoKekkaRow.ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRow.KazeiKbn = 65 Then
							kasekiURHanteiKanni = kasekiURHanteiKanni +
							  (Math.RoundDown((TotalDenpyoKekkaRow.ZeikomiKingaku * 100) / zeiritsuKbnShuhouArry(cnt), 0) +
							  TotalDenpyoKekkaRow.ZeinukiKingaku)
						ElseIf 62 = TotalDenpyoKekkaRow.KazeiKbn OrElse
						  63 = TotalDenpyoKekkaRow.KazeiKbn Then
							shzKazeiKasekiZeiritsuDic(TotalDenpyoKekkaRow.KazeiKbn.ToString() & "F") = TotalDenpyoKekkaRow.SonotaKingakku
						Else
							kasekiURHanteiKanni = kasekiURHanteiKanni +
								(TotalDenpyoKekkaRow.ZeikomiKingaku +
								 TotalDenpyoKekkaRow.ZeinukiKingaku +
								 TotalDenpyoKekkaRow.ZeigakuKingaku)
						End If
					Next
					syorokuRow.KazeiHikazeiUriageKazeiShiire =
					 syorokuRow.KazeiHikazeiUriageKazeiShiire + kasekiURHanteiKanni
					' With the flag set, the rate-8 pass adds 62F - 63F.
					If keisanShuhouHantei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'62'、'63'の差額を加算
							syorokuRow.KazeiHikazeiUriageKazeiShiire = syorokuRow.KazeiHikazeiUriageKazeiShiire +
																	  (shzKazeiKasekiZeiritsuDic("62F") -
																	   shzKazeiKasekiZeiritsuDic("63F"))
						End If
					End If

					'3.返還等対価
					kazeiHanteiRate = 0
					' kazeiHanteiRate collects this rate's returns, and the tax below is computed
					' from it.
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'",
									  TaikaHenkanKazeiKbn6Shu, zeiritsuKbn))
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						kazeiHanteiRate = kazeiHanteiRate +
						  (TotalDenpyoKekkaRow.ZeikomiKingaku + TotalDenpyoKekkaRow.ZeinukiKingaku + TotalDenpyoKekkaRow.ZeigakuKingaku)
					Next
					syorokuRow.HenkantoTaika =
					 syorokuRow.HenkantoTaika + kazeiHanteiRate
					' The 43F + 53F + 63F total joins the returns only in the rate-8 pass, for
					' non-Kani clients, with the flag set. This step must follow the three blocks
					' above, because they fill those keys.
					If keisanShuhouHantei AndAlso Not kannifuzei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'43'、'53'、'63'の合計を加算
							syorokuRow.HenkantoTaika = syorokuRow.HenkantoTaika +
							 (shzKazeiKasekiZeiritsuDic("43F") +
							  shzKazeiKasekiZeiritsuDic("53F") +
							  shzKazeiKasekiZeiritsuDic("63F"))
						End If
					End If

					'4.貸倒れに係る金額
					kashidaoreGaku = 0
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn = {0} AND ZeiritsuKbn = '{1}'",
									 KashidaoreSonshitsuKazeiKbn, zeiritsuKbn))
					If 0 < TotalDenpyoKekkaRows.Length Then
						kashidaoreGaku =
						 (TotalDenpyoKekkaRows(0).ZeikomiKingaku +
						TotalDenpyoKekkaRows(0).ZeinukiKingaku +
						TotalDenpyoKekkaRows(0).ZeigakuKingaku)
					End If
					syorokuRow.KashidaoreSonshitsu =
					 syorokuRow.KashidaoreSonshitsu + kashidaoreGaku

					'7.返還等対価に係る税額
					syorokuRow.HenkantoTaikaZeigaku =
					 syorokuRow.HenkantoTaikaZeigaku + Math.RoundDown((kazeiHanteiRate * zeiritsuKbnKokuzeiArry(cnt)) / zeiritsuKbnShuhouArry(cnt), 0)
					' Under the same conditions, the tax on that total uses the national rate over
					' 100 rather than over the divisor. For example, 10,000 at 6.3 adds 630.
					If keisanShuhouHantei AndAlso Not kannifuzei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'((消費税額計算集計表の'43'+'53'+'63')*国税率)/100
							syorokuRow.HenkantoTaikaZeigaku = syorokuRow.HenkantoTaikaZeigaku +
							 Math.RoundDown(((shzKazeiKasekiZeiritsuDic("43F") +
							 shzKazeiKasekiZeiritsuDic("53F") +
							 shzKazeiKasekiZeiritsuDic("63F")) * zeiritsuKbnKokuzeiArry(cnt)) / 100, 0)
						End If
					End If

					'8.貸倒れに係る税額
					syorokuRow.KashidaoreZeigaku =
					 syorokuRow.KashidaoreZeigaku + Math.RoundDown((kashidaoreGaku * zeiritsuKbnKokuzeiArry(cnt)) / zeiritsuKbnShuhouArry(cnt), 0)
				Next
				' Cleared once, after all three passes.
				shzKazeiKasekiZeiritsuDic.Clear()

			ElseIf {"4", "5"}.Contains(shinkokushoYoshikiKbn) Then
				'税率区分取得用の税率・軽減税率かどうか・税込金額の除数（順番は一致していること）
				zeiritsuKbnArry = New Decimal() {3D, 5D, 8D, 8D, 10D}
				' Branches "4" to "6" walk five entries: 3, 5, 8, 8 with the reduced-rate flag,
				' and 10, with divisors 103, 105, 108, 108 and 110. There is no national-rate
				' array, because the taxes come from the report rows.
				zeiritsuKeigenArry = New Boolean() {False, False, False, True, False}
				zeiritsuKbnShuhouArry = New Decimal() {103D, 105D, 108D, 108D, 110D}

				' Only code "5" can switch the schedule source by FuhyoYoshikiKbn; code "4" always
				' reads T_Shz10PerFhyo2_1Ippan.
				shzVR030Flg = "5".Equals(shinkokushoYoshikiKbn)
				fuhyoYoshikiKbn = NullReplace.NStr(honsokuCalcData.ShzBaseDs.Tables(0).Rows(0)("FuhyoYoshikiKbn"))
				'消費税額計算集計表（10%）
				ippanCalcRow = honsokuCalcData.GetMatchDataSetProperty("T_Shz10PerShinkokushoIppan").Tables(0).Rows(0)
				'消費税額計算集計表（10%・簡易用）
				ShouhizeiKanniCalcRow = kanniCalcData.GetMatchDataSetProperty("T_Shz10PerShinkokushoKani").Tables(0).Rows(0)
				Fhyo2_1Or1_3Ds = Nothing
				'付表の項目名
				fhyoKoumokuDic = New Dictionary(Of Integer, String)
				' Maps each schedule figure to its column: key KessanTsuki for taxable sales, 14
				' for exports, 15 for non-taxable exports and 16 for non-taxable sales. The
				' defaults name 2-1 F columns, and the 2-3 case rewrites them to C columns.
				fhyoKoumokuDic.Add(KessanTsuki, "Fhyo2_1Kingaku1F")
				fhyoKoumokuDic.Add(14, "Fhyo2_1Kingaku2F")
				fhyoKoumokuDic.Add(15, "Fhyo2_1Kingaku3F")
				fhyoKoumokuDic.Add(16, "Fhyo2_1Kingaku6F")
				' Code "5" with FuhyoYoshikiKbn "0" reads ShzVR030Fuhyo23Ds and its C columns, and
				' "5" with "1" reads ShzVR030Fuhyo21Ds. Every other case reads
				' T_Shz10PerFhyo2_1Ippan. The chosen row also supplies KazeiUriageRate, a
				' percentage compared with 95.
				If shzVR030Flg AndAlso "0".Equals(fuhyoYoshikiKbn) Then
					Fhyo2_1Or1_3Ds = honsokuCalcData.ShzVR030Fuhyo23Ds.Tables(0).Rows(0)
					fhyoKoumokuDic(KessanTsuki) = "Fhyo2_3Kingaku1C"
					fhyoKoumokuDic(14) = "Fhyo2_3Kingaku2C"
					fhyoKoumokuDic(15) = "Fhyo2_3Kingaku3C"
					fhyoKoumokuDic(16) = "Fhyo2_3Kingaku6C"
				ElseIf shzVR030Flg AndAlso "1".Equals(fuhyoYoshikiKbn) Then
					Fhyo2_1Or1_3Ds = honsokuCalcData.ShzVR030Fuhyo21Ds.Tables(0).Rows(0)
				Else
					Fhyo2_1Or1_3Ds = honsokuCalcData.GetMatchDataSetProperty("T_Shz10PerFhyo2_1Ippan").Tables(0).Rows(0)
				End If
				'課税売上割合が95%未満かどうか
				shzHanteiUse8parShinkokushoFlg = NullReplace.NDec(Fhyo2_1Or1_3Ds("KazeiUriageRate")) < 95

				' The rate data read here is used only by the per-rate loop below.
				zeiritsu =
				 zeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
				zeiritsuDac = Nothing

				'1.課税標準額
				syorokuRow.KazeiHyojungaku =
					NullReplace.NDec(If(kannifuzei, ShouhizeiKanniCalcRow("KaniKingaku1"), ippanCalcRow("IppanKingaku1")))
				'2.課税標準額に対する消費税額
				syorokuRow.KazeiHyojungakuShohizei =
					NullReplace.NDec(If(kannifuzei, ShouhizeiKanniCalcRow("KaniKingaku2"), ippanCalcRow("IppanKingaku2")))
				'4.控除対象仕入れ税額
				syorokuRow.KojoTaishoShiireZeigaku =
					NullReplace.NDec(If(kannifuzei, ShouhizeiKanniCalcRow("KaniKingaku4"), ippanCalcRow("IppanKingaku4")))
				'返還等対価に係る税額
				syorokuRow.HenkantoTaikaZeigaku =
					NullReplace.NDec(If(kannifuzei, ShouhizeiKanniCalcRow("KaniKingaku5"), ippanCalcRow("IppanKingaku5")))
				'貸倒れに係る税額
				syorokuRow.KashidaoreZeigaku =
					NullReplace.NDec(If(kannifuzei, ShouhizeiKanniCalcRow("KaniKingaku6"), ippanCalcRow("IppanKingaku6")))

				'差引税額
				syorokuRow.ShohizeiHonsoku =
				 NullReplace.NDec(ippanCalcRow("IppanKingaku9")) -
				 NullReplace.NDec(ippanCalcRow("IppanKingaku8"))

				'6.差引税額　簡易課税
				syorokuRow.ShohizeiKanni =
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) -
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))

				'2.課税売上額
				syorokuRow.KazeiUriagedaka =
				 NullReplace.NDec(Fhyo2_1Or1_3Ds(fhyoKoumokuDic(KessanTsuki)))

				'3.免税売上額
				syorokuRow.YushutuUriagedaka =
				 NullReplace.NDec(Fhyo2_1Or1_3Ds(fhyoKoumokuDic(14)))

				'4.非課税資産の輸出等の金額
				syorokuRow.HiKazeiYushutuUriagedaka =
				 NullReplace.NDec(Fhyo2_1Or1_3Ds(fhyoKoumokuDic(15)))

				'5.非課税売上額
				syorokuRow.HiKazeiUriagedaka =
				 NullReplace.NDec(Fhyo2_1Or1_3Ds(fhyoKoumokuDic(16)))

				'地方消費税額　差引税額
				syorokuRow.ChihoShohizeiHonsoku = NullReplace.NDec(ippanCalcRow("IppanKingaku20")) - NullReplace.NDec(ippanCalcRow("IppanKingaku19"))
				' Both local taxes come straight from the report rows, with no single-rate
				' derivation or rounding. The returns and bad-debt taxes above are also read from
				' Kingaku5 and Kingaku6 rather than computed.
				syorokuRow.ChihoShohizeiKanni =
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku20")) -
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku19"))

				' The mapping and schedule row are released before the loop, which reads only the
				' voucher table.
				fhyoKoumokuDic = Nothing
				Fhyo2_1Or1_3Ds = Nothing
				taishoKasekiZeiritsu = String.Empty
				For cnt As Integer = 0 To zeiritsuKbnArry.Length - 1

					' A fresh dictionary is built for each pass, so stored 42F to 63F values never
					' carry from one rate to the next, unlike in branch "3".
					shzKazeiKasekiZeiritsuDic = New Dictionary(Of String, Decimal)
					shzKazeiKasekiZeiritsuDic.Add("42F", Decimal.Zero)
					shzKazeiKasekiZeiritsuDic.Add("43F", Decimal.Zero)
					shzKazeiKasekiZeiritsuDic.Add("52F", Decimal.Zero)
					shzKazeiKasekiZeiritsuDic.Add("53F", Decimal.Zero)
					shzKazeiKasekiZeiritsuDic.Add("62F", Decimal.Zero)
					shzKazeiKasekiZeiritsuDic.Add("63F", Decimal.Zero)

					koujyoSentakuZeiritsuHantei = zeiritsuKbnShuhouArry(cnt)
					' The reduced-rate flag makes the two 8 entries fetch different rate codes, so
					' each pass filters its own vouchers.
					zeiritsuKbn = GetZeiritsuKbn(userContext, zeiritsu, zeiritsuKbnArry(cnt), zeiritsuKeigenArry(cnt))
					' The handling is chosen by the returned code, not by the rate. Codes "3" and
					' "5" take the explicit lists and the 42/43-style handling; "1" and "2" drop
					' 45, 55 and 65; any other code uses the constant lists unchanged.
					keisanShuhouHantei = {"3", "5"}.Contains(zeiritsuKbn)
					kyuZeiritsuHantei = {"1", "2"}.Contains(zeiritsuKbn)

					'課税売上額
					kazeiURHantei = Decimal.Zero
					If keisanShuhouHantei Then
						taishoKasekiZeiritsu = "40, 41, 45, 74, 42, 43, 44"
					ElseIf kyuZeiritsuHantei Then
						' Removes the text ", 45" from the constant; for example, "40, 41, 45, 74"
						' becomes "40, 41, 74". If 45 does not follow a comma and space, nothing
						' is removed.
						taishoKasekiZeiritsu = KazeiUriageKazeiShiireKazeiKbn.Replace(", 45", String.Empty)
					Else
						taishoKasekiZeiritsu = KazeiUriageKazeiShiireKazeiKbn
					End If

					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					  String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", taishoKasekiZeiritsu, zeiritsuKbn), "KazeiKbn")
					' After the Replace above, old-rate passes see no code 45 rows, so the
					' conversion case cannot apply to them.
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						If TotalDenpyoKekkaRow.KazeiKbn = 41 Then	'免除売上げは-
							kazeiURHantei = kazeiURHantei -
							 (TotalDenpyoKekkaRow.ZeikomiKingaku +
							  TotalDenpyoKekkaRow.ZeinukiKingaku +
							  TotalDenpyoKekkaRow.ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRow.KazeiKbn = 45 Then
							kazeiURHantei = kazeiURHantei +
							  (Math.RoundDown((TotalDenpyoKekkaRow.ZeikomiKingaku * 100) / koujyoSentakuZeiritsuHantei, 0) +
							  TotalDenpyoKekkaRow.ZeinukiKingaku)
						ElseIf 42 = TotalDenpyoKekkaRow.KazeiKbn OrElse
							43 = TotalDenpyoKekkaRow.KazeiKbn Then
							' The interpolated key equals KazeiKbn.ToString() & "F", as in branch
							' "3".
							shzKazeiKasekiZeiritsuDic($"{TotalDenpyoKekkaRow.KazeiKbn}F") = TotalDenpyoKekkaRow.SonotaKingakku
						Else
							kazeiURHantei = kazeiURHantei +
							 (TotalDenpyoKekkaRow.ZeikomiKingaku + TotalDenpyoKekkaRow.ZeinukiKingaku + TotalDenpyoKekkaRow.ZeigakuKingaku)
						End If
					Next

					syorokuRow.KazeiUriageKazeiShiire = syorokuRow.KazeiUriageKazeiShiire + kazeiURHantei
					' As in branch "3", 42F - 43F is added only for explicit-list codes with the
					' flag set.
					If keisanShuhouHantei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'42'、'43'の差額を加算
							syorokuRow.KazeiUriageKazeiShiire = syorokuRow.KazeiUriageKazeiShiire +
															   (shzKazeiKasekiZeiritsuDic("42F") -
																shzKazeiKasekiZeiritsuDic("43F"))
						End If
					End If

					'非課税売上げに係る金額
					kasekiURHantei = Decimal.Zero
					If keisanShuhouHantei Then
						taishoKasekiZeiritsu = "50, 51, 55, 75, 52, 53, 54"
					ElseIf kyuZeiritsuHantei Then
						taishoKasekiZeiritsu = HikazeiUriageKazeiShiireKazeiKbn.Replace(", 55", String.Empty)
					Else
						taishoKasekiZeiritsu = HikazeiUriageKazeiShiireKazeiKbn
					End If

					' The non-taxable block: 51 is subtracted, 55 is converted, and 52 and 53 are
					' stored. Old-rate passes drop ", 55" from the list.
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", taishoKasekiZeiritsu, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						If TotalDenpyoKekkaRow.KazeiKbn = 51 Then
							kasekiURHantei = kasekiURHantei -
							 (TotalDenpyoKekkaRow.ZeikomiKingaku +
							  TotalDenpyoKekkaRow.ZeinukiKingaku +
							  TotalDenpyoKekkaRow.ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRow.KazeiKbn = 55 Then
							kasekiURHantei = kasekiURHantei +
							   (Math.RoundDown((TotalDenpyoKekkaRow.ZeikomiKingaku * 100) / koujyoSentakuZeiritsuHantei, 0) +
							  TotalDenpyoKekkaRow.ZeinukiKingaku)
						ElseIf 52 = TotalDenpyoKekkaRow.KazeiKbn OrElse
						53 = TotalDenpyoKekkaRow.KazeiKbn Then
							shzKazeiKasekiZeiritsuDic($"{TotalDenpyoKekkaRow.KazeiKbn}F") = TotalDenpyoKekkaRow.SonotaKingakku
						Else
							kasekiURHantei = kasekiURHantei +
							 (TotalDenpyoKekkaRow.ZeikomiKingaku + TotalDenpyoKekkaRow.ZeinukiKingaku + TotalDenpyoKekkaRow.ZeigakuKingaku)
						End If
					Next

					syorokuRow.HikazeiUriageKazeiShiire = syorokuRow.HikazeiUriageKazeiShiire + kasekiURHantei
					If keisanShuhouHantei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'52'、'53'の差額を加算
							syorokuRow.HikazeiUriageKazeiShiire = syorokuRow.HikazeiUriageKazeiShiire +
															   (shzKazeiKasekiZeiritsuDic("52F") -
																shzKazeiKasekiZeiritsuDic("53F"))
						End If
					End If

					'課税・非課税売上げに係る金額
					kasekiURHanteiKanni = Decimal.Zero
					If keisanShuhouHantei Then
						taishoKasekiZeiritsu = "60, 61, 65, 76, 62, 63, 64"
					ElseIf kyuZeiritsuHantei Then
						taishoKasekiZeiritsu = KazeiHikazeiUriageKazeiShiireKazeiKbn.Replace(", 65", String.Empty)
					Else
						taishoKasekiZeiritsu = KazeiHikazeiUriageKazeiShiireKazeiKbn
					End If

					' The mixed block: 61 is subtracted, 65 is converted, and 62 and 63 are
					' stored. Old-rate passes drop ", 65" from the list.
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", taishoKasekiZeiritsu, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						If TotalDenpyoKekkaRow.KazeiKbn = 61 Then
							kasekiURHanteiKanni = kasekiURHanteiKanni -
							 (TotalDenpyoKekkaRow.ZeikomiKingaku +
							  TotalDenpyoKekkaRow.ZeinukiKingaku +
							  TotalDenpyoKekkaRow.ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRow.KazeiKbn = 65 Then
							kasekiURHanteiKanni = kasekiURHanteiKanni +
								(Math.RoundDown((TotalDenpyoKekkaRow.ZeikomiKingaku * 100) / koujyoSentakuZeiritsuHantei, 0) +
								TotalDenpyoKekkaRow.ZeinukiKingaku)
						ElseIf 62 = TotalDenpyoKekkaRow.KazeiKbn OrElse
						  63 = TotalDenpyoKekkaRow.KazeiKbn Then
							shzKazeiKasekiZeiritsuDic($"{TotalDenpyoKekkaRow.KazeiKbn}F") = TotalDenpyoKekkaRow.SonotaKingakku
						Else
							kasekiURHanteiKanni = kasekiURHanteiKanni +
						   (TotalDenpyoKekkaRow.ZeikomiKingaku + TotalDenpyoKekkaRow.ZeinukiKingaku + TotalDenpyoKekkaRow.ZeigakuKingaku)
						End If
					Next
					syorokuRow.KazeiHikazeiUriageKazeiShiire =
					 syorokuRow.KazeiHikazeiUriageKazeiShiire + kasekiURHanteiKanni
					If keisanShuhouHantei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'62'、'63'の差額を加算
							syorokuRow.KazeiHikazeiUriageKazeiShiire = syorokuRow.KazeiHikazeiUriageKazeiShiire +
																  (shzKazeiKasekiZeiritsuDic("62F") -
																   shzKazeiKasekiZeiritsuDic("63F"))
						End If
					End If

					'返還等対価
					kazeiHanteiRate = Decimal.Zero
					' Only return amounts are accumulated here, because the returns tax was read
					' from the report row before the loop.
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn))
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						kazeiHanteiRate = kazeiHanteiRate +
					   (TotalDenpyoKekkaRow.ZeikomiKingaku + TotalDenpyoKekkaRow.ZeinukiKingaku + TotalDenpyoKekkaRow.ZeigakuKingaku)
					Next

					syorokuRow.HenkantoTaika = syorokuRow.HenkantoTaika + kazeiHanteiRate
					'簡易課税の場合は除く
					If keisanShuhouHantei AndAlso Not kannifuzei Then
						' The 43F + 53F + 63F total joins the returns for explicit-list codes, for
						' non-Kani clients, with the flag set. No tax is computed on it in this
						' branch.
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'43'、'53'、'63'の合計を加算
							syorokuRow.HenkantoTaika = syorokuRow.HenkantoTaika +
							(shzKazeiKasekiZeiritsuDic("43F") + shzKazeiKasekiZeiritsuDic("53F") + shzKazeiKasekiZeiritsuDic("63F"))
						End If
					End If

					'貸倒れに係る金額
					kashidaoreGaku = Decimal.Zero
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn = {0} AND ZeiritsuKbn = '{1}'",
									  KashidaoreSonshitsuKazeiKbn, zeiritsuKbn))
					If 0 < TotalDenpyoKekkaRows.Length Then
						kashidaoreGaku = (TotalDenpyoKekkaRows(0).ZeikomiKingaku + TotalDenpyoKekkaRows(0).ZeinukiKingaku + TotalDenpyoKekkaRows(0).ZeigakuKingaku)
					End If
					' Only the amount is accumulated; KashidaoreZeigaku keeps the report value
					' read before the loop.
					syorokuRow.KashidaoreSonshitsu = syorokuRow.KashidaoreSonshitsu + kashidaoreGaku

					' Released at the end of each pass; the next pass builds its own.
					shzKazeiKasekiZeiritsuDic.Clear()
					shzKazeiKasekiZeiritsuDic = Nothing
				Next
				'////////////////
				' 未使用の消去
				'////////////////
				TotalDenpyoKekkaRows = Nothing
				' Released after the loop, because the month step reads only syorokuRow.
				ippanCalcRow = Nothing
				ShouhizeiKanniCalcRow = Nothing

			ElseIf "6".Equals(shinkokushoYoshikiKbn) Then
				'税率区分取得用の税率・軽減税率かどうか・税込金額の除数（順番は一致していること）
				zeiritsuKbnArry = New Decimal() {3D, 5D, 8D, 8D, 10D}
				zeiritsuKeigenArry = New Boolean() {False, False, False, True, False}
				zeiritsuKbnShuhouArry = New Decimal() {103D, 105D, 108D, 108D, 110D}

				' Code "6" reads the ShzVR051 report rows and both the 2-1 and 2-2 schedule rows.
				fuhyoYoshikiKbn = NullReplace.NStr(honsokuCalcData.ShzBaseDs.Tables(0).Rows(0)("FuhyoYoshikiKbn"))
				ippanCalcRow = honsokuCalcData.GetMatchDataSetProperty("T_ShzVR051ShinkokushoIppan").Tables(0).Rows(0)
				ShouhizeiKanniCalcRow = kanniCalcData.GetMatchDataSetProperty("T_ShzVR051ShinkokushoKani").Tables(0).Rows(0)
				Fhyo21Row = honsokuCalcData.ShzVR051Fhyo21Ds.Tables(0).Rows(0)
				Fhyo22Row = honsokuCalcData.ShzVR051Fhyo22Ds.Tables(0).Rows(0)
				Fhyo2_1Or1_3Ds = Nothing
				' FuhyoYoshikiKbn "0" takes KazeiUriageRate from ShzVR051Fhyo23Ds, and any other
				' value takes it from the 2-1 row.
				If "0".Equals(fuhyoYoshikiKbn) Then
					Fhyo2_1Or1_3Ds = honsokuCalcData.ShzVR051Fhyo23Ds.Tables(0).Rows(0)
				Else
					Fhyo2_1Or1_3Ds = Fhyo21Row
				End If
				'課税売上割合が95%未満かどうか
				shzHanteiUse8parShinkokushoFlg = NullReplace.NDec(Fhyo2_1Or1_3Ds("KazeiUriageRate")) < 95

				' The base, the taxes and the local taxes follow the branch "4"/"5" rules. Taxable
				' sales add 2-2 columns 1A, 1B and 1C to 2-1 columns 1D and 1E. Exports and
				' non-taxable amounts come from the 2-1 F columns whatever FuhyoYoshikiKbn is.
				zeiritsu =
				 zeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
				zeiritsuDac = Nothing

				'1.課税標準額
				syorokuRow.KazeiHyojungaku =
					NullReplace.NDec(If(kannifuzei, ShouhizeiKanniCalcRow("KaniKingaku1"), ippanCalcRow("IppanKingaku1")))
				'2.課税標準額に対する消費税額
				syorokuRow.KazeiHyojungakuShohizei =
					NullReplace.NDec(If(kannifuzei, ShouhizeiKanniCalcRow("KaniKingaku2"), ippanCalcRow("IppanKingaku2")))
				'4.控除対象仕入れ税額
				syorokuRow.KojoTaishoShiireZeigaku =
					NullReplace.NDec(If(kannifuzei, ShouhizeiKanniCalcRow("KaniKingaku4"), ippanCalcRow("IppanKingaku4")))
				'返還等対価に係る税額
				syorokuRow.HenkantoTaikaZeigaku =
					NullReplace.NDec(If(kannifuzei, ShouhizeiKanniCalcRow("KaniKingaku5"), ippanCalcRow("IppanKingaku5")))
				'貸倒れに係る税額
				syorokuRow.KashidaoreZeigaku =
					NullReplace.NDec(If(kannifuzei, ShouhizeiKanniCalcRow("KaniKingaku6"), ippanCalcRow("IppanKingaku6")))

				'差引税額
				syorokuRow.ShohizeiHonsoku =
				 NullReplace.NDec(ippanCalcRow("IppanKingaku9")) -
				 NullReplace.NDec(ippanCalcRow("IppanKingaku8"))

				'6.差引税額　簡易課税
				syorokuRow.ShohizeiKanni =
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku9")) -
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku8"))

				'2.課税売上額
				syorokuRow.KazeiUriagedaka =
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku1A")) +
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku1B")) +
				 NullReplace.NDec(Fhyo22Row("Fhyo2_2Kingaku1C")) +
				 NullReplace.NDec(Fhyo21Row("Fhyo2_1Kingaku1D")) +
				 NullReplace.NDec(Fhyo21Row("Fhyo2_1Kingaku1E"))

				'3.免税売上額
				syorokuRow.YushutuUriagedaka =
				 NullReplace.NDec(Fhyo21Row("Fhyo2_1Kingaku2F"))

				'4.非課税資産の輸出等の金額
				syorokuRow.HiKazeiYushutuUriagedaka =
				 NullReplace.NDec(Fhyo21Row("Fhyo2_1Kingaku3F"))

				'5.非課税売上額
				syorokuRow.HiKazeiUriagedaka =
				 NullReplace.NDec(Fhyo21Row("Fhyo2_1Kingaku6F"))

				'地方消費税額　差引税額
				syorokuRow.ChihoShohizeiHonsoku = NullReplace.NDec(ippanCalcRow("IppanKingaku20")) - NullReplace.NDec(ippanCalcRow("IppanKingaku19"))
				syorokuRow.ChihoShohizeiKanni =
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku20")) -
				 NullReplace.NDec(ShouhizeiKanniCalcRow("KaniKingaku19"))

				Fhyo2_1Or1_3Ds = Nothing
				Fhyo21Row = Nothing
				Fhyo22Row = Nothing
				taishoKasekiZeiritsu = String.Empty
				' The per-rate loop repeats branch "4"/"5" step for step, with its own dictionary
				' in each pass.
				For cnt As Integer = 0 To zeiritsuKbnArry.Length - 1

					shzKazeiKasekiZeiritsuDic = New Dictionary(Of String, Decimal)
					shzKazeiKasekiZeiritsuDic.Add("42F", Decimal.Zero)
					shzKazeiKasekiZeiritsuDic.Add("43F", Decimal.Zero)
					shzKazeiKasekiZeiritsuDic.Add("52F", Decimal.Zero)
					shzKazeiKasekiZeiritsuDic.Add("53F", Decimal.Zero)
					shzKazeiKasekiZeiritsuDic.Add("62F", Decimal.Zero)
					shzKazeiKasekiZeiritsuDic.Add("63F", Decimal.Zero)

					koujyoSentakuZeiritsuHantei = zeiritsuKbnShuhouArry(cnt)
					' As before, the reduced-rate flag separates the two 8 entries.
					zeiritsuKbn = GetZeiritsuKbn(userContext, zeiritsu, zeiritsuKbnArry(cnt), zeiritsuKeigenArry(cnt))
					keisanShuhouHantei = {"3", "5"}.Contains(zeiritsuKbn)
					kyuZeiritsuHantei = {"1", "2"}.Contains(zeiritsuKbn)

					'課税売上額
					kazeiURHantei = Decimal.Zero
					If keisanShuhouHantei Then
						taishoKasekiZeiritsu = "40, 41, 45, 74, 42, 43, 44"
					ElseIf kyuZeiritsuHantei Then
						' The same Replace rule drops ", 45" for codes "1" and "2".
						taishoKasekiZeiritsu = KazeiUriageKazeiShiireKazeiKbn.Replace(", 45", String.Empty)
					Else
						taishoKasekiZeiritsu = KazeiUriageKazeiShiireKazeiKbn
					End If

					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					  String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", taishoKasekiZeiritsu, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						If TotalDenpyoKekkaRow.KazeiKbn = 41 Then	'免除売上げは-
							kazeiURHantei = kazeiURHantei -
							 (TotalDenpyoKekkaRow.ZeikomiKingaku +
							  TotalDenpyoKekkaRow.ZeinukiKingaku +
							  TotalDenpyoKekkaRow.ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRow.KazeiKbn = 45 Then
							kazeiURHantei = kazeiURHantei +
							  (Math.RoundDown((TotalDenpyoKekkaRow.ZeikomiKingaku * 100) / koujyoSentakuZeiritsuHantei, 0) +
							  TotalDenpyoKekkaRow.ZeinukiKingaku)
						ElseIf 42 = TotalDenpyoKekkaRow.KazeiKbn OrElse
							43 = TotalDenpyoKekkaRow.KazeiKbn Then
							' Stores SonotaKingakku for 42 or 43 instead of summing it.
							shzKazeiKasekiZeiritsuDic($"{TotalDenpyoKekkaRow.KazeiKbn}F") = TotalDenpyoKekkaRow.SonotaKingakku
						Else
							kazeiURHantei = kazeiURHantei +
							 (TotalDenpyoKekkaRow.ZeikomiKingaku + TotalDenpyoKekkaRow.ZeinukiKingaku + TotalDenpyoKekkaRow.ZeigakuKingaku)
						End If
					Next

					syorokuRow.KazeiUriageKazeiShiire = syorokuRow.KazeiUriageKazeiShiire + kazeiURHantei
					If keisanShuhouHantei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'42'、'43'の差額を加算
							syorokuRow.KazeiUriageKazeiShiire = syorokuRow.KazeiUriageKazeiShiire +
															   (shzKazeiKasekiZeiritsuDic("42F") -
																shzKazeiKasekiZeiritsuDic("43F"))
						End If
					End If

					'非課税売上げに係る金額
					kasekiURHantei = Decimal.Zero
					If keisanShuhouHantei Then
						taishoKasekiZeiritsu = "50, 51, 55, 75, 52, 53, 54"
					ElseIf kyuZeiritsuHantei Then
						taishoKasekiZeiritsu = HikazeiUriageKazeiShiireKazeiKbn.Replace(", 55", String.Empty)
					Else
						taishoKasekiZeiritsu = HikazeiUriageKazeiShiireKazeiKbn
					End If

					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", taishoKasekiZeiritsu, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						If TotalDenpyoKekkaRow.KazeiKbn = 51 Then
							kasekiURHantei = kasekiURHantei -
							 (TotalDenpyoKekkaRow.ZeikomiKingaku +
							  TotalDenpyoKekkaRow.ZeinukiKingaku +
							  TotalDenpyoKekkaRow.ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRow.KazeiKbn = 55 Then
							kasekiURHantei = kasekiURHantei +
							   (Math.RoundDown((TotalDenpyoKekkaRow.ZeikomiKingaku * 100) / koujyoSentakuZeiritsuHantei, 0) +
							  TotalDenpyoKekkaRow.ZeinukiKingaku)
						ElseIf 52 = TotalDenpyoKekkaRow.KazeiKbn OrElse
						53 = TotalDenpyoKekkaRow.KazeiKbn Then
							shzKazeiKasekiZeiritsuDic($"{TotalDenpyoKekkaRow.KazeiKbn}F") = TotalDenpyoKekkaRow.SonotaKingakku
						Else
							kasekiURHantei = kasekiURHantei +
							 (TotalDenpyoKekkaRow.ZeikomiKingaku + TotalDenpyoKekkaRow.ZeinukiKingaku + TotalDenpyoKekkaRow.ZeigakuKingaku)
						End If
					Next

					' The non-taxable total is added first; 52F - 53F follows only for
					' explicit-list codes with the flag set.
					syorokuRow.HikazeiUriageKazeiShiire = syorokuRow.HikazeiUriageKazeiShiire + kasekiURHantei
					If keisanShuhouHantei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'52'、'53'の差額を加算
							syorokuRow.HikazeiUriageKazeiShiire = syorokuRow.HikazeiUriageKazeiShiire +
															   (shzKazeiKasekiZeiritsuDic("52F") -
																shzKazeiKasekiZeiritsuDic("53F"))
						End If
					End If

					'課税・非課税売上げに係る金額
					kasekiURHanteiKanni = Decimal.Zero
					If keisanShuhouHantei Then
						taishoKasekiZeiritsu = "60, 61, 65, 76, 62, 63, 64"
					ElseIf kyuZeiritsuHantei Then
						taishoKasekiZeiritsu = KazeiHikazeiUriageKazeiShiireKazeiKbn.Replace(", 65", String.Empty)
					Else
						taishoKasekiZeiritsu = KazeiHikazeiUriageKazeiShiireKazeiKbn
					End If

					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", taishoKasekiZeiritsu, zeiritsuKbn), "KazeiKbn")
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						If TotalDenpyoKekkaRow.KazeiKbn = 61 Then
							kasekiURHanteiKanni = kasekiURHanteiKanni -
							 (TotalDenpyoKekkaRow.ZeikomiKingaku +
							  TotalDenpyoKekkaRow.ZeinukiKingaku +
							  TotalDenpyoKekkaRow.ZeigakuKingaku)
						ElseIf TotalDenpyoKekkaRow.KazeiKbn = 65 Then
							kasekiURHanteiKanni = kasekiURHanteiKanni +
								(Math.RoundDown((TotalDenpyoKekkaRow.ZeikomiKingaku * 100) / koujyoSentakuZeiritsuHantei, 0) +
								TotalDenpyoKekkaRow.ZeinukiKingaku)
						ElseIf 62 = TotalDenpyoKekkaRow.KazeiKbn OrElse
						  63 = TotalDenpyoKekkaRow.KazeiKbn Then
							shzKazeiKasekiZeiritsuDic($"{TotalDenpyoKekkaRow.KazeiKbn}F") = TotalDenpyoKekkaRow.SonotaKingakku
						Else
							kasekiURHanteiKanni = kasekiURHanteiKanni +
						   (TotalDenpyoKekkaRow.ZeikomiKingaku + TotalDenpyoKekkaRow.ZeinukiKingaku + TotalDenpyoKekkaRow.ZeigakuKingaku)
						End If
					Next
					syorokuRow.KazeiHikazeiUriageKazeiShiire =
					 syorokuRow.KazeiHikazeiUriageKazeiShiire + kasekiURHanteiKanni
					If keisanShuhouHantei Then
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'62'、'63'の差額を加算
							syorokuRow.KazeiHikazeiUriageKazeiShiire = syorokuRow.KazeiHikazeiUriageKazeiShiire +
																  (shzKazeiKasekiZeiritsuDic("62F") -
																   shzKazeiKasekiZeiritsuDic("63F"))
						End If
					End If

					'返還等対価
					kazeiHanteiRate = Decimal.Zero
					' Returns use TaikaHenkanKazeiKbn6Shu and add all three amounts of each row.
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn))
					For i As Integer = 0 To TotalDenpyoKekkaRows.Length - 1
						TotalDenpyoKekkaRow = TotalDenpyoKekkaRows(i)
						kazeiHanteiRate = kazeiHanteiRate +
					   (TotalDenpyoKekkaRow.ZeikomiKingaku + TotalDenpyoKekkaRow.ZeinukiKingaku + TotalDenpyoKekkaRow.ZeigakuKingaku)
					Next

					syorokuRow.HenkantoTaika = syorokuRow.HenkantoTaika + kazeiHanteiRate
					'簡易課税の場合は除く
					If keisanShuhouHantei AndAlso Not kannifuzei Then
						' The 43F + 53F + 63F total is added to the returns under the same three
						' conditions as in branch "4"/"5".
						If shzHanteiUse8parShinkokushoFlg Then
							'消費税額計算集計表の'43'、'53'、'63'の合計を加算
							syorokuRow.HenkantoTaika = syorokuRow.HenkantoTaika +
							(shzKazeiKasekiZeiritsuDic("43F") + shzKazeiKasekiZeiritsuDic("53F") + shzKazeiKasekiZeiritsuDic("63F"))
						End If
					End If

					'貸倒れに係る金額
					kashidaoreGaku = Decimal.Zero
					TotalDenpyoKekkaRows = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(
					   String.Format("KazeiKbn = {0} AND ZeiritsuKbn = '{1}'",
									  KashidaoreSonshitsuKazeiKbn, zeiritsuKbn))
					If 0 < TotalDenpyoKekkaRows.Length Then
						kashidaoreGaku = (TotalDenpyoKekkaRows(0).ZeikomiKingaku + TotalDenpyoKekkaRows(0).ZeinukiKingaku + TotalDenpyoKekkaRows(0).ZeigakuKingaku)
					End If
					' Only the first bad-debt row per rate code is counted.
					syorokuRow.KashidaoreSonshitsu = syorokuRow.KashidaoreSonshitsu + kashidaoreGaku

					shzKazeiKasekiZeiritsuDic.Clear()
					shzKazeiKasekiZeiritsuDic = Nothing
				Next
				'////////////////
				' 未使用の消去
				'////////////////
				TotalDenpyoKekkaRows = Nothing
				ippanCalcRow = Nothing
				ShouhizeiKanniCalcRow = Nothing
			End If
		End If

		'*****************************
		'月数の算出
		'*****************************
		Try
			' A fromMonth equal to KessanTsuki counts as a full twelve months, leaving the amounts
			' unscaled.
			If fromMonth = KessanTsuki Then
				fromShohizeiTsukisu = 12
				toShohizeiTsukisu = 12
			ElseIf fromMonth <> KessanTsuki AndAlso toMonth = KessanTsuki Then
				' When only toMonth equals KessanTsuki, the end is fixed at 12 and the start comes
				' from ConvertTsukiToTsukisu(userContext, 1, fromMonth).
				tsukisuCalc = New ZaiFwTsukisuCalcLogic
				fromShohizeiTsukisu = tsukisuCalc.ConvertTsukiToTsukisu(userContext, 1, fromMonth)
				toShohizeiTsukisu = 12
			Else
				' Otherwise both ends are converted. For example, counts of 4 and 9 give 9 - 4 + 1
				' = 6 months.
				tsukisuCalc = New ZaiFwTsukisuCalcLogic
				fromShohizeiTsukisu = tsukisuCalc.ConvertTsukiToTsukisu(userContext, 1, fromMonth)
				toShohizeiTsukisu = tsukisuCalc.ConvertTsukiToTsukisu(userContext, 1, toMonth)
			End If
		Finally
			' The Finally block drops the helper in every case, including the first case, where it
			' was never created.
			tsukisuCalc = Nothing
		End Try
		' Must be at least 1. A zero count makes the decimal divisions below throw, and a negative
		' count would flip the sign of every column.
		distributionMonth = toShohizeiTsukisu - fromShohizeiTsukisu + 1

		'*****************************
		'年換算・端数処理
		'*****************************
		With syorokuRow
			' The row is keyed by the office and client IDs from userContext, and KiKbn "1" is set
			' just after.
			.JimushoID = userContext.JimushoID
			' Each column below becomes RoundDown(amount * 12 / distributionMonth) and is passed
			' to DecimalUtil.CutDecimal with bounds of ±9,999,999,999,999. The base uses -3 digits
			' and every other column 0; for example, 900 over 9 months gives 1,200.
			.NaibuID = userContext.Komonsaki.NaibuID
			'消費税額計算区分(国税)
			.KiKbn = Convert.ToString(1)
			'1.課税標準額
			.KazeiHyojungaku =
			 DecimalUtil.CutDecimal(Math.RoundDown((.KazeiHyojungaku * 12) / distributionMonth, -3),
			 9999999999999D, -9999999999999D)
			'1.課税標準額に対する消費税額
			.KazeiHyojungakuShohizei =
			 DecimalUtil.CutDecimal(Math.RoundDown((.KazeiHyojungakuShohizei * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'課税売上げに係る金額
			.KazeiUriageKazeiShiire =
			 DecimalUtil.CutDecimal(Math.RoundDown((.KazeiUriageKazeiShiire * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'非課税売上げに係る金額
			.HikazeiUriageKazeiShiire =
			 DecimalUtil.CutDecimal(Math.RoundDown((.HikazeiUriageKazeiShiire * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'課税・非課税売上げに係る金額
			.KazeiHikazeiUriageKazeiShiire =
			 DecimalUtil.CutDecimal(Math.RoundDown((.KazeiHikazeiUriageKazeiShiire * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'返還等対価
			.HenkantoTaika =
			 DecimalUtil.CutDecimal(Math.RoundDown((.HenkantoTaika * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'貸倒れに係る金額
			.KashidaoreSonshitsu =
			 DecimalUtil.CutDecimal(Math.RoundDown((.KashidaoreSonshitsu * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'控除対象仕入税額
			.KojoTaishoShiireZeigaku =
			 DecimalUtil.CutDecimal(Math.RoundDown((.KojoTaishoShiireZeigaku * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'返還等対価に係る税額
			.HenkantoTaikaZeigaku =
			 DecimalUtil.CutDecimal(Math.RoundDown((.HenkantoTaikaZeigaku * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'貸倒れに係る税額
			.KashidaoreZeigaku =
			 DecimalUtil.CutDecimal(Math.RoundDown((.KashidaoreZeigaku * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'差引税額
			.ShohizeiHonsoku =
			 DecimalUtil.CutDecimal(Math.RoundDown((.ShohizeiHonsoku * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'差引税額　簡易課税
			.ShohizeiKanni =
			 DecimalUtil.CutDecimal(Math.RoundDown((.ShohizeiKanni * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'課税売上額
			.KazeiUriagedaka =
			  DecimalUtil.CutDecimal(Math.RoundDown((.KazeiUriagedaka * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'免税売上額
			.YushutuUriagedaka =
			  DecimalUtil.CutDecimal(Math.RoundDown((.YushutuUriagedaka * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'非課税売上額
			.HiKazeiUriagedaka =
			  DecimalUtil.CutDecimal(Math.RoundDown((.HiKazeiUriagedaka * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'非課税資産の輸出等の金額
			.HiKazeiYushutuUriagedaka =
			  DecimalUtil.CutDecimal(Math.RoundDown((.HiKazeiYushutuUriagedaka * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			'地方消費税額
			.ChihoShohizeiHonsoku =
			  DecimalUtil.CutDecimal(Math.RoundDown((.ChihoShohizeiHonsoku * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)
			' The last column scaled. Any column added to the row needs the same step to stay on a
			' twelve-month basis.
			.ChihoShohizeiKanni =
			  DecimalUtil.CutDecimal(Math.RoundDown((.ChihoShohizeiKanni * 12) / distributionMonth, 0),
			 9999999999999D, -9999999999999D)

			'最終更新日時・最終更新者ID
			.LastUpdateUserID = userContext.User.UserID
			' Now gives the local date and time on the machine running the code.
			.LastUpdateTime = Now
			' The row joins the dataset only now, after every value is final.
			zenzenkiShohizeigakuDs.M_ZaiZenkiZenzenkiShohizeigaku.AddM_ZaiZenkiZenzenkiShohizeigakuRow(syorokuRow)
		End With

		' Passes the one-row dataset to UpdateTokiShohizeigaku; nothing from that call is checked
		' here.
		Call UpdateTokiShohizeigaku(userContext, zenzenkiShohizeigakuDs)

		zeiritsu = Nothing

		' True is the only value returned; failures reach the caller as exceptions.
		Return True

	End Function

#End Region

#End Region

End Class
