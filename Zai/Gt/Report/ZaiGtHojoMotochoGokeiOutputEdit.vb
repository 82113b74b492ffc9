' Prints the subsidiary ledger total report on a layout chosen from the output style row.
' OutputEdit stores the business data and the first style row in fields, calls PrintReport and
' clears the data in Finally, so PrintReport and GetSetItemName work only inside that window.
' PrintReport picks a form ID and layer list from the paper kind. It then prints either one
' header-only page when there is no detail data, or one form per header row with its detail lines.
' In duplex PDF output a page counter tells front from back sides and adds blank pages so each
' account starts on a front side, and GetSetItemName picks a medium or small field variant from
' the widest amount.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


	''' <summary>財務応援　補助元帳合計出力処理</summary>
Public Class ZaiGtHojoMotochoGokeiOutputEdit
	Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase

#Region "定数"

	''' <summary>自由紙A4（縦）</summary>
	Private Const FreeA4 As String = "0"

	''' <summary>定型紙A4（縦）</summary>
	Private Const FormA4 As String = "1"

	''' <summary>自由紙B5（縦）</summary>
	Private Const FreeB5 As String = "2"

	''' <summary>定型紙B5（縦）</summary>
	Private Const FormB5 As String = "3"

#End Region

#Region "変数"

	'取得データ
	Private reportData As New Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtHojoMotochoOutputResultData


	''' <summary>
	''' First style row, set by OutputEdit and, unlike reportData, not cleared afterwards. Its
	''' MotoPaperKbn, MotoDenpyoNumberKbn, MotoKamokuIndexKbn and MotoKingakuFontSizeKbn drive every
	''' layout choice below.
	''' </summary>
	Private outputStyleRow As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow

#End Region

#Region "メソッド"

	''' <summary>補助元帳出力</summary>
	''' <param name="report">レポートに対するインスタンス</param>
	''' <param name="info">出力情報へのインスタンス</param>
	Public Overloads Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		' Finally clears reportData even when printing throws, so every call must supply its data
		' again through info.Customize.
		Try
			'業務データ取得
			reportData = DirectCast(info.Customize, Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtHojoMotochoOutputResultData)

			' Only the first style row is read, and an empty style table fails here before
			' anything is printed.
			outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

			Call Me.PrintReport(report, info)
		Finally
			reportData = Nothing
		End Try

	End Sub

#End Region

	''' <summary>レポートのデザインへの設定を行う</summary>
	''' <param name="report">レポートに対するインスタンス</param>
	''' <param name="info">出力情報へのインスタンス</param>
	Public Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		'フォームID
		Dim formId As String
		'定型紙かどうか
		Dim isForm As Boolean

		' On form paper, MotoDenpyoNumberKbn picks one of two forms, while each free paper kind
		' has a single form. isForm ends up True for both A4 kinds and False for both B5 kinds,
		' and it is used only to choose the back-side offset.
		Dim paperKbn As String = outputStyleRow.MotoPaperKbn
		If FormA4.Equals(paperKbn) = True Then
			isForm = True
			If outputStyleRow.MotoDenpyoNumberKbn = True Then
				formId = "ZaiGtHojoMotochoGokeiOutputEdit"
			Else
				formId = "ZaiGtHojoMotochoGokeiOutputEdit2"
			End If
		ElseIf FormB5.Equals(paperKbn) = True Then
			isForm = False
			If outputStyleRow.MotoDenpyoNumberKbn = True Then
				formId = "ZaiGtHojoMotochoGokeiB5OutputEdit"
			Else
				formId = "ZaiGtHojoMotochoGokeiB5OutputEdit2"
			End If

		ElseIf FreeA4.Equals(paperKbn) = True Then
			isForm = True
			formId = "ZaiGtHojoMotochoGokeiFormOutputEdit2"

		ElseIf FreeB5.Equals(paperKbn) = True Then
			isForm = False
			formId = "ZaiGtHojoMotochoGokeiB5FormOutputEdit2"
		End If


		' Every layout uses the layers TradeMake,A,E,F,G. Free paper adds B, and form paper adds C
		' only when the output kind is FormAnd2Pdf; for example, FormA4 with FormAnd2Pdf gives
		' TradeMake,A,E,F,G,C.
		Const COMMON_INDEX As Integer = 0
		Dim changeTarget() As String = {"TradeMake"}
		Dim fontSize As Double = 11

		Dim layer As String = changeTarget(COMMON_INDEX) & ",A,E,F,G"

		If FreeA4.Equals(paperKbn) = True OrElse FreeB5.Equals(paperKbn) = True Then
			layer = layer & ",B"
		ElseIf FormA4.Equals(paperKbn) = True OrElse FormB5.Equals(paperKbn) = True Then
			If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.FormAnd2Pdf Then
				layer = layer & ",C"
			End If
		End If

		' 科目目次区分Bit

	    Dim kamokuMokujiBit As Boolean = False

	    ' The account index layer is possible only on free paper with MotoKamokuIndexKbn set. It
	    ' is appended later as D, or as H on even duplex pages.
	    If FreeA4.Equals(paperKbn) = True OrElse FreeB5.Equals(paperKbn) = True Then
	        If outputStyleRow.MotoKamokuIndexKbn = True Then
	            kamokuMokujiBit = True
	        End If
	    End If

		'符号区分
		Dim motoShousaiFugoKbn As Boolean
		' ShosaiFugoKbn "0" gives False and any other value gives True. The flag is the last
		' argument of every RSetFormat call below.
		If reportData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
			motoShousaiFugoKbn = False
		Else
			motoShousaiFugoKbn = True
		End If


		' With no output data or no detail rows, one page is printed with only the common items.
		' Title, client and page 1 come from the first header row, and only if a header row
		' exists.
		If reportData.OutputDataFlg = False OrElse reportData.HojoMotochoGokeiResultDs.HojoMotochoMeisaiDs.C_ZaiHojoMotochoGokeiMeisai.Count = 0 Then
			Dim blnFormOpen As Boolean = False

			Try
				report.FormOpen(formId, True)
				blnFormOpen = True

				'レイヤーコントロール
				report.LayerSet(layer & If(kamokuMokujiBit = True, ",D", ""))

				'共通項目をレイアウト設定ファイルから読み込んで設定する
				Me.DrawInfo(report, info, info.ClassName, changeTarget(COMMON_INDEX), fontSize, False)

				'ヘッダ固定位置設定処理
				Me.PositionSetting(report, info, info.ClassName)

				Me.SetBoldAll(report)

				' 処理月
				Dim rowHeader As CZaiHojoMotochoGokeiHeaderData.C_ZaiHojoMotochoGokeiHeaderRow()
				rowHeader = DirectCast(reportData.HojoMotochoGokeiResultDs.HojoMotochoHeaderDs.C_ZaiHojoMotochoGokeiHeader.Select(), CZaiHojoMotochoGokeiHeaderData.C_ZaiHojoMotochoGokeiHeaderRow())
				If rowHeader.Length <> 0 Then
					report.Text("Title", rowHeader(0).Title)
					report.Text("KomonsakiID", rowHeader(0).KomonsakiCode)
					report.Text("KomonsakiName", rowHeader(0).KomonsakiName)
					report.Text("Page", 1)
				End If


			Finally
				' FormClose runs only after FormOpen has succeeded, so a failed open is never
				' followed by a close.
				If blnFormOpen = True Then
					report.FormClose()
					blnFormOpen = False
				End If
			End Try
		Else

			' Reaching this branch guarantees at least one detail row, which GetSetItemName needs
			' because its First() over a single group fails on an empty table. Its suffix is
			' appended to every amount field name, for example ZenZandaka(3)_M.
			Dim headData As CZaiHojoMotochoGokeiHeaderData = reportData.HojoMotochoGokeiResultDs.HojoMotochoHeaderDs
			Dim meisaiData As CZaiHojoMotochoGokeiMeisaiData = reportData.HojoMotochoGokeiResultDs.HojoMotochoMeisaiDs


			'サブファイル用定数
			Dim hojoKin As String = GetSetItemName(paperKbn, outputStyleRow.MotoDenpyoNumberKbn)
			Dim meisaiRows As CZaiHojoMotochoGokeiMeisaiData.C_ZaiHojoMotochoGokeiMeisaiRow()
			Dim headerRows As CZaiHojoMotochoGokeiHeaderData.C_ZaiHojoMotochoGokeiHeaderRow()

			headerRows = DirectCast(headData.C_ZaiHojoMotochoGokeiHeader.Select(), CZaiHojoMotochoGokeiHeaderData.C_ZaiHojoMotochoGokeiHeaderRow())

			'両面対応バック面レイアウト
			If reportData.isDuplex = True Then
				report.Duplex(True)
			End If


    		'提出者丁数再計算対応（財務提出者単体の場合は、Zai.Fwより全部再計算を行っている為、ココで行う必要なし）
			Dim pageCount As Integer = 1
			' pageCount is the number of the next page within the current account and starts at 1;
			' an even value means that page is a back side. intPrevKamoku starts at 0, so the
			' first header never triggers the blank-page step.
			Dim intPrevKamoku As Integer = 0

			' Back-side layout name: for example, a ClassName of XControl gives X_BackSide. Every
			' occurrence of Control is removed.
			Dim bfLayerName As String = info.ClassName.Replace("Control", "") + "_BackSide"

			For Each rowHeaderData As CZaiHojoMotochoGokeiHeaderData.C_ZaiHojoMotochoGokeiHeaderRow In headerRows
				Dim blnFormOpen As Boolean = False
				Try
					'処理中件数取得
					ReportCommonInfo.Instance.ProgressCurrentValue += 1

					'配置単位毎用改頁処理
					If (ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Pdf) AndAlso _
						(reportData.isDuplex = True) AndAlso _
						(reportData.isDuplexBackBlankPrint = True) AndAlso _
						(intPrevKamoku <> rowHeaderData.KamokuCode) Then

						'先に1`99ページ未印字分を印字
						If intPrevKamoku <> 0 Then
							' An even pageCount means the previous account ended on a front side;
							' for example, 3 pages leave pageCount at 4. A page with only layer A
							' and a full-width space footer then fills that back side. This
							' happens only for duplex PDF with isDuplexBackBlankPrint set, and
							' only on an account change.
							If pageCount Mod 2 = 0 Then
								report.FormOpen(formId, True)
								report.LayerSet("A")
								report.Text("PageFooter", "　")

								report.FormClose()
							End If
						End If
						' Reset on every such account change, even when no blank page was needed.
						pageCount = 1
					End If

					' Updated for every header, so the change test compares consecutive header
					' rows. Headers of one account must therefore be adjacent for their pages to
					' pair correctly.
					intPrevKamoku = rowHeaderData.KamokuCode

					'フォームオープン
					report.FormOpen(formId, True)
					blnFormOpen = True


					'レイヤーコントロール
					Dim layerMokuji As String = String.Empty

					If kamokuMokujiBit = True Then
						' Even duplex pages use index layer H instead of D. Unlike the offset
						' below, this check does not require PDF output.
						If reportData.isDuplex = True AndAlso pageCount Mod 2 = 0 Then
							layerMokuji = ",H"
						Else
							layerMokuji = ",D"
						End If
					End If

					report.LayerSet(layer & layerMokuji)

					'共通項目をレイアウト設定ファイルから読み込んで設定する
					If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Pdf AndAlso _
						reportData.isDuplex = True AndAlso _
						pageCount Mod 2 = 0 Then

						' Back sides of duplex PDF shift the TradeMake layer by -10 for A4 or -9
						' for B5. They draw the common items with the last DrawInfo argument True
						' and take header positions from the back-side layout name.
						report.SetLayerOffset(If(isForm = True, -10, -9), 0, Nothing, changeTarget)
						Call Me.DrawInfo(report, info, info.ClassName, changeTarget(COMMON_INDEX), fontSize, True)

						'ヘッダ固定位置設定処理
						Call Me.PositionSetting(report, info, bfLayerName)
					Else
						' Front sides of duplex PDF reset the offset to 0, so the shift from the
						' previous back side does not carry over.
						If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Pdf AndAlso _
							reportData.isDuplex = True Then

							'2024/06/17 Add Start
							'オフバイワン調整
							report.SetLayerOffset(0, 0, Nothing, changeTarget)
							'2024/06/17 Add End

						End If

						Call Me.DrawInfo(report, info, info.ClassName, changeTarget(COMMON_INDEX), fontSize, False)

						'ヘッダ固定位置設定処理
						Call Me.PositionSetting(report, info, info.ClassName)
					End If
					' Incremented only after the layout is chosen, so the parity tests above used
					' this page's own number.
					pageCount += 1

					Me.SetBoldAll(report)

					' 処理月
					report.Text("Title", rowHeaderData.Title)

					report.Text("KomonsakiID", rowHeaderData.KomonsakiCode)
					report.Text("KomonsakiName", rowHeaderData.KomonsakiName)
					report.Text("KanjoKamokuCode", rowHeaderData.KamokuCode)

					report.Text("KanjoKamokuName", rowHeaderData.KamokuHyojiName)
					report.Text("Page", rowHeaderData.Page)
                    report.Text("FromJigyoNendoNen", MyBase.ReplaceGannen(rowHeaderData.Nen))

                    ' Only form paper fills the AiteKamoku and Tekiyo header fields, taking them
                    ' from Keshikomi1 and Keshikomi2.
                    If FormA4.Equals(paperKbn) = True OrElse FormB5.Equals(paperKbn) = True Then
                        '補助科目対応で、相手科目再設定処理で再設定される場合あり
                        'Case 0000257
                        report.Text("AiteKamoku", rowHeaderData.Keshikomi1)
                        report.Text("Tekiyo", rowHeaderData.Keshikomi2)
                    End If

					' A detail row belongs to this header when its TotalPage matches. Each row's
					' Row value is the line index used in the field names, so Row 3 writes
					' DenpyoDate(3).
					meisaiRows = DirectCast(meisaiData.C_ZaiHojoMotochoGokeiMeisai.Select(String.Format("TotalPage={0}", rowHeaderData.TotalPage)), CZaiHojoMotochoGokeiMeisaiData.C_ZaiHojoMotochoGokeiMeisaiRow())

					For Each rowSubData As CZaiHojoMotochoGokeiMeisaiData.C_ZaiHojoMotochoGokeiMeisaiRow In meisaiRows
						Dim rowCount As String
						rowCount = rowSubData.Row.ToString
						report.Text("DenpyoDate(" & rowCount & ")", rowSubData.Tsukihi)
						report.Text("HojoKamokuCode(" & rowCount & ")", rowSubData.HojoCode)
						report.Text("HojoKamokuName(" & rowCount & ")", rowSubData.HojoHyojiName)
						report.Text("Tekiyo(" & rowCount & ")", rowSubData.Tekiyo)
						' 2019/01/21 前残高再対応
						If rowSubData.IsZenzanNull() = True Then
							' Zenzan and Zandaka use the pattern ending in 0 only when the column
							' has a value, and null columns use the all-# pattern. Every amount is
							' right-aligned to width 16.
							report.Text("ZenZandaka(" & rowCount & ")" & hojoKin, Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(rowSubData.Zenzan, "####,###,###,###", 16, motoShousaiFugoKbn))
						Else
							report.Text("ZenZandaka(" & rowCount & ")" & hojoKin, Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(rowSubData.Zenzan, "####,###,###,##0", 16, motoShousaiFugoKbn))
						End If
						' 2019/01/21 前残高再対応
						report.Text("KariKingaku(" & rowCount & ")" & hojoKin, Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(rowSubData.KariKingaku, "####,###,###,###", 16, motoShousaiFugoKbn))

						report.Text("KashiKingaku(" & rowCount & ")" & hojoKin, Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(rowSubData.KashiKingaku, "####,###,###,###", 16, motoShousaiFugoKbn))

						If rowSubData.IsZandakaNull() = True Then
							report.Text("Zandaka(" & rowCount & ")" & hojoKin, Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(rowSubData.Zandaka, "####,###,###,###", 16, motoShousaiFugoKbn))
						Else
							report.Text("Zandaka(" & rowCount & ")" & hojoKin, Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(rowSubData.Zandaka, "####,###,###,##0", 16, motoShousaiFugoKbn))
						End If

						' AnMatchKbn is written unchanged into the Rangai field of the same line.
						report.Text("Rangai(" & rowCount & ")", rowSubData.AnMatchKbn)

					Next 'meisaiRows

					' A normal close clears the flag so that Finally does not close the form a
					' second time.
					report.FormClose()
					blnFormOpen = False

				Finally
					If blnFormOpen = True Then
						report.FormClose()
						blnFormOpen = False
					End If
				End Try
			Next 'rowHeaderData

    		'提出者丁数再計算対応（財務提出者単体の場合は、Zai.Fwより全部再計算を行っている為、ココで行う必要なし）
			'両面印刷で、最終頁が表面で終わった場合、最後に「空白頁」を一枚追加出力
			If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Pdf AndAlso _
				reportData.isDuplex = True AndAlso _
				pageCount Mod 2 = 0 Then
				' After the last account, an even pageCount means the final page was a front side,
				' so one blank back page is appended. Unlike the per-account step, this does not
				' check isDuplexBackBlankPrint.
				report.FormOpen(formId, True)
				report.LayerSet("A")
				report.Text("PageFooter", "　")
				report.FormClose()
			End If
		End If

	End Sub

	''' <summary>末尾取得（合計出力項目幅決定）</summary>
	''' <param name="motoPaperKbn">元帳帳表区分</param>
	''' <param name="motoDenpyoNumberKbn">合計表の伝票合否区分</param>
	''' <returns></returns>
	Private Function GetSetItemName(ByVal motoPaperKbn As String, ByVal motoDenpyoNumberKbn As Boolean) As String

		' Grouping on the constant 0 puts every detail row into one group. First() then yields the
		' largest absolute Zenzan, KariKingaku, KashiKingaku and Zandaka over the whole table.
		Dim maxData As MaxLengthData = (From targetData In reportData.HojoMotochoGokeiResultDs.HojoMotochoMeisaiDs.C_ZaiHojoMotochoGokeiMeisai Group By key = 0 Into g = Group _
										Select New MaxLengthData With { _
																		 .Zenzan = (Aggregate w In g Into Max(Math.Abs(w.Zenzan))), _
																		 .Karikata = (Aggregate x In g Into Max(Math.Abs(x.KariKingaku))), _
																		 .Kashikata = (Aggregate y In g Into Max(Math.Abs(y.KashiKingaku))), _
																		 .Zandaka = Aggregate z In g Into Max(Math.Abs(z.Zandaka)) _
																	  }).First()

		' The longest of the four values as a string decides the suffix, and signs are not counted
		' because of Abs. For example, a largest value printed as 1234567890 has length 10, which
		' on FormA4 with MotoDenpyoNumberKbn True gives _M, since 10 is not below 10 but is below
		' 12.
		Dim maxLengthStrNumber As Integer = Math.Max(maxData.Zandaka.ToString().Length, _
													 Math.Max(maxData.Zenzan.ToString().Length, _
															  Math.Max(maxData.Karikata.ToString().Length, maxData.Kashikata.ToString().Length)))

		' Kbn "0" picks by width, with thresholds that depend on paper kind and
		' MotoDenpyoNumberKbn. "1", "2" and "3" force the standard, _M and _S variants, except
		' that B5 form paper without MotoDenpyoNumberKbn and free B5 never go below _M. Any other
		' value returns Nothing, which adds nothing when concatenated to a field name.
		Select Case outputStyleRow.MotoKingakuFontSizeKbn
			Case "0" '自動

				If motoPaperKbn = FormA4 AndAlso motoDenpyoNumberKbn = True Then
					Select Case maxLengthStrNumber
						Case Is < 10
							Return String.Empty
						Case Is < 12
							Return "_M"
						Case Else
							Return "_S"
					End Select
				ElseIf (motoPaperKbn = FormA4 AndAlso motoDenpyoNumberKbn = False) OrElse _
					   motoPaperKbn = FreeA4 OrElse _
					   (motoPaperKbn = FormB5 AndAlso motoDenpyoNumberKbn = True) Then
					Select Case maxLengthStrNumber
						Case Is < 11
							Return String.Empty
						Case Is < 12
							Return "_M"
						Case Else
							Return "_S"
					End Select
				ElseIf (motoPaperKbn = FormB5 AndAlso motoDenpyoNumberKbn = False) OrElse _
					   motoPaperKbn = FreeB5 Then
					Select Case maxLengthStrNumber
						Case Is < 12
							Return String.Empty
						Case Else
							Return "_M"
					End Select
				End If
			Case "1" '標準
				Return String.Empty
			Case "2" '中
				Return "_M"
			Case "3" '小
				If (motoPaperKbn = FormB5 AndAlso motoDenpyoNumberKbn = False) OrElse _
					motoPaperKbn = FreeB5 Then
					Return "_M"
				Else
					Return "_S"
				End If
		End Select
	End Function

	''' <summary>
	''' Holds the four largest absolute amounts found by GetSetItemName.
	''' </summary>
	Private Structure MaxLengthData
		Public Zenzan As Decimal
		Public Karikata As Decimal
		Public Kashikata As Decimal
		Public Zandaka As Decimal
	End Structure

End Class
