' Lays out transfer-slip rows on report forms, with three slip slots per page and up to seven
' detail rows per slot. OutputEdit takes the data and the style row and calls PrintReport, which
' opens one form per pass, sets layers, colour, position and bold, and then calls EditDataSet to
' fill that page. EditDataSet reads rows in order, using the shared field outputCount as its
' cursor. It groups rows into slips by slip number, date, month and settlement class, and writes
' amounts, account names, codes and descriptions. The cursor, running totals and style flags are
' fields, so their state carries from one page to the next.
#Region "参照定義"
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
#End Region

''' <summary>
''' Keeps its state in fields across all pages of one run. outputCount is both the number of rows
''' printed and the index of the next unprinted row. kariKingakuTotal and kashiKingakuTotal hold the
''' sums for the slip in progress, including a slip that continues into a later slot.
''' </summary>
Public Class ZaiSwFurikaeDenpyoOutputEdit
	Inherits ZaiFwEditBase

#Region "変数宣言"

	''' <summary>
	''' Number of slip slots on one form; it is the {0} index in field names such as
	''' KariKingaku{0}({1}).
	''' </summary>
	Private Const PageMaxDenpyoCount As Integer = 3
	''' <summary>
	''' Number of detail rows in one slip slot; it is the {1} index in field names.
	''' GetKingakuFontSize uses a literal 7 for the same range.
	''' </summary>
	Private Const DenpyoMaxMeisaiCount As Integer = 7

	''' <summary>
	''' 帳票用データセット
	''' </summary>
	''' <remarks></remarks>
	Private reportData As ZaiSwFurikaeReportOutputResultData

	''' <summary>
	''' 帳票設定マスタ
	''' </summary>
	''' <remarks></remarks>
	Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

	''' <summary>
	''' 出力件数(アウトライン)
	''' </summary>
	''' <remarks></remarks>
	Private outputCount As Integer

	''' <summary>
	''' 負数置換フラグ
	''' </summary>
	''' <remarks></remarks>
	Private minusReplacement As Boolean

	''' <summary>
	''' 商標画像ファイル設定
	''' </summary>
	''' <remarks></remarks>
	Private trademarkImagePath As String = String.Empty

	''' <summary>
	''' タイムスタンプ
	''' </summary>
	''' <remarks></remarks>
	Private nowTimeStamp As DateTime = DateTime.Now

	''' <summary>
	''' 出力対象行
	''' </summary>
	''' <remarks></remarks>
	Private rowDenpyoData As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow

	''' <summary>
	''' 借方金額伝票内合計
	''' </summary>
	''' <remarks></remarks>
	Private kariKingakuTotal As Decimal = 0

	''' <summary>
	''' 貸方金額伝票内合計
	''' </summary>
	''' <remarks></remarks>
	Private kashiKingakuTotal As Decimal = 0

	''' <summary>
	''' 摘要種別(データセットが1行なのか2行なのか)
	''' </summary>
	''' <remarks></remarks>
	Private Enum TekiyoLayerKbn
		''' <summary>
		''' 1行(B部)
		''' </summary>
		LayerB = 1
		''' <summary>
		''' 1行(C部)
		''' </summary>
		LayerC = 2
		''' <summary>
		''' 2行(D部)
		''' </summary>
		LayerD = 3
	End Enum

#End Region

	''' <summary>
	''' 帳票編集処理
	''' </summary>
	''' <remarks></remarks>
	Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
		'データ格納
		reportData = DirectCast(info.Customize, ZaiSwFurikaeReportOutputResultData)
		' Only the first row of the style table is used. Every later layout choice reads its flags
		' from this row.
		outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle.Item(0)
		'印刷処理
		PrintReport(Report, info)
	End Sub

	''' <summary>
	''' 印刷処理
	''' </summary>
	''' <param name="report"></param>
	''' <param name="info"></param>
	''' <remarks></remarks>
	Public Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		'Formオープンフラグ
		Dim formOpenFlg As Boolean = False

		' The Finally block closes a form that an exception left open between FormOpen and
		' FormClose.
		Try
			'レイヤー設定文字列
			Dim layerName As String

			' Stays -1 when TrademarkKbn is neither "1" nor "2", and that value is still passed to
			' GetTrademarkImage.
			Dim lineNo As Integer = -1	'マスタ値と行番号は異なる

			'レイヤー名文字列作成
			If Not (outputStyleRow.FurikaeDenBngKbn) Then
				' Without slip-number printing, layer B is left out, so the LayerB fields
				' (DenpyoNumber and Tekiyo) do not appear.
				layerName = "A,C,D,E,F,G,H,I"
			Else
				layerName = "A,B,C,D,E,F,G,H,I"
			End If

			'マイナス表示(負数置換文字判定)
			If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
				'"0"：「▲」表示
				minusReplacement = False
			ElseIf outputStyleRow.ShosaiFugoKbn.Equals("1") Then
				'"1"：「-」表示
				minusReplacement = True
			End If

			'商標
			If Not (reportData.TrademarkPosKbn.Equals("0")) Then
				' A TrademarkPosKbn of "0" skips the image lookup, so trademarkImagePath stays
				' empty and every image slot is later hidden.
				If (reportData.TrademarkKbn.Equals("1")) Then
					'"1"：会計事務所(社名印)
					lineNo = 0
				ElseIf (reportData.TrademarkKbn.Equals("2")) Then
					'"2"：会社等(角印)
					lineNo = 1
				End If
				' The path is fetched once per run and reused for every slot on every page.
				trademarkImagePath = ZaiFwUIUtil.GetTrademarkImage(Me.UserContext, lineNo, ReportCommonInfo.Instance.Color)
			End If

			' i and j index every slot and row on the page so that all divider lines can be reset
			' before filling.
			Dim i As Integer
			Dim j As Integer

			'プログレス最大値
			ReportCommonInfo.Instance.ProgressMaxValue += reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Count
			' Do…Loop While runs at least once, so an empty table still produces one form.
			Do

				' 帳票オープン
				report.FormOpen("ZaiSwFurikaeDenpyoOutputEdit", True)
				'Formオープン
				formOpenFlg = True

				' レイヤーを設定する
				report.LayerSet(layerName)

				' 色設定
				If outputCount = 0 Then
					' Runs only while no row has been printed yet, which in practice means the
					' first form.
					ColorSetting(report, info, ZaiFwConst.Category.Furikae)
				End If

				' 位置設定
				MyBase.PositionSetting(report, info, info.ClassName)

				'全体BOLD
				SetBoldAll(report)

				'伝票
				For i = 1 To PageMaxDenpyoCount
					'明細
					For j = 1 To DenpyoMaxMeisaiCount
						' Hides all 3×7 composite divider lines so none is carried over from the
						' form template. EditDataSet shows a line again only for a composite row
						' (TanitsuFukugoKbn = 1).
						report.Visible(String.Format("TekiyoLineD{0}({1})_c1", i, j), False)
					Next
				Next

				' When OutputDataFlg is false, the form is printed with its template content only
				' and outputCount is not advanced.
				If reportData.OutputDataFlg Then
					'データセット編集処理
					EditDataSet(report, info)
				End If

				'Form印刷
				report.FormClose()

				'Formクローズフラグ
				formOpenFlg = False

			Loop While reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Count <> outputCount

		Finally
			' True only when an exception escaped after FormOpen and before the normal FormClose.
			If formOpenFlg Then
				report.FormClose()
			End If
		End Try
	End Sub

	''' <summary>
	''' データセット編集処理
	''' </summary>
	''' <param name="report"></param>
	''' <param name="info"></param>
	''' <remarks></remarks>
	Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		'次の明細行
		Dim nextRowDenpyoData As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow
		'ひとつ前の行を持っておく
		Dim lastRowDenpyoData As CZaiFurikaeDenpyoOutputData.C_ZaiFurikaeDenpyoOutputRow
		'データセットが1行なのか2行なのか
		Dim tekiyoLayer As TekiyoLayerKbn
		'次の伝票へ続くを表示するフラグ
		Dim afterPageFlag As Boolean
		' Kept outside the detail loop because its final value is read afterwards. It is 8 when
		' all seven rows were filled, and 1 to 7 after an early Exit For.
		Dim meisaiCount As Integer

		' 伝票ループ
		For denpyoIndex As Integer = 1 To PageMaxDenpyoCount
			'金額最大長さ
			Dim kingakuMaxLength As Decimal = 0

			'出力が終わっていたらループを抜ける
			If reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Count = outputCount Then
				' The data ran out partway through a page. The trademark images in this slot and
				' in the unused slots after it are hidden before returning. The timestamp fields
				' of those slots are left unwritten.
				For j As Integer = denpyoIndex To PageMaxDenpyoCount
					report.Visible(String.Format("ShohyoImageL{0}(1)", j), False)
					report.Visible(String.Format("ShohyoImageR{0}(1)", j), False)
					report.Visible(String.Format("ShohyoImageL{0}(2)", j), False)
					report.Visible(String.Format("ShohyoImageR{0}(2)", j), False)
				Next
				Exit Sub
			End If

			' The slip header comes from the first unprinted row. It is also the reference row
			' that later rows must match to stay in the same slip.
			rowDenpyoData = reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Item(outputCount)

			'ヘッダー
			If Not rowDenpyoData.IsFuriDenpyoNumberNull Then
				report.Text(String.Format("FuriDenpyoNumber{0}", denpyoIndex), rowDenpyoData.FuriDenpyoNumber)
			End If
			report.Text(String.Format("DenpyoDateEra{0}", denpyoIndex), rowDenpyoData.DenpyoDateEra)
			' The era year goes through ReplaceGannen before it is printed.
			report.Text(String.Format("DenpyoDateNen{0}", denpyoIndex), MyBase.ReplaceGannen(rowDenpyoData.DenpyoDateNen))
			' Month and day are converted to Decimal and right-set to a width of 2 with the "##"
			' mask.
			report.Text(String.Format("DenpyoDateTsuki{0}", denpyoIndex), Strings.RSetFormat(CDec(rowDenpyoData.DenpyoDateTsuki), "##", 2))
			report.Text(String.Format("DenpyoDateHi{0}", denpyoIndex), Strings.RSetFormat(CDec(rowDenpyoData.DenpyoDateHi), "##", 2))
			' The client ID and name come from the user context, not from the row, so every slot
			' shows the same values.
			If outputStyleRow.FurikaeKomonNameKbn Then
				report.Text(String.Format("KomonsakiID{0}", denpyoIndex), Me.UserContext.Komonsaki.KomonsakiID)
				report.Text(String.Format("KomonsakiName{0}", denpyoIndex), Me.UserContext.Komonsaki.Name)
			End If

			' 明細ループ
			For meisaiCount = 1 To DenpyoMaxMeisaiCount

				'最後のデータを越えたら抜ける
				If reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Count = outputCount Then
					' All rows have been printed. The check after the loop then sees outputCount =
					' Count and goes straight to the slip total.
					Exit For
				End If

				'次の行を取得する
				nextRowDenpyoData = reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Item(outputCount)

				'伝票番号が変わったか
				If rowDenpyoData.FuriDenpyoNumber <> nextRowDenpyoData.FuriDenpyoNumber Then
					'次の伝票へ
					Exit For
				End If

				'伝票日付が変わったか
				If rowDenpyoData.DenpyoDate <> nextRowDenpyoData.DenpyoDate Then
					'次の伝票へ
					Exit For
				End If

				'月が変わったか
				If rowDenpyoData.Tsuki <> nextRowDenpyoData.Tsuki Then
					'次の伝票へ
					Exit For
				End If

				'決算区分
				If Not rowDenpyoData.KessanKbn.Equals(nextRowDenpyoData.KessanKbn) Then
					'次の伝票へ
					Exit For
				End If

				'借方金額
				Dim kariKingakuString As String = Nothing
				' Both branches write the same string into the plain, _M and _S variants of the
				' amount field. They differ only in the format mask. GetKingakuFontSize later
				' blanks two of the three variants.
				If nextRowDenpyoData.IsKariKingakuNull Then
					kariKingakuString = Strings.RSetFormat(nextRowDenpyoData.KariKingaku, "###,###,###,###", 15, minusReplacement)
					report.Text(String.Format("KariKingaku{0}({1})", denpyoIndex, meisaiCount), kariKingakuString)
					report.Text(String.Format("KariKingaku{0}({1})_M", denpyoIndex, meisaiCount), kariKingakuString)
					report.Text(String.Format("KariKingaku{0}({1})_S", denpyoIndex, meisaiCount), kariKingakuString)
				Else
					kariKingakuString = Strings.RSetFormat(nextRowDenpyoData.KariKingaku, "###,###,###,##0", 15, minusReplacement)
					report.Text(String.Format("KariKingaku{0}({1})", denpyoIndex, meisaiCount), kariKingakuString)
					report.Text(String.Format("KariKingaku{0}({1})_M", denpyoIndex, meisaiCount), kariKingakuString)
					report.Text(String.Format("KariKingaku{0}({1})_S", denpyoIndex, meisaiCount), kariKingakuString)
				End If

				'借方科目名・補助科目名
				If (Strings.RemoveSpace(nextRowDenpyoData.KariHojoName).Equals(String.Empty)) Then
					report.Text(String.Format("KariKamokuName{0}({1})C", denpyoIndex, meisaiCount), Strings.RemoveSpace(nextRowDenpyoData.KariKamokuName))
				Else
					report.Text(String.Format("KariKamokuName{0}({1})", denpyoIndex, meisaiCount), Strings.RemoveSpace(nextRowDenpyoData.KariKamokuName))
				End If
				report.Text(String.Format("KariHojoName{0}({1})", denpyoIndex, meisaiCount), Strings.RemoveSpace(nextRowDenpyoData.KariHojoName))
				'貸方科目名・補助科目名
				If (Strings.RemoveSpace(nextRowDenpyoData.KashiHojoName).Equals(String.Empty)) Then
					report.Text(String.Format("KashiKamokuName{0}({1})C", denpyoIndex, meisaiCount), Strings.RemoveSpace(nextRowDenpyoData.KashiKamokuName))
				Else
					report.Text(String.Format("KashiKamokuName{0}({1})", denpyoIndex, meisaiCount), Strings.RemoveSpace(nextRowDenpyoData.KashiKamokuName))
				End If
				report.Text(String.Format("KashiHojoName{0}({1})", denpyoIndex, meisaiCount), Strings.RemoveSpace(nextRowDenpyoData.KashiHojoName))

				'貸方金額
				Dim kashiKingakuString As String = Nothing
				If nextRowDenpyoData.IsKashiKingakuNull Then
					kashiKingakuString = Strings.RSetFormat(nextRowDenpyoData.KashiKingaku, "###,###,###,###", 15, minusReplacement)
					report.Text(String.Format("KashiKingaku{0}({1})", denpyoIndex, meisaiCount), kashiKingakuString)
					report.Text(String.Format("KashiKingaku{0}({1})_M", denpyoIndex, meisaiCount), kashiKingakuString)
					report.Text(String.Format("KashiKingaku{0}({1})_S", denpyoIndex, meisaiCount), kashiKingakuString)
				Else
					kashiKingakuString = Strings.RSetFormat(nextRowDenpyoData.KashiKingaku, "###,###,###,##0", 15, minusReplacement)
					report.Text(String.Format("KashiKingaku{0}({1})", denpyoIndex, meisaiCount), kashiKingakuString)
					report.Text(String.Format("KashiKingaku{0}({1})_M", denpyoIndex, meisaiCount), kashiKingakuString)
					report.Text(String.Format("KashiKingaku{0}({1})_S", denpyoIndex, meisaiCount), kashiKingakuString)
				End If
				' 科目コード
				If outputStyleRow.FurikaeKamokuCodeKbn Then
					report.Text(String.Format("KariKamokuCode{0}({1})", denpyoIndex, meisaiCount), nextRowDenpyoData.KariKamokuCode)
					report.Text(String.Format("KashiKamokuCode{0}({1})", denpyoIndex, meisaiCount), nextRowDenpyoData.KashiKamokuCode)
				End If

				'部門コード
				If outputStyleRow.FurikaeBumonCodeKbn Then
					report.Text(String.Format("KariBumonCode{0}({1})", denpyoIndex, meisaiCount), nextRowDenpyoData.KariBumonCode)
					report.Text(String.Format("KashiBumonCode{0}({1})", denpyoIndex, meisaiCount), nextRowDenpyoData.KashiBumonCode)
				End If

				'課税区分
				Dim kazeiLayer As String
				If outputStyleRow.FurikaeKazeiKbn Then
					' A name whose LenB is over 14 goes to the "L" variant of the field; otherwise
					' the plain field is used. For example, 15 gives KariKazeiKbnHyojiName1L(3)
					' for slot 1, row 3.
					If ZaiFwUIUtil.LenB(nextRowDenpyoData.KariKazeiKbnHyojiName1) > 14 Then
						kazeiLayer = "L"
					Else
						kazeiLayer = String.Empty
					End If
					report.Text(String.Format("KariKazeiKbnHyojiName{0}{2}({1})", denpyoIndex, meisaiCount, kazeiLayer), nextRowDenpyoData.KariKazeiKbnHyojiName1)

					If ZaiFwUIUtil.LenB(nextRowDenpyoData.KashiKazeiKbnHyojiName1) > 14 Then
						kazeiLayer = "L"
					Else
						kazeiLayer = String.Empty
					End If
					report.Text(String.Format("KashiKazeiKbnHyojiName{0}{2}({1})", denpyoIndex, meisaiCount, kazeiLayer), nextRowDenpyoData.KashiKazeiKbnHyojiName1)
				End If

				'金額合計
				kariKingakuTotal += nextRowDenpyoData.KariKingaku
				kashiKingakuTotal += nextRowDenpyoData.KashiKingaku

				' 金額最大値を比較
				kingakuMaxLength = GetKingakuMaxLength(kingakuMaxLength, nextRowDenpyoData.KariKingaku, nextRowDenpyoData.KashiKingaku)

				'この段階までにtekiyoLayerが決まる
				Select Case outputStyleRow.FurikaeOutputKbn
					Case "0"
						'0:行数優先[吹出伝票2行]
						If (Not outputStyleRow.FurikaeDenBngKbn) Then
							'伝票番号印字なし
							tekiyoLayer = TekiyoLayerKbn.LayerC
						Else
							'伝票番号印字あり
							tekiyoLayer = TekiyoLayerKbn.LayerB
						End If
					Case "1"
						' 1:行数優先[吹出伝票単一]のとき「単一」の場合
						If nextRowDenpyoData.TanitsuFukugoKbn = 0 Then
							tekiyoLayer = TekiyoLayerKbn.LayerC
						ElseIf nextRowDenpyoData.TanitsuFukugoKbn = 1 Then		' 複合の場合
							tekiyoLayer = TekiyoLayerKbn.LayerD
						End If
					Case "2"
						'伝票番号印字欄
						If (nextRowDenpyoData.IsFuriDenpyoNumberNull = True) Then
							'伝票番号が無い場合
							If (Not outputStyleRow.FurikaeDenBngKbn) Then
								'2:最小行数優先伝票番号印字なし
								tekiyoLayer = TekiyoLayerKbn.LayerC
							Else
								'1:最小行数優先伝票番号印字あり
								tekiyoLayer = TekiyoLayerKbn.LayerB
							End If
						Else
							'伝票番号がある場合
							If nextRowDenpyoData.TanitsuFukugoKbn = 0 Then
								'単一の場合
								tekiyoLayer = TekiyoLayerKbn.LayerC
							ElseIf nextRowDenpyoData.TanitsuFukugoKbn = 1 Then		' 複合の場合
								tekiyoLayer = TekiyoLayerKbn.LayerD
							End If
						End If
				End Select

				' The same "same as above" rule applies in every branch: not the first row of the
				' slot, a non-empty description, and the same DenpyoNumber and description as the
				' row printed just before in this slot. LayerC under "1"/"2" also requires that
				' the previous row was single (0), and LayerD requires that it was composite (1).
				Select Case tekiyoLayer
					Case TekiyoLayerKbn.LayerB
						'タテ2段  [吹出伝票]

						report.Text(String.Format("DenpyoNumber{0}({1})", denpyoIndex, meisaiCount) _
							, String.Format("№{0}", Strings.RSetFormat(CDec(nextRowDenpyoData.DenpyoNumber), "######", 6)))
						' "S" selects the field variant that has room for the invoice name printed
						' beside the description.
						Dim strTekiyoLayer As String
						If (nextRowDenpyoData.KariInvoceAddName.Trim().Equals(String.Empty)) Then
							strTekiyoLayer = ""
						Else
							strTekiyoLayer = "S"
						End If

						'前の行と同じ伝票、同じ摘要か
						If meisaiCount <> 1 AndAlso
							(Not nextRowDenpyoData.KariTekiyo.Equals(String.Empty)) AndAlso
							lastRowDenpyoData.DenpyoNumber = nextRowDenpyoData.DenpyoNumber AndAlso
							lastRowDenpyoData.KariTekiyo = nextRowDenpyoData.KariTekiyo Then
							report.Text(String.Format("Tekiyo{0}{1}({2})", denpyoIndex, strTekiyoLayer, meisaiCount), "同　上")
						Else
							' インボイス登録番号追加処理対応
							report.Text(String.Format("Tekiyo{0}{1}({2})", denpyoIndex, strTekiyoLayer, meisaiCount), nextRowDenpyoData.KariTekiyo)
						End If
						If strTekiyoLayer <> "" Then
							report.Text(String.Format("InvoceAddName{0}({1})", denpyoIndex, meisaiCount), nextRowDenpyoData.KariInvoceAddName)
						End If

					' LayerC picks its "same as above" rule again from FurikaeOutputKbn, because
					' rows from "0", "1" and "2" all land here.
					Case TekiyoLayerKbn.LayerC
						'タテ2段ではない [吹出伝票][複合transaction]

						Dim strTekiyoLayer As String
						If (nextRowDenpyoData.KariInvoceAddName.Trim().Equals(String.Empty)) Then
							strTekiyoLayer = ""
						Else
							strTekiyoLayer = "S"
						End If
						'前の行と同じ伝票か

						Select Case outputStyleRow.FurikaeOutputKbn
							Case "0"
								'0:行数優先[吹出伝票2行]

								If meisaiCount <> 1 AndAlso
									(Not nextRowDenpyoData.KariTekiyo.Equals(String.Empty)) AndAlso
									lastRowDenpyoData.DenpyoNumber = nextRowDenpyoData.DenpyoNumber AndAlso
									lastRowDenpyoData.KariTekiyo = nextRowDenpyoData.KariTekiyo Then
									report.Text(String.Format("TekiyoC{0}{1}({2})", denpyoIndex, strTekiyoLayer, meisaiCount), "同　上")
								Else
									' インボイス登録番号追加処理対応
									report.Text(String.Format("TekiyoC{0}{1}({2})", denpyoIndex, strTekiyoLayer, meisaiCount), nextRowDenpyoData.KariTekiyo)
								End If

							Case "1"
								'1:行数優先[吹出伝票単一]

								' 一つ前の行が同じ伝票番号，同じ摘要，単一の場合、"同上"とする

								If meisaiCount <> 1 AndAlso
									(Not nextRowDenpyoData.KariTekiyo.Equals(String.Empty)) AndAlso
									lastRowDenpyoData.DenpyoNumber = nextRowDenpyoData.DenpyoNumber AndAlso
									lastRowDenpyoData.KariTekiyo = nextRowDenpyoData.KariTekiyo AndAlso
									(lastRowDenpyoData.TanitsuFukugoKbn = 0) Then
									report.Text(String.Format("TekiyoC{0}{1}({2})", denpyoIndex, strTekiyoLayer, meisaiCount), "同　上")
								Else
									report.Text(String.Format("TekiyoC{0}{1}({2})", denpyoIndex, strTekiyoLayer, meisaiCount), nextRowDenpyoData.KariTekiyo)
								End If

							' A row without a slip number always prints its own description here;
							' "same as above" is never used.
							Case "2"
								'2:最小行数優先
								If nextRowDenpyoData.IsFuriDenpyoNumberNull = True Then
									'伝票番号がない場合
									report.Text(String.Format("TekiyoC{0}{1}({2})", denpyoIndex, strTekiyoLayer, meisaiCount), nextRowDenpyoData.KariTekiyo)
								Else
									If meisaiCount <> 1 AndAlso
										(Not nextRowDenpyoData.KariTekiyo.Equals(String.Empty)) AndAlso
										lastRowDenpyoData.DenpyoNumber = nextRowDenpyoData.DenpyoNumber AndAlso
										lastRowDenpyoData.KariTekiyo = nextRowDenpyoData.KariTekiyo AndAlso
										(lastRowDenpyoData.TanitsuFukugoKbn = 0) Then
										report.Text(String.Format("TekiyoC{0}{1}({2})", denpyoIndex, strTekiyoLayer, meisaiCount), "同　上")
									Else
										' インボイス登録番号追加処理対応
										report.Text(String.Format("TekiyoC{0}{1}({2})", denpyoIndex, strTekiyoLayer, meisaiCount), nextRowDenpyoData.KariTekiyo)
									End If
								End If
						End Select
						If strTekiyoLayer <> "" Then
							report.Text(String.Format("InvoceAddNameC{0}({1})", denpyoIndex, meisaiCount), nextRowDenpyoData.KariInvoceAddName)
						End If
					Case TekiyoLayerKbn.LayerD
						'ダブルでTLなど [複合transaction][複合transaction]

						Dim strTekiyoLayer As String
						If (nextRowDenpyoData.KariInvoceAddName.Trim().Equals(String.Empty)) Then
							strTekiyoLayer = ""
						Else
							strTekiyoLayer = "S"
						End If
						Dim strKashiTekiyoLayer As String
						If (nextRowDenpyoData.KashiInvoceAddName.Trim().Equals(String.Empty)) Then
							strKashiTekiyoLayer = ""
						Else
							strKashiTekiyoLayer = "S"
						End If

						'前の行と同じ伝票か

						'摘要(上)
						If meisaiCount <> 1 AndAlso
							(Not nextRowDenpyoData.KariTekiyo.Equals(String.Empty)) AndAlso
							lastRowDenpyoData.DenpyoNumber = nextRowDenpyoData.DenpyoNumber AndAlso
							lastRowDenpyoData.KariTekiyo = nextRowDenpyoData.KariTekiyo AndAlso
							(lastRowDenpyoData.TanitsuFukugoKbn = 1) Then

							report.Text(String.Format("TekiyoD{0}{1}({2})1", denpyoIndex, strTekiyoLayer, meisaiCount), "同　上")
						Else
							' インボイス登録番号追加処理対応
							report.Text(String.Format("TekiyoD{0}{1}({2})1", denpyoIndex, strTekiyoLayer, meisaiCount), nextRowDenpyoData.KariTekiyo)
						End If

						' The font size is worked out from the text itself, so a longer
						' description prints smaller in the same box.
						report.Font(String.Format("TekiyoD{0}{1}({2})1", denpyoIndex, strTekiyoLayer, meisaiCount), GetTekiyoFontSize(nextRowDenpyoData.KariTekiyo))

						'摘要(下)
						If meisaiCount <> 1 AndAlso
							(Not nextRowDenpyoData.KashiTekiyo.Equals(String.Empty)) AndAlso
							lastRowDenpyoData.DenpyoNumber = nextRowDenpyoData.DenpyoNumber AndAlso
							lastRowDenpyoData.KashiTekiyo = nextRowDenpyoData.KashiTekiyo AndAlso
							(lastRowDenpyoData.TanitsuFukugoKbn = 1) Then

							report.Text(String.Format("TekiyoD{0}{1}({2})2", denpyoIndex, strKashiTekiyoLayer, meisaiCount), "同　上")
						Else
							' インボイス登録番号追加処理対応
							report.Text(String.Format("TekiyoD{0}{1}({2})2", denpyoIndex, strKashiTekiyoLayer, meisaiCount), nextRowDenpyoData.KashiTekiyo)
						End If
						report.Font(String.Format("TekiyoD{0}{1}({2})2", denpyoIndex, strKashiTekiyoLayer, meisaiCount), GetTekiyoFontSize(nextRowDenpyoData.KashiTekiyo))

						' Shows the divider between the two description lines, undoing the reset
						' that PrintReport makes before each page.
						If nextRowDenpyoData.TanitsuFukugoKbn = 1 Then
							report.Visible(String.Format("TekiyoLineD{0}({1})_c1", denpyoIndex, meisaiCount), True)
						End If
						If strTekiyoLayer <> "" Then
							report.Text(String.Format("InvoceAddNameD{0}({1})1", denpyoIndex, meisaiCount), nextRowDenpyoData.KariInvoceAddName)
						End If
						If strKashiTekiyoLayer <> "" Then
							report.Text(String.Format("InvoceAddNameD{0}({1})2", denpyoIndex, meisaiCount), nextRowDenpyoData.KashiInvoceAddName)
						End If

				End Select

				'出力件数(アウトライン)
				outputCount += 1
				'プログレスバーのインクリメント
				ReportCommonInfo.Instance.ProgressCurrentValue += 1

				' Remembered only for the "same as above" comparison on the next row of this slot.
				' NextDenpyo clears it.
				lastRowDenpyoData = nextRowDenpyoData
			Next	' 明細ループ

			' There are rows left. Decide whether the slip ends in this slot (NextDenpyo) or
			' continues into the next slot (AfterPage). When nothing is left, control falls
			' through to NextDenpyo.
			If Not outputCount = reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Count Then

				'ヘッダがnullの時
				If rowDenpyoData.IsFuriDenpyoNumberNull Then

					'7行を越えたか、次の伝票番号がnullでない場合は次の伝票へ
					If meisaiCount > DenpyoMaxMeisaiCount OrElse Not nextRowDenpyoData.IsFuriDenpyoNumberNull Then
						' For a header without a slip number, the slip also ends when the slot
						' filled up (meisaiCount 8) or when the next row carries a number.
						GoTo NextDenpyo
					End If

					'伝票日付が変わったか
					If rowDenpyoData.DenpyoDate <> nextRowDenpyoData.DenpyoDate Then
						GoTo NextDenpyo
					End If

					'月が変わったか
					If rowDenpyoData.Tsuki <> nextRowDenpyoData.Tsuki Then
						GoTo NextDenpyo
					End If

					'決算区分
					If Not rowDenpyoData.KessanKbn.Equals(nextRowDenpyoData.KessanKbn) Then
						GoTo NextDenpyo
					End If

				End If

				'ヘッダがnullでない時
				If Not rowDenpyoData.IsFuriDenpyoNumberNull Then

					'伝票番号が変わったか
					If rowDenpyoData.FuriDenpyoNumber <> nextRowDenpyoData.FuriDenpyoNumber Then
						'次の伝票へ
						GoTo NextDenpyo
					End If

					'伝票日付が変わったか
					If rowDenpyoData.DenpyoDate <> nextRowDenpyoData.DenpyoDate Then
						' These repeat the detail-loop key checks against the row that stopped the
						' loop, and send a real key change to NextDenpyo.
						GoTo NextDenpyo
					End If

					'月が変わったか
					If rowDenpyoData.Tsuki <> nextRowDenpyoData.Tsuki Then
						GoTo NextDenpyo
					End If

					'決算区分
					If Not rowDenpyoData.KessanKbn.Equals(nextRowDenpyoData.KessanKbn) Then
						GoTo NextDenpyo
					End If
				End If

				' Every key matched, yet the loop stopped before the slot was full; this is still
				' treated as a continuation.
				If meisaiCount <= DenpyoMaxMeisaiCount Then
					GoTo AfterPage
				End If

				'同じ伝票が続くか
				If rowDenpyoData.FuriDenpyoNumber = reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Item(outputCount).FuriDenpyoNumber Then
					'伝票日付が変わったか
					If rowDenpyoData.DenpyoDate = reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Item(outputCount).DenpyoDate Then
						'月が変わったか
						If rowDenpyoData.Tsuki = reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Item(outputCount).Tsuki Then
							'決算区分
							If rowDenpyoData.KessanKbn.Equals(reportData.FurikaeDenpyoOutputDs.C_ZaiFurikaeDenpyoOutput.Item(outputCount).KessanKbn) Then
								'次の伝票へ続く
								GoTo AfterPage
							End If
						End If
					End If
				End If

			End If

' Closes the slip. The totals are included in the size check. For example, a total of 123,456,789
' exceeds 99,999,999, so under automatic sizing the _M total field is used.
NextDenpyo:
			'金額欄の合計
			' 金額最大値を比較
			kingakuMaxLength = GetKingakuMaxLength(kingakuMaxLength, kariKingakuTotal, kashiKingakuTotal)
			' The returned class 1, 2 or 3 selects the plain, _M or _S total field. It is the same
			' variant that GetKingakuFontSize leaves filled for the detail rows.
			Select Case GetKingakuFontSize(report, kingakuMaxLength, denpyoIndex)
				Case 1
					report.Text(String.Format("KariKingakuGokei{0}", denpyoIndex), Strings.RSetFormat(kariKingakuTotal, "###,###,###,##0", 15, minusReplacement))
					report.Text(String.Format("KashiKingakuGokei{0}", denpyoIndex), Strings.RSetFormat(kashiKingakuTotal, "###,###,###,##0", 15, minusReplacement))
				Case 2
					report.Text(String.Format("KariKingakuGokei{0}_M", denpyoIndex), Strings.RSetFormat(kariKingakuTotal, "###,###,###,##0", 15, minusReplacement))
					report.Text(String.Format("KashiKingakuGokei{0}_M", denpyoIndex), Strings.RSetFormat(kashiKingakuTotal, "###,###,###,##0", 15, minusReplacement))
				Case 3
					' In the smallest size, the totals pass through CutDecimal with limits of
					' ±99,999,999,999 before formatting.
					report.Text(String.Format("KariKingakuGokei{0}_S", denpyoIndex), Strings.RSetFormat(DecimalUtil.CutDecimal(kariKingakuTotal, 99999999999D, -99999999999D), "###,###,###,##0", 15, minusReplacement))
					report.Text(String.Format("KashiKingakuGokei{0}_S", denpyoIndex), Strings.RSetFormat(DecimalUtil.CutDecimal(kashiKingakuTotal, 99999999999D, -99999999999D), "###,###,###,##0", 15, minusReplacement))
			End Select

			' 伝票内合計をクリア
			kariKingakuTotal = 0
			kashiKingakuTotal = 0
			' Resetting here means the next slot starts a new slip with zero totals and no
			' previous row for "same as above".
			afterPageFlag = False
			lastRowDenpyoData = Nothing

			' Skips the continuation marker below, so a closed slip shows no "continues" text.
			GoTo ShohyoPrint

' The totals and lastRowDenpyoData are kept, so the next slot keeps summing the same slip and
' prints the combined total when the slip finally closes.
AfterPage:
			'次の伝票へ続くフラグ
			afterPageFlag = True
			'Gokei
			GetKingakuFontSize(report, kingakuMaxLength, denpyoIndex)

' Both paths arrive here. TrademarkPosKbn and TimeStampPosKbn values "1" to "4" mean L(1), R(1),
' L(2) and R(2). An image shows only where the position matches and a path was found; otherwise
' that image is hidden.
ShohyoPrint:
			If (afterPageFlag = True) Then
				report.Text(String.Format("Gokei{0}", denpyoIndex), "******** 次の伝票へ続く ********")
			End If

			If Not trademarkImagePath.Equals(String.Empty) AndAlso reportData.TrademarkPosKbn.Equals("1") Then
				report.ImagePath(String.Format("ShohyoImageL{0}(1)", denpyoIndex), trademarkImagePath)
			Else
				report.Visible(String.Format("ShohyoImageL{0}(1)", denpyoIndex), False)
			End If
			If reportData.TimeStampPosKbn.Equals("1") Then
				' Every slot on every page gets the same time, because nowTimeStamp is set once
				' when this object is created.
				report.Text(String.Format("TimeStampDayL{0}(1)", denpyoIndex), nowTimeStamp.ToString("yyyy/MM/dd"))
				report.Bold(String.Format("TimeStampDayL{0}(1)", denpyoIndex), False)
				report.Text(String.Format("TimeStampTimeL{0}(1)", denpyoIndex), nowTimeStamp.ToString("HH:mm"))
				report.Bold(String.Format("TimeStampTimeL{0}(1)", denpyoIndex), False)
			End If

			If Not trademarkImagePath.Equals(String.Empty) AndAlso reportData.TrademarkPosKbn.Equals("2") Then
				report.ImagePath(String.Format("ShohyoImageR{0}(1)", denpyoIndex), trademarkImagePath)
			Else
				report.Visible(String.Format("ShohyoImageR{0}(1)", denpyoIndex), False)
			End If
			If reportData.TimeStampPosKbn.Equals("2") Then
				report.Text(String.Format("TimeStampDayR{0}(1)", denpyoIndex), nowTimeStamp.ToString("yyyy/MM/dd"))
				report.Bold(String.Format("TimeStampDayR{0}(1)", denpyoIndex), False)
				report.Text(String.Format("TimeStampTimeR{0}(1)", denpyoIndex), nowTimeStamp.ToString("HH:mm"))
				report.Bold(String.Format("TimeStampTimeR{0}(1)", denpyoIndex), False)
			End If

			If Not trademarkImagePath.Equals(String.Empty) AndAlso reportData.TrademarkPosKbn.Equals("3") Then
				report.ImagePath(String.Format("ShohyoImageL{0}(2)", denpyoIndex), trademarkImagePath)
			Else
				report.Visible(String.Format("ShohyoImageL{0}(2)", denpyoIndex), False)
			End If
			If reportData.TimeStampPosKbn.Equals("3") Then
				report.Text(String.Format("TimeStampDayL{0}(2)", denpyoIndex), nowTimeStamp.ToString("yyyy/MM/dd"))
				report.Bold(String.Format("TimeStampDayL{0}(2)", denpyoIndex), False)
				report.Text(String.Format("TimeStampTimeL{0}(2)", denpyoIndex), nowTimeStamp.ToString("HH:mm"))
				report.Bold(String.Format("TimeStampTimeL{0}(2)", denpyoIndex), False)
			End If

			If Not trademarkImagePath.Equals(String.Empty) AndAlso reportData.TrademarkPosKbn.Equals("4") Then
				report.ImagePath(String.Format("ShohyoImageR{0}(2)", denpyoIndex), trademarkImagePath)
			Else
				report.Visible(String.Format("ShohyoImageR{0}(2)", denpyoIndex), False)
			End If
			If reportData.TimeStampPosKbn.Equals("4") Then
				report.Text(String.Format("TimeStampDayR{0}(2)", denpyoIndex), nowTimeStamp.ToString("yyyy/MM/dd"))
				report.Bold(String.Format("TimeStampDayR{0}(2)", denpyoIndex), False)
				report.Text(String.Format("TimeStampTimeR{0}(2)", denpyoIndex), nowTimeStamp.ToString("HH:mm"))
				report.Bold(String.Format("TimeStampTimeR{0}(2)", denpyoIndex), False)
			End If
		Next	' 伝票ループ
	End Sub

	''' <summary>
	''' 摘要フォントサイズを返す
	''' </summary>
	''' <param name="targetTekiyo"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function GetTekiyoFontSize(ByVal targetTekiyo As String) As Double

		' Only elements 0 and 1 of the StringDivide result are read.
		Dim tekiyoSplit() As String = Strings.StringDivide(targetTekiyo, 2, 36)
		Dim fontSize As Double

		' The size is chosen from the longer of the two pieces, measured in Shift-JIS bytes, where
		' a full-width character counts as 2 bytes.
		Dim maxLength As Integer = System.Text.Encoding.GetEncoding("shift-jis").GetByteCount(tekiyoSplit(0))
		If maxLength < System.Text.Encoding.GetEncoding("shift-jis").GetByteCount(tekiyoSplit(1)) Then
			maxLength = System.Text.Encoding.GetEncoding("shift-jis").GetByteCount(tekiyoSplit(1))
		End If

		' The three cases cover every integer. For example, 10 full-width characters are 20 bytes
		' and give 10.8, 12 give 24 and 8, and 15 give 30 and 6.2.
		Select Case maxLength
			Case Is <= 20
				' フォントサイズ10.8
				fontSize = 10.8
			Case 21 To 28
				' フォントサイズ8
				fontSize = 8
			Case Is >= 29
				' フォントサイズ6.2
				fontSize = 6.2
		End Select

		Return fontSize

	End Function

	''' <summary>
	''' 金額のフォントサイズ区分を判定して金額欄をクリアし，
	''' 判定した区分を返す
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function GetKingakuFontSize(ByVal report As EngineBase, ByVal maxlength As Decimal, ByRef denpyoIndex As Integer) As Integer

		' "0" means automatic sizing. Any other value fixes the size class no matter how large the
		' amounts are.
		Dim kingakuKbn As String = outputStyleRow.FurikaeKingakuFontSizeKbn
		Dim fbig As String = Nothing
		Dim fshort As String = Nothing
		Dim meisaiCount As Integer = 1

		' Automatic class by largest absolute amount: up to 99,999,999 gives "1", up to
		' 9,999,999,999 gives "2", and anything larger gives "3". For example, 5,000,000,000 gives
		' "2".
		If kingakuKbn = "0" Then
			If maxlength <= 99999999D Then
				kingakuKbn = "1"
			ElseIf maxlength <= 9999999999D Then
				kingakuKbn = "2"
			Else
				kingakuKbn = "3"
			End If
		End If

		Dim retInt As Integer
		' fbig and fshort name the two amount-field variants to blank. Class 1 blanks _M and _S
		' and keeps the plain field, class 2 keeps _M, and class 3 keeps _S. Any other value is
		' handled as class 1.
		Select Case kingakuKbn
			Case "1"
				'         大文字半分サイズ
				fbig = "_M"
				fshort = "_S"
				retInt = 1
			Case "2"
				'         大文字、小文字標準サイズ
				fbig = ""
				fshort = "_S"
				retInt = 2
			Case "3"
				'         小文字標準サイズ
				fbig = ""
				fshort = "_M"
				retInt = 3
			Case Else
				'エラーはそのまま_M出力
				fbig = "_M"
				fshort = "_S"
				retInt = 1
		End Select

		'       大文字、小文字選択での出力
		'       (金額をSpace)
		For meisaiCount = 1 To 7
			' Every row of the slot is blanked, including rows that were never filled. This leaves
			' exactly one variant visible in each row that has an amount.
			report.Text(String.Format("KariKingaku{0}({1}){2}", denpyoIndex, meisaiCount, fbig), "")
			report.Text(String.Format("KashiKingaku{0}({1}){2}", denpyoIndex, meisaiCount, fbig), "")
			report.Text(String.Format("KariKingaku{0}({1}){2}", denpyoIndex, meisaiCount, fshort), "")
			report.Text(String.Format("KashiKingaku{0}({1}){2}", denpyoIndex, meisaiCount, fshort), "")
		Next
		Return retInt
	End Function

	''' <summary>
	''' 金額最大値を比較
	''' </summary>
	''' <param name="maxlength"></param>
	''' <param name="kariKin"></param>
	''' <param name="kashiKin"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function GetKingakuMaxLength(ByVal maxlength As Decimal, ByVal kariKin As Decimal, ByVal kashiKin As Decimal) As Decimal
		' Returns the largest of the three absolute values; the sign is ignored. For example,
		' (500, -1,200, 300) returns 1,200.
		If (maxlength <= System.Math.Abs(kariKin)) Then
			maxlength = System.Math.Abs(kariKin)
		End If
		If (maxlength <= System.Math.Abs(kashiKin)) Then
			maxlength = System.Math.Abs(kashiKin)
		End If
		Return maxlength
	End Function

End Class
