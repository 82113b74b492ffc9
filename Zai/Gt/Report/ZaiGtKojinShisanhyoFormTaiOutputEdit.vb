' Fills one report form from the query result carried in info.Customize, writing header fields,
' two numbered detail lists and several optional fields. OutputEdit keeps the result data and its
' first output-style row in fields before calling PrintReport, which depends on them being set.
' The header and detail datasets are both taken at index HairetsuNumber. Values are written by
' field name with report.Text, or shown and hidden with report.Visible. FormClose sits in a
' Finally block, so the opened form is closed even if a write throws.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Report.Const
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' Matches the Son variant except that it reads HyoKbn 1 and 2, writes ratios to Koseihi fields and
''' always writes Fusen from the header.
''' </summary>
Public Class ZaiGtKojinShisanhyoFormTaiOutputEdit
	Inherits ZaiFwEditBase

	''' <summary>
	''' FORM0 is opened when GyoshuKbn is "0" and FORM1 when it is "1".
	''' </summary>
	Private Const FORM0 As String = "ZaiGtKojinShisanhyoFormTaiOutputEdit"
	Private Const FORM1 As String = "ZaiGtIgyoKojinShisanhyoFormTaiOutputEdit"

	' クエリーの結果を受け取る変数を宣言する
	Private reportData As New ZaiGtShisanhyoFormOutputResultData

	' 出力様式マスタの情報を保持する
	Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

	' マイナス表示置き換えフラグ
	Private minusReplacement As Boolean

	''' <summary>
	'''   印刷イベント
	''' </summary>
	'''   <param name="report">レポートオブジェクト</param>
	''' <param name="info">帳票情報アイテム</param>
	Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

		' クエリーの結果を受け取る変数にキャストします
		Me.reportData = CType(info.Customize, ZaiGtShisanhyoFormOutputResultData)

		' 出力様式データ
		Me.outputStyleRow = Me.reportData.OutputStyleDs.M_ZaiOutputStyle(0)

		'印刷処理呼び出し
		PrintReport(report, info)

	End Sub

	''' <summary>
	''' 計算書の印刷処理を行います
	''' </summary>
	'''   <param name="report">レポート オブジェクト</param>
	''' <param name="info">帳票情報アイテム</param>
	Public Sub PrintReport(ByVal report As EngineBase, _
															 ByVal info As OutputInfoItem)
		' 帳票オープン
		Dim reportId As String
		Dim layer As String
		Dim rowCount As Integer
		' Line counter for the HyoKbn 2 list; rowCount serves the HyoKbn 1 list, so the two lists
		' are numbered independently.
		Dim hyoKbn2Count As Integer
		Dim rc As Integer
		Dim header As CZaiShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeaderRow
		Dim meisai As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow

		' The comparison is on GyoshuKbn's text form; values other than "0" and "1" set no
		' reportId.
		If Me.reportData.GyoshuKbn.ToString() = "0" Then
			reportId = FORM0
		ElseIf Me.reportData.GyoshuKbn.ToString() = "1" Then
			reportId = FORM1
		End If

		layer = "A,B,C"
		Dim fuDs() As CZaiShisanhyoFormHeaderData = Me.reportData.ShisanhyoFormHeaderDs
		Dim meisaiDs() As CZaiShisanhyoFormMeisaiData = Me.reportData.ShisanhyoFormMeisaiDs

		' The same index reads both arrays, so the header and details always belong together. An
		' out-of-range index fails here, outside the Try, before FormOpen.
		Dim uriageFukuin As Integer = Me.reportData.HairetsuNumber

		' ヘッダー要素の値を設定
		header = fuDs(uriageFukuin).C_ZaiShisanhyoFormHeader(0)

		' Same row as OutputEdit stored. The sign flag is False only when ShosaiFugoKbn is "0",
		' and it is passed to each RSetFormat call.
		Me.outputStyleRow = Me.reportData.OutputStyleDs.M_ZaiOutputStyle(0)

		' マイナス表示置き換えフラグの設定
		If Me.outputStyleRow.ShosaiFugoKbn.Equals("0") Then
			Me.minusReplacement = False
		Else
			Me.minusReplacement = True
		End If

		' Setup calls follow FormOpen because they take the opened report. Finally guarantees
		' FormClose, while exceptions still propagate.
		Try
			'  様式設定ファイル（.rse)の設定
			' 帳票のオープン
			report.FormOpen(reportId, True)

			' レイヤーの設定
			report.LayerSet(layer)

			' 色設定
			ColorSetting(report, info, CType(0, ZaiFwConst.Category))

			' 帳票計算情報
			DrawInfo(report, info, info.ClassName, "", 0.0, False)

			' ポジション設定
			PositionSetting(report, info, info.ClassName)

			' 太文字設定
			SetBoldAll(report)

			' ChohyoKbn 0 blanks SeisanKbn and 1 writes the marker text; the flag also chooses the
			' balance format for each detail line.
			If header.ChohyoKbn.Equals(0) Then

				report.Text("SeisanKbn", "")

			ElseIf header.ChohyoKbn.Equals(1) Then

				report.Text("SeisanKbn", "※精算表※")

			End If

			'ヘッダー部出力
			'類計部（小）タイトル
			report.Text("RuikeiKbn1", header.RuisekiKbn1)

			'類計部（大）タイトル
			report.Text("RuikeiKbn2", header.RuisekiKbn2)

			'項目部ID
			If Me.outputStyleRow.KomonsakiNumberOutputKbn = False Then
				' A False KomonsakiNumberOutputKbn writes an empty ID rather than skipping the
				' call.
				report.Text("KomonsakiID", String.Empty)
			Else
				report.Text("KomonsakiID", header.KomonsakiCode)
			End If

			'項目部名称
			report.Text("KomonsakiName", header.KomonsakiName)

			'事業年度開始年月（年号）
			report.Text("FromJigyoNendoEra", header.FromJigyoNendoEra)

			'事業年度開始年月（年）
			report.Text("FromJigyoNendoNen", MyBase.ReplaceGannen(header.FromJigyoNendoYear))

			'事業年度開始年月（月）
			report.Text("FromJigyoNendoTsuki", header.FromJigyoNendoMonth)

			'事業年度開始年月（日）
			report.Text("FromJigyoNendoHi", header.FromJigyoNendoDay)

			'事業年度終了年月（年号）
			report.Text("ToJigyoNendoEra", header.ToJigyoNendoEra)

			'事業年度終了年月（年）
			report.Text("ToJigyoNendoNen", MyBase.ReplaceGannen(header.ToJigyoNendoYear))

			'事業年度終了年月（月）
			report.Text("ToJigyoNendoTsuki", header.ToJigyoNendoMonth)

			'事業年度終了年月（日）
			report.Text("ToJigyoNendoHi", header.ToJigyoNendoDay)

			'提出年月（年号）
			report.Text("TeishutsuEra", header.OutputEra)

			'提出年月（年）
			report.Text("TeishutsuNen", MyBase.ReplaceGannen(header.OutputNen))

			'提出年月（月）
			report.Text("TeishutsuTsuki", header.OutputTsuki)

			'月数
			report.Text("Tsukisu", header.OutputTsukisu)

			'単位
			report.Text("Tanni", header.Tanni)

			'********************
			'終り
			'********************

			rowCount = 1
			' Counters begin at 1; a GyoRenban of 0 or less never satisfies the inner loop and is
			' not printed.
			hyoKbn2Count = 1

			' ループのカウンタを初期化
			rc = 0
			' Each detail row is visited once in stored order. Because a list's counter never
			' moves back, rows of one HyoKbn must arrive in ascending GyoRenban; a repeated or
			' earlier number is passed over without printing.
			Do While rc <= meisaiDs(uriageFukuin).C_ZaiShisanhyoFormMeisai.Count - 1
				' 表区分、行連番の取得
				meisai = meisaiDs(uriageFukuin).C_ZaiShisanhyoFormMeisai(rc)

				' HyoKbn 1 goes to fields ending in 1 and HyoKbn 2 to fields ending in 2; any
				' other HyoKbn is ignored.
				If meisai.HyoKbn.Equals(1) Then
					Do While meisai.GyoRenban >= rowCount

						If rowCount.Equals(meisai.GyoRenban) Then
							'登録番号金額１目前期科目名称
							report.Text("KamokuName1(" & rowCount.ToString() & ")", meisai.KamokuName)

							report.Text("KamokuCode1(" & rowCount.ToString() & ")", meisai.KamokuCode)

							'登録番号金額１目前期末残高
							report.Text("ZenZandaka1(" & rowCount.ToString() & ")", _
													Strings.RSetFormat( _
																meisai.ZengetsuZandaka, _
																"###,###,###,###,##0", 19, _
																Me.minusReplacement))


							'登録番号金額１目借方発生高
							report.Text("KariKingaku1(" & rowCount.ToString() & ")", _
													Strings.RSetFormat( _
																meisai.KarikataHasseiGaku, _
																"####,###,###,###", 16, _
																Me.minusReplacement))

							'登録番号金額１目貸方発生高
							report.Text("KashiKingaku1(" & rowCount.ToString() & ")", _
											Strings.RSetFormat( _
														meisai.KashikataHasseiGaku, _
														"####,###,###,###", 16, _
														Me.minusReplacement))

							'登録番号金額１目当月末残高
							If header.ChohyoKbn.Equals(0) Then

								report.Text("Zandaka1(" & rowCount.ToString() & ")", _
														Strings.RSetFormat( _
																	meisai.TougetsuZandaka, _
																	"###,###,###,###,##0", 19, _
																	Me.minusReplacement))
							Else

								' This pattern ends in "###" where the ChohyoKbn 0 branch ends in
								' "##0"; nothing else differs.
								report.Text("Zandaka1(" & rowCount.ToString() & ")", _
									Strings.RSetFormat( _
												meisai.TougetsuZandaka, _
												"###,###,###,###,###", 19, _
												Me.minusReplacement))

							End If

							'登録番号金額１目売上歩(小数点2位以下削除)
							If (0 <= meisai.Kouseihi) Then
								' Non-negative ratios use "######.##" for zero and "#####0.00"
								' otherwise, width 9.
								If meisai.Kouseihi = 0 Then
									report.Text("Koseihi1(" & rowCount.ToString() & ")", _
															Strings.RSetFormat( _
																meisai.Kouseihi, _
																"######.##", 9, _
																Me.minusReplacement))
								Else
									report.Text("Koseihi1(" & rowCount.ToString() & ")", _
															Strings.RSetFormat( _
																									meisai.Kouseihi, _
																									"#####0.00", 9, _
																									Me.minusReplacement))
								End If
							Else

								' Negative ratios become "------" unless ShisanhyoRedKouseihiKbn
								' is True, which prints the formatted negative value.
								If Me.outputStyleRow.ShisanhyoRedKouseihiKbn = False Then
									report.Text("Koseihi1(" & rowCount.ToString() & ")", _
											"------")
								ElseIf Me.outputStyleRow.ShisanhyoRedKouseihiKbn = True Then
									report.Text("Koseihi1(" & rowCount.ToString() & ")", _
															Strings.RSetFormat( _
																	meisai.Kouseihi, _
																	"#####0.00", 9, _
																	Me.minusReplacement))
								End If
							End If
						End If
						' Incremented whether or not the line was written, leaving rowCount at
						' GyoRenban + 1 after a match.
						rowCount = rowCount + 1
					Loop
				ElseIf meisai.HyoKbn.Equals(2) Then
					' Identical walk for the second list, driven by hyoKbn2Count.
					Do While meisai.GyoRenban >= hyoKbn2Count
						If meisai.GyoRenban.Equals(hyoKbn2Count) Then
							'登録番号金額２目前期科目名称
							report.Text("KamokuName2(" & hyoKbn2Count.ToString() & ")", meisai.KamokuName)

							report.Text("KamokuCode2(" & hyoKbn2Count.ToString() & ")", meisai.KamokuCode)

							'登録番号金額２目前期末残高
							report.Text("ZenZandaka2(" & hyoKbn2Count.ToString() & ")", _
											Strings.RSetFormat( _
														meisai.ZengetsuZandaka, _
														"###,###,###,###,##0", 19, _
														Me.minusReplacement))

							'登録番号金額２目借方発生高
							report.Text("KariKingaku2(" & hyoKbn2Count.ToString() & ")", _
											Strings.RSetFormat( _
														meisai.KarikataHasseiGaku, _
														"####,###,###,###", 16, _
														Me.minusReplacement))

							'登録番号金額２目貸方発生高
							report.Text("KashiKingaku2(" & hyoKbn2Count.ToString() & ")", _
											Strings.RSetFormat( _
														meisai.KashikataHasseiGaku, _
														"####,###,###,###", 16, _
														Me.minusReplacement))

							'登録番号金額２目当月末残高
							If header.ChohyoKbn.Equals(0) Then
								report.Text("Zandaka2(" & hyoKbn2Count.ToString() & ")", _
										Strings.RSetFormat( _
													meisai.TougetsuZandaka, _
													"###,###,###,###,##0", 19, _
													Me.minusReplacement))
							Else
								report.Text("Zandaka2(" & hyoKbn2Count.ToString() & ")", _
									Strings.RSetFormat( _
												meisai.TougetsuZandaka, _
												"###,###,###,###,###", 19, _
												Me.minusReplacement))
							End If

							'登録番号金額２目売上歩(小数点2位以下削除)
							If (0 <= meisai.Kouseihi) Then
								If meisai.Kouseihi = 0 Then
									report.Text("Koseihi2(" & hyoKbn2Count.ToString() & ")", _
															Strings.RSetFormat( _
																	meisai.Kouseihi, _
																	"######.##", 9, _
																	Me.minusReplacement))

								Else
									report.Text("Koseihi2(" & hyoKbn2Count.ToString() & ")", _
											Strings.RSetFormat( _
														meisai.Kouseihi, _
														"#####0.00", 9, _
														Me.minusReplacement))
								End If

							Else
								If Me.outputStyleRow.ShisanhyoRedKouseihiKbn = False Then
									report.Text("Koseihi2(" & hyoKbn2Count.ToString() & ")", _
											"------")
								ElseIf Me.outputStyleRow.ShisanhyoRedKouseihiKbn = True Then
									report.Text("Koseihi2(" & hyoKbn2Count.ToString() & ")", _
															Strings.RSetFormat(meisai.Kouseihi, _
																																		"#####0.00", 9, _
																																		Me.minusReplacement))
								End If
							End If
						End If

						hyoKbn2Count = hyoKbn2Count + 1
					Loop
				End If


				' Only the outer loop advances rc.
				rc = rc + 1
			Loop

			'事務所名称
			If Me.outputStyleRow.JimushoNameOutputKbn = False Then
				report.Text("JimushoName", String.Empty)
			Else
				report.Text(("JimushoName"), header.JimushoName)
			End If

			'集合出力設定がYesの場合、明細合計欄を表示する
			If Me.reportData.OutputSyugouKbn.Equals(1) Then
				' OutputSyugouKbn 1 shows Label1_c1, 0 hides it, and other values leave it as laid
				' out.
				report.Visible("Label1_c1", True)

				'集合出力設定がNoの場合、明細合計欄を非表示にする
			ElseIf Me.reportData.OutputSyugouKbn.Equals(0) Then
				report.Visible("Label1_c1", False)
			End If

			'付箋欄
			report.Text("Fusen", header.Fusen)

		Finally
			' Always runs, pairing with the FormOpen call above.
			report.FormClose()
		End Try

	End Sub

End Class
