' Lays out a multi-page report in which each page carries one header's client and fiscal-period
' details followed by three detail tables, written as text fields on a layout form. OutputEdit
' takes the prepared result set from the output info into the reportData field and then calls
' PrintReport, which reads only that field. PrintReport first derives the minus-display flag from
' the output style, then opens one form per index and fills it from the header, jikokinyu,
' remaining-funds and kinyukikan arrays at that same index. A try/finally guarantees that a form
' left open by an exception is closed.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' [AL-000][有高現況]次期予算検討資料_出力処理クラス
''' </summary>
Public Class ZaiKbShikinguriJikokinyu2OutputEdit
	Inherits ZaiFwEditBase

	''' <summary>
	''' Layout form name that PrintReport opens once for every page.
	''' </summary>
	Private Const FORM As String = "ZaiKbShikinguriJikokinyu2OutputEdit"
	''' <summary>帳票出力用データセット</summary>
	Dim reportData As New ZaiShikinguriJikokinyu2OutputResultData
	''' <summary>出力スタイル（「マイナス表記」を変数に保持）</summary>
	Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
	''' <summary>マイナス時、数字をハイフンへ置き換えるどうか</summary>
	Dim minusReplacement As Boolean

	''' <summary>
	''' 帳票編集処理
	''' </summary>
	Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
		' Customize must hold a ZaiShikinguriJikokinyu2OutputResultData, or DirectCast throws
		' InvalidCastException. The field must be set before PrintReport runs, because PrintReport
		' reads its data only from reportData and not from info.
		reportData = DirectCast(info.Customize, ZaiShikinguriJikokinyu2OutputResultData)
		PrintReport(Report, info)
	End Sub

	''' <summary>
	''' [AL-000][有高現況]次期予算検討資料_帳票印刷処理
	''' </summary>
	''' <param name="report">帳票オブジェクト</param>
	''' <param name="info">出力情報オブジェクト</param>
	Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
		' The three detail row variables and the counters below are reused across every page and
		' every loop, so they carry no state from one row to the next that is relied on.
		Dim formName As String = FORM
		Dim jikokinyu As CZaiJikokinyuShikintsukaimichi2MeisaiData()
		Dim jikokinyuRow As CZaiJikokinyuShikintsukaimichi2MeisaiData.C_ZaiJikokinyuShikintsukaimichi2MeisaiRow
		Dim kinyukikan As CZaiKinyukikanJisshitsukinri2MeisaiData()
		Dim kinyukikanRow As CZaiKinyukikanJisshitsukinri2MeisaiData.C_ZaiKinyukikanJisshitsukinri2MeisaiRow
		Dim shikinguri2MeisaiRow As CZaiShikinguriJikokinyu2MeisaiData.C_ZaiShikinguriJikokinyu2MeisaiRow
		Dim i As Integer

		' Both layers are set again on each newly opened form, in the call inside the page loop.
		Dim layerList As String = "A,B"
		Dim isFormOpen As Boolean
		Dim retsuKbn As Integer
		Dim komokuNumber As Integer

		'---------------------------------------------------------------
		Dim shikinguri2Header As CZaiShikinguriJikokinyu2HeaderData() = reportData.ShikinguriJikokinyu2HeaderDs
		Dim shikinguri2Meisai As CZaiShikinguriJikokinyu2MeisaiData() = reportData.ShikinguriJikokinyu2MeisaiDs
		jikokinyu = reportData.JikokinyuShikintsukaimichi2MeisaiDs
		kinyukikan = reportData.KinyukikanJisshitsukinri2MeisaiDs

		' Only the first output style row is read, so the style table needs at least one row or
		' the index throws.
		outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)
		'マイナスで出力する場合：「0:−(ハイフン)」
		If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
			' Only the exact code "0" reaches this branch. Any other value sets the flag to True.
			' The flag is then passed unchanged as the last argument of every RSetFormat call in
			' this method.
			minusReplacement = False
		Else
			'マイナスを−で出力しない場合（「1:△(三角形)」他）
			minusReplacement = True
		End If

		' The page count comes from the meisai array's length. The same index also selects the
		' header, jikokinyu and kinyukikan arrays, so each of those needs at least as many
		' elements, or an IndexOutOfRangeException ends the run. An empty meisai array opens no
		' form and prints nothing.
		Try

			'1行目～
			For shikinguri2HeaderRowCnt As Integer = 0 To shikinguri2Meisai.Length - 1

				' isFormOpen is raised straight after opening so that the Finally block can close
				' this form if any later call on the page throws.
				report.FormOpen(formName, True)
				isFormOpen = True

				report.LayerSet(layerList)

				' The inherited setup calls run on every new form before any text is written, in
				' this fixed order.
				ColorSetting(report, info, ZaiFwConst.Category.Blank)
				DrawInfo(report, info, info.ClassName, "", 0D, False)
				PositionSetting(report, info, info.ClassName)
				SetBoldAll(report)
				'----------------------------------------------------------------------------------------------------------------
				'---- ReportHeader部の設定
				'----------------------------------------------------------------------------------------------------------------
				With reportData.ShikinguriJikokinyu2HeaderDs(shikinguri2HeaderRowCnt).C_ZaiShikinguriJikokinyu2Header(0)
					report.Text("KomonsakiID", .KomonsakiCode)
					report.Text("KomonsakiName", .KomonsakiName)
					report.Text("FromJigyoNendoEra", .FromJigyoNendoEra)
					' Every year value in this method goes through ReplaceGannen, and the era,
					' month and day values are written as they are.
					report.Text("FromJigyoNendoYY", ReplaceGannen(.FromJigyoNendoYear))
					report.Text("FromJigyoNendoMM", .FromJigyoNendoMonth)
					report.Text("FromJigyoNendoDD", .FromJigyoNendoDay)
					report.Text("ToJigyoNendoEra", .ToJigyoNendoEra)
					report.Text("ToJigyoNendoYY", ReplaceGannen(.ToJigyoNendoYear))
					report.Text("ToJigyoNendoMM", .ToJigyoNendoMonth)
					report.Text("ToJigyoNendoDD", .ToJigyoNendoDay)
					report.Text("TeishutsuEra", .OutputEra)
					report.Text("TeishutsuNen", ReplaceGannen(.OutputNen))
					report.Text("TeishutsuTsuki", .OutputTsuki)
					report.Text("Tsukisu", .OutputTsukisu)
				End With

				'--------次期自己勘定資金交付データの印刷----------

				'自己勘定資金交付の２行目～次期自己勘定資金交付データの印刷
				For jikokinyuRowCnt As Integer = 0 To reportData.JikokinyuShikintsukaimichi2MeisaiDs(shikinguri2HeaderRowCnt).C_ZaiJikokinyuShikintsukaimichi2Meisai.Count - 1

					' RetsuKbn picks the column and KomokuNumber picks the item row. Together they
					' build field names, so RetsuKbn 2 with KomokuNumber 5 writes "Kingaku2(5)".
					jikokinyuRow = jikokinyu(shikinguri2HeaderRowCnt).C_ZaiJikokinyuShikintsukaimichi2Meisai(jikokinyuRowCnt)
					retsuKbn = jikokinyuRow.RetsuKbn
					komokuNumber = jikokinyuRow.KomokuNumber

					' The era, year and month fields carry only the column number, so each row in
					' the same column overwrites them, and the last row's values remain.
					report.Text("JKSNengetsuEra" & retsuKbn.ToString, jikokinyuRow.Era)
					report.Text("JKSNengetsuYY" & retsuKbn.ToString, ReplaceGannen(jikokinyuRow.Nen))
					report.Text("JKSNengetsuMM" & retsuKbn.ToString, jikokinyuRow.Tsuki)
					report.Text("Kingaku" & retsuKbn.ToString & "(" & komokuNumber.ToString &
						   ")", RSetFormat(jikokinyuRow.Kingaku, "###,###,###,###", 13, minusReplacement))
					' A nonzero ratio uses a pattern that forces a units digit and two decimals.
					' Zero instead uses the all-optional pattern "######.##".
					If jikokinyuRow.Koseihi <> Decimal.Zero Then
						report.Text("Koseihi" & retsuKbn.ToString & "(" & komokuNumber.ToString & ")",
							   RSetFormat(jikokinyuRow.Koseihi, "#####0.00", 13, minusReplacement))
					Else
						report.Text("Koseihi" & retsuKbn.ToString & "(" & komokuNumber.ToString & ")",
							   RSetFormat(jikokinyuRow.Koseihi, "######.##", 13, minusReplacement))
					End If

				Next

				'--------残存資金データの印刷----------

				For zanzonRowCnt2 As Integer = 0 To reportData.ShikinguriJikokinyu2MeisaiDs(shikinguri2HeaderRowCnt).C_ZaiShikinguriJikokinyu2Meisai.Count - 1

					' The same column and item naming applies here, with field prefixes
					' "SKYNengetsu", "GenYokin" and "Tegata".
					shikinguri2MeisaiRow = shikinguri2Meisai(shikinguri2HeaderRowCnt).C_ZaiShikinguriJikokinyu2Meisai(zanzonRowCnt2)
					retsuKbn = shikinguri2MeisaiRow.RetsuKbn
					komokuNumber = shikinguri2MeisaiRow.KomokuNumber

					report.Text("SKYNengetsuEra" & retsuKbn.ToString, shikinguri2MeisaiRow.Era)
					report.Text("SKYNengetsuYY" & retsuKbn.ToString, ReplaceGannen(shikinguri2MeisaiRow.Nen))
					report.Text("SKYNengetsuMM" & retsuKbn.ToString, shikinguri2MeisaiRow.Tsuki)

					' Items 8 and 19 get the two-decimal patterns, split on zero as for Koseihi,
					' while every other item gets a comma-grouped whole-number pattern. For
					' example, KomokuNumber 8 with a nonzero GenYokin takes "#####0.00".
					Select Case komokuNumber
						Case 8, 19
							If shikinguri2MeisaiRow.GenYokin <> Decimal.Zero Then
								report.Text("GenYokin" & retsuKbn.ToString & "(" & komokuNumber.ToString & ")",
									 RSetFormat(shikinguri2MeisaiRow.GenYokin, "#####0.00", 13, minusReplacement))
							Else
								report.Text("GenYokin" & retsuKbn.ToString & "(" & komokuNumber.ToString & ")",
									 RSetFormat(shikinguri2MeisaiRow.GenYokin, "######.##", 13, minusReplacement))
							End If
						Case Else
							report.Text("GenYokin" & retsuKbn.ToString & "(" & komokuNumber.ToString & ")",
							   RSetFormat(shikinguri2MeisaiRow.GenYokin, "####,###,###", 13, minusReplacement))
					End Select

					' Tegata uses the same item split and the same zero rule as GenYokin above.
					Select Case komokuNumber
						Case 8, 19
							If shikinguri2MeisaiRow.Tegata <> Decimal.Zero Then
								report.Text("Tegata" & retsuKbn.ToString & "(" & komokuNumber.ToString & ")",
									 RSetFormat(shikinguri2MeisaiRow.Tegata, "#####0.00", 13, minusReplacement))
							Else
								report.Text("Tegata" & retsuKbn.ToString & "(" & komokuNumber.ToString & ")",
									 RSetFormat(shikinguri2MeisaiRow.Tegata, "######.##", 13, minusReplacement))
							End If
						Case Else
							report.Text("Tegata" & retsuKbn.ToString & "(" & komokuNumber.ToString & ")",
							   RSetFormat(shikinguri2MeisaiRow.Tegata, "####,###,###", 13, minusReplacement))
					End Select
				Next


				'--------金融機関実失金利データの印刷----------

				For kinyutkikanRowCnt2 As Integer = 0 To reportData.KinyukikanJisshitsukinri2MeisaiDs(shikinguri2HeaderRowCnt).C_ZaiKinyukikanJisshitsukinri2Meisai.Count - 1
					' Here the field suffix comes from GyoKbn rather than from the loop counter,
					' so GyoKbn 3 writes "Kariirekin(3)" and the like. Two rows with the same
					' GyoKbn overwrite each other's fields.
					kinyukikanRow = kinyukikan(shikinguri2HeaderRowCnt).C_ZaiKinyukikanJisshitsukinri2Meisai(kinyutkikanRowCnt2)
					i = kinyukikanRow.GyoKbn

					report.Text("FromNengetsuEra(" & i.ToString & ")", kinyukikanRow.FromNengetsuEra)
					report.Text("FromNengetsuYY(" & i.ToString & ")", ReplaceGannen(kinyukikanRow.FromNengetsuYY))
					report.Text("FromNengetsuMM(" & i.ToString & ")", kinyukikanRow.FromNengetsuMM)
					report.Text("ToNengetsuEra(" & i.ToString & ")", kinyukikanRow.ToNengetsuEra)
					report.Text("ToNengetsuYY(" & i.ToString & ")", ReplaceGannen(kinyukikanRow.ToNengetsuYY))
					report.Text("ToNengetsuMM(" & i.ToString & ")", kinyukikanRow.ToNengetsuMM)
					report.Text("Kariirekin(" & i.ToString & ")", RSetFormat(kinyukikanRow.Kariirekin, "####,###,###", 13, minusReplacement))
					report.Text("HeikinShiharaiRisoku(" & i.ToString & ")",
						   RSetFormat(kinyukikanRow.HeikinShiharaiRisoku, "####,###,###", 13, minusReplacement))
					report.Text("Yokin(" & i.ToString & ")", RSetFormat(kinyukikanRow.Yokin, "####,###,###", 13, minusReplacement))
					report.Text("HeikinUketoriRisoku(" & i.ToString & ")",
						   RSetFormat(kinyukikanRow.HeikinUketoriRisoku, "####,###,###", 13, minusReplacement))
					report.Text("JitsuKariiregaku(" & i.ToString & ")",
						   RSetFormat(kinyukikanRow.JitsuKariiregaku, "####,###,###", 13, minusReplacement))
					report.Text("JitsuShiharaiRisoku(" & i.ToString & ")",
						   RSetFormat(kinyukikanRow.JitsuShiharaiRisoku, "####,###,###", 13, minusReplacement))
					' The interest rate follows the same zero/nonzero pattern choice as Koseihi,
					' and the money amounts above all share "####,###,###".
					If kinyukikanRow.ShiharaiRisokuRitsu <> Decimal.Zero Then
						report.Text("ShiharaiRisokuRitsu(" & i.ToString & ")",
							   RSetFormat(kinyukikanRow.ShiharaiRisokuRitsu, "#####0.00", 13, minusReplacement))
					Else
						report.Text("ShiharaiRisokuRitsu(" & i.ToString & ")",
							   RSetFormat(kinyukikanRow.ShiharaiRisokuRitsu, "######.##", 13, minusReplacement))
					End If

				Next

				' Clearing the flag after a normal close stops the Finally block from closing this
				' form a second time.
				report.FormClose()
				isFormOpen = False

			Next

		Finally
			' This runs on success and on exception alike, and it closes only the single form
			' still open, if there is one.
			If isFormOpen Then report.FormClose()
		End Try

	End Sub

End Class
