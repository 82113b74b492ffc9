Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data


''' <summary>
''' Report editor for one form, whose form ID is the class name held in FORM; OutputEdit is its only
''' public entry point, and all other state is filled per call.
''' </summary>
Public Class ZaiKbRengetsuSonnekihyoSeizoOutputEdit
	Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase
	
	'フォームID
	Private Const FORM As String = "ZaiKbRengetsuSonnekihyoSeizoOutputEdit"
	
	'出力結果データ
	Private reportData As ZaiKbRengetsuSonnekihyoOutputResultData = New ZaiKbRengetsuSonnekihyoOutputResultData()
	
	''' <summary>
	''' Set from the first row of the output style table in PrintReport; only its ShosaiFugoKbn is
	''' read here, to decide minusReplacement.
	''' </summary>
	Private outputStyleRow As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
	'マイナス表示区分
	Private minusReplacement As Boolean
	
	''' <summary>
	''' 概要：連月損益表　印刷
	''' </summary>
	Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
		
		
		' CType throws InvalidCastException if Customize holds another type; the assignment
		' replaces the empty instance created by the field initializer, so every call prints from
		' the caller's data.
		Me.reportData = CType(info.Customize, ZaiKbRengetsuSonnekihyoOutputResultData)
		
		'帳票印刷
		Call Me.PrintReport(Report, info)
		
	End Sub
	
	''' <summary>
	''' 帳票印刷
	''' </summary>
	Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
		' The same index selects both the header and the detail dataset, so it must be valid for
		' both arrays; the output style table must also hold at least one row, or Rows(0) below
		' throws.
		Dim hairetsuIndex As Integer = Me.reportData.HairetsuNumber
		
		'書式設定データの取得
		Me.outputStyleRow = CType(Me.reportData.OutputStyleDs.M_ZaiOutputStyle.Rows(0), Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow)
		
		'マイナス表示区分の取得
		If Me.outputStyleRow.ShosaiFugoKbn.Equals("0") Then
			' Only "0" turns replacement off; any other code, not just "1", turns it on, which
			' differs from GetMinusReplacement in the common util, where only "1" gives True.
			minusReplacement = False
		Else
			minusReplacement = True
		End If
		'シート呼び出し
		Dim formID As String = FORM
		
		'シートレイヤ指定
		Dim layerID As String = "A,B"
		
		' True only while the form is open and not yet closed, so the Finally block knows whether
		' it still has to close it.
		Dim isOpen As Boolean
		Dim gyoNo As Integer
		
		Dim wkHeaderRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuSonnekihyoHeaderData.C_ZaiRengetsuSonnekihyoHeaderRow
		Dim wkMeisaiRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuSonnekihyoMeisaiData.C_ZaiRengetsuSonnekihyoMeisaiRow 
		
		Dim wkHeaderDS As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuSonnekihyoHeaderData = Me.reportData.ZaiRengetsuSonnekihyoHeaderDs(hairetsuIndex)
		Dim wkMeisaiDS As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuSonnekihyoMeisaiData = Me.reportData.ZaiRengetsuSonnekihyoMeisaiDs(hairetsuIndex)
		
		
		Try
			'フォームオープン
			report.FormOpen(formID, True)
			' Set only after FormOpen returns, so a failed open is never closed in Finally.
			isOpen = True
			
			' The layer and setup calls below all run before any Text call, so every field value
			' is written after positions and bold have been applied.
			report.LayerSet(layerID)
			
			'Viewの背景色設定
			Call Me.ColorSetting(report, info, ZaiFwConst.Category.TypeKbId)
			
			'タイトル表示
			Call Me.DrawInfo(report, info, info.ClassName, "", 0, False)
			
			'各項目配置設定ファイルから名所、位置の座標情報を取得
			Me.PositionSetting(report, info, info.ClassName)
			
			
			Me.SetBoldAll(report)
			
			' Only the first header row is printed; an empty header table makes Item(0) throw, and
			' the Finally block then closes the form.
			wkHeaderRow = wkHeaderDS.C_ZaiRengetsuSonnekihyoHeader.Item(0)
			
			'ヘッダー部印刷/////////////////////////////////////////////////////////////////////////////
			report.Text("KomonsakiID", wkHeaderRow.KomonsakiID)
			report.Text("KomonsakiName", wkHeaderRow.KomonsakiName)
			report.Text("YosanKbn", wkHeaderRow.YosanKbn)
			report.Text("FromJigyoNendoEra", wkHeaderRow.FromJigyoNendoEra)
			' Year fields go through ReplaceGannen, while the era, month and day fields are
			' written as they are.
			report.Text("FromJigyoNendoYY", MyBase.ReplaceGannen(wkHeaderRow.FromJigyoNendoYY))
			report.Text("FromJigyoNendoMM", wkHeaderRow.FromJigyoNendoMM)
			report.Text("FromJigyoNendoDD", wkHeaderRow.FromJigyoNendoDD)
			report.Text("ToJigyoNendoEra", wkHeaderRow.ToJigyoNendoEra)
			report.Text("ToJigyoNendoYY", MyBase.ReplaceGannen(wkHeaderRow.ToJigyoNendoYY))
			report.Text("ToJigyoNendoMM", wkHeaderRow.ToJigyoNendoMM)
			report.Text("ToJigyoNendoDD", wkHeaderRow.ToJigyoNendoDD)
			report.Text("TeishutsuEra", wkHeaderRow.TeishutsuEra)
			report.Text("TeishutsuNen", MyBase.ReplaceGannen(wkHeaderRow.TeishutsuNen))
			report.Text("TeishutsuTsuki", wkHeaderRow.TeishutsuTsuki)
			
			' Era, year and month are written for each of the twelve month columns; every month
			' goes through RSetFormat with the pattern "#" and a width of 2, and every year
			' through ReplaceGannen.
			report.Text("Tsukisu", wkHeaderRow.Tsukisu)
			report.Text("Era1", wkHeaderRow.Era1)
			report.Text("Nen1", MyBase.ReplaceGannen(wkHeaderRow.Nen1))
			report.Text("Tsuki1", Strings.RSetFormat(wkHeaderRow.Tsuki1, "#", 2))
			report.Text("Era2", wkHeaderRow.Era2)
			report.Text("Nen2", MyBase.ReplaceGannen(wkHeaderRow.Nen2))
			report.Text("Tsuki2", Strings.RSetFormat(wkHeaderRow.Tsuki2, "#", 2))
			report.Text("Era3", wkHeaderRow.Era3)
			report.Text("Nen3", MyBase.ReplaceGannen(wkHeaderRow.Nen3))
			report.Text("Tsuki3", Strings.RSetFormat(wkHeaderRow.Tsuki3, "#", 2))
			report.Text("Era4", wkHeaderRow.Era4)
			report.Text("Nen4", MyBase.ReplaceGannen(wkHeaderRow.Nen4))
			report.Text("Tsuki4", Strings.RSetFormat(wkHeaderRow.Tsuki4, "#", 2))
			report.Text("Era5", wkHeaderRow.Era5)
			report.Text("Nen5", MyBase.ReplaceGannen(wkHeaderRow.Nen5))
			report.Text("Tsuki5", Strings.RSetFormat(wkHeaderRow.Tsuki5, "#", 2))
			report.Text("Era6", wkHeaderRow.Era6)
			report.Text("Nen6", MyBase.ReplaceGannen(wkHeaderRow.Nen6))
			report.Text("Tsuki6", Strings.RSetFormat(wkHeaderRow.Tsuki6, "#", 2))
			report.Text("Era7", wkHeaderRow.Era7)
			report.Text("Nen7", MyBase.ReplaceGannen(wkHeaderRow.Nen7))
			report.Text("Tsuki7", Strings.RSetFormat(wkHeaderRow.Tsuki7, "#", 2))
			report.Text("Era8", wkHeaderRow.Era8)
			report.Text("Nen8", MyBase.ReplaceGannen(wkHeaderRow.Nen8))
			report.Text("Tsuki8", Strings.RSetFormat(wkHeaderRow.Tsuki8, "#", 2))
			report.Text("Era9", wkHeaderRow.Era9)
			report.Text("Nen9", MyBase.ReplaceGannen(wkHeaderRow.Nen9))
			report.Text("Tsuki9", Strings.RSetFormat(wkHeaderRow.Tsuki9, "#", 2))
			report.Text("Era10", wkHeaderRow.Era10)
			report.Text("Nen10", MyBase.ReplaceGannen(wkHeaderRow.Nen10))
			report.Text("Tsuki10", Strings.RSetFormat(wkHeaderRow.Tsuki10, "#", 2))
			report.Text("Era11", wkHeaderRow.Era11)
			report.Text("Nen11", MyBase.ReplaceGannen(wkHeaderRow.Nen11))
			report.Text("Tsuki11", Strings.RSetFormat(wkHeaderRow.Tsuki11, "#", 2))
			report.Text("Era12", wkHeaderRow.Era12)
			report.Text("Nen12", MyBase.ReplaceGannen(wkHeaderRow.Nen12))
			report.Text("Tsuki12", Strings.RSetFormat(wkHeaderRow.Tsuki12, "#", 2))
			
			report.Text("KessanKbn", wkHeaderRow.KessanKbn)
			
			'明細部印刷/////////////////////////////////////////////////////////////////////////////
			'明細部の値を設定
			
			
			For i As Integer = 0 To wkMeisaiDS.C_ZaiRengetsuSonnekihyoMeisai.Count - 1
				
				' Rows are written in table order; a later row with the same GyoRenban and branch
				' overwrites the same fields.
				wkMeisaiRow = wkMeisaiDS.C_ZaiRengetsuSonnekihyoMeisai.Item(i)
				
				' Rows whose HyoKbn is not 2 are skipped entirely and print nothing.
				If wkMeisaiRow.HyoKbn = 2 Then
					
					'科目
					
					gyoNo = wkMeisaiRow.GyoRenban
					
					
					' A GyoRenban outside 1 to 53 matches no Case and prints nothing.
					Select Case wkMeisaiRow.GyoRenban
						
						Case 1 To 52
							If 1 <= wkMeisaiRow.GyoRenban AndAlso wkMeisaiRow.GyoRenban < 7 Then
								report.Text("KamokuName(" + gyoNo.ToString() + ")", wkMeisaiRow.KamokuName)
								report.Text("KamokuCode(" + gyoNo.ToString() + ")", wkMeisaiRow.KamokuCode)
							ElseIf 8 <= wkMeisaiRow.GyoRenban AndAlso wkMeisaiRow.GyoRenban < 17 Then
								report.Text("KamokuName(" + gyoNo.ToString() + ")", wkMeisaiRow.KamokuName)
								report.Text("KamokuCode(" + gyoNo.ToString() + ")", wkMeisaiRow.KamokuCode)
							ElseIf 19 <= wkMeisaiRow.GyoRenban AndAlso wkMeisaiRow.GyoRenban < 48 Then
								report.Text("KamokuName(" + gyoNo.ToString() + ")", wkMeisaiRow.KamokuName)
								report.Text("KamokuCode(" + gyoNo.ToString() + ")", wkMeisaiRow.KamokuCode)
							ElseIf wkMeisaiRow.GyoRenban = 18 Then
								report.Text("KamokuName(" + gyoNo.ToString() + ")", wkMeisaiRow.KamokuName)
							ElseIf 49 <= wkMeisaiRow.GyoRenban AndAlso wkMeisaiRow.GyoRenban < 53 Then
								report.Text("KamokuName(" + gyoNo.ToString() + ")", wkMeisaiRow.KamokuName)
							End If
							'報告対象年度
							report.Text("YosanKingaku(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.YosanKingaku, "####,###,###", 12, minusReplacement))
							' The cumulative amount uses a 15-wide pattern, while the budget and
							' monthly amounts use 12. All of them pass minusReplacement so that
							' negatives follow the style setting.
							report.Text("RuikeiKingaku(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.RuikeiKingaku, "###,###,###,###", 15, minusReplacement))
							report.Text("RuikeiChk(" + gyoNo.ToString() + ")", wkMeisaiRow.RuikeiChk)
							' A zero ratio uses a pattern with no forced digits. Any other ratio
							' uses "#####0.00", which forces a units digit and two decimals; for
							' example, 0.5 follows the second pattern. Both are padded to width 9.
							If wkMeisaiRow.Wariai = 0 Then
								report.Text("Wariai(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Wariai, "######.##", 9, minusReplacement))
							Else
								report.Text("Wariai(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Wariai, "#####0.00", 9, minusReplacement))
							End If
							report.Text("WariaiChk(" + gyoNo.ToString() + ")", wkMeisaiRow.WariaiChk)
							'月次 ＵＯＢ
							report.Text("Kingaku1(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku1, "####,###,###", 12, minusReplacement))
							report.Text("Chk1(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk1)
							
							report.Text("Kingaku2(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku2, "####,###,###", 12, minusReplacement))
							report.Text("Chk2(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk2)
							
							report.Text("Kingaku3(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku3, "####,###,###", 12, minusReplacement))
							report.Text("Chk3(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk3)
							
							report.Text("Kingaku4(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku4, "####,###,###", 12, minusReplacement))
							report.Text("Chk4(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk4)
							
							report.Text("Kingaku5(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku5, "####,###,###", 12, minusReplacement))
							report.Text("Chk5(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk5)
							
							report.Text("Kingaku6(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku6, "####,###,###", 12, minusReplacement))
							report.Text("Chk6(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk6)
							
							report.Text("Kingaku7(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku7, "####,###,###", 12, minusReplacement))
							report.Text("Chk7(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk7)
							
							report.Text("Kingaku8(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku8, "####,###,###", 12, minusReplacement))
							report.Text("Chk8(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk8)
							
							report.Text("Kingaku9(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku9, "####,###,###", 12, minusReplacement))
							report.Text("Chk9(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk9)
							
							report.Text("Kingaku10(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku10, "####,###,###", 12, minusReplacement))
							report.Text("Chk10(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk10)
							
							report.Text("Kingaku11(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku11, "####,###,###", 12, minusReplacement))
							report.Text("Chk11(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk11)
							
							report.Text("Kingaku12(" + gyoNo.ToString() + ")", Strings.RSetFormat(wkMeisaiRow.Kingaku12, "####,###,###", 12, minusReplacement))
							report.Text("Chk12(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk12)
							
							
						Case 53
							If wkMeisaiRow.GyoRenbanEda = 2 Then 'ＵＯＢ
								
								report.Text("RuikeiKingaku(53)", Strings.RSetFormat(wkMeisaiRow.RuikeiKingaku, "###,###,###,###", 15, minusReplacement))
								report.Text("RuikeiChk(53)", wkMeisaiRow.RuikeiChk)
								
								If wkMeisaiRow.Wariai = 0 Then
									report.Text("Wariai(53)", Strings.RSetFormat(wkMeisaiRow.Wariai, "######.##", 9, minusReplacement))
								Else
									report.Text("Wariai(53)", Strings.RSetFormat(wkMeisaiRow.Wariai, "#####0.00", 9, minusReplacement))
								End If
								report.Text("WariaiChk(53)", wkMeisaiRow.WariaiChk)
								'月次 ＵＯＢ
								report.Text("Kingaku1(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku1, "####,###,###", 12, minusReplacement))
								' gyoNo was set from GyoRenban, which is 53 in this Case, so this
								' writes to Chk1(53) like the fixed names around it.
								report.Text("Chk1(" + gyoNo.ToString() + ")", wkMeisaiRow.Chk1)
								report.Text("Kingaku2(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku2, "####,###,###", 12, minusReplacement))
								report.Text("Chk2(53)", wkMeisaiRow.Chk2)
								
								report.Text("Kingaku3(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku3, "####,###,###", 12, minusReplacement))
								report.Text("Chk3(53)", wkMeisaiRow.Chk3)
								
								report.Text("Kingaku4(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku4, "####,###,###", 12, minusReplacement))
								report.Text("Chk4(53)", wkMeisaiRow.Chk4)
								
								report.Text("Kingaku5(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku5, "####,###,###", 12, minusReplacement))
								report.Text("Chk5(53)", wkMeisaiRow.Chk5)
								
								report.Text("Kingaku6(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku6, "####,###,###", 12, minusReplacement))
								report.Text("Chk6(53)", wkMeisaiRow.Chk6)
								
								report.Text("Kingaku7(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku7, "####,###,###", 12, minusReplacement))
								report.Text("Chk7(53)", wkMeisaiRow.Chk7)
								
								report.Text("Kingaku8(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku8, "####,###,###", 12, minusReplacement))
								report.Text("Chk8(53)", wkMeisaiRow.Chk8)
								
								report.Text("Kingaku9(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku9, "####,###,###", 12, minusReplacement))
								report.Text("Chk9(53)", wkMeisaiRow.Chk9)
								
								report.Text("Kingaku10(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku10, "####,###,###", 12, minusReplacement))
								report.Text("Chk10(53)", wkMeisaiRow.Chk10)
								
								report.Text("Kingaku11(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku11, "####,###,###", 12, minusReplacement))
								report.Text("Chk11(53)", wkMeisaiRow.Chk11)
								
								report.Text("Kingaku12(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku12, "####,###,###", 12, minusReplacement))
								report.Text("Chk12(53)", wkMeisaiRow.Chk12)
								
								
							End If
							If wkMeisaiRow.GyoRenbanEda = 1 Then  '予算
								
								' The budget branch reads the same RuikeiKingaku, Wariai and
								' Kingaku columns of its row as the other branches, but writes
								' them to the Yosan fields with the same widths and minus
								' handling.
								report.Text("RuikeiKingakuYosan(53)", Strings.RSetFormat(wkMeisaiRow.RuikeiKingaku, "###,###,###,###", 15, minusReplacement))
								report.Text("RuikeiChkYosan(53)", wkMeisaiRow.RuikeiChk)
								If wkMeisaiRow.Wariai = 0 Then
									report.Text("WariaiYosan(53)", Strings.RSetFormat(wkMeisaiRow.Wariai, "######.##", 9, minusReplacement))
								Else
									report.Text("WariaiYosan(53)", Strings.RSetFormat(wkMeisaiRow.Wariai, "#####0.00", 9, minusReplacement))
								End If
								
								report.Text("WariaiChkYosan(53)", wkMeisaiRow.WariaiChk)
								'月次 予算
								report.Text("Kingaku1Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku1, "####,###,###", 12, minusReplacement))
								report.Text("Chk1Yosan(53)", wkMeisaiRow.Chk1)
								
								report.Text("Kingaku2Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku2, "####,###,###", 12, minusReplacement))
								report.Text("Chk2Yosan(53)", wkMeisaiRow.Chk2)
								
								report.Text("Kingaku3Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku3, "####,###,###", 12, minusReplacement))
								report.Text("Chk3Yosan(53)", wkMeisaiRow.Chk3)
								
								report.Text("Kingaku4Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku4, "####,###,###", 12, minusReplacement))
								report.Text("Chk4Yosan(53)", wkMeisaiRow.Chk4)
								
								report.Text("Kingaku5Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku5, "####,###,###", 12, minusReplacement))
								report.Text("Chk5Yosan(53)", wkMeisaiRow.Chk5)
								
								report.Text("Kingaku6Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku6, "####,###,###", 12, minusReplacement))
								report.Text("Chk6Yosan(53)", wkMeisaiRow.Chk6)
								
								report.Text("Kingaku7Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku7, "####,###,###", 12, minusReplacement))
								report.Text("Chk7Yosan(53)", wkMeisaiRow.Chk7)
								
								report.Text("Kingaku8Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku8, "####,###,###", 12, minusReplacement))
								report.Text("Chk8Yosan(53)", wkMeisaiRow.Chk8)
								
								report.Text("Kingaku9Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku9, "####,###,###", 12, minusReplacement))
								report.Text("Chk9Yosan(53)", wkMeisaiRow.Chk9)
								
								report.Text("Kingaku10Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku10, "####,###,###", 12, minusReplacement))
								report.Text("Chk10Yosan(53)", wkMeisaiRow.Chk10)
								
								report.Text("Kingaku11Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku11, "####,###,###", 12, minusReplacement))
								report.Text("Chk11Yosan(53)", wkMeisaiRow.Chk11)
								
								report.Text("Kingaku12Yosan(53)", Strings.RSetFormat(wkMeisaiRow.Kingaku12, "####,###,###", 12, minusReplacement))
								report.Text("Chk12Yosan(53)", wkMeisaiRow.Chk12)
								
							End If
							If wkMeisaiRow.GyoRenbanEda = 3 Then	   '評価
								
								' The evaluation branch writes RuisekiHyoka and Hyoka1 to Hyoka12
								' without RSetFormat, and it formats Wariai without the
								' minusReplacement argument, unlike the other two branches.
								report.Text("RuikeiKingakuHyoka(53)", wkMeisaiRow.RuisekiHyoka)
								report.Text("RuikeiChkHyoka(53)", wkMeisaiRow.RuikeiChk)
								If wkMeisaiRow.Wariai = 0 Then
									report.Text("WariaiHyoka(53)", Strings.RSetFormat(wkMeisaiRow.Wariai, "######.##", 9))
								Else
									report.Text("WariaiHyoka(53)", Strings.RSetFormat(wkMeisaiRow.Wariai, "#####0.00", 9))
								End If
								report.Text("WariaiChkHyoka(53)", wkMeisaiRow.WariaiChk)
								'月次 評価
								report.Text("Kingaku1Hyoka(53)", wkMeisaiRow.Hyoka1)
								report.Text("Chk1Hyoka(53)", wkMeisaiRow.Chk1)
								
								report.Text("Kingaku2Hyoka(53)", wkMeisaiRow.Hyoka2)
								report.Text("Chk2Hyoka(53)", wkMeisaiRow.Chk2)
								
								report.Text("Kingaku3Hyoka(53)", wkMeisaiRow.Hyoka3)
								report.Text("Chk3Hyoka(53)", wkMeisaiRow.Chk3)
								
								report.Text("Kingaku4Hyoka(53)", wkMeisaiRow.Hyoka4)
								report.Text("Chk4Hyoka(53)", wkMeisaiRow.Chk4)
								
								report.Text("Kingaku5Hyoka(53)", wkMeisaiRow.Hyoka5)
								report.Text("Chk5Hyoka(53)", wkMeisaiRow.Chk5)
								
								report.Text("Kingaku6Hyoka(53)", wkMeisaiRow.Hyoka6)
								report.Text("Chk6Hyoka(53)", wkMeisaiRow.Chk6)
								
								report.Text("Kingaku7Hyoka(53)", wkMeisaiRow.Hyoka7)
								report.Text("Chk7Hyoka(53)", wkMeisaiRow.Chk7)
								
								report.Text("Kingaku8Hyoka(53)", wkMeisaiRow.Hyoka8)
								report.Text("Chk8Hyoka(53)", wkMeisaiRow.Chk8)
								
								report.Text("Kingaku9Hyoka(53)", wkMeisaiRow.Hyoka9)
								report.Text("Chk9Hyoka(53)", wkMeisaiRow.Chk9)
								
								report.Text("Kingaku10Hyoka(53)", wkMeisaiRow.Hyoka10)
								report.Text("Chk10Hyoka(53)", wkMeisaiRow.Chk10)
								
								report.Text("Kingaku11Hyoka(53)", wkMeisaiRow.Hyoka11)
								report.Text("Chk11Hyoka(53)", wkMeisaiRow.Chk11)
								
								report.Text("Kingaku12Hyoka(53)", wkMeisaiRow.Hyoka12)
								report.Text("Chk12Hyoka(53)", wkMeisaiRow.Chk12)
								
							End If
					End Select
				End If
			Next
			
			
			' 地公体/団体名
			report.Text("JimushoName", Me.reportData.JimushoName)
			
			'フォームクローズ
			report.FormClose()
			' Reset after the explicit close so the Finally block does not close the form a second
			' time; JimushoName is written just before, while the form is still open.
			isOpen = False
			
		Finally
			'フォームクローズ
			If isOpen Then
				' Reached with isOpen True only when an exception was thrown between opening and
				' closing; the exception still propagates after the close.
				report.FormClose()
			End If
		End Try
		
	End Sub
End Class
