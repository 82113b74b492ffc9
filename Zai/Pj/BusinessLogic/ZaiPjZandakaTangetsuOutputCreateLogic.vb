' Builds the data for a single-month project balance report: one header row, plus detail rows for
' each project in a code range, laid out by the report definition. CreateReportData loads the
' output style, projects, report definition, balances and month table, returning with
' OutputDataFlg False when any of them is empty. It then calls MakeProjectZandakaTangetsuMeisai
' once per project, and every call appends to one shared detail dataset. That method first adjusts
' work-in-progress balances through MiseiKojiShisyutsukinCalc. For each definition line it then
' uses MakeGokeiZandakaData, with CreateBumonGokeiZandakaData and JoinBumonGokeiZandakaData, to
' sum the linked balance rows into one. CreateReportData must set the fields zenTsukisu and
' resultData first, and MakeGokeiZandakaData leaves checkchohyoOrderExRow and totalCount for the
' row build that follows it.
#Region " Option & Imports "

Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess
Imports System.Text

#End Region

''' <summary>
''' 残高一覧表　ロジッククラス
''' </summary>
Public Class ZaiPjZandakaTangetsuOutputCreateLogic
	Inherits BusinessLogicBase

#Region " Privete Constants "

	''' <summary>
	''' Sorting by GyoRenban first keeps definition rows that share a line number next to each
	''' other, which the skip in MakeProjectZandakaTangetsuMeisai relies on; account and total codes
	''' then order the rows within one line.
	''' </summary>
	Private Const SortOrder As String = "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"

#End Region

#Region " Private Member Variables "

	''' <summary>
	''' Definition row chosen by MakeGokeiZandakaData for the line being built;
	''' MakeProjectZandakaTangetsuMeisai reads its code and display names right after that call, so
	''' it only describes the current line once that call has returned a row.
	''' </summary>
	Private checkchohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow '全体計を行う為に利用
	''' <summary>
	''' Set by CreateReportData before any project is processed; MiseiKojiShisyutsukinCalc reads the
	''' work-in-progress element code and the manufacturing-cost range from it.
	''' </summary>
	Private resultData As ZaiPjZandakaResultData	'決算時振替科目データの為に利用
	''' <summary>
	''' Column suffix for the previous month, used to build names such as "Zandaka4" when tsukisu is
	''' 5; for tsukisu 0 and 1 it is "-1" and "0", which is why those months read KishuZandaka or
	''' leave the previous balance empty instead.
	''' </summary>
	Private zenTsukisu As String     '前月末残高を利用するために利用
	''' <summary>
	''' Reset to 0 by every MakeGokeiZandakaData call and counted only in its multi-row branch, so a
	''' value above 1 means at least two linked accounts had non-zero figures for the current line.
	''' </summary>
	Private totalCount As Integer    '全体計を行う為に科目の件数をカウントするために利用
	''' <summary>
	''' Created once per instance and kept across projects and calls; MiseiKojiShisyutsukinCalc
	''' leaves in it a copy of the last matching work-in-progress balance row, and a call that finds
	''' no such row keeps what an earlier call left.
	''' </summary>
	Private miseiZanShukei As CZaiProjectGokeiZandakaData = New CZaiProjectGokeiZandakaData	'未成工事支出金計算の為に利用

#End Region

#Region " Public Methods "

	''' <summary>
	''' プロジェクト残高単月帳票データの作成
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <returns></returns>
	Public Function CreateReportData(ByVal userContext As UserContextData, _
	ByVal tsukisu As Integer, _
	ByVal kingakuTanni As Integer, _
	ByVal fromProjectCode As String, _
	ByVal toProjectCode As String) _
	As ZaiPjZandakaTangetsuOutputResultData

		' Returned on every path; callers read OutputDataFlg to know whether detail rows exist.
		Dim pjOutputResultData As New ZaiPjZandakaTangetsuOutputResultData
		' Period division 1 selects monthly data; it is used both for the balance query and for
		' filtering month rows by KiKbn.
		Dim kikanKbn As Integer = 1     '初期値：期間区分(月次)

		' Must be set before the private methods build any column name from it.
		Me.zenTsukisu = (tsukisu - 1).ToString	'前月数

		'出力スタイル(NULLリターン)
		pjOutputResultData.OutputStyleDs = CType((New ZaiOutputStyleDac).SelectInfo( _
		userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
		' Only the first style row is used; its ShisanhyoSonekiKariKashiKbn later decides how
		' debit and credit movements appear.
		Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = pjOutputResultData.OutputStyleDs.M_ZaiOutputStyle(0)

		'情報取得
		Dim PjBasicInfoResultDac As New ZaiPjBasicInfoResultDac
		' Projects in the code range; each row supplies the department ID, code, name and
		' completion data used for that project below.
		Dim ProjectDataSet As CZaiProjectBumonInfoData = PjBasicInfoResultDac.SelectProjectBumonInfo(userContext, "0", "0", fromProjectCode, toProjectCode, "", "", False, Nothing, Nothing, 0)

		'対象データが存在しない場合はスルー
		If ProjectDataSet.C_ZaiProjectBumonInfo.Count = 0 Then
			' Every early return in this method happens before the header and detail data are
			' built, so at most OutputStyleDs and the flag are set.
			pjOutputResultData.OutputDataFlg = False	'出力データなし
			Return pjOutputResultData
		End If

		'帳票定義情報取得
		Dim chohyoOrderExData As VZaiChohyoOrderExData = GetChohyoOrderExData(userContext)
		'対象データが存在しない場合はスルー
		If chohyoOrderExData.V_ZaiChohyoOrderEx.Count = 0 Then
			pjOutputResultData.OutputDataFlg = False	'出力データなし
			Return pjOutputResultData
		End If

		'残高の取得
		Dim zandakaResultDac As ZaiPjZandakaResultDac = New ZaiPjZandakaResultDac
		' One balance query covers all projects in the range; later selects narrow it by
		' BumonNaibuID for each project.
		Dim ProjectZandakaData As CZaiProjectGokeiZandakaData = zandakaResultDac.SelectData(userContext, CStr(kikanKbn), True, True, False, False, fromProjectCode, toProjectCode, Nothing, Nothing, 0)
		If ProjectZandakaData.C_ZaiProjectGokeiZandaka.Count = 0 Then
			pjOutputResultData.OutputDataFlg = False	'出力データなし
			Return pjOutputResultData
		End If

		' The same calculation class supplies resultData here and is created again for each
		' project's work-in-progress adjustment.
		Dim calcLogic = New ZaiPjZandakaCalcLogic

		'決算時等の科目
		resultData = calcLogic.GetData(userContext)

		'月数情報の取得
		Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic

		Dim tsukisuData As CZaiTsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext, kikanKbn)
		If tsukisuData.C_ZaiTsukisu.Count = 0 Then
			'出力データなし
			pjOutputResultData.OutputDataFlg = False
			Return pjOutputResultData
		End If

		' For tsukisu 0 every valid monthly row is kept, sorted by Tsukisu so Rows(0) is the
		' earliest; otherwise only the row for the requested month matches.
		Dim Rows() As CZaiTsukisuData.C_ZaiTsukisuRow

		'月数の指定がなければ全期間
		If tsukisu = 0 Then
			Rows = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = 1 ", kikanKbn), "Tsukisu"), CZaiTsukisuData.C_ZaiTsukisuRow())
		Else
			Rows = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", kikanKbn, tsukisu), "Tsukisu"), CZaiTsukisuData.C_ZaiTsukisuRow())
		End If

		' Empty when the requested month is not a valid monthly row, for example a month number
		' outside the table.
		If Rows.Length = 0 Then
			'出力データなし
			pjOutputResultData.OutputDataFlg = False
			Return pjOutputResultData
		End If

		' The header date is taken from Rows(0).KikanTo only.
		pjOutputResultData.PjOutputHeaderDs = MekeProjectZandakaTangetsuHeader(userContext, tsukisu, kingakuTanni, Rows(0))

		Dim ProjectZandakaMeisaiData As New CZaiProjectZandakaTangetsuMeisaiData
		' Makes string comparisons in this dataset's filters case-sensitive.
		ProjectZandakaMeisaiData.CaseSensitive = True	'テーブルを大文字/小文字の区別するか？

		'プロジェクト毎に繰り返し
		Dim ProjectDataRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow
		' Each call appends this project's rows to the same dataset and returns it, so the rows
		' end up grouped by project in project order.
		For Each ProjectDataRow In ProjectDataSet.C_ZaiProjectBumonInfo.Rows
			ProjectZandakaMeisaiData = MakeProjectZandakaTangetsuMeisai(userContext, tsukisu, kingakuTanni, _
				ProjectDataRow.BumonNaibuID, chohyoOrderExData, ProjectZandakaData, ProjectDataRow, outputStyleRow, ProjectZandakaMeisaiData)
		Next

		'小区分の全体計を行う対応
		Dim pre1BumonCode As String = String.Empty
		' The running department code starts at the first row's department; with no rows it stays
		' empty and the loop below does not run.
		If ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai.Count <> 0 Then
			pre1BumonCode = ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai(0).BumonCode
		End If

		' Each row is compared with the next, so the loop stops at the second-to-last row. When
		' the next row has a higher KasenKbn and the same department as pre1BumonCode, the current
		' row takes that higher value; for example, rows with KasenKbn 0 then 2 in one department
		' leave the first row with 2. When the departments differ, only pre1BumonCode moves on.
		For i As Integer = 0 To ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai.Count - 2	'最終行+1行なので除去
			Dim preKasenKbn As Integer = ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai(i).KasenKbn
			'現行と次行の科目区分で判定
			If preKasenKbn < ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai(i + 1).KasenKbn Then
				'部門コードが現行と次行で同じなら現行の加仮区分上書き
				If pre1BumonCode = ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai(i + 1).BumonCode Then
					ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai(i).KasenKbn = ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai(i + 1).KasenKbn
				Else
					'次行が全体計ならpre1BumonCodeを変更しない
					pre1BumonCode = ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai(i + 1).BumonCode
				End If
			End If
		Next

		'呼び出し元のパラメータに設定
		pjOutputResultData.PjOutputDs = ProjectZandakaMeisaiData

		'出力データありなら設定
		If ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai.Count <> 0 Then
			' With no detail rows the flag is not set here.
			pjOutputResultData.OutputDataFlg = True
		End If

		'リソース解放
		ProjectDataSet.Dispose()
		chohyoOrderExData.Dispose()
		ProjectZandakaData.Dispose()
		tsukisuData.Dispose()
		ProjectZandakaMeisaiData.Dispose()

		Return pjOutputResultData

	End Function

#End Region

#Region " Private Methods "

	''' <summary>
	''' 対象帳票の帳票定義をデータセットに取得します
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	Private Function GetChohyoOrderExData( _
		ByVal userContext As UserContextData _
		) As VZaiChohyoOrderExData

		Dim logic As New ZaiFwGokeiKamokuLogic

		' Stays -1 when no total account is found, so the filter below then drops only rows whose
		' InyoKamokuNaibuID is -1.
		Dim ShushiGokeiNaibuID As Integer = -1	'初期化している

		' Looks up the total account registered under the element identifier "PjSonekiJyogaiGyo";
		' only the GokeiNaibuID of its first row is used.
		Dim PjShushiGokeiNaibuID As ZaiGokeiKamokuData = logic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "PjSonekiJyogaiGyo")
		If PjShushiGokeiNaibuID IsNot Nothing Then
			ShushiGokeiNaibuID = PjShushiGokeiNaibuID.M_ZaiGokeiKamoku(0).GokeiNaibuID
		End If

		Dim chohyoOrderExData As VZaiChohyoOrderExData = _
			CType((New VZaiChohyoOrderExDac).SelectInfo( _
				userContext.JimushoID, _
				userContext.Komonsaki.NaibuID, _
				1, _
				Nothing, _
				Nothing, _
				0 _
			), VZaiChohyoOrderExData)

		'出力している科目
		Dim StrSeletの値 As String = "HyoKbn not in (3,4) and " & _
			"((GyoKbn = '0' and KamokuShiyoKbn = '1' and KamokuProjectShiyoKbn = 1) or " & _
			"(GyoKbn = '2' and GokeiShiyoKbn = '1' and GokeiProjectShiyoKbn = 1)) and InyoKamokuNaibuID <> {0} "

		'当期純損益の判断
		Dim chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
			CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format(StrSeletの値, ShushiGokeiNaibuID), _
			SortOrder), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

		' The filter keeps account lines (GyoKbn '0') and total lines (GyoKbn '2') that are
		' enabled for projects, outside table divisions 3 and 4, and not referencing the account
		' found above. The matches are copied in SortOrder into a new dataset, so callers see only
		' this filtered, ordered set, and the division loop later finds nothing for 3 and 4.
		Dim V_ZaiChohyoOrderEx As New VZaiChohyoOrderExData

		For i As Integer = 0 To chohyoOrderExRow.Length - 1
			'取得データを行単位でデータセットへインポート
			V_ZaiChohyoOrderEx.V_ZaiChohyoOrderEx.ImportRow(chohyoOrderExRow(i))
		Next

		Return V_ZaiChohyoOrderEx

	End Function

	''' <summary>
	''' プロジェクト月別残高データのデータより、ヘッダ部作成する
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <param name="kingakuTanni">金額単位</param>
	''' <param name="tsukiSuData">対象月数データ</param>
	''' <returns>ヘッダーデータ</returns>
	''' <remarks></remarks>
	Private Function MekeProjectZandakaTangetsuHeader( _
	ByVal userContext As UserContextData, _
	ByVal tsukisu As Integer, _
	ByVal kingakuTanni As Integer, _
	ByVal tsukiSuData As CZaiTsukisuData.C_ZaiTsukisuRow _
	) As CZaiProjectZandakaTangetsuHeaderData

		Dim HeaderDs As New CZaiProjectZandakaTangetsuHeaderData
		Dim dataHeader As CZaiProjectZandakaTangetsuHeaderData.C_ZaiProjectZandakaTangetsuHeaderRow

		'帳票名の取得
		Dim chohyoNameDac As New ZaiProjectChohyoNameDac
		Dim chohyoNameLogic As ZaiProjectChohyoNameData = CType(chohyoNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiProjectChohyoNameData)

		dataHeader = HeaderDs.C_ZaiProjectZandakaTangetsuHeader.NewC_ZaiProjectZandakaTangetsuHeaderRow

		' Only the first report-name row is used, so at least one row is expected.
		dataHeader.ChohyoName = chohyoNameLogic.M_ZaiProjectChohyoName(0).ChohyoNameZandakaTangetsu
		dataHeader.KomonsakiCode = userContext.Komonsaki.KomonsakiID
		dataHeader.KomonsakiName = userContext.Komonsaki.Name

		Dim dUtil As New DateUtil
		' Era, year and month all come from the period end date of the month row passed in.
		Dim wareki As JapaneseEra = dUtil.ToJapaneseEra(tsukiSuData.KikanTo)

		' Month 0 is labelled as the opening figures and month 13 as the closing month; other
		' months show the month, e.g. era year 1, month 4 gives "元年 4月分", because the month is
		' padded to width two.
		Select Case tsukisu
			Case 0
				dataHeader.Kessan = String.Format("{0} {1}年 期首分", wareki.Era, ChangeGannen(wareki.Year))
			Case 13
				dataHeader.Kessan = String.Format("{0} {1}年{2,2}月 決算月", wareki.Era, ChangeGannen(wareki.Year), wareki.Month)
			Case Else
				dataHeader.Kessan = String.Format("{0} {1}年{2,2}月分", wareki.Era, ChangeGannen(wareki.Year), wareki.Month)
		End Select

		' Only unit 0 (yen) and unit 1 (thousand yen) set a label; any other value leaves Tanni
		' unset, and unit 1 also triggers division by 1000 in the detail rows.
		If kingakuTanni = 0 Then
			dataHeader.Tanni = "円"
		ElseIf kingakuTanni = 1 Then
			dataHeader.Tanni = "千円"
		End If

		dataHeader.Tsukisu = tsukisu

		HeaderDs.C_ZaiProjectZandakaTangetsuHeader.AddC_ZaiProjectZandakaTangetsuHeaderRow(dataHeader)

		'リソース解放
		chohyoNameLogic.Dispose()

		Return HeaderDs

	End Function

	''' <summary>
	''' プロジェクト月別残高データのデータより、出力データを作成する
	''' </summary>
	''' <param name="userContext">ユーザー情報</param>
	''' <param name="tsukisu">月数</param>
	''' <param name="kingakuTanni">金額単位</param>
	''' <param name="ProjectZandakaData">残高データ</param>
	''' <param name="ProjectDataRow">プロジェクトデータ行</param>
	''' <param name="outputStyleRow">出力スタイルデータ</param>
	''' <param name="ProjectZandakaMeisaiData">出力データ(作成後の状態)</param>
	''' <returns>出力データ</returns>
	''' <remarks></remarks>
	Private Function MakeProjectZandakaTangetsuMeisai( _
	ByVal userContext As UserContextData, _
	ByVal tsukisu As Integer, _
	ByVal kingakuTanni As Integer, _
	ByVal bumonNaibuID As Integer, _
	ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
	ByVal ProjectZandakaData As CZaiProjectGokeiZandakaData, _
	ByVal ProjectDataRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow, _
	ByVal outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow, _
	ByVal ProjectZandakaMeisaiData As CZaiProjectZandakaTangetsuMeisaiData) _
	As CZaiProjectZandakaTangetsuMeisaiData

		' Used twice: first as "balance rows were found", then, once the movements are set, as
		' "clamp negative debit and credit amounts to 0".
		Dim dataExists As Boolean

		Dim kamokuKbn As Integer

		Dim projectZandakaDataRow() As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow

		Dim whereBuf As StringBuilder

		'未成工事支出金
		ProjectZandakaData = MiseiKojiShisyutsukinCalc(userContext, _
			 ProjectZandakaData, bumonNaibuID, tsukisu, ProjectDataRow)

		' ProjectZandakaData now holds the balances after the work-in-progress adjustment, and
		' every lookup below uses that data.
		Dim kamokuRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
		Dim linkageChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

		' Table divisions 1 to 5 are walked in order, so the detail rows come out grouped by
		' division and then in SortOrder.
		Dim HyouKbn As Integer = 1
		Dim StrWhere As String

		Do
			'チェック用文字列
			StrWhere = "(HyoKbn = " & HyouKbn & ")"

			kamokuRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(StrWhere, SortOrder), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

			'指定データの行数分を処理
			For lngCount As Integer = 0 To kamokuRow.Length - 1
				' All definition rows of this division with the current GyoRenban; a line built
				' from several accounts yields several rows here.
				linkageChohyoOrderExRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("{0} AND GyoRenban = {1}", StrWhere, kamokuRow(lngCount).GyoRenban), SortOrder), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

				'対象データフラグ初期化
				dataExists = False

				'連動項目がある場合は合計をする
				If linkageChohyoOrderExRow.Length = 1 Then
					' The definitions were filtered to GyoKbn '0' or '2', so kamokuKbn is
					' always set here.
					If linkageChohyoOrderExRow(0).GyoKbn.Equals("0") Then
						kamokuKbn = 0
					ElseIf linkageChohyoOrderExRow(0).GyoKbn.Equals("2") Then
						kamokuKbn = 1
					End If

					' With one definition, the balance is looked up by its referenced ID within
					' this project's department, using KamokuKbn 0 for account lines and 1 for
					' total lines.
					projectZandakaDataRow = CType(ProjectZandakaData.C_ZaiProjectGokeiZandaka.Select _
						(String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = '{2}'", _
						 linkageChohyoOrderExRow(0).InyoKamokuNaibuID, bumonNaibuID, kamokuKbn)), CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow())

					If projectZandakaDataRow.Length <> 0 Then
						'データが存在する場合、データ作成を行う
						dataExists = True
					End If

				ElseIf 1 < linkageChohyoOrderExRow.Length Then

					' With several definitions on one line, the filter becomes, for example,
					' "GokeiNaibuID IN (101 , 102)  AND BumonNaibuID = 7 AND KamokuKbn = 0", so
					' only account balances are gathered for that line.
					whereBuf = New StringBuilder
					whereBuf.Append("GokeiNaibuID IN (")

					For lngAmikakeCnt As Integer = 0 To linkageChohyoOrderExRow.Length - 1
						whereBuf.Append(linkageChohyoOrderExRow(lngAmikakeCnt).InyoKamokuNaibuID.ToString)

						If lngAmikakeCnt = linkageChohyoOrderExRow.Length - 1 Then
							whereBuf.Append(") ")
						Else
							whereBuf.Append(" , ")
						End If
					Next

					whereBuf.AppendFormat(" AND BumonNaibuID = {0} AND KamokuKbn = 0", bumonNaibuID)

					'WHERE句をすべて作成してから、ProjectZandakaDataを抽出
					projectZandakaDataRow = CType(ProjectZandakaData.C_ZaiProjectGokeiZandaka.Select(whereBuf.ToString), CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow())

					' Linked rows are adjacent under SortOrder, so advancing lngCount by Length -
					' 1 below makes the For step land on the first row after them; with three rows
					' on one line, two are skipped.
					If projectZandakaDataRow.Length <> 0 Then
						'データが存在する場合、データ作成を行う
						dataExists = True
					End If

					'すでに計算したデータをスキップする
					lngCount += linkageChohyoOrderExRow.Length - 1

				Else
					'データが存在しない場合、データ作成を行わない

					dataExists = False

				End If

				'対象データがある場合
				If dataExists Then

					'月別項目選択に合わせた項目をスルー
					projectZandakaDataRow = MakeGokeiZandakaData(tsukisu, linkageChohyoOrderExRow, projectZandakaDataRow)

					'対象データがある場合
					If projectZandakaDataRow.Length <> 0 Then

						' Built only after MakeGokeiZandakaData returned its single summed row;
						' position comes from the first definition, department from the project.
						Dim meisaiRow As CZaiProjectZandakaTangetsuMeisaiData.C_ZaiProjectZandakaTangetsuMeisaiRow = _
							ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai.NewC_ZaiProjectZandakaTangetsuMeisaiRow

						meisaiRow.HyoKbn = linkageChohyoOrderExRow(0).HyoKbn
						meisaiRow.GyoRenban = linkageChohyoOrderExRow(0).GyoRenban
						meisaiRow.GyoKbn = linkageChohyoOrderExRow(0).GyoKbn
						meisaiRow.BumonCode = ProjectDataRow.BumonCode
						meisaiRow.BumonName = ProjectDataRow.BumonName

						'名称表示区分
						If linkageChohyoOrderExRow(0).NameKakkoKbn.Equals("0") Then
							' NameKakkoKbn 0 to 3 choose no bracket or one of three bracket pairs;
							' any other value leaves both bracket fields unset.
							meisaiRow.MeishoKakkoHidari = String.Empty
							meisaiRow.MeishoKakkoMigi = String.Empty
						ElseIf linkageChohyoOrderExRow(0).NameKakkoKbn.Equals("1") Then
							meisaiRow.MeishoKakkoHidari = "【"
							meisaiRow.MeishoKakkoMigi = "】"
						ElseIf linkageChohyoOrderExRow(0).NameKakkoKbn.Equals("2") Then
							meisaiRow.MeishoKakkoHidari = "〔"
							meisaiRow.MeishoKakkoMigi = "〕"
						ElseIf linkageChohyoOrderExRow(0).NameKakkoKbn.Equals("3") Then
							meisaiRow.MeishoKakkoHidari = "（"
							meisaiRow.MeishoKakkoMigi = "）"
						End If

						'行区分(0:大分類 1:科目 2:集計)
						'0:科目区分
						If linkageChohyoOrderExRow(0).GyoKbn.Equals("0") Then
							'異なるプロジェクト・連動項目の場合（プロジェクトの数が２以上の最初のプロジェクトに全体計が出力される）
							If 1 < totalCount AndAlso linkageChohyoOrderExRow(0).CodeOutputKbn.Equals("0") Then
								' "****" appears only when more than one linked account had
								' non-zero figures and CodeOutputKbn is "0"; otherwise the code
								' shown belongs to the definition chosen by MakeGokeiZandakaData.
								meisaiRow.KamokuCode = "****"
							Else
								'科目
								meisaiRow.KamokuCode = checkchohyoOrderExRow.KamokuCode.ToString
							End If
							'それ以外
						Else
							' Total lines show no account code.
							meisaiRow.KamokuCode = String.Empty
						End If

						'前月残高
						If tsukisu = 0 Then
							' Month 0 has no previous month, so the previous balance stays null.
							meisaiRow.SetZengetsuZandakaNull()
						ElseIf tsukisu = 1 Then
							' In month 1 the opening balance serves as the previous month's
							' balance.
							meisaiRow.ZengetsuZandaka = projectZandakaDataRow(0).KishuZandaka
						Else
							'NDec関数は、引数にNULLがある場合0が返される
							meisaiRow.ZengetsuZandaka = NullReplace.NDec(projectZandakaDataRow(0)("Zandaka" & zenTsukisu))
						End If

						'発生金額の設定
						dataExists = False
						' Month 0 shows no movement. Kbn "2" stores credit minus debit in the
						' debit column and debit minus credit in the credit column; after the
						' clamp, debit 300 and credit 100 give 0 and 200.
						If tsukisu = 0 Then
							meisaiRow.KarikataHasseiGaku = 0
							meisaiRow.KashikataHasseiGaku = 0
						ElseIf linkageChohyoOrderExRow(0).HasseiHyogenKbn.Equals("2") Then
							'発生金額表現区分が2の場合は貸借の差額を出力する
							meisaiRow.KarikataHasseiGaku = NullReplace.NDec( _
								projectZandakaDataRow(0)("KashikataHasseiGaku" & tsukisu) _
								) - NullReplace.NDec( _
								projectZandakaDataRow(0)("KarikataHasseiGaku" & tsukisu))

							meisaiRow.KashikataHasseiGaku = NullReplace.NDec( _
								projectZandakaDataRow(0)("KarikataHasseiGaku" & tsukisu) _
								) - NullReplace.NDec( _
								projectZandakaDataRow(0)("KashikataHasseiGaku" & tsukisu))

							'装飾のマイナス処理を行うフラグ
							dataExists = True

						ElseIf (linkageChohyoOrderExRow(0).HasseiHyogenKbn.Equals("0") AndAlso _
							outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("1")) _
							OrElse _
							linkageChohyoOrderExRow(0).HasseiHyogenKbn.Equals("1") Then

							'発生金額表現区分が0かつ借方貸方の表示区分が1の場合、または発生金額表現区分が1の場合
							'貸借の発生額をそのまま出力する

							meisaiRow.KarikataHasseiGaku = NullReplace.NDec( _
								projectZandakaDataRow(0)("KarikataHasseiGaku" & tsukisu) _
								)

							meisaiRow.KashikataHasseiGaku = NullReplace.NDec( _
								projectZandakaDataRow(0)("KashikataHasseiGaku" & tsukisu) _
								)

						ElseIf (linkageChohyoOrderExRow(0).HasseiHyogenKbn.Equals("0") AndAlso _
							outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("0")) OrElse _
							linkageChohyoOrderExRow(0).HasseiHyogenKbn.Equals("3") Then

							'発生金額表現区分が0かつ借方貸方の表示区分が0の場合、または発生金額表現区分が3の場合
							'貸借の差額を出力する

							meisaiRow.KarikataHasseiGaku = NullReplace.NDec( _
								projectZandakaDataRow(0)("KarikataHasseiGaku" & tsukisu) _
								) - NullReplace.NDec( _
								projectZandakaDataRow(0)("KashikataHasseiGaku" & tsukisu))

							' Kbn "3", or "0" with style "0", nets the other way, so debit 300 and
							' credit 100 give 200 and 0 after the clamp; a HasseiHyogenKbn value
							' not covered here leaves both amounts unset.
							meisaiRow.KashikataHasseiGaku = NullReplace.NDec( _
								projectZandakaDataRow(0)("KashikataHasseiGaku" & tsukisu) _
								) - NullReplace.NDec( _
								projectZandakaDataRow(0)("KarikataHasseiGaku" & tsukisu))

							'装飾のマイナス処理を行うフラグ
							dataExists = True

						End If

						If dataExists Then

							' Only the netted branches set the flag, so the smaller side becomes 0
							' there, while raw amounts from the other branch are kept even when
							' negative.
							If meisaiRow.KarikataHasseiGaku < 0 Then
								meisaiRow.KarikataHasseiGaku = 0
							End If

							If meisaiRow.KashikataHasseiGaku < 0 Then
								meisaiRow.KashikataHasseiGaku = 0
							End If

						End If

						'当月残高
						If tsukisu = 0 Then
							' In month 0 the opening balance is shown as the current balance.
							meisaiRow.TogetsuZandaka = projectZandakaDataRow(0).KishuZandaka
						Else
							meisaiRow.TogetsuZandaka = NullReplace.NDec(projectZandakaDataRow(0)("Zandaka" & tsukisu))
						End If

						'負数フラグ
						If linkageChohyoOrderExRow(0).SeifuKbn.Equals("M") Then
							'繰越残高の符号反転
							If tsukisu <> 0 Then
								' The previous balance is null in month 0, so it is negated only
								' for other months.
								meisaiRow.ZengetsuZandaka = meisaiRow.ZengetsuZandaka * -1
							End If

							'当月残高
							meisaiRow.TogetsuZandaka = meisaiRow.TogetsuZandaka * -1
						End If

						'加仮区分
						meisaiRow.KasenKbn = CInt(linkageChohyoOrderExRow(0).KasenKbn)
						' AmikakeKbn keeps this value; CreateReportData's later pass changes only
						' KasenKbn.
						meisaiRow.AmikakeKbn = meisaiRow.KasenKbn

						'項目名
						'名称区分
						If linkageChohyoOrderExRow(0).NameKbn.Equals("0") Then
							'科目の場合
							If linkageChohyoOrderExRow(0).GyoKbn.Equals("0") Then
								' Names come from checkchohyoOrderExRow; for multi-account lines
								' that is the definition with the smallest account code among the
								' accounts that had data.
								meisaiRow.KamokuName = Strings.RemoveSpace(checkchohyoOrderExRow.KamokuHyojiName)
							Else
								'集計の場合
								meisaiRow.KamokuName = Strings.RemoveSpace(checkchohyoOrderExRow.GokeiHyojiName)
							End If
						ElseIf linkageChohyoOrderExRow(0).NameKbn.Equals("1") Then
							'指定項目の場合(実行科目は選択できない)
							'貸借残高が「0」以上なら
							If 0 <= meisaiRow.TogetsuZandaka Then
								' The variant is picked after the sign flip above, so a negated
								' balance of -50 takes ShiteiHyojiNameM; a NameKbn other than 0 or
								' 1 leaves no name.
								meisaiRow.KamokuName = Strings.RemoveSpace(checkchohyoOrderExRow.ShiteiHyojiNameP)
							Else
								meisaiRow.KamokuName = Strings.RemoveSpace(checkchohyoOrderExRow.ShiteiHyojiNameM)
							End If
						End If

						'全ての値がゼロの場合では出力しない
						If meisaiRow.ZengetsuZandaka = 0 AndAlso _
						meisaiRow.TogetsuZandaka = 0 AndAlso _
						meisaiRow.KarikataHasseiGaku = 0 AndAlso _
						meisaiRow.KashikataHasseiGaku = 0 Then
							' The zero test runs on yen amounts before any scaling, so a line of
							' 400 yen is still output even though it may show 0 in thousands;
							' Continue For moves to the next definition row without adding this
							' one.
							Continue For
						End If

						'単位が千円ならば千円単位にする
						If kingakuTanni = 1 Then
							'繰越残高 千円単位
							If tsukisu <> 0 Then
								' Each amount is divided by 1000 and passed to Math.RoundDown with
								' 0 digits; the previous balance is skipped in month 0 because it
								' is null there.
								meisaiRow.ZengetsuZandaka = Math.RoundDown(meisaiRow.ZengetsuZandaka / 1000, 0)
							End If

							'発生金額 千円単位
							meisaiRow.KarikataHasseiGaku = Math.RoundDown(meisaiRow.KarikataHasseiGaku / 1000, 0)

							'発生金額 千円単位
							meisaiRow.KashikataHasseiGaku = Math.RoundDown(meisaiRow.KashikataHasseiGaku / 1000, 0)

							'当月残高 千円単位
							meisaiRow.TogetsuZandaka = Math.RoundDown(meisaiRow.TogetsuZandaka / 1000, 0)

						End If

						'出力データを設定
						ProjectZandakaMeisaiData.C_ZaiProjectZandakaTangetsuMeisai.AddC_ZaiProjectZandakaTangetsuMeisaiRow(meisaiRow)

					End If

				End If

			Next 'データセットの明細分ループ

			'区分をインクリメント
			HyouKbn += 1

		Loop While HyouKbn <= 5

		' Returns the same dataset that was passed in, with this project's rows appended.
		Return ProjectZandakaMeisaiData

	End Function

	''' <summary>
	''' プロジェクト毎月別残高集計データから集計用の科目コードのデータを作成する
	''' </summary>
	Private Function MakeGokeiZandakaData _
		(ByVal tsukisu As Integer, _
		ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
		ByVal projectZandakaDataRow() As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow) _
		As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow()

		' Local table that holds at most one summed row; its rows are returned as an array.
		Dim projectZandakaData As New CZaiProjectGokeiZandakaData

		Dim dataExists As Boolean = True
		Dim alreadyExists As Boolean = False

		Dim zandakaRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow
		Dim StrSub As String = String.Empty

		totalCount = 0

		'対象データがある場合
		If projectZandakaDataRow.Length = 1 Then

			Dim returnZandakaRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = projectZandakaData.C_ZaiProjectGokeiZandaka.NewC_ZaiProjectGokeiZandakaRow

			If tsukisu = 0 Then
				' Month 0 tests only the opening balance, month 1 tests that month's movements and
				' balance, and later months also test the previous month's balance.
				If NullReplace.NDec(projectZandakaDataRow(0).KishuZandaka) = 0 Then
					dataExists = False
				End If
			ElseIf tsukisu = 1 Then
				If NullReplace.NDec(projectZandakaDataRow(0)("KarikataHasseiGaku" & tsukisu)) = 0 AndAlso _
				NullReplace.NDec(projectZandakaDataRow(0)("KashikataHasseiGaku" & tsukisu)) = 0 AndAlso _
				NullReplace.NDec(projectZandakaDataRow(0)("Zandaka" & tsukisu)) = 0 Then
					dataExists = False
				End If
			Else

				If NullReplace.NDec(projectZandakaDataRow(0)("Zandaka" & zenTsukisu)) = 0 AndAlso _
				NullReplace.NDec(projectZandakaDataRow(0)("KarikataHasseiGaku" & tsukisu)) = 0 AndAlso _
				NullReplace.NDec(projectZandakaDataRow(0)("KashikataHasseiGaku" & tsukisu)) = 0 AndAlso _
				NullReplace.NDec(projectZandakaDataRow(0)("Zandaka" & tsukisu)) = 0 Then
					dataExists = False
				End If
			End If

			'月別項目選択に合わせた項目ならスルー
			If dataExists Then

				' Only the columns for the chosen month are copied, then added into a fresh row,
				' so a single account keeps its figures except for the sign reversal applied by
				' JoinBumonGokeiZandakaData.
				zandakaRow = projectZandakaData.C_ZaiProjectGokeiZandaka.NewC_ZaiProjectGokeiZandakaRow()

				'科目内部ID毎にデータを集計する
				zandakaRow = CreateBumonGokeiZandakaData(zandakaRow, projectZandakaDataRow(0), tsukisu)
				'部門ID結合を行う
				returnZandakaRow = JoinBumonGokeiZandakaData(returnZandakaRow, zandakaRow, chohyoOrderExRow, tsukisu)

				returnZandakaRow.NBumonCode = projectZandakaDataRow(0).NBumonCode
				returnZandakaRow.NBumonName = projectZandakaDataRow(0).NBumonName
				returnZandakaRow.NGokeiNaibuID = projectZandakaDataRow(0).NGokeiNaibuID

				projectZandakaData.C_ZaiProjectGokeiZandaka.AddC_ZaiProjectGokeiZandakaRow(returnZandakaRow)
				alreadyExists = True

				' With one balance row, the first definition supplies the code and names.
				checkchohyoOrderExRow = chohyoOrderExRow(0)

			End If


		ElseIf 1 < projectZandakaDataRow.Length Then

			Dim returnZandakaRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = projectZandakaData.C_ZaiProjectGokeiZandaka.NewC_ZaiProjectGokeiZandakaRow

			' Every non-zero balance row is added into returnZandakaRow, so the line shows the
			' sum; rows that are all zero for the month are neither added nor counted.
			For lngCount As Integer = 0 To projectZandakaDataRow.Length - 1
				dataExists = True
				If tsukisu = 0 Then
					If NullReplace.NDec(projectZandakaDataRow(lngCount).KishuZandaka) = 0 Then
						dataExists = False
					End If
				ElseIf tsukisu = 1 Then
					If NullReplace.NDec(projectZandakaDataRow(lngCount)("KarikataHasseiGaku" & tsukisu)) = 0 AndAlso _
					NullReplace.NDec(projectZandakaDataRow(lngCount)("KashikataHasseiGaku" & tsukisu)) = 0 AndAlso _
					NullReplace.NDec(projectZandakaDataRow(lngCount)("Zandaka" & tsukisu)) = 0 Then
						dataExists = False
					End If
				Else

					If NullReplace.NDec(projectZandakaDataRow(lngCount)("Zandaka" & zenTsukisu)) = 0 AndAlso _
					NullReplace.NDec(projectZandakaDataRow(lngCount)("KarikataHasseiGaku" & tsukisu)) = 0 AndAlso _
					NullReplace.NDec(projectZandakaDataRow(lngCount)("KashikataHasseiGaku" & tsukisu)) = 0 AndAlso _
					NullReplace.NDec(projectZandakaDataRow(lngCount)("Zandaka" & tsukisu)) = 0 Then
						dataExists = False
					End If
				End If

				'月別項目選択に合わせた項目ならスルー
				If dataExists Then

					zandakaRow = projectZandakaData.C_ZaiProjectGokeiZandaka.NewC_ZaiProjectGokeiZandakaRow()

					'科目内部ID毎にデータを集計する
					zandakaRow = CreateBumonGokeiZandakaData(zandakaRow, projectZandakaDataRow(lngCount), tsukisu)
					'部門ID結合を行う
					returnZandakaRow = JoinBumonGokeiZandakaData(returnZandakaRow, zandakaRow, chohyoOrderExRow, tsukisu)
					alreadyExists = True

					' Among the definitions that reference this balance row, the one with the
					' smallest KamokuCodeChar so far wins and also sets the department and ID
					' fields of the summed row; codes "5120" then "5110" leave the "5110"
					' definition.
					For lngCount2 As Integer = 0 To chohyoOrderExRow.Length - 1
						If chohyoOrderExRow(lngCount2).InyoKamokuNaibuID = projectZandakaDataRow(lngCount).GokeiNaibuID Then
							If String.Empty.Equals(StrSub) OrElse chohyoOrderExRow(lngCount2).KamokuCodeChar < StrSub Then
								StrSub = chohyoOrderExRow(lngCount2).KamokuCodeChar
								checkchohyoOrderExRow = chohyoOrderExRow(lngCount2)

								returnZandakaRow.NBumonCode = projectZandakaDataRow(lngCount).NBumonCode
								returnZandakaRow.NBumonName = projectZandakaDataRow(lngCount).NBumonName
								returnZandakaRow.NGokeiNaibuID = projectZandakaDataRow(lngCount).NGokeiNaibuID
							End If
						End If
					Next

					totalCount += 1

				End If
			Next

			' Nothing is added when every row was zero, so the caller receives an empty array and
			' skips the line.
			If alreadyExists Then
				projectZandakaData.C_ZaiProjectGokeiZandaka.AddC_ZaiProjectGokeiZandakaRow(returnZandakaRow)
			End If

		End If

		Dim returnProjectZandakaDataRow() As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow

		' Select with no filter returns every row of the local table, which here means zero or
		' one.
		returnProjectZandakaDataRow = CType(projectZandakaData.C_ZaiProjectGokeiZandaka.Select, CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow())

		Return returnProjectZandakaDataRow

	End Function

	''' <summary>
	''' 集計データ作成
	''' </summary>
	Private Function CreateBumonGokeiZandakaData _
		(ByVal targetRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow, _
		ByVal sourceRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow, _
		ByVal tsukisu As Integer) _
		As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow

		' Only the N fields and the columns needed for the chosen month are copied; all other
		' columns stay unset.
		targetRow.NBumonCode = sourceRow.NBumonCode
		targetRow.NBumonName = sourceRow.NBumonName
		targetRow.NGokeiNaibuID = sourceRow.NGokeiNaibuID

		If tsukisu = 0 Then
			targetRow.KishuZandaka = sourceRow.KishuZandaka
		ElseIf tsukisu = 1 Then
			targetRow.KishuZandaka = sourceRow.KishuZandaka
			targetRow.KarikataHasseiGaku1 = sourceRow.KarikataHasseiGaku1
			targetRow.KashikataHasseiGaku1 = sourceRow.KashikataHasseiGaku1
			targetRow.Zandaka1 = sourceRow.Zandaka1
		Else
			' For months after 1, the previous month's balance is copied together with this
			' month's movements and balance.
			targetRow("Zandaka" & zenTsukisu.ToString) = sourceRow("Zandaka" & zenTsukisu.ToString)
			targetRow("KarikataHasseiGaku" & tsukisu.ToString) = sourceRow("KarikataHasseiGaku" & tsukisu.ToString)
			targetRow("KashikataHasseiGaku" & tsukisu.ToString) = sourceRow("KashikataHasseiGaku" & tsukisu.ToString)
			targetRow("Zandaka" & tsukisu.ToString) = sourceRow("Zandaka" & tsukisu.ToString)
		End If

		Return targetRow

	End Function

	''' <summary>
	''' 集計データ結合
	''' </summary>
	Private Function JoinBumonGokeiZandakaData _
		(ByVal targetRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow, _
		ByVal sourceRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow, _
		ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
		ByVal tsukisu As Integer) _
		As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow

		' Balances, but not movements, are multiplied by -1 when any definition referencing the
		' source account has KamokuTotalSeifuKbn "M"; adding 500 from such an account to 300
		' already summed gives -200.
		Dim zandakaReverse As Decimal = 1

		'前期繰越利益の反転情報を取得する
		For Each chohyo As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chohyoOrderExRow
			If sourceRow.GokeiNaibuID = chohyo.InyoKamokuNaibuID Then
				If chohyo.KamokuTotalSeifuKbn.Equals("M") Then
					zandakaReverse = -1
				End If
			End If
		Next

		If tsukisu = 0 Then
			targetRow.KishuZandaka += sourceRow.KishuZandaka * zandakaReverse
		ElseIf tsukisu = 1 Then
			targetRow.KishuZandaka += sourceRow.KishuZandaka * zandakaReverse
			targetRow.KarikataHasseiGaku1 += sourceRow.KarikataHasseiGaku1
			targetRow.KashikataHasseiGaku1 += sourceRow.KashikataHasseiGaku1
			targetRow.Zandaka1 += sourceRow.Zandaka1 * zandakaReverse
		Else
			' The empty columns of the fresh target row go through NDec, so the first addition
			' starts from zero.
			targetRow("Zandaka" & zenTsukisu.ToString) = NullReplace.NDec(targetRow("Zandaka" & zenTsukisu.ToString)) + NullReplace.NDec(sourceRow("Zandaka" & zenTsukisu.ToString)) * zandakaReverse
			targetRow("KarikataHasseiGaku" & tsukisu.ToString) = NullReplace.NDec(targetRow("KarikataHasseiGaku" & tsukisu.ToString)) + NullReplace.NDec(sourceRow("KarikataHasseiGaku" & tsukisu.ToString))
			targetRow("KashikataHasseiGaku" & tsukisu.ToString) = NullReplace.NDec(targetRow("KashikataHasseiGaku" & tsukisu.ToString)) + NullReplace.NDec(sourceRow("KashikataHasseiGaku" & tsukisu.ToString))
			targetRow("Zandaka" & tsukisu.ToString) = NullReplace.NDec(targetRow("Zandaka" & tsukisu.ToString)) + NullReplace.NDec(sourceRow("Zandaka" & tsukisu.ToString)) * zandakaReverse
		End If

		Return targetRow

	End Function

	''' <summary>
	''' 未成工事支出金の計算
	''' </summary>
	''' <param name="usercontext">ユーザー情報</param>
	''' <param name="ProjectZandakaData">プロジェクト月別残高集計データ</param>
	''' <param name="bumonNaibuID">部門内部ID</param>
	''' <param name="tsukisu">月数区分</param>
	''' <returns>プロジェクト月別残高集計データ</returns>
	Private Function MiseiKojiShisyutsukinCalc( _
		ByVal usercontext As UserContextData, _
		ByVal ProjectZandakaData As CZaiProjectGokeiZandakaData, _
		ByVal bumonNaibuID As Integer, _
		ByVal tsukisu As Integer, _
		ByVal ProjectDataRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow) _
	As CZaiProjectGokeiZandakaData

		'未成工事支出金の科目の残高データを作成し、
		'作成されたテーブルを渡す
		For Each rowProjectKamoku As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow In ProjectZandakaData.C_ZaiProjectGokeiZandaka.Rows

			'要素区分:未成工事支出金
			If rowProjectKamoku.YosoKbn.Equals(resultData.MiseiKojiShisyutsukin) Then

				'データが入っている場合、削除する
				If miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows.Count <> 0 Then
					' Removing one row before each add keeps the table at a single row once
					' anything has matched; it ends holding a copy of the last matching row in the
					' whole balance data, not only this project's department.
					miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows.RemoveAt(0)
				End If

				'未成工事支出金の科目を集計したデータより、計算を行う
				Dim rowNewProjectKamoku As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = miseiZanShukei.C_ZaiProjectGokeiZandaka.NewC_ZaiProjectGokeiZandakaRow

				' Index 0 copies the opening balance; indexes 1 to 13 copy each month's balance
				' and movements, with null turned into 0.
				For lngCnt As Integer = 0 To 13
					If lngCnt = 0 Then
						rowNewProjectKamoku.KishuZandaka = rowProjectKamoku.KishuZandaka
					Else
						rowNewProjectKamoku("Zandaka" & lngCnt.ToString) = NullReplace.NDec(rowProjectKamoku("Zandaka" & lngCnt.ToString))
						rowNewProjectKamoku("KarikataHasseiGaku" & lngCnt.ToString) = NullReplace.NDec(rowProjectKamoku("KarikataHasseiGaku" & lngCnt.ToString))
						rowNewProjectKamoku("KashikataHasseiGaku" & lngCnt.ToString) = NullReplace.NDec(rowProjectKamoku("KashikataHasseiGaku" & lngCnt.ToString))
					End If
				Next

				'集計データに追加する
				miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows.Add(rowNewProjectKamoku)

			End If
		Next

		Dim CompleteProjectZandakaData As CZaiProjectGokeiZandakaData
		Dim calcLogic As New ZaiPjZandakaCalcLogic

		Dim pjEndDate As Date
		' Without a completion date, pjEndDate is Nothing, which for a Date means its default
		' value.
		If ProjectDataRow.NKanseiDate Is DBNull.Value Then
			'完成予定日が空の場合はnullセット
			pjEndDate = Nothing
		Else
			pjEndDate = ProjectDataRow.KanseiDate
		End If

		'月数が０以外ならば－１する
		If tsukisu <> 0 Then
			' The shared routine receives the previous month's index, e.g. 5 becomes 4; only the
			' local copy of tsukisu changes.
			tsukisu -= 1
		End If

		' The adjusted dataset is used when this call returns one; when it returns Nothing, the
		' unadjusted balances are kept.
		CompleteProjectZandakaData = calcLogic.MiseiKojiShisyutsukinCalc _
			(usercontext, _
			ProjectZandakaData, _
			bumonNaibuID, _
			-1, _
			pjEndDate, _
			ProjectDataRow.FurikaeKbn, _
			ProjectDataRow.KanseiDateKessanKbn, _
			tsukisu, _
			resultData.RangeSeizogenka, _
			resultData.MiseiKojiShisyutsukin, _
			miseiZanShukei)

		If Not CompleteProjectZandakaData Is Nothing Then
			Return CompleteProjectZandakaData
		Else
			Return ProjectZandakaData
		End If

	End Function

	''' <summary>
	''' Formats the era year for the header: 1 becomes "元", 0 becomes empty, and any other value is
	''' padded to width two, so 7 gives " 7".
	''' </summary>
	Private Function ChangeGannen(ByVal val As Integer) As String

		Select Case val
			Case 1
				Return "元"
			Case 0
				Return String.Empty

			Case Else
				Return String.Format("{0,2}", val)

		End Select

	End Function

#End Region

End Class
