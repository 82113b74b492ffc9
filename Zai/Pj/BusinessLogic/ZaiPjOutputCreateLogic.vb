' Builds the data for a project list report over a range of project codes, made of one header row
' and one detail row per project found. CreateReportData first reads the project rows and returns
' early with OutputDataFlg False when there are none. Otherwise it reads the report names, the
' category name table and the fiscal year span, and fills the header from them. It then turns each
' project's dates into era, year, month and day parts, and its three flags into display names. It
' disposes the source datasets once every value has been copied.
Imports Jalnorex.Ixvorio.Zai.Pj
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess


''' <summary>
'''  ZaiPjOutputCreateLogicクラスの定義を行います。
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.7.0")> _
Public Class ZaiPjOutputCreateLogic
	Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase
#Region "定数"
	''' <summary>出力対象を全課と全事業本部指定</summary>
	Private Const GetPjInfoSortNumberBmCodeAsc As String = "0"
	''' <summary>出力対象を事業(プロジェクト)単位に指定</summary>
	Private Const GetPjInfoModePjOnly As String = "0"
	''' <summary>振替区分の区分名ID</summary>
	Private Const KbnNameIDFurikaeKbn As Integer = 90
	''' <summary>完成日設定区分の区分名ID</summary>
	Private Const KbnNameIDKanseiDateSettingKbn As Integer = 89
	''' <summary>完成時削除区分の区分名ID</summary>
	Private Const KbnNameIDKanseiDeleteKbn As Integer = 91
#End Region

#Region "メソッド"
	''' <summary>帳票作成に必要なデータの取得を行う</summary>
	''' <returns>帳票作成に必要なデータ</returns>
	Public Function CreateReportData(ByVal userContext As UserContextData, ByVal fromProjectCode As String, ByVal toProjectCode As String) As ZaiPjOutputResultData
		Dim PjOutputResult As New ZaiPjOutputResultData
		Dim zaiPjBasicResultDac As New ZaiPjBasicInfoResultDac

		' Project rows are selected by the inclusive code range fromProjectCode to toProjectCode.
		' Every other filter argument is passed as empty, False, Nothing or 0.
		Dim PjBumonInfo As CZaiProjectBumonInfoData = zaiPjBasicResultDac.SelectProjectBumonInfo(userContext, GetPjInfoSortNumberBmCodeAsc, GetPjInfoModePjOnly, fromProjectCode, toProjectCode, "", "", False, Nothing, Nothing, 0)
		' On this path the result leaves PjOutputHeaderDs and PjOutputDs unassigned, so callers
		' must check OutputDataFlg before reading them.
		If PjBumonInfo Is Nothing OrElse PjBumonInfo.C_ZaiProjectBumonInfo.Count = 0 Then
			'出力対象のデータが存在しない時
			PjOutputResult.OutputDataFlg = False
			Return PjOutputResult
		End If

		'帳票データあり
		PjOutputResult.OutputDataFlg = True
		'帳票名の取得
		Dim chohyoNameDac As New ZaiProjectChohyoNameDac
		' Only the first row of the report name data is read below, so at least one row must exist
		' for this office and client.
		Dim chohyoNameData As ZaiProjectChohyoNameData = chohyoNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
		'区分情報の取得
		Dim kbnNameInfoDac As New ZaiKbnNameInfoDac
		Dim kbnNameInfoData As ZaiKbnNameInfoData = kbnNameInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
		'事業年度の取得
		Dim zaiOutputCommonLogic As New ZaiFw2OutputCommonLogic
		Dim jigyoNendoInfo As Fw2.Data.ZaiFw2OutputJigyoNendoInfoData = zaiOutputCommonLogic.GetOutputJigyoNendo(userContext, 1)

		'PjOutputHeaderDsの作成
		PjOutputResult.PjOutputHeaderDs = New CZaiProjectOutputHeaderData
		' The header dataset receives exactly one row, built from the report names, the client in
		' userContext and the fiscal year span.
		Dim PjOutputHRow As CZaiProjectOutputHeaderData.C_ZaiProjectOutputHeaderRow = PjOutputResult.PjOutputHeaderDs.C_ZaiProjectOutputHeader.NewC_ZaiProjectOutputHeaderRow()

		PjOutputHRow.NTitle = chohyoNameData.M_ZaiProjectChohyoName(0).NChohyoNameKanri	'帳票名：　事業情報一覧（事業別）
		PjOutputHRow.NKomonsakiID = userContext.Komonsaki.KomonsakiID
		PjOutputHRow.NKomonsakiName = userContext.Komonsaki.Name
		PjOutputHRow.NFromJigyoNendoGGG = jigyoNendoInfo.FromJigyoNendoEra
		PjOutputHRow.NFromJigyoNendoYY = jigyoNendoInfo.FromJigyoNendoYear
		PjOutputHRow.NFromJigyoNendoMM = jigyoNendoInfo.FromJigyoNendoMonth
		PjOutputHRow.NFromJigyoNendoDD = jigyoNendoInfo.FromJigyoNendoDay
		PjOutputHRow.NToJigyoNendoGGG = jigyoNendoInfo.ToJigyoNendoEra
		PjOutputHRow.NToJigyoNendoYY = jigyoNendoInfo.ToJigyoNendoYear
		PjOutputHRow.NToJigyoNendoMM = jigyoNendoInfo.ToJigyoNendoMonth
		PjOutputHRow.NToJigyoNendoDD = jigyoNendoInfo.ToJigyoNendoDay
		' The column titles append a fixed suffix to the configured word. For example, a
		' WordNameKaishi of "開始" gives "開始年月日".
		PjOutputHRow.NKaishiDataTitle = chohyoNameData.M_ZaiProjectChohyoName(0).WordNameKaishi & "年月日"
		PjOutputHRow.NShuryoDataTitle = chohyoNameData.M_ZaiProjectChohyoName(0).WordNameShuryo & "予定年月日"

		PjOutputResult.PjOutputHeaderDs.C_ZaiProjectOutputHeader.Rows.Add(PjOutputHRow)

		'コード文字列を作成
		Dim JpEra As JapaneseEra
		Dim DateUtil As New DateUtil
		PjOutputResult.PjOutputDs = New CZaiProjectOutputData
		Dim PjOutputRow As CZaiProjectOutputData.C_ZaiProjectOutputRow

		Dim strFurikae As String, strKanseiSet As String, strKanseiDel As String
		'PjOutputDsの作成
		For Each Bumoninfo As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In PjBumonInfo.C_ZaiProjectBumonInfo.Rows
			PjOutputRow = PjOutputResult.PjOutputDs.C_ZaiProjectOutput.NewC_ZaiProjectOutputRow

			PjOutputRow.NPjCode = Bumoninfo.NBumonCode		'事業コード
			PjOutputRow.NPjName = Bumoninfo.NBumonName		'事業名
			PjOutputRow.NBasho = Bumoninfo.NProjectAddress	'所在地
			PjOutputRow.NHacchushaName = Bumoninfo.NHacchusha	'発注者名
			PjOutputRow.NUkeoiKingaku = Bumoninfo.NUkeoiGaku
			PjOutputRow.NBumonID = Bumoninfo.NParentBumonCode

			'開始予定年月日
			If Bumoninfo.IsKaishiDateNull Then
				PjOutputRow.NKaishiGengo = ""
				PjOutputRow.NKaishiNen = System.DBNull.Value
				PjOutputRow.NKaishiTsuki = System.DBNull.Value
				PjOutputRow.NKaishiHi = System.DBNull.Value
			Else
				JpEra = DateUtil.ToJapaneseEra(Bumoninfo.KaishiDate)
				PjOutputRow.KaishiGengo = JpEra.Era
				PjOutputRow.KaishiNen = JpEra.Year
				PjOutputRow.KaishiTsuki = JpEra.Month
				PjOutputRow.KaishiHi = JpEra.Day
			End If

			'終了予定年月日
			If Bumoninfo.IsShuryoDateNull Then
				PjOutputRow.NShuryoGengo = ""
				PjOutputRow.NShuryoNen = System.DBNull.Value
				PjOutputRow.NShuryoTsuki = System.DBNull.Value
				PjOutputRow.NShuryoHi = System.DBNull.Value
			Else
				JpEra = DateUtil.ToJapaneseEra(Bumoninfo.ShuryoDate)
				PjOutputRow.ShuryoGengo = JpEra.Era
				PjOutputRow.ShuryoNen = JpEra.Year
				PjOutputRow.ShuryoTsuki = JpEra.Month
				PjOutputRow.ShuryoHi = JpEra.Day
			End If

			'完成予定年月日
			If Bumoninfo.IsKanseiDateNull Then
				PjOutputRow.NKanseiGengo = ""
				PjOutputRow.NKanseiNen = System.DBNull.Value
				PjOutputRow.NKanseiTsuki = System.DBNull.Value
				PjOutputRow.NKanseiHi = System.DBNull.Value
			Else
				JpEra = DateUtil.ToJapaneseEra(Bumoninfo.KanseiDate)
				PjOutputRow.KanseiGengo = JpEra.Era
				PjOutputRow.KanseiNen = JpEra.Year
				PjOutputRow.KanseiTsuki = JpEra.Month
				PjOutputRow.KanseiHi = JpEra.Day
			End If

			'振替区分
			If Bumoninfo.FurikaeKbn = False Then
				strFurikae = "0"
			Else
				strFurikae = "1"
			End If
			' The transfer and delete flags show NKbnNameItemName2, while the completion-date
			' setting flag shows NKbnNameItemName1.
			PjOutputRow.NFurikaeKbn = kbnNameInfoData.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID(userContext.JimushoID, KbnNameIDFurikaeKbn, strFurikae).NKbnNameItemName2
			'完成日設定区分
			If Bumoninfo.KanseiSetteiKbn = False Then
				strKanseiSet = "0"
			Else
				strKanseiSet = "1"
			End If
			PjOutputRow.NKanseiKbn = kbnNameInfoData.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID(userContext.JimushoID, KbnNameIDKanseiDateSettingKbn, strKanseiSet).NKbnNameItemName1
			'完成時削除区分
			If Bumoninfo.KanseiDeleteKbn = False Then
				strKanseiDel = "0"
			Else
				strKanseiDel = "1"
			End If
			PjOutputRow.NDeleteKbn = kbnNameInfoData.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID(userContext.JimushoID, KbnNameIDKanseiDeleteKbn, strKanseiDel).NKbnNameItemName2

			PjOutputResult.PjOutputDs.C_ZaiProjectOutput.Rows.Add(PjOutputRow)
		Next '全事業分を追加

		'リソースの解放
		PjBumonInfo.Dispose()
		chohyoNameData.Dispose()
		kbnNameInfoData.Dispose()
		jigyoNendoInfo = Nothing

		Return PjOutputResult
	End Function
#End Region

End Class
