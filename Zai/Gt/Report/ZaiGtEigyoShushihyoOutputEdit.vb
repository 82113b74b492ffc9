' Fills a fixed report form with an operating summary, in four sections: header, detail lines,
' allowance lines and manufacturing-cost lines. OutputEdit opens the form and applies the
' base-class layout steps. It then reads the first output-style row into fields that later steps
' depend on. outputStyleRow drives whether the office name is printed, and minusReplacement is
' passed to every amount format call. The four section writers then run in that order, each
' placing a row's values into form fields indexed by the row's line number, such as
' "Kingaku1(12)". The form is closed in Finally only if it was opened.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' 決算書　出力編集クラス
''' </summary>
Public Class ZaiGtEigyoShushihyoOutputEdit : Inherits ZaiFwEditBase
	''' <summary>
	''' Form name passed to FormOpen; it matches the class name.
	''' </summary>
	Private Const FORM As String = "ZaiGtEigyoShushihyoOutputEdit"

	'印刷データ
	Private reportData As ZaiGtEigyoShushihyoOutputResultData

	'内部データクラス
	Private cZaiEigyoShushihyoHeader As CZaiEigyoShushihyoHeaderData
	''' <summary>
	''' These section datasets are assigned in OutputEdit and handed straight to the matching writer
	''' as a parameter; the writers read the parameter, not the field.
	''' </summary>
	Private cZaiEigyoshushihyoMeisai As CZaiEigyoShushihyoMeisaiData
	Private cZaiHikiatekinMeisai As CZaiHikiatekinMeisaiData
	Private cZaiSeizoGenkaMeisai As CZaiSeizoGenkaMeisaiData

	'内部データテーブル
	Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

	''' <summary>
	''' マイナス記号置換を行うかを表す値
	''' </summary>
	Private minusReplacement As Boolean

	''' <summary>
	''' オープン
	''' </summary>
	Private openFlg As Boolean

	''' <summary>
	''' 出力編集処理
	''' </summary>
	''' <param name="report">帳票オブジェクト</param>
	''' <param name="info">出力情報クラス</param>
	Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
		' Records whether FormOpen has returned, so the Finally block closes only a form that was
		' actually opened.
		Dim frmCloseFlg As Boolean = False									 'フォームクローズフラグの初期化

		' There is no Catch, so any exception reaches the caller, after the form is closed if it
		' was open.
		Try
			'印刷データ取得
			reportData = DirectCast(info.Customize, ZaiGtEigyoShushihyoOutputResultData)
			frmCloseFlg = False

			'フォームの設定
			report.FormOpen(FORM, True)
			' Set only after FormOpen returns; if FormOpen throws, the flag stays False and
			' FormClose is skipped.
			frmCloseFlg = True

			'印刷レイヤの設定
			report.LayerSet("A,B")

			'色の設定
			ColorSetting(report, info, ZaiFwConst.Category.ZAI)

			'帳票タイトル、帳票初期情報の印字
			DrawInfo(report, info, info.ClassName, "", 0, False)

			'オフセット値の設定
			PositionSetting(report, info)
			'全体太文字
			SetBoldAll(report)

			'出力情報退避
			outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

			'マイナス表示設定
			If outputStyleRow.ShosaiFugoKbn.Equals("0") = True Then
				' A ShosaiFugoKbn of exactly "0" turns replacement off, and any other value turns
				' it on. The flag is passed to RSetFormat for every amount column in all three
				' detail writers, but never for the rate (Ritsu) columns.
				minusReplacement = False
			Else
				minusReplacement = True
			End If

			'営業集計表ヘッダ部-----------------------------------------------------------------
			cZaiEigyoShushihyoHeader = reportData.EigyoShushihyoNaibuResultDs.EigyoShushihyoHeaderDs
			' The header must run after outputStyleRow is set, because it reads
			' JimushoNameOutputKbn from that row. The writers below likewise need minusReplacement
			' set first.
			OutputEigyoShushihyoHeader(report, cZaiEigyoShushihyoHeader)

			'営業集計表明細部-----------------------------------------------------------------
			'メイン処理実行
			cZaiEigyoshushihyoMeisai = reportData.EigyoShushihyoNaibuResultDs.EigyoShushihyoMeisaiDs
			' Detail lines numbered 1 to 44 are written here; the allowance writer continues the
			' same numbering from 45.
			OutputEigyoShushihyoMeisai(report, cZaiEigyoshushihyoMeisai)

			'引当金繰入明細部-----------------------------------------------------------------
			'メイン処理実行
			cZaiHikiatekinMeisai = reportData.EigyoShushihyoNaibuResultDs.HikiateMeisaiDs
			' Allowance rows share the KamokuName and Kingaku13–15 field families with the detail
			' section, shifted to rows 45–51.
			OutputHikiatekinMeisai(report, cZaiHikiatekinMeisai)

			'製造原価明細部-----------------------------------------------------------------
			'メイン処理実行
			cZaiSeizoGenkaMeisai = reportData.EigyoShushihyoNaibuResultDs.SeizoGenkaMeisaiDs
			' Manufacturing-cost rows use their own Gen-prefixed fields, so their line numbers
			' 1–24 do not collide with the detail section.
			OutputSeizoGenkaMeisai(report, cZaiSeizoGenkaMeisai)

		Finally
			'フォームクローズ
			If frmCloseFlg = True Then
				' Runs on both normal and exceptional exit, once the form has been opened.
				report.FormClose()
			End If
		End Try
	End Sub

	''' <summary>
	''' 営業集計表ヘッダ部　出力処理
	''' </summary>
	''' <param name="report">帳票オブジェクト</param>
	Private Sub OutputEigyoShushihyoHeader(ByVal report As EngineBase, ByVal cZaiEigyoShushihyoHeader As CZaiEigyoShushihyoHeaderData)
		'印刷するレコードがない場合は処理を終了
		If cZaiEigyoShushihyoHeader.C_ZaiEigyoShushihyoHeader.Count = 0 Then Exit Sub

		' Only the first header row is printed; any further rows in the table are ignored.
		Dim headerRow As CZaiEigyoShushihyoHeaderData.C_ZaiEigyoShushihyoHeaderRow
		headerRow = cZaiEigyoShushihyoHeader.C_ZaiEigyoShushihyoHeader(0)

		'データ設定-----------------------------------------------------------------
		'事業年度　自
		report.Text("FromJigyoNendoEra", headerRow.FromJigyoNendoEra)
		' Every year value on the form, including the twelve column headings and the submission
		' year, passes through ReplaceGannen before printing.
		report.Text("FromJigyoNendoNen", ReplaceGannen(headerRow.FromJigyoNendoYear))
		' Every month and day field uses the same "##" pattern with width 2.
		report.Text("FromJigyoNendoTsuki", Strings.RSetFormat(headerRow.FromJigyoNendoMonth, "##", 2))
		report.Text("FromJigyoNendoHi", Strings.RSetFormat(headerRow.FromJigyoNendoDay, "##", 2))

		'事業年度　至
		report.Text("ToJigyoNendoEra", headerRow.ToJigyoNendoEra)
		report.Text("ToJigyoNendoNen", ReplaceGannen(headerRow.ToJigyoNendoYear))
		report.Text("ToJigyoNendoTsuki", Strings.RSetFormat(headerRow.ToJigyoNendoMonth, "##", 2))
		report.Text("ToJigyoNendoHi", Strings.RSetFormat(headerRow.ToJigyoNendoDay, "##", 2))

		'月数の見出し
		'自
		report.Text("GenMidashiFromTsuki(1)", Strings.RSetFormat(headerRow.KikanTsukiFrom, "##", 2))
		' The same KikanTsukiFrom value is written to three heading positions, (1) to (3); the To
		' value below does the same.
		report.Text("GenMidashiFromTsuki(2)", Strings.RSetFormat(headerRow.KikanTsukiFrom, "##", 2))
		report.Text("GenMidashiFromTsuki(3)", Strings.RSetFormat(headerRow.KikanTsukiFrom, "##", 2))
		'至
		report.Text("GenMidashiToTsuki(1)", Strings.RSetFormat(headerRow.KikanTsukiTo, "##", 2))
		report.Text("GenMidashiToTsuki(2)", Strings.RSetFormat(headerRow.KikanTsukiTo, "##", 2))
		report.Text("GenMidashiToTsuki(3)", Strings.RSetFormat(headerRow.KikanTsukiTo, "##", 2))

		'提出　年 月 月数
		report.Text("TeishutsuEra", headerRow.OutputEra)
		report.Text("TeishutsuNen", ReplaceGannen(headerRow.OutputNen))
		report.Text("TeishutsuTsuki", Strings.RSetFormat(headerRow.OutputTsuki, "##", 2))
		' The month count is printed as stored, without RSetFormat.
		report.Text("Tsukisu", headerRow.OutputTsukisu)

		'項目名
		report.Text("KomonsakiName", headerRow.KomonsakiName)

		'単位
		report.Text("Tanni", headerRow.Tanni)

		'和暦年月の見出し
		report.Text("MidashiEra(1)", headerRow.Era1)
		' Twelve column headings, numbered 1 to 12, each built from that slot's Era, Nen and Tsuki
		' fields; the numbering matches the twelve Kingaku and Ritsu columns written by the detail
		' writer.
		report.Text("MidashiNen(1)", ReplaceGannen(headerRow.Nen1))
		report.Text("MidashiTsuki(1)", Strings.RSetFormat(headerRow.Tsuki1, "##", 2))
		report.Text("MidashiEra(2)", headerRow.Era2)
		report.Text("MidashiNen(2)", ReplaceGannen(headerRow.Nen2))
		report.Text("MidashiTsuki(2)", Strings.RSetFormat(headerRow.Tsuki2, "##", 2))
		report.Text("MidashiEra(3)", headerRow.Era3)
		report.Text("MidashiNen(3)", ReplaceGannen(headerRow.Nen3))
		report.Text("MidashiTsuki(3)", Strings.RSetFormat(headerRow.Tsuki3, "##", 2))
		report.Text("MidashiEra(4)", headerRow.Era4)
		report.Text("MidashiNen(4)", ReplaceGannen(headerRow.Nen4))
		report.Text("MidashiTsuki(4)", Strings.RSetFormat(headerRow.Tsuki4, "##", 2))
		report.Text("MidashiEra(5)", headerRow.Era5)
		report.Text("MidashiNen(5)", ReplaceGannen(headerRow.Nen5))
		report.Text("MidashiTsuki(5)", Strings.RSetFormat(headerRow.Tsuki5, "##", 2))
		report.Text("MidashiEra(6)", headerRow.Era6)
		report.Text("MidashiNen(6)", ReplaceGannen(headerRow.Nen6))
		report.Text("MidashiTsuki(6)", Strings.RSetFormat(headerRow.Tsuki6, "##", 2))
		report.Text("MidashiEra(7)", headerRow.Era7)
		report.Text("MidashiNen(7)", ReplaceGannen(headerRow.Nen7))
		report.Text("MidashiTsuki(7)", Strings.RSetFormat(headerRow.Tsuki7, "##", 2))
		report.Text("MidashiEra(8)", headerRow.Era8)
		report.Text("MidashiNen(8)", ReplaceGannen(headerRow.Nen8))
		report.Text("MidashiTsuki(8)", Strings.RSetFormat(headerRow.Tsuki8, "##", 2))
		report.Text("MidashiEra(9)", headerRow.Era9)
		report.Text("MidashiNen(9)", ReplaceGannen(headerRow.Nen9))
		report.Text("MidashiTsuki(9)", Strings.RSetFormat(headerRow.Tsuki9, "##", 2))
		report.Text("MidashiEra(10)", headerRow.Era10)
		report.Text("MidashiNen(10)", ReplaceGannen(headerRow.Nen10))
		report.Text("MidashiTsuki(10)", Strings.RSetFormat(headerRow.Tsuki10, "##", 2))
		report.Text("MidashiEra(11)", headerRow.Era11)
		report.Text("MidashiNen(11)", ReplaceGannen(headerRow.Nen11))
		report.Text("MidashiTsuki(11)", Strings.RSetFormat(headerRow.Tsuki11, "##", 2))
		report.Text("MidashiEra(12)", headerRow.Era12)
		report.Text("MidashiNen(12)", ReplaceGannen(headerRow.Nen12))
		report.Text("MidashiTsuki(12)", Strings.RSetFormat(headerRow.Tsuki12, "##", 2))

		''事務所名
		If outputStyleRow.JimushoNameOutputKbn = False Then
			' When the style row disables the office name, the field is explicitly written empty
			' rather than left unset.
			report.Text("JimushoName", String.Empty)
		Else
			report.Text("JimushoName", headerRow.JimushoName)
		End If

		'付箋
		report.Text("Fusen", headerRow.Fusen)

		' Clears only the local reference; the dataset row itself is unaffected.
		headerRow = Nothing
	End Sub

	''' <summary>
	''' 営業集計表明細部　出力処理
	''' </summary>
	''' <param name="report">帳票オブジェクト</param>
	Private Sub OutputEigyoShushihyoMeisai(ByVal report As EngineBase, ByVal cZaiEigyoShushihyoMeisai As CZaiEigyoShushihyoMeisaiData)
		' One row variable is reused for every line in the loop below.
		Dim meisaiRow As CZaiEigyoShushihyoMeisaiData.C_ZaiEigyoShushihyoMeisaiRow
		Dim rowNumber As Integer
		If cZaiEigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai.Count = 0 Then Exit Sub

		'繰り返し
		For intGyo As Integer = 0 To cZaiEigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai.Count - 1
			meisaiRow = cZaiEigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(intGyo)
			' GyoRenban is used directly as the field index, with no range check here, unlike the
			' other two writers. A row with GyoRenban 12 writes KamokuName(12), Kingaku1(12) and
			' so on.
			rowNumber = meisaiRow.GyoRenban

			'すべて固定(金額)
			If Not rowNumber = 5 _
				AndAlso Not rowNumber = 17 _
				AndAlso Not rowNumber = 39 _
				AndAlso Not rowNumber = 41 _
				AndAlso Not rowNumber = 44 _
				Then

				report.Text("KamokuName(" & rowNumber.ToString & ")", meisaiRow.Name)
				report.Text("KamokuChk(" & rowNumber.ToString & ")", meisaiRow.GassanKbn)
				' Monthly columns use width 16. Column 6 uses the pattern "########,###,###"
				' instead of "####,###,###,###", at the same width.
				report.Text("Kingaku1(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku1, "####,###,###,###", 16, minusReplacement))
				report.Text("Kingaku2(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku2, "####,###,###,###", 16, minusReplacement))
				report.Text("Kingaku3(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku3, "####,###,###,###", 16, minusReplacement))
				report.Text("Kingaku4(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku4, "####,###,###,###", 16, minusReplacement))
				report.Text("Kingaku5(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku5, "####,###,###,###", 16, minusReplacement))
				report.Text("Kingaku6(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku6, "########,###,###", 16, minusReplacement))
				report.Text("Kingaku7(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku7, "####,###,###,###", 16, minusReplacement))
				report.Text("Kingaku8(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku8, "####,###,###,###", 16, minusReplacement))
				report.Text("Kingaku9(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku9, "####,###,###,###", 16, minusReplacement))
				report.Text("Kingaku10(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku10, "####,###,###,###", 16, minusReplacement))
				report.Text("Kingaku11(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku11, "####,###,###,###", 16, minusReplacement))
				report.Text("Kingaku12(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku12, "####,###,###,###", 16, minusReplacement))

				' The two branches differ only in the last pattern character: "##0" when a
				' cumulative value is present, "###" when it is null. Both use width 19.
				If meisaiRow.IsRuikeiGakuNull = False Then
					report.Text("Kingaku13(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.RuikeiGaku, "###,###,###,###,##0", 19, minusReplacement))
				Else
					report.Text("Kingaku13(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.RuikeiGaku, "###,###,###,###,###", 19, minusReplacement))
				End If

				' Column 14 has no null branch and always uses the width-16 pattern.
				report.Text("Kingaku14(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.KessanShuseiGaku, "####,###,###,###", 16, minusReplacement))

				' Same present/null pattern choice as column 13, applied to the corrected
				' profit-and-loss value.
				If meisaiRow.IsShuseigoSonnekiKeisanShoNull = False Then
					report.Text("Kingaku15(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.ShuseigoSonnekiKeisanSho, "###,###,###,###,##0", 19, minusReplacement))
				Else
					report.Text("Kingaku15(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.ShuseigoSonnekiKeisanSho, "###,###,###,###,###", 19, minusReplacement))
				End If

				'固定(%)
			Else
				' For rate lines, HasseiGaku1–12, RuikeiGaku, KessanShuseiGaku and
				' ShuseigoSonnekiKeisanSho are printed into Ritsu1–15 instead of Kingaku fields.
				report.Text("KamokuName(" & rowNumber.ToString & ")", meisaiRow.Name)
				report.Text("KamokuChk(" & rowNumber.ToString & ")", meisaiRow.GassanKbn)
				' Each rate column is split three ways by sign. A positive value uses "#####0.00",
				' zero uses "######.##", both at width 9. A negative value prints the literal "
				' ------ ", so a HasseiGaku1 of -3.5 appears as " ------ ". minusReplacement is
				' not applied here.
				If 0 < meisaiRow.HasseiGaku1 Then
					report.Text("Ritsu1(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku1, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku1 Then
					report.Text("Ritsu1(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku1, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku1 Then
					report.Text("Ritsu1(" & rowNumber.ToString & ")", " ------ ")
				End If

				' The same sign rule repeats for each of the twelve monthly rate columns.
				If 0 < meisaiRow.HasseiGaku2 Then
					report.Text("Ritsu2(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku2, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku2 Then
					report.Text("Ritsu2(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku2, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku2 Then
					report.Text("Ritsu2(" & rowNumber.ToString & ")", " ------ ")
				End If

				If 0 < meisaiRow.HasseiGaku3 Then
					report.Text("Ritsu3(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku3, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku3 Then
					report.Text("Ritsu3(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku3, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku3 Then
					report.Text("Ritsu3(" & rowNumber.ToString & ")", " ------ ")
				End If

				If 0 < meisaiRow.HasseiGaku4 Then
					report.Text("Ritsu4(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku4, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku4 Then
					report.Text("Ritsu4(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku4, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku4 Then
					report.Text("Ritsu4(" & rowNumber.ToString & ")", " ------ ")
				End If

				If 0 < meisaiRow.HasseiGaku5 Then
					report.Text("Ritsu5(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku5, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku5 Then
					report.Text("Ritsu5(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku5, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku5 Then
					report.Text("Ritsu5(" & rowNumber.ToString & ")", " ------ ")
				End If

				If 0 < meisaiRow.HasseiGaku6 Then
					report.Text("Ritsu6(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku6, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku6 Then
					report.Text("Ritsu6(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku6, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku6 Then
					report.Text("Ritsu6(" & rowNumber.ToString & ")", " ------ ")
				End If

				If 0 < meisaiRow.HasseiGaku7 Then
					report.Text("Ritsu7(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku7, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku7 Then
					report.Text("Ritsu7(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku7, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku7 Then
					report.Text("Ritsu7(" & rowNumber.ToString & ")", " ------ ")
				End If

				If 0 < meisaiRow.HasseiGaku8 Then
					report.Text("Ritsu8(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku8, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku8 Then
					report.Text("Ritsu8(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku8, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku8 Then
					report.Text("Ritsu8(" & rowNumber.ToString & ")", " ------ ")
				End If

				If 0 < meisaiRow.HasseiGaku9 Then
					report.Text("Ritsu9(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku9, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku9 Then
					report.Text("Ritsu9(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku9, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku9 Then
					report.Text("Ritsu9(" & rowNumber.ToString & ")", " ------ ")
				End If

				If 0 < meisaiRow.HasseiGaku10 Then
					report.Text("Ritsu10(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku10, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku10 Then
					report.Text("Ritsu10(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku10, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku10 Then
					report.Text("Ritsu10(" & rowNumber.ToString & ")", " ------ ")
				End If

				If 0 < meisaiRow.HasseiGaku11 Then
					report.Text("Ritsu11(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku11, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku11 Then
					report.Text("Ritsu11(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku11, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku11 Then
					report.Text("Ritsu11(" & rowNumber.ToString & ")", " ------ ")
				End If

				If 0 < meisaiRow.HasseiGaku12 Then
					report.Text("Ritsu12(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku12, "#####0.00", 9))
				ElseIf 0 = meisaiRow.HasseiGaku12 Then
					report.Text("Ritsu12(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.HasseiGaku12, "######.##", 9))
				ElseIf 0 > meisaiRow.HasseiGaku12 Then
					report.Text("Ritsu12(" & rowNumber.ToString & ")", " ------ ")
				End If

				' The cumulative rate column has no null check, unlike the amount branch's
				' Kingaku13.
				If 0 < meisaiRow.RuikeiGaku Then
					report.Text("Ritsu13(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.RuikeiGaku, "#####0.00", 9))
				ElseIf 0 = meisaiRow.RuikeiGaku Then
					report.Text("Ritsu13(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.RuikeiGaku, "######.##", 9))
				ElseIf 0 > meisaiRow.RuikeiGaku Then
					report.Text("Ritsu13(" & rowNumber.ToString & ")", " ------ ")
				End If

				' Column 14 in rate form follows the same three-way sign rule.
				If 0 < meisaiRow.KessanShuseiGaku Then
					report.Text("Ritsu14(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.KessanShuseiGaku, "#####0.00", 9))
				ElseIf 0 = meisaiRow.KessanShuseiGaku Then
					report.Text("Ritsu14(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.KessanShuseiGaku, "######.##", 9))
				ElseIf 0 > meisaiRow.KessanShuseiGaku Then
					report.Text("Ritsu14(" & rowNumber.ToString & ")", " ------ ")
				End If

				' Last rate column; it uses the corrected profit-and-loss value and the same sign
				' rule.
				If 0 < meisaiRow.ShuseigoSonnekiKeisanSho Then
					report.Text("Ritsu15(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.ShuseigoSonnekiKeisanSho, "#####0.00", 9))
				ElseIf 0 = meisaiRow.ShuseigoSonnekiKeisanSho Then
					report.Text("Ritsu15(" & rowNumber.ToString & ")", Strings.RSetFormat(meisaiRow.ShuseigoSonnekiKeisanSho, "######.##", 9))
				ElseIf 0 > meisaiRow.ShuseigoSonnekiKeisanSho Then
					report.Text("Ritsu15(" & rowNumber.ToString & ")", " ------ ")
				End If
			End If
			' Only the loop variable is cleared; the row stays in its table.
			meisaiRow = Nothing
		Next

	End Sub

	''' <summary>
	''' 引当金繰入明細部　出力処理
	''' </summary>
	''' <param name="report">帳票オブジェクト</param>
	Private Sub OutputHikiatekinMeisai(ByVal report As EngineBase, ByVal cZaiHikiatekinMeisai As CZaiHikiatekinMeisaiData)
		Dim hikiateRow As CZaiHikiatekinMeisaiData.C_ZaiHikiatekinMeisaiRow
		Dim rowNumber As Integer
		If cZaiHikiatekinMeisai.C_ZaiHikiatekinMeisai.Count = 0 Then Exit Sub

		'繰り返し
		For intGyo As Integer = 0 To cZaiHikiatekinMeisai.C_ZaiHikiatekinMeisai.Count - 1
			hikiateRow = cZaiHikiatekinMeisai.C_ZaiHikiatekinMeisai(intGyo)
			rowNumber = hikiateRow.GyoRenban + 44
			If rowNumber >= 45 AndAlso rowNumber <= 51 Then

				report.Text("KamokuName(" & rowNumber.ToString & ")", hikiateRow.Name)
				report.Text("KamokuChk(" & rowNumber.ToString & ")", hikiateRow.GassanKbn)

				' Same present/null pattern choice as the detail section's column 13.
				If hikiateRow.IsRuikeiGakuNull = False Then
					report.Text("Kingaku13(" & rowNumber.ToString & ")", Strings.RSetFormat(hikiateRow.RuikeiGaku, "###,###,###,###,##0", 19, minusReplacement))
				Else
					report.Text("Kingaku13(" & rowNumber.ToString & ")", Strings.RSetFormat(hikiateRow.RuikeiGaku, "###,###,###,###,###", 19, minusReplacement))
				End If

				' Width-16 pattern with no null branch, as in the detail section.
				report.Text("Kingaku14(" & rowNumber.ToString & ")", Strings.RSetFormat(hikiateRow.KessanShuseiGaku, "####,###,###,###", 16, minusReplacement))

				' Same present/null pattern choice for the corrected profit-and-loss value.
				If hikiateRow.IsShuseigoSonekiKeisanShoNull = False Then
					report.Text("Kingaku15(" & rowNumber.ToString & ")", Strings.RSetFormat(hikiateRow.ShuseigoSonekiKeisanSho, "###,###,###,###,##0", 19, minusReplacement))
				Else
					report.Text("Kingaku15(" & rowNumber.ToString & ")", Strings.RSetFormat(hikiateRow.ShuseigoSonekiKeisanSho, "###,###,###,###,###", 19, minusReplacement))
				End If

			End If
			' Clears the loop variable only.
			hikiateRow = Nothing
		Next

	End Sub

	''' <summary>
	''' 製造原価明細部　出力処理
	''' </summary>
	''' <param name="report">帳票オブジェクト</param>
	Private Sub OutputSeizoGenkaMeisai(ByVal report As EngineBase, ByVal cZaiSeizoGenkaMeisai As CZaiSeizoGenkaMeisaiData)
		Dim seizoRow As CZaiSeizoGenkaMeisaiData.C_ZaiSeizoGenkaMeisaiRow
		Dim rowNumber As Integer
		' With no manufacturing-cost rows, the Gen fields stay unwritten.
		If cZaiSeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai.Count = 0 Then Exit Sub

		'繰り返し
		For intGyo As Integer = 0 To cZaiSeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai.Count - 1
			seizoRow = cZaiSeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(intGyo)
			' Line numbers are taken as stored, with no offset.
			rowNumber = seizoRow.GyoRenban
			If rowNumber >= 1 AndAlso rowNumber <= 24 Then

				report.Text("GenKamokuName(" & rowNumber.ToString & ")", seizoRow.Name)
				report.Text("GenKamokuChk(" & rowNumber.ToString & ")", seizoRow.GassanKbn)
				' This section has one period amount column, formatted at width 16 with minus
				' replacement.
				report.Text("GenKingaku(" & rowNumber.ToString & ")", Strings.RSetFormat(seizoRow.HasseiGaku, "####,###,###,###", 16, minusReplacement))

				' The cumulative column uses the same "##0" versus "###" choice, depending on
				' whether Ruikei is null.
				If seizoRow.IsRuikeiNull = False Then
					report.Text("GenRuiKingaku(" & rowNumber.ToString & ")", Strings.RSetFormat(seizoRow.Ruikei, "###,###,###,###,##0", 19, minusReplacement))
				Else
					report.Text("GenRuiKingaku(" & rowNumber.ToString & ")", Strings.RSetFormat(seizoRow.Ruikei, "###,###,###,###,###", 19, minusReplacement))
				End If
			End If
			' Clears the loop variable only.
			seizoRow = Nothing
		Next
	End Sub
End Class
