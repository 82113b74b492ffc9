' Builds the data sets behind the subsidiary ledger report: a detail listing, a totals listing, or
' both, chosen by the output division passed to CreateReportData. For each listing it pulls ledger
' rows from ZaiGtMotochoLogic and walks them in order, splitting them into header groups. A new
' header opens at the start and after each row whose Syubetsu is 71, 80 or 81, and every input row
' except Syubetsu 71 becomes a detail row under the current header. When basic info or ledger rows
' are missing, a single placeholder header is returned instead. Both listing builders set the
' shared UnCheckFlg field when a detail row carries AnMatchKbn "*", and CreateReportData reads it
' only after they have run.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 一般仕訳・伝票 補助元帳帳票作成クラス
''' </summary>
''' <remarks>
''' </remarks>
Public Class ZaiGtHojoMotochoOutputCreateLogic
	Inherits BusinessLogicBase

#Region "クラス定数"

	''' <summary>
	''' 元帳処理区分「照会」 ※補助元帳情報を設定する場合は 2:電子帳簿 を設定する
	''' </summary>
	Private Const MotochoSyoriKbn As Integer = 2

	''' <summary>
	''' 出力区分「帳票」
	''' </summary>
	Private Const PrintOutputKbn As Integer = 2

	''' <summary>
	''' ページ行数
	''' </summary>
	Private Const PageGyosu As Integer = 32

	''' <summary> 補助元帳出力区分_明細データ </summary>
	Private Const HojoMotochoOutputKbnForMeisai As Integer = 1

	''' <summary> 補助元帳出力区分_合計データ </summary>
	Private Const HojoMotochoOutputKbnForGoukei As Integer = 2

#End Region

#Region "メンバ変数"

	''' <summary>借貸不一致の有無</summary>
	Private UnCheckFlg As Boolean = False

#End Region

#Region "公開メソッド"

	''' <summary>
	''' 補助元帳帳票作成
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="hojoMotochoOutputKbn">補助元帳出力区分</param>
	''' <param name="motochoData">元帳連絡IF</param>
	''' <returns>補助元帳出力精算用データ</returns>
	''' <remarks>
	''' </remarks>
	Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, ByVal hojoMotochoOutputKbn As Integer, ByVal motochoData As ZaiGtMotochoData) As ZaiGtHojoMotochoOutputResultData

		' Assembles the result in three steps: output style first, then one or both listings, then
		' the AN flag and the basic-info flags. The listings must be built before UnCheckFlg is
		' read.
		Dim resultData As New ZaiGtHojoMotochoOutputResultData

		'出力方式
		Dim outputStyleDs As New ZaiOutputStyleDac
		' The query is keyed by office ID and client internal ID. Row 0 of M_ZaiOutputStyle is
		' read two lines below without a count check, so the output style master must hold at
		' least one row for this client.
		resultData.OutputStyleDs = outputStyleDs.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

		'財務_基本情報
		Dim zaiDs As ZaiBasicInfoData = Me.GetZaiData(userContext)

		'上期・下期を作成する場合
		Dim motoPaperKbn As String = resultData.OutputStyleDs.M_ZaiOutputStyle(0).MotoPaperKbn

		' Division 0 builds both listings, passing the fixed constants 1 and 2 rather than the
		' caller's value. Divisions 1 and 2 build one listing each. Any other value builds
		' neither, and OutputDataFlg keeps its default.
		If hojoMotochoOutputKbn = 0 Then 'とりあえずIF仕様が定義されていないので外部ＩＦの内容を反映
			'明細一覧表データ
			resultData.HojoMotochoMeisaiResultDs = Me.GetHojoMotochoMeisaiResultData(userContext, HojoMotochoOutputKbnForMeisai, motochoData)

			'合計一覧データ（上期・下期）
			resultData.HojoMotochoGokeiResultDs = Me.GetHojoMotochoGokeiResultData(userContext, HojoMotochoOutputKbnForGoukei, motoPaperKbn, motochoData)

			' The overall flag is False only when both listings are empty. If just one is empty,
			' the overall flag is True and only that listing's own flag is cleared. An empty
			' placeholder from MakeEmptyResultData has zero detail rows, so it counts as empty
			' here.
			If resultData.HojoMotochoMeisaiResultDs.HojoMotochoMeisaiDs.C_ZaiMotochoMeisai.Count = 0 AndAlso _
			  resultData.HojoMotochoGokeiResultDs.HojoMotochoMeisaiDs.C_ZaiHojoMotochoGokeiMeisai.Count = 0 Then
				'明細一覧表、合計一覧表にデータがない場合

				resultData.OutputDataFlg = False
			Else
				'データがある場合
				resultData.OutputDataFlg = True

				'明細一覧表にデータがない場合
				If resultData.HojoMotochoMeisaiResultDs.HojoMotochoMeisaiDs.C_ZaiMotochoMeisai.Count = 0 Then
					' This overrides the True that GetHojoMotochoMeisaiResultData always sets on
					' creation. The per-listing flag is corrected only in this combined branch.
					resultData.HojoMotochoMeisaiResultDs.OutputDataFlg = False
				End If

				'合計一覧表にデータがない場合
				If resultData.HojoMotochoGokeiResultDs.HojoMotochoMeisaiDs.C_ZaiHojoMotochoGokeiMeisai.Count = 0 Then
					' The same correction is applied to the totals listing, whose builder also
					' starts with OutputDataFlg set to True.
					resultData.HojoMotochoGokeiResultDs.OutputDataFlg = False
				End If

			End If

		ElseIf hojoMotochoOutputKbn = HojoMotochoOutputKbnForMeisai Then
			'明細一覧表を作成する場合
			resultData.HojoMotochoMeisaiResultDs = Me.GetHojoMotochoMeisaiResultData(userContext, hojoMotochoOutputKbn, motochoData)

			' Only the detail table's row count decides the flag. A placeholder header alone still
			' yields False.
			If resultData.HojoMotochoMeisaiResultDs.HojoMotochoMeisaiDs.C_ZaiMotochoMeisai.Count = 0 Then
				'データがない場合
				resultData.OutputDataFlg = False
			Else
				'データがある場合
				resultData.OutputDataFlg = True
			End If

		ElseIf hojoMotochoOutputKbn = HojoMotochoOutputKbnForGoukei Then
			'合計一覧表を作成する場合
			resultData.HojoMotochoGokeiResultDs = Me.GetHojoMotochoGokeiResultData(userContext, hojoMotochoOutputKbn, motoPaperKbn, motochoData)

			' As with the detail branch, the flag depends only on the count of totals detail rows,
			' not on the header rows.
			If resultData.HojoMotochoGokeiResultDs.HojoMotochoMeisaiDs.C_ZaiHojoMotochoGokeiMeisai.Count = 0 Then
				'データがない場合
				resultData.OutputDataFlg = False
			Else
				'データがある場合
				resultData.OutputDataFlg = True
			End If

		End If

		' UnCheckFlg is set only by the two listing builders and nothing in this class resets it
		' to False. On a reused instance, a mismatch seen in an earlier call is still reported
		' here.
		If UnCheckFlg Then
			resultData.AnMatchUmuFlg = True
		Else
			resultData.AnMatchUmuFlg = False
		End If

		'2014/06/11 免税事業者等のお知らせによる「←」文字追加対応 Start -----------

		'財務共通情報を編集
		resultData.BumonKanriShiyoKbn = zaiDs.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
		' zaiDs is used here without the Nothing or empty check that the listing builders apply,
		' so these lines need a basic-info row to exist.
		resultData.ProjectKanriShiyoKbn = zaiDs.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn
		resultData.DenshiChoboShiyoKbn = zaiDs.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn

		'2014/06/11 免税事業者等のお知らせによる「←」文字追加対応 End -------------

		Return resultData

	End Function

	''' <summary>
	''' 補助元帳「明細」帳票作成データ取得
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <returns>補助元帳出力データ</returns>
	''' <remarks>
	''' </remarks>
	Public Function GetHojoMotochoMeisaiResultData(ByVal userContext As Framework.Data.UserContextData, ByVal hojoMotochoOutputKbn As Integer, ByVal zaiGtMotochoData As ZaiGtMotochoData) As ZaiGtHojoMotochoMeisaiResultData

		' A new result object is created for each call. OutputDataFlg starts True and is never
		' changed inside this method, even when the placeholder path is taken.
		Dim hojoMotochoMeisaiResultDs As New ZaiGtHojoMotochoMeisaiResultData
		hojoMotochoMeisaiResultDs.OutputDataFlg = True

		' These two tables collect every header and detail row for the whole run. They are
		' attached to the result only after the loop finishes.
		Dim motochoHeaderDs As New CZaiMotochoHeaderData
		Dim motochoMeisaiDs As New Fw2.Data.CZaiMotochoMeisaiData

		'幸's　財務情報を取得
		Dim komonsakiDs As Fw.Data.CmmKomonsakiInfoData = Me.GetKomonsakiData(userContext)
		' Row 0 is read before the basic-info check below, so a client with no info row fails here
		' rather than reaching the placeholder path.
		Dim komonsakiDsRow As Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiDs.M_CmmKomonsakiInfo(0)

		'財務基本情報
		Dim zaiDs As Fw.Data.ZaiBasicInfoData = Me.GetZaiData(userContext)

		' A missing or empty basic-info set ends the build early. The result then holds a one-row
		' placeholder header and an empty detail table.
		If zaiDs Is Nothing OrElse zaiDs.M_ZaiBasicInfo.Count = 0 Then
			'データがメモリ上に存在しない場合
			Call Me.MakeEmptyResultData(hojoMotochoMeisaiResultDs, userContext)

			Return hojoMotochoMeisaiResultDs
		End If

		' Only the first basic-info row is used. It supplies ShiwakeInputKaishiTsuki below and is
		' passed to every header row.
		Dim zaiDsRow As Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow = zaiDs.M_ZaiBasicInfo(0)

		'元帳情報を取得
		Dim logic As New ZaiGtMotochoLogic

		' The ledger lines are requested with the report output division (2), processing division
		' 2 and 32 lines per page. Rows are consumed in the order they are returned.
		Dim motochoResultDs As CZaiMotochoResultData = _
		   logic.GetMotochoList(userContext, PrintOutputKbn, MotochoSyoriKbn, PageGyosu, zaiGtMotochoData)

		' No ledger rows gives the same placeholder result as missing basic info.
		If motochoResultDs Is Nothing OrElse motochoResultDs.C_ZaiMotochoResult.Count = 0 Then
			'データが存在しない場合
			Call Me.MakeEmptyResultData(hojoMotochoMeisaiResultDs, userContext)
			Return hojoMotochoMeisaiResultDs
		End If

		'月数マスタ
		Dim zaiTsukiCalclogic As New ZaiFwTsukisuCalcLogic
		' Month information is derived from the journal-entry start month. It is then filtered by
		' the requested KiKbn to map month counts to calendar months.
		Dim tsukisu As CZaiTsukisuData = zaiTsukiCalclogic.GetTsukiInfoDBLess(userContext, 1, zaiDsRow.ShiwakeInputKaishiTsuki)

		'月数情報を集計
		Dim shokiTsuki As New Dictionary(Of Integer, Integer)

		' The row variable is declared once and reassigned on every pass of the loop below.
		Dim tsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow

		'月数情報選択クエリ条件
		Dim tsukisuLoc() As DataRow = tsukisu.C_ZaiTsukisu.Select(String.Format("KiKbn={0} AND Tsuki<>0", zaiGtMotochoData.KiKbn), "Tsukisu ASC")

		' Dictionary.Add throws an ArgumentException if two selected rows share the same Tsukisu.
		For tsukisuNum As Integer = 0 To tsukisuLoc.Length - 1
			tsukisuRow = tsukisuLoc(tsukisuNum)

			'追加
			shokiTsuki.Add(tsukisuRow.Tsukisu, tsukisuRow.Tsuki)
		Next tsukisuNum

		'年が切り替わった時に一度作成する
		Dim makeHeaderFlag As Boolean = True

		'補助元帳連番
		Dim hojoMotochoRenban As Integer = 0

		'1ページ行数
		Dim pageGyoRenban As Integer
		' These remember the account and sub-account of the last header. The tax check below
		' reruns only when the pair changes, and a change is only noticed when a header is opened.
		Dim motoKamokuNaibuID As Integer = 0
		' Because the sub-account ID starts at -1, the first header always runs the tax check
		' unless a row's JiHojoNaibuID is itself -1.
		Dim motoHojoNaibuID As Integer = -1
		'明細区分
		Dim motochoMeisaiKbn As Boolean = False
		'AN不一致の有無
		Dim anMatchFlg As Boolean = False

		' The DefaultView exposes all result rows, so the distinct table is built from the full
		' set and not just the current group.
		Dim distinctView As DataView = motochoResultDs.C_ZaiMotochoResult.DefaultView
		' Each distinct account, sub-account and JiKazeiKbn combination appears once. The lookup
		' below can then test any pair for the listed tax codes with a single Select.
		Dim distinctTable As DataTable = distinctView.ToTable("DistinctTable", True, "JiKamokuNaibuID", "JiHojoNaibuID", "JiKazeiKbn") '2019年勘定科目区分に伴い補助元帳仮払税判断用に科目整理区分を取得

		'元帳データループ
		For motochoHeaderCount As Integer = 0 To motochoResultDs.C_ZaiMotochoResult.Rows.Count - 1

			'年が切り替わった時に一度作成する
			If makeHeaderFlag = True Then

				' Each new header increments this counter. The same number is written to TotalPage
				' on the header and on every detail row under it, which links the detail rows to
				' their header. For example, the rows before the first Syubetsu 71/80/81 row all
				' carry 1, and the rows after it carry 2.
				hojoMotochoRenban = hojoMotochoRenban + 1

				'改ページ毎に行連番を１で初期化する
				pageGyoRenban = 1

				'科目・補助が切り替わった場合、対象の消費税区分の有無を判定する
				If motoKamokuNaibuID <> motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount).JiKamokuNaibuID OrElse _
				    motoHojoNaibuID <> motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount).JiHojoNaibuID Then

					' The new pair is stored before the lookup, so later headers for the same pair
					' reuse the previous motochoMeisaiKbn.
					motoKamokuNaibuID = motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount).JiKamokuNaibuID
					motoHojoNaibuID = motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount).JiHojoNaibuID

					' The flag becomes True when any ledger row for this account and sub-account
					' has one of the six listed JiKazeiKbn values. GetHeaderRow passes that flag
					' on to GetOutputKazeiKbnInfo.
					If distinctTable.Select(String.Format("JiKamokuNaibuID={0} and JiHojoNaibuID={1} and JiKazeiKbn in(42,43,52,53,62,63)", _
					    motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount).JiKamokuNaibuID, _
					    motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount).JiHojoNaibuID)).Length <> 0 Then
						' This flag is kept until a different account or sub-account pair opens a
						' header.
						motochoMeisaiKbn = True
					Else
						motochoMeisaiKbn = False
					End If
				End If

				' A new row is taken from the header table so that GetHeaderRow can fill it. It is
				' added to the table only after being filled.
				Dim motochoHeaderRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow = motochoHeaderDs.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow
				motochoHeaderRow = GetHeaderRow(userContext, motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount), _
					  motochoHeaderRow, komonsakiDsRow, zaiDsRow, hojoMotochoRenban, motochoMeisaiKbn, shokiTsuki)

				'ヘッダに行を追加
				motochoHeaderDs.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow(motochoHeaderRow)

				' Later rows in the same group are added without a header until a Syubetsu 71, 80
				' or 81 row sets the flag again.
				makeHeaderFlag = False
			End If

			'種別が残高更新なら年が変わった時にヘッダーを作成するフラグをする
			'種別が輸入仮受消費税の時、ヘッダーの行の作成対象にしない。
			'種別が繰越科目Tの時、ヘッダーの行の作成対象にしない。
			If motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount).Syubetsu = 71 OrElse _
			    motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount).Syubetsu = 80 OrElse _
			    motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount).Syubetsu = 81 Then
				' The flag is set after this row has been handled, so the new header opens on the
				' next row. Rows with Syubetsu 80 or 81 still become detail rows of the current
				' group, while Syubetsu 71 rows do not.
				makeHeaderFlag = True

			End If

			'種別が繰越科目Tの時、明細の行を作成対象にしない。
			If motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount).Syubetsu <> 71 Then
				'明細データを設定
				Dim motochoMeisaiRow As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow = motochoMeisaiDs.C_ZaiMotochoMeisai.NewC_ZaiMotochoMeisaiRow
				' pageGyoRenban advances only when a detail row is actually added. Rows in a group
				' are numbered 1, 2, 3 and so on, skipping Syubetsu 71 rows. The count restarts at
				' 1 on each header, not every 32 lines.
				motochoMeisaiRow = GetMeisaiRow(motochoResultDs.C_ZaiMotochoResult(motochoHeaderCount), motochoMeisaiRow, hojoMotochoRenban, pageGyoRenban)

				'明細データを追加
				motochoMeisaiDs.C_ZaiMotochoMeisai.AddC_ZaiMotochoMeisaiRow(motochoMeisaiRow)

				'AN不一致の有無フラグ
				If motochoMeisaiRow.AnMatchKbn.Equals("*") Then
					' A single "*" in any detail row is enough to mark the whole run as
					' mismatched.
					anMatchFlg = True
				End If

				'1,新たなページ：１
				'2,行が追加されるたび行連番を＋１
				pageGyoRenban = pageGyoRenban + 1
			End If

		Next motochoHeaderCount

		' Both tables are attached only on the normal path. The early-return paths attach the
		' placeholder tables instead.
		hojoMotochoMeisaiResultDs.HojoMotochoHeaderDs = motochoHeaderDs
		hojoMotochoMeisaiResultDs.HojoMotochoMeisaiDs = motochoMeisaiDs

		If anMatchFlg Then
			' Setting the shared field here lets CreateReportData report the mismatch without
			' inspecting the rows again.
			UnCheckFlg = True
		End If

		Return hojoMotochoMeisaiResultDs

	End Function

	''' <summary>
	''' 補助元帳「合計」帳票作成データ取得
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="hojoMotochoOutputKbn">補助元帳出力区分</param>
	''' <param name="motoPaperKbn">種類区分</param>
	''' <returns>補助元帳出力データ</returns>
	''' <remarks>
	''' </remarks>
	Public Function GetHojoMotochoGokeiResultData(ByVal userContext As Framework.Data.UserContextData, ByVal hojoMotochoOutputKbn As Integer, ByVal motoPaperKbn As String, ByVal zaiGtMotochoData As ZaiGtMotochoData) As ZaiGtHojoMotochoGokeiResultData

		' This mirrors the detail builder, but it works on the totals list from GetHojoGokeiList
		' and uses the header variant that takes motoPaperKbn.
		Dim hojoMotochoGokeiResultDs As New ZaiGtHojoMotochoGokeiResultData
		hojoMotochoGokeiResultDs.OutputDataFlg = True

		' The totals-specific header and detail tables collect every row of the run and are
		' attached after the loop.
		Dim hojoMotochoGokeiHeaderDs As New Fw2.Data.CZaiHojoMotochoGokeiHeaderData
		Dim hojoMotochoGokeiMeisaiDs As New Fw2.Data.CZaiHojoMotochoGokeiMeisaiData

		'幸's　財務情報を取得
		Dim komonsakiDs As Fw.Data.CmmKomonsakiInfoData = Me.GetKomonsakiData(userContext)
		' As in the detail builder, row 0 is read before any empty-data check.
		Dim komonsakiDsRow As Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiDs.M_CmmKomonsakiInfo(0)

		'財務基本情報
		Dim zaiDs As Fw.Data.ZaiBasicInfoData = Me.GetZaiData(userContext)

		' Missing basic info yields the totals placeholder: one header titled "補助合計" and no detail
		' rows.
		If zaiDs Is Nothing OrElse zaiDs.M_ZaiBasicInfo.Count = 0 Then

			Call Me.MakeEmptyResultData(hojoMotochoGokeiResultDs, userContext)

			Return hojoMotochoGokeiResultDs
		End If

		' Only the first basic-info row is used, and it is handed to every totals header.
		Dim zaiDsRow As Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow = zaiDs.M_ZaiBasicInfo(0)

		'元帳情報を取得
		Dim logic As New ZaiGtMotochoLogic
		' Only the 32-line page size is passed here. No output or processing division is given,
		' unlike the detail list call.
		Dim hojoGokeiResultDs As CZaiMotochoHojoGokeiData = logic.GetHojoGokeiList(userContext, PageGyosu, zaiGtMotochoData)

		' An empty totals list produces the same placeholder as missing basic info.
		If hojoGokeiResultDs Is Nothing OrElse hojoGokeiResultDs.C_ZaiMotoHojoGokei.Count = 0 Then

			Call Me.MakeEmptyResultData(hojoMotochoGokeiResultDs, userContext)

			Return hojoMotochoGokeiResultDs
		End If

		'年が切り替わった時に一度作成する
		Dim makeHeaderFlag As Boolean = True

		'補助元帳連番
		Dim hojoMotochoRenban As Integer = 0

		'1ページ行数
		Dim pageGyoRenban As Integer
		'AN不一致の有無
		Dim anMatchFlg As Boolean = False

		'元帳データループ
		For hojoGokeiHeaderCount As Integer = 0 To hojoGokeiResultDs.C_ZaiMotoHojoGokei.Rows.Count - 1

			'年が切り替わった時に一度作成する
			If makeHeaderFlag = True Then

				' This counter is written to TotalPage on the header and on its detail rows,
				' exactly as in the detail builder.
				hojoMotochoRenban = hojoMotochoRenban + 1

				'改ページ毎に行連番を１で初期化する
				pageGyoRenban = 1

				' The header row is created from the totals header table and filled by the
				' overload that sets the offset columns from motoPaperKbn.
				Dim hojoMotochoGokeiHeaderRow As Fw2.Data.CZaiHojoMotochoGokeiHeaderData.C_ZaiHojoMotochoGokeiHeaderRow = hojoMotochoGokeiHeaderDs.C_ZaiHojoMotochoGokeiHeader.NewC_ZaiHojoMotochoGokeiHeaderRow
				hojoMotochoGokeiHeaderRow = GetHeaderRow(userContext, hojoGokeiResultDs.C_ZaiMotoHojoGokei(hojoGokeiHeaderCount), hojoMotochoGokeiHeaderRow, _
																   komonsakiDsRow, zaiDsRow, motoPaperKbn, hojoMotochoRenban)

				'ヘッダに行を追加
				hojoMotochoGokeiHeaderDs.C_ZaiHojoMotochoGokeiHeader.AddC_ZaiHojoMotochoGokeiHeaderRow(hojoMotochoGokeiHeaderRow)

				' The flag stays off until a Syubetsu 71, 80 or 81 row closes the current group.
				makeHeaderFlag = False

			End If

			'種別が残高更新なら年が変わった時にヘッダーを作成するフラグをする
			'種別が輸入仮受消費税の時、ヘッダーの行の作成対象にしない。
			'種別が繰越科目Tの時、ヘッダーの行の作成対象にしない。
			If hojoGokeiResultDs.C_ZaiMotoHojoGokei(hojoGokeiHeaderCount).Syubetsu = 71 OrElse _
			    hojoGokeiResultDs.C_ZaiMotoHojoGokei(hojoGokeiHeaderCount).Syubetsu = 80 OrElse _
			    hojoGokeiResultDs.C_ZaiMotoHojoGokei(hojoGokeiHeaderCount).Syubetsu = 81 Then
				' The same group-closing rule as the detail builder applies here. The current row
				' still belongs to the old group, and a header opens on the next row.
				makeHeaderFlag = True

			End If

			'種別が繰越科目Tの時、明細の行を作成対象にしない。
			If hojoGokeiResultDs.C_ZaiMotoHojoGokei(hojoGokeiHeaderCount).Syubetsu <> 71 Then
				'明細データを設定
				Dim hojoMotochoGokeiMeisaiRow As Fw2.Data.CZaiHojoMotochoGokeiMeisaiData.C_ZaiHojoMotochoGokeiMeisaiRow = _
				  hojoMotochoGokeiMeisaiDs.C_ZaiHojoMotochoGokeiMeisai.NewC_ZaiHojoMotochoGokeiMeisaiRow
				' motoPaperKbn is passed along with the group number and the line number within
				' the group.
				hojoMotochoGokeiMeisaiRow = GetMeisaiRow(hojoGokeiResultDs.C_ZaiMotoHojoGokei(hojoGokeiHeaderCount), hojoMotochoGokeiMeisaiRow, _
															hojoMotochoRenban, motoPaperKbn, pageGyoRenban)

				'明細データを追加
				hojoMotochoGokeiMeisaiDs.C_ZaiHojoMotochoGokeiMeisai.AddC_ZaiHojoMotochoGokeiMeisaiRow(hojoMotochoGokeiMeisaiRow)

				'AN不一致の有無フラグ
				If hojoMotochoGokeiMeisaiRow.AnMatchKbn.Equals("*") Then
					' Any totals row marked "*" sets the shared mismatch field once the loop ends.
					anMatchFlg = True
				End If

				' The line number rises only for added rows and restarts at 1 on each new header.
				pageGyoRenban = pageGyoRenban + 1
			End If

		Next hojoGokeiHeaderCount

		' Both tables are attached only when the loop ran, and OutputDataFlg is set to True on
		' this path.
		hojoMotochoGokeiResultDs.HojoMotochoHeaderDs = hojoMotochoGokeiHeaderDs
		hojoMotochoGokeiResultDs.HojoMotochoMeisaiDs = hojoMotochoGokeiMeisaiDs
		hojoMotochoGokeiResultDs.OutputDataFlg = True

		If anMatchFlg Then
			' This is the same shared field the detail builder sets, so building both listings
			' reports a mismatch found in either one.
			UnCheckFlg = True
		End If

		' Unlike the detail builder, this path sets OutputDataFlg a second time, but to the same
		' True value.
		Return hojoMotochoGokeiResultDs

	End Function

	''' <summary>
	''' 補助元帳 ヘッダー行作成（明細）
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="row">元帳データ</param>
	''' <param name="headerRow">ヘッダー行</param>
	''' <param name="komonsakiInfoDataRow">幸's　財務情報</param>
	''' <param name="basicDataRow">ヘッダー情報</param>
	''' <param name="totalPages">総ページ行数</param>
	''' <returns>ヘッダー行</returns>
	''' <remarks>
	''' </remarks>
	Private Function GetHeaderRow(ByVal userContext As Framework.Data.UserContextData, ByVal row As CZaiMotochoResultData.C_ZaiMotochoResultRow, _
		 ByVal headerRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow, ByVal komonsakiInfoDataRow As Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
		 ByVal basicDataRow As ZaiBasicInfoData.M_ZaiBasicInfoRow, ByVal totalPages As Integer, _
		 ByVal isTokuteiKazeiShiireUmu As Boolean, tsukisuList As Dictionary(Of Integer, Integer)) As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow

		'総ページ数
		headerRow.TotalPage = totalPages

		'タイトル
		headerRow.Title = "補助元帳"

		'顧問先コード
		headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID

		'顧問先名
		headerRow.KomonsakiName = userContext.Komonsaki.Name

		'補助元帳の科目コード
		headerRow.KamokuCode = row.JiKamokuCode

		'補助元帳の科目表示名
		headerRow.KamokuHyojiName = Replace(Replace(row.JiHyojiName, " ", ""), "　", "")

		'頁数
		headerRow.Page = row.Page

		'分類
		headerRow.Bunrui = "補助:"

		'分類コード
		headerRow.BunruiCode = row.JiHojoCode

		'分類名称
		headerRow.BunruiHyojiName = Replace(Replace(row.JiHojoHyojiName, " ", ""), "　", "")

		'元帳の年
		headerRow.Nen = row.MotoYY

		'元帳の月
		headerRow.Tsuki = If((tsukisuList.ContainsKey(row.Tsukisuu)), tsukisuList(row.Tsukisuu), 0)

		'消費税区分リストを取得
		Dim kazeiKbnData As ZaiKazeiKbnData = Me.GetKazeiKbnData(userContext, row)

		' An account with no tax-division rows gets blank tax name and footer, and
		' KazeiKbnShosaiDispKbn is left unset.
		If kazeiKbnData.M_ZaiKazeiKbn.Count = 0 Then

			' Both fields are blanked together, so a header never carries a footer without a tax
			' name.
			headerRow.KazeiKbnName = ""
			' The footer stays blank because there is no tax-division row to pass to
			' GetOutputKazeiKbnInfo.
			headerRow.Footer = ""

		Else

			' 消費税区分
			Dim zaiKazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = kazeiKbnData.M_ZaiKazeiKbn(0)

			' A tax name is shown only when the client's KazeiKbn is not "0" or
			' MenzeiShohizeiCalcKbn is set, and the row's own KazeiKbn is non-zero. Otherwise the
			' name is blank.
			If (Not komonsakiInfoDataRow.KazeiKbn.Equals("0")) OrElse basicDataRow.MenzeiShohizeiCalcKbn Then

				If zaiKazeiKbnRow.KazeiKbn <> 0 Then

					' ShirekojoAnbunKbn selects which display name is used: HyojiName1 when it is
					' False, HyojiName3 when it is True.
					If komonsakiInfoDataRow.ShirekojoAnbunKbn = False Then
						' This covers clients whose ShirekojoAnbunKbn is False.
						headerRow.KazeiKbnName = zaiKazeiKbnRow.HyojiName1
					Else
						' This covers clients whose ShirekojoAnbunKbn is True.
						headerRow.KazeiKbnName = zaiKazeiKbnRow.HyojiName3
					End If

				Else
					' A zero KazeiKbn on the row always gives a blank name, whatever the client
					' settings.
					headerRow.KazeiKbnName = ""
				End If
			Else
				' This is reached when the client's KazeiKbn is "0" and MenzeiShohizeiCalcKbn is
				' not set.
				headerRow.KazeiKbnName = ""
			End If

			'出力方式を取得
			Dim outputStyleDs As New ZaiOutputStyleDac
			' The output style is queried again for every header that has tax data, and row 0 is
			' read without a count check.
			Dim outputStyleMstDs As ZaiOutputStyleData = outputStyleDs.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

			' The footer text is built by the shared output logic, not here. This class only
			' supplies its inputs.
			Dim outputCommonLogic As New Fw2.BusinessLogic.ZaiFw2OutputCommonLogic

			' The footer is always computed when a tax row exists, even if the tax name above was
			' left blank. The last argument is fixed at False.
			headerRow.Footer = outputCommonLogic.GetOutputKazeiKbnInfo(outputStyleMstDs.M_ZaiOutputStyle(0).MotoShohizeiOutputKbn, _
																		outputStyleMstDs.M_ZaiOutputStyle(0).MotoKazeiKbnOutputKbn, _
																	zaiKazeiKbnRow.SeikyuYukoKbn, _
																	komonsakiInfoDataRow.ShirekojoAnbunKbn, komonsakiInfoDataRow.KazeiKbn, _
																	basicDataRow.MenzeiShohizeiCalcKbn, zaiKazeiKbnRow.KazeiKbn, _
																	isTokuteiKazeiShiireUmu, False)

			'２００３．０１．２１　項目　消費税　額欄　⇒　消費税区分　行表示対応
			If (komonsakiInfoDataRow.ShirekojoAnbunKbn AndAlso IsShireKazeiKbn(zaiKazeiKbnRow.KazeiKbn)) Then
				' For example, a client with ShirekojoAnbunKbn True and a row KazeiKbn of 51 sets
				' the flag. A KazeiKbn of 46 does not, because it is outside IsShireKazeiKbn's
				' ranges.
				headerRow.KazeiKbnShosaiDispKbn = True
			Else
				headerRow.KazeiKbnShosaiDispKbn = False
			End If

		End If

		' The same row object that came in is returned, now filled. The caller adds it to the
		' header table.
		Return headerRow

	End Function

	''' <summary>
	''' 補助元帳 ヘッダー行作成（上期/下期 合計）
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="row">元帳データ</param>
	''' <param name="headerRow">ヘッダー行</param>
	''' <param name="komonsakiInfoDataRow">幸's　財務情報</param>
	''' <param name="basicDataRow">ヘッダー情報</param>
	''' <param name="motoPaperKbn">種類区分</param>
	''' <param name="totalPages">総ページ行数</param>
	''' <returns>ヘッダー行</returns>
	''' <remarks>
	''' </remarks>
	Private Function GetHeaderRow(ByVal userContext As Framework.Data.UserContextData, ByVal row As CZaiMotochoHojoGokeiData.C_ZaiMotoHojoGokeiRow, _
	   ByVal headerRow As CZaiHojoMotochoGokeiHeaderData.C_ZaiHojoMotochoGokeiHeaderRow, ByVal komonsakiInfoDataRow As Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
	   ByVal basicDataRow As ZaiBasicInfoData.M_ZaiBasicInfoRow, ByVal motoPaperKbn As String, ByVal totalPages As Integer) As Fw2.Data.CZaiHojoMotochoGokeiHeaderData.C_ZaiHojoMotochoGokeiHeaderRow

		'総ページ数
		headerRow.TotalPage = totalPages

		'タイトル
		headerRow.Title = "補助合計"

		'顧問先コード
		headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID

		'顧問先名
		headerRow.KomonsakiName = userContext.Komonsaki.Name

		'補助元帳の科目コード
		headerRow.KamokuCode = row.KamokuCode

		'補助元帳の科目表示名
		headerRow.KamokuHyojiName = Replace(Replace(row.HyojiName, " ", ""), "　", "")

		'頁数
		headerRow.Page = row.Page

		'元帳の年
		headerRow.Nen = row.MotoYY

		'相殺欄
		headerRow.Keshikomi1 = ""
		' Both offset fields start blank, so a motoPaperKbn other than "0" to "3" leaves them
		' blank.
		headerRow.Keshikomi2 = ""
		' "0" and "2" keep the fields blank, and "1" and "3" fill them with fixed full-width
		' asterisk strings of 10 and 8 characters.
		If "0".Equals(motoPaperKbn) OrElse "2".Equals(motoPaperKbn) Then
			'種類区分が「0:上期用/2:上下期用」の場合
			headerRow.Keshikomi1 = ""
			' This branch writes the same blanks again, so "0" and "2" give the same result as an
			' unrecognised value.
			headerRow.Keshikomi2 = ""
		ElseIf "1".Equals(motoPaperKbn) OrElse "3".Equals(motoPaperKbn) Then
			'種類区分が「1:下期用/3:上下のどちらでも使用できる」の場合
			headerRow.Keshikomi1 = "＊＊＊＊＊＊＊＊＊＊"
			' Only Keshikomi1 and Keshikomi2 depend on motoPaperKbn. The other header fields are
			' the same for every paper type.
			headerRow.Keshikomi2 = "＊＊＊＊＊＊＊＊"
		End If

		' The filled row is returned to the totals builder, which adds it to the header table.
		Return headerRow

	End Function

	''' <summary>
	''' 補助元帳 明細行作成
	''' </summary>
	''' <param name="row">元帳データ</param>
	''' <param name="meisaiRow">明細行</param>
	''' <param name="totalPages">総ページ行数</param>
	''' <param name="meisaiRowNum">明細行の連番</param>
	''' <returns>明細行</returns>
	''' <remarks>
	''' </remarks>
	Private Function GetMeisaiRow(ByVal row As CZaiMotochoResultData.C_ZaiMotochoResultRow, _
		 ByVal meisaiRow As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow, ByVal totalPages As Integer, ByVal meisaiRowNum As Integer) As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow

		'総ページ数
		meisaiRow.TotalPage = totalPages

		'行数
		meisaiRow.Row = meisaiRowNum

		'月日
		meisaiRow.Tsukihi = row.MotoMMDD
		'連番
		meisaiRow.SerialNumber = row.SerialNumber
		'伝票番号
		meisaiRow.DenpyoNumber = row.DenpyoNumber
		'科目コード
		meisaiRow.KamokuCode = row.AiteKamokuCode
		'科目表示名
		meisaiRow.KamokuHyojiName = Replace(Replace(row.AiteHyojiName, " ", ""), "　", "")
		'自部門コード
		meisaiRow.JiBumonCode = row.JiBumonCode
		'相手・合計部門コード
		meisaiRow.AiteBumonCode = row.AiteBumonCode
		'補助使用区分
		meisaiRow.HojoShiyoKbn = row.AiteHojoShiyoKbn
		'補助コード
		meisaiRow.HojoCode = row.AiteHojoCode
		'補助名称
		meisaiRow.HojoHyojiName = Replace(Replace(row.AiteHojoHyojiName, " ", ""), "　", "")
		'摘要
		meisaiRow.Tekiyo = row.Tekiyo
		'消費税区分名称
		meisaiRow.JiJodanInputKazeiKbnName = row.JiJodanInputKazeiKbnName
		'消費税率
		meisaiRow.JiGedanZeiritsuKbnName = row.JiGedanZeiritsuKbnName
		'借方金額
		meisaiRow.NKariKingaku = row.NMotoKariKingaku
		'貸方金額
		meisaiRow.NKashiKingaku = row.NMotoKashiKingaku
		'借方消費税額
		If row.JiInputKbn = "2" AndAlso row.IsMenzei = False Then
			' Tax amounts are copied only when JiInputKbn is "2" and IsMenzei is False. Within
			' that case, each side is copied only if the amount just written into meisaiRow is not
			' null. Otherwise the tax fields keep their row defaults.
			If Not meisaiRow.IsKariKingakuNull Then
				' This copies the debit-side tax amount from the source ledger row.
				meisaiRow.NKariShohizeiKingaku = row.NMotoKariShohizeiKingaku
			Else
				meisaiRow.IsKariShohizeiKingakuNull()
			End If
			'貸方消費税額
			If Not meisaiRow.IsKashiKingakuNull Then
				' The credit side is checked separately from the debit side, so one side can carry
				' tax while the other does not.
				meisaiRow.NKashiShohizeiKingaku = row.NMotoKashiShohizeiKingaku
			Else
				meisaiRow.IsKashiShohizeiKingakuNull()
			End If
		End If
		'残額
		meisaiRow.NZandaka = row.NZandaka
		'種別
		meisaiRow.Syubetsu = row.Syubetsu
		'AN一致区分
		meisaiRow.AnMatchKbn = row.AnMatchKbn
		'2015 10%対応
		meisaiRow.IsMenzei = row.IsMenzei

		'2018インボイス対応 仮払仮受消費税にインボイス区分を表記
		meisaiRow.JiInvoceAddName = row.JiInvoceAddName

		' TotalPage here is the header group number from the caller, and Row is the line number
		' within that group.
		Return meisaiRow

	End Function

	''' <summary>
	''' 補助元帳 明細行作成（上期/下期 合計）
	''' </summary>
	''' <param name="row">元帳データ</param>
	''' <param name="meisaiRow">明細行</param>
	''' <param name="totalPages">総ページ行数</param>
	''' <param name="motoPaperKbn">種類区分</param>
	''' <param name="meisaiRowNum">明細行の連番</param>
	''' <returns>明細行</returns>
	''' <remarks>
	''' </remarks>
	Private Function GetMeisaiRow(ByVal row As CZaiMotochoHojoGokeiData.C_ZaiMotoHojoGokeiRow, ByVal meisaiRow As CZaiHojoMotochoGokeiMeisaiData.C_ZaiHojoMotochoGokeiMeisaiRow, _
		   ByVal totalPages As Integer, ByVal motoPaperKbn As String, ByVal meisaiRowNum As Integer) As CZaiHojoMotochoGokeiMeisaiData.C_ZaiHojoMotochoGokeiMeisaiRow

		'総ページ数
		meisaiRow.TotalPage = totalPages

		'行数
		meisaiRow.Row = meisaiRowNum

		'月日
		meisaiRow.Tsukihi = row.MotoMMDD

		'コード
		meisaiRow.HojoCode = row.HojoCode

		'内容

		'２１Ｆと２９Ｆの場合
		If row.Syubetsu = 10 OrElse row.Syubetsu = 18 Then
			' Syubetsu 10 and 18 put the sub-account name in HojoHyojiName with an empty Tekiyo,
			' and all other rows put the name in Tekiyo. In both cases, half- and full-width
			' spaces are stripped only when Tsukihi is non-empty, so rows with an empty date keep
			' the name as given.
			If meisaiRow.Tsukihi.Equals("") Then
				' With an empty Tsukihi, the name keeps its original spacing.
				meisaiRow.HojoHyojiName = row.HojoHyojiName
			Else
				' Both half-width and full-width spaces are removed, just as for names elsewhere
				' in this class.
				meisaiRow.HojoHyojiName = Replace(Replace(row.HojoHyojiName, " ", ""), "　", "")
			End If
			' Tekiyo is cleared so that the name appears in only one column.
			meisaiRow.Tekiyo = ""
		Else
			' For other Syubetsu values, HojoHyojiName is cleared and the name goes to Tekiyo
			' instead.
			meisaiRow.HojoHyojiName = ""
			' The Tsukihi test works the same way as in the Syubetsu 10/18 branch.
			If meisaiRow.Tsukihi.Equals("") Then
				' With an empty Tsukihi, the name is copied into Tekiyo unchanged.
				meisaiRow.Tekiyo = row.HojoHyojiName
			Else
				' With a non-empty Tsukihi, the name is copied into Tekiyo with its spaces
				' removed.
				meisaiRow.Tekiyo = Replace(Replace(row.HojoHyojiName, " ", ""), "　", "")
			End If
		End If

		'前期繰越
		meisaiRow.NZenzan = row.NZenzan

		'借方
		meisaiRow.NKariKingaku = row.NKariKingaku

		'貸方
		meisaiRow.NKashiKingaku = row.NKashiKingaku

		'残高
		meisaiRow.NZandaka = row.NZandaka

		'種別
		meisaiRow.Syubetsu = row.Syubetsu

		'AN一致区分
		meisaiRow.AnMatchKbn = row.AnMatchKbn

		' Amount, balance, Syubetsu and AnMatchKbn are copied as they are. The caller reads
		' AnMatchKbn from the returned row.
		Return meisaiRow

	End Function

	''' <summary>
	''' 幸's　財務情報を取得
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <returns>幸's　財務情報</returns>
	''' <remarks>
	''' </remarks>
	Private Function GetKomonsakiData(ByVal userContext As Framework.Data.UserContextData) As Fw.Data.CmmKomonsakiInfoData

		' Each call runs a fresh query keyed by office ID and client internal ID. Both listing
		' builders call it, so building both listings queries twice.
		Dim dac As New Fw.DataAccess.CmmKomonsakiInfoDac
		Dim komonsakiDs As Fw.Data.CmmKomonsakiInfoData = _
		  DirectCast(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), Fw.Data.CmmKomonsakiInfoData)

		' The result may have no rows. Callers read row 0 directly.
		Return komonsakiDs

	End Function

	''' <summary>
	''' 財務情報を取得
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <returns>財務情報</returns>
	''' <remarks>
	''' </remarks>
	Private Function GetZaiData(ByVal userContext As Framework.Data.UserContextData) As ZaiBasicInfoData

		' This is called once in CreateReportData and once in each listing builder, so one
		' combined run queries basic info three times.
		Dim dac As New ZaiBasicInfoDac
		Dim zaiDs As ZaiBasicInfoData = DirectCast(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBasicInfoData)

		' Only the listing builders check this result for Nothing or zero rows. CreateReportData
		' does not.
		Return zaiDs

	End Function

	''' <summary>
	''' 消費税区分を取得
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="row">元帳データ</param>
	''' <returns>消費税区分</returns>
	''' <remarks>
	''' </remarks>
	Private Function GetKazeiKbnData(ByVal userContext As Framework.Data.UserContextData, _
						 ByVal row As CZaiMotochoResultData.C_ZaiMotochoResultRow) As ZaiKazeiKbnData

		' The account-level tax division is looked up first. The sub-account level is consulted
		' only when the first account row has KazeiKbn 99.
		Dim dac As New Fw2.DataAccess.ZaiFw2KazeiKbnDac
		Dim kazeiKbnData As ZaiKazeiKbnData = dac.SelectInfoKazeiKbn(userContext.JimushoID, _
			userContext.Komonsaki.NaibuID, _
			row.JiKamokuNaibuID)
		' For example, if the account's first row has KazeiKbn 99 and the sub-account query
		' returns a row, the sub-account data replaces the account data.
		If kazeiKbnData.M_ZaiKazeiKbn.Count > 0 AndAlso _
			  kazeiKbnData.M_ZaiKazeiKbn(0).KazeiKbn = 99 Then
			' The sub-account query adds JiHojoNaibuID to the same keys as the account query.
			Dim hojoKazeiKbnData As ZaiKazeiKbnData = _
			  dac.SelectInfoHojoKazeiKbn(userContext.JimushoID, _
				userContext.Komonsaki.NaibuID, _
				row.JiKamokuNaibuID, _
				row.JiHojoNaibuID)

			' An empty sub-account result keeps the account data, so its KazeiKbn 99 row is
			' returned as it is.
			If 0 < hojoKazeiKbnData.M_ZaiKazeiKbn.Count Then
				' The whole data set is replaced, not just the KazeiKbn value.
				kazeiKbnData = hojoKazeiKbnData
			End If
		End If
		' The result can still be empty. GetHeaderRow handles that case by blanking the tax name
		' and footer.
		Return kazeiKbnData

	End Function

	''' <summary>
	''' 仕入控除の消費税区分チェック
	''' </summary>
	''' <param name="kazeiKbn">消費税区分</param>
	''' <returns>True or False</returns>
	''' <remarks>
	''' </remarks>
	Private Function IsShireKazeiKbn(ByVal kazeiKbn As Integer) As Boolean
		' Returns True only for 40 to 45, 50 to 55, 60 to 65 and 74 to 76. Every other value,
		' including 0, 46 and 99, returns False.
		Select Case kazeiKbn
			Case 40, 41, 42, 43, 44, 45
				Return True
			Case 50, 51, 52, 53, 54, 55
				Return True
			Case 60, 61, 62, 63, 64, 65
				Return True
			Case 74, 75, 76
				Return True
		End Select
		' This is reached for any code outside the listed ranges.
		Return False
	End Function

#End Region

#Region "methods2"

	''' <summary>
	''' 空の結果データを作成する。(明細CSV)
	''' </summary>
	''' <param name="resultData"></param>
	''' <param name="userContext"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function MakeEmptyResultData(ByVal resultData As ZaiGtHojoMotochoMeisaiResultData, Optional userContext As UserContextData = Nothing) As ZaiGtHojoMotochoMeisaiResultData


		' The result's data sets are replaced with new empty ones, so no rows built earlier
		' survive. The detail table stays empty.
		resultData.HojoMotochoHeaderDs = New Fw2.Data.CZaiMotochoHeaderData
		resultData.HojoMotochoMeisaiDs = New Fw2.Data.CZaiMotochoMeisaiData


		' The placeholder header is filled with just the total page, title and client fields. Its
		' other columns keep their row defaults.
		Dim headerRow As Fw2.Data.CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow = resultData.HojoMotochoHeaderDs.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow

		'総ページ数
		headerRow.TotalPage = 1

		'タイトル
		headerRow.Title = "補助元帳"

		'顧問先コード
		headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID

		'顧問先名
		headerRow.KomonsakiName = userContext.Komonsaki.Name

		' The caller ignores the return value. The change is made on the object it passed in.
		resultData.HojoMotochoHeaderDs.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow(headerRow)

		' OutputDataFlg is not changed here and keeps whatever value the caller set before.
		Return resultData

	End Function
	''' <summary>
	''' 空の結果データを作成する。(合計CSV)
	''' </summary>
	''' <param name="resultData"></param>
	''' <param name="userContext"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function MakeEmptyResultData(ByVal resultData As ZaiGtHojoMotochoGokeiResultData, Optional userContext As UserContextData = Nothing) As ZaiGtHojoMotochoGokeiResultData

		' This is the totals version of the placeholder: new empty header and detail sets, with
		' one header row added below.
		resultData.HojoMotochoHeaderDs = New Fw2.Data.CZaiHojoMotochoGokeiHeaderData
		resultData.HojoMotochoMeisaiDs = New Fw2.Data.CZaiHojoMotochoGokeiMeisaiData


		' As in the detail version, only the page, title and client fields are filled.
		Dim headerRow As Fw2.Data.CZaiHojoMotochoGokeiHeaderData.C_ZaiHojoMotochoGokeiHeaderRow = resultData.HojoMotochoHeaderDs.C_ZaiHojoMotochoGokeiHeader.NewC_ZaiHojoMotochoGokeiHeaderRow

		'総ページ数
		headerRow.TotalPage = 1

		'タイトル
		headerRow.Title = "補助合計"

		'顧問先コード
		headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID

		'顧問先名
		headerRow.KomonsakiName = userContext.Komonsaki.Name

		' After this, the header table holds exactly one row and the detail table holds none.
		resultData.HojoMotochoHeaderDs.C_ZaiHojoMotochoGokeiHeader.AddC_ZaiHojoMotochoGokeiHeaderRow(headerRow)

		' The same object is returned, and callers rely on the change made to it, not on this
		' return value.
		Return resultData

	End Function


#End Region

End Class
