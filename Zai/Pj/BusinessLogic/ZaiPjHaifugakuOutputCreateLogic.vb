' Builds the header and detail datasets for one printed report from layout rows, per-line amount
' rows and per-project rate rows, and returns them through CreateReportData. The steps run in a
' fixed order and share all data through instance properties. GetData loads and filters the
' sources. KansetsuhiOutputControl lists the report lines and the {KansetsuhiNaibuID, Tsukisu}
' pairs, and drops pairs whose lines are all zero. CreateHeaderData spreads each pair's projects
' over header rows of eight columns and stamps each project with its page (Renban).
' CreateMeisaiData then writes one detail row per report line and page, placing each amount under
' the column with the matching code.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess

''' <summary>
''' 関接費配賦額出力作成ロジック
''' </summary>
Public Class ZaiPjHaifugakuOutputCreateLogic
	Inherits BusinessLogicBase

#Region "定数・Private変数定義"
	''' <summary>
	''' 出力制御.帳票№
	''' </summary>
	Const ChohyoNumber As Integer = 1
	''' <summary>
	''' 帳票並び順
	''' </summary>
	Const ChohyoOrderSort As String = "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"
	''' <summary>
	''' 連番
	''' </summary>
	Const RenbanColumn As String = "Renban"
	''' <summary>
	''' 関接費配賦先プロジェクト情報UT用フィルタ文字列
	''' </summary>
	Const KansetsuhiFilter As String = "KansetsuhiNaibuID={0} AND Tsukisu={1}"

	''' <summary>
	''' 関接費配賦先プロジェクト情報UT用MAX連番用フィルタ文字列
	''' </summary>
	Const KansetsuhiMaxRenbanFilter As String = "KansetsuhiNaibuID={0} AND Tsukisu={1}"
	''' <summary>
	''' 関接費配賦先プロジェクト情報UT用連番用フィルタ文字列
	''' </summary>
	Const KansetsuhiRenbanFilter As String = "KansetsuhiNaibuID={0} AND Tsukisu={1} AND Renban={2}"



	''' <summary>
	''' 関接費配賦先プロジェクト情報UTソート
	''' </summary>
	Const KansetsuhiSort As String = "ProjectCode ASC"


	''' <summary>
	''' 事業所設定ワークデータ
	''' </summary>
	Private m_BasicInfoData As ZaiBasicInfoData

	''' <summary>
	''' プロジェクト帳票名ワークデータ
	''' </summary>
	Private m_ProjectChohyoNameData As ZaiProjectChohyoNameData

	''' <summary>
	''' 帳票並び順拡張ワークデータ(入力用)
	''' </summary>
	Private m_ChohyoOrderExData As New VZaiChohyoOrderExData

	''' <summary>
	''' 帳票並び順拡張ワークデータ(出力用)
	''' </summary>
	Private m_OutputChohyoOrderExData As New VZaiKansetsuhiChohyoOrderExWorkData

	''' <summary>
	''' 出力帳票対象事業年度情報ワークデータ
	''' </summary>
	Private m_OutputJigyoNendoInfoData As ZaiFw2OutputJigyoNendoInfoData

	''' <summary>
	''' プロジェクト合計配賦発生データ
	''' </summary>
	Private m_ProjectGokeiHaifuHasseiData As CZaiProjectGokeiHaifuHasseiData

	''' <summary>
	''' 関接費配賦先プロジェクト情報データ
	''' </summary>
	Private m_KansetsuhiHaifusakiProjectInfoData As CZaiKansetsuhiHaifusakiProjectInfoData

	''' <summary>
	''' ヘッダデータ
	''' </summary>
	Private m_HeaderData As New CZaiKansetsuhiHaifugakuOutputHeaderData

	''' <summary>
	''' 明細データ
	''' </summary>
	Private m_MeisaiData As New CZaiKansetsuhiHaifugakuOutputMeisaiData

	''' <summary>
	''' 関接費内部ID&月数グループ情報
	''' </summary>
	Private m_GroupList As ArrayList

	''' <summary>
	''' 行連番リスト
	''' </summary>
	Private m_GyoRenbanList() As Integer
#End Region
#Region "プロパティ定義"
	''' <summary>
	''' 事業所設定ワークデータ
	''' </summary>
	Friend Property BasicInfoData() As ZaiBasicInfoData
		Get
			Return m_BasicInfoData
		End Get
		Set(ByVal Value As ZaiBasicInfoData)
			m_BasicInfoData = Value
		End Set
	End Property

	''' <summary>
	''' プロジェクト帳票名ワークデータ
	''' </summary>
	Friend Property ProjectChohyoNameData() As ZaiProjectChohyoNameData
		Get
			Return m_ProjectChohyoNameData
		End Get
		Set(ByVal Value As ZaiProjectChohyoNameData)
			m_ProjectChohyoNameData = Value
		End Set
	End Property

	''' <summary>
	''' 帳票並び順拡張ワークデータ(入力用)
	''' </summary>
	Friend Property ChohyoOrderExData() As VZaiChohyoOrderExData
		Get
			' Starts as an empty dataset created with the instance, and GetData imports rows into
			' it rather than replacing it, so its rows carry over if CreateReportData runs twice
			' on one instance.
			Return m_ChohyoOrderExData
		End Get
		Set(ByVal Value As VZaiChohyoOrderExData)
			m_ChohyoOrderExData = Value
		End Set
	End Property

	''' <summary>
	''' 帳票並び順拡張ワークデータ(出力用)
	''' </summary>
	Friend Property OutputChohyoOrderExData() As VZaiKansetsuhiChohyoOrderExWorkData
		Get
			' Cleared by CreateMeisaiData at the start of each pair and refilled by
			' SetutputChohyoOrderExData while CombinedProcess runs; the page loop of
			' CreateMeisaiData reads it back.
			Return m_OutputChohyoOrderExData
		End Get
		Set(ByVal value As VZaiKansetsuhiChohyoOrderExWorkData)
			m_OutputChohyoOrderExData = value
		End Set
	End Property

	''' <summary>
	''' 出力対象事業年度情報ワークデータ
	''' </summary>
	Friend Property OutputJigyoNendoInfoData() As ZaiFw2OutputJigyoNendoInfoData
		Get
			Return m_OutputJigyoNendoInfoData
		End Get
		Set(ByVal Value As ZaiFw2OutputJigyoNendoInfoData)
			m_OutputJigyoNendoInfoData = Value
		End Set
	End Property

	''' <summary>
	''' プロジェクト合計配賦発生データ
	''' </summary>
	Friend Property ProjectGokeiHaifuHasseiData() As CZaiProjectGokeiHaifuHasseiData
		Get
			Return m_ProjectGokeiHaifuHasseiData
		End Get
		Set(ByVal Value As CZaiProjectGokeiHaifuHasseiData)
			m_ProjectGokeiHaifuHasseiData = Value
		End Set
	End Property

	''' <summary>
	''' 関接費配賦先プロジェクト情報データ
	''' </summary>
	Friend Property KansetsuhiHaifusakiProjectInfoData() As CZaiKansetsuhiHaifusakiProjectInfoData
		Get
			' KansetsuhiOutputControl removes rows from this data and CreateHeaderData overwrites
			' its Renban column, which CreateMeisaiData reads to split projects by header page.
			Return m_KansetsuhiHaifusakiProjectInfoData
		End Get
		Set(ByVal Value As CZaiKansetsuhiHaifusakiProjectInfoData)
			m_KansetsuhiHaifusakiProjectInfoData = Value
		End Set
	End Property

	''' <summary>
	''' ヘッダデータ
	''' </summary>
	Friend Property HeaderData() As CZaiKansetsuhiHaifugakuOutputHeaderData
		Get
			' Created once with the instance and only appended to by CreateHeaderData, so rows
			' from an earlier CreateReportData call on the same instance stay in it.
			Return m_HeaderData
		End Get
		Set(ByVal Value As CZaiKansetsuhiHaifugakuOutputHeaderData)
			m_HeaderData = Value
		End Set
	End Property

	''' <summary>
	''' 明細データ
	''' </summary>
	Friend Property MeisaiData() As CZaiKansetsuhiHaifugakuOutputMeisaiData
		Get
			' Created once with the instance and only appended to by CreateMeisaiData;
			' CreateReportData tests its row count to decide whether there is anything to print.
			Return m_MeisaiData
		End Get
		Set(ByVal Value As CZaiKansetsuhiHaifugakuOutputMeisaiData)
			m_MeisaiData = Value
		End Set
	End Property

	''' <summary>
	''' 行連番グループ情報
	''' </summary>
	Friend Property GyoRenbanGroupInfo() As Integer()
		Get
			' Distinct GyoRenban values in ascending order, set by KansetsuhiOutputControl; every
			' later loop walks the report lines in this order.
			Return m_GyoRenbanList
		End Get
		Set(ByVal Value As Integer())
			m_GyoRenbanList = Value
		End Set
	End Property

	''' <summary>
	''' 関接費内部ID&月数グループ情報
	''' </summary>
	Friend Property KansetsuhiNaibuIDAndTsukisuGroupInfo() As ArrayList
		Get
			' Each element is an Integer array {KansetsuhiNaibuID, Tsukisu};
			' SetKansetsuhiNaibuIDAndTsukisuGroupInfo replaces the list and
			' KansetsuhiOutputControl removes the pairs that have no nonzero line.
			Return m_GroupList
		End Get
		Set(ByVal Value As ArrayList)
			m_GroupList = Value
		End Set
	End Property
#End Region
#Region "印刷用データ作成"
	''' <summary>
	''' 印刷用データ作成
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="inputData">入力データ</param>
	Public Function CreateReportData(ByVal userContext As UserContextData, ByVal inputData As ZaiPjHaifugakuInputData) As ZaiPjHaifugakuOutputResultData
		' The four calls must stay in this order, because each reads properties the previous one
		' filled, such as GyoRenbanGroupInfo, the pair list and the Renban values written by
		' CreateHeaderData.
		Dim returnData As New ZaiPjHaifugakuOutputResultData()

		'データ取得
		GetData(userContext, inputData)

		'作成処理へ必要なワークデータを追加編集する
		KansetsuhiOutputControl(inputData.ShutsuKingaku)

		'ヘッダ行データを作成する
		CreateHeaderData(inputData.KiKbn, inputData.ShutsuKingaku, inputData.KingakuTanni)
		'明細データを作成する
		CreateMeisaiData(inputData.KiKbn, inputData.ShutsuKingaku, inputData.KingakuTanni)

		'出力チェック
		If MeisaiData.C_ZaiKansetsuhiHaifugakuOutputMeisai.Rows.Count = 0 Then
			' No detail rows, for example when every pair was dropped for zero amounts, flags the
			' result as having nothing to print; the header dataset is returned either way.
			returnData.OutputDataFlg = False
		Else
			returnData.OutputDataFlg = True
		End If

		'設定
		returnData.HaifugakuOutputHeaderDs = HeaderData
		returnData.HaifugakuOutputMeisaiDs = MeisaiData
		' The title comes from the first row, so the name lookup in GetData must return at least
		' one row.
		returnData.Title = ProjectChohyoNameData.M_ZaiProjectChohyoName(0).ChohyoNameHaifugaku

		returnData.FromTsukisu = inputData.FromTsukisu
		' The month range is copied from the input as given, not derived from the loaded data.
		returnData.ToTsukisu = inputData.ToTsukisu

		Return returnData
	End Function
#End Region
#Region "データ取得"
	''' <summary>
	''' データ取得
	''' </summary>
	''' <param name="userContext">ユーザーコンテキスト</param>
	''' <param name="inputData">入力データ</param>
	Private Sub GetData(ByVal userContext As UserContextData, ByVal inputData As ZaiPjHaifugakuInputData)
		'事業所設定を取得
		BasicInfoData = New ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
		'プロジェクト帳票名データを取得
		ProjectChohyoNameData = New ZaiProjectChohyoNameDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

		' Held in a local so that only the filtered rows reach the ChohyoOrderExData property; the
		' local is disposed once they are imported.
		Dim chohyoOrderExData As VZaiChohyoOrderExData
		'帳票並び順拡張データを取得
		chohyoOrderExData = New VZaiChohyoOrderExDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ChohyoNumber, Nothing, Nothing, 0)

		'出力帳票対象事業年度情報を取得
		OutputJigyoNendoInfoData = (New ZaiFw2OutputCommonLogic()).GetOutputJigyoNendo(userContext, NullReplace.NInt(inputData.KiKbn))

		'プロジェクト合計配賦発生データを取得
		ProjectGokeiHaifuHasseiData = New ZaiPjZandakaResultDac().SelectGokeiHaifuData(userContext, inputData.KiKbn, True, inputData.KessanShiwake, inputData.FromKansetsuhiCode, inputData.ToKansetsuhiCode, Nothing, Nothing, 0)

		'関接費配賦先プロジェクト情報データの取得
		KansetsuhiHaifusakiProjectInfoData = New ZaiPjHaifugakuResultDac().SelectKansetsuhiHaifusakiProjectInfo(userContext, inputData.KiKbn, BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn, inputData.KessanShiwake, inputData.FromTsukisu, inputData.ToTsukisu, inputData.FromKansetsuhiCode, inputData.ToKansetsuhiCode, Nothing, Nothing, 0)


		'帳票並び順拡張(入力用)の追加
		Dim chohyoOrderExRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
		Dim sonekiKamokuData As ZaiGokeiKamokuData
		Dim gokeiKamokuCtrl As New ZaiFwGokeiKamokuLogic()
		' -1 stays as the exclusion value when the lookup returns Nothing, so the filter below
		' then excludes only rows whose InyoKamokuNaibuID is -1.
		Dim sonekiGokeiNaibuID As Integer = -1

		'損益計算書のノード(PjSonekiJyogaiGyo)の内部ＩＤを取得する
		sonekiKamokuData = gokeiKamokuCtrl.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "PjSonekiJyogaiGyo")

		If Not sonekiKamokuData Is Nothing Then
			' Only the first returned row supplies the GokeiNaibuID to exclude.
			sonekiGokeiNaibuID = sonekiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
		End If

		'帳票行一覧データを取得
		chohyoOrderExRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Copy(), DataTable).Select(String.Format("HyoKbn = 5 AND ((GyoKbn = '0' AND KamokuShiyoKbn = '1' AND KamokuProjectShiyoKbn = 1) OR (GyoKbn = '2' AND GokeiShiyoKbn = '1' AND GokeiProjectShiyoKbn = 1)) AND InyoKamokuNaibuID <> {0}", sonekiGokeiNaibuID), ChohyoOrderSort)

		' The filter keeps HyoKbn 5 rows that are either GyoKbn '0' lines with both kamoku use
		' flags set or GyoKbn '2' lines with both gokei use flags set. The rows are selected from
		' a copy of the table and sorted by ChohyoOrderSort, so ImportRow appends them to the
		' property's table in GyoRenban, KamokuCodeChar, GokeiCodeChar order, which
		' KansetsuhiOutputControl relies on to get ascending report lines.
		Dim r As DataRow
		For Each r In chohyoOrderExRows
			' Me.: the local chohyoOrderExData is the same name in VB, and the rows would go back into it.
			Me.ChohyoOrderExData.V_ZaiChohyoOrderEx.ImportRow(r)
		Next

		' The local can be disposed because ImportRow placed copies of the rows in the property's
		' table.
		chohyoOrderExData.Dispose()
		chohyoOrderExData = Nothing
		chohyoOrderExRows = Nothing
	End Sub
#End Region
#Region "関接費部門帳票明細表示制御"
	Private Sub KansetsuhiOutputControl(ByVal shutsuKingaku As String)

		Dim gyoGokeiNaibuIDs As New ArrayList
		'行表示順に内部ＩＤを取得する
		For Each ch As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In ChohyoOrderExData.V_ZaiChohyoOrderEx.Rows
			' Contains keeps each GyoRenban once, and because the rows are sorted by GyoRenban the
			' result is ascending; rows with 10, 10, 20 give {10, 20}.
			If Not gyoGokeiNaibuIDs.Contains(ch.GyoRenban) Then
				gyoGokeiNaibuIDs.Add(ch.GyoRenban)
			End If
		Next

		GyoRenbanGroupInfo = DirectCast(gyoGokeiNaibuIDs.ToArray(GetType(Integer)), Integer())
		gyoGokeiNaibuIDs = Nothing

		'関接費内部ID&月数グループ情報の設定
		SetKansetsuhiNaibuIDAndTsukisuGroupInfo()

		'金額が０の場合は対象外とする
		Dim shashutsuGoukei As Decimal = 0

		' Element 0 is KansetsuhiNaibuID and element 1 is Tsukisu, the month number passed to
		' GetColumnName.
		Dim kansetsuhiNaibuIdTsukisuGroup() As Integer		'{関接費内部ID,月数}
		Dim gyoRenban As Integer						'行連番

		Dim chohyoOrderEx As VZaiChohyoOrderExData		'帳票並び順拡張データ
		Dim joken As String
		Dim gokeiHaifuHasseiRows() As CZaiProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHasseiRow
		Dim rowWork As ArrayList = New ArrayList

		Dim kansetsuhiHaifusakiPjRows() As CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow
		Dim kansetsuhiHaifusakiPjRow As CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow

		'関接費内部ID&月数グループ分繰り返し
		Dim kansetsuhiNaibuIDAndTsukisuClone As ArrayList = DirectCast(KansetsuhiNaibuIDAndTsukisuGroupInfo.Clone(), ArrayList)
		' Iterates a shallow clone because the loop removes pairs from the original list; the
		' clone holds the same array objects, so Remove below finds each pair by reference.
		For Each kansetsuhiNaibuIdTsukisuGroup In kansetsuhiNaibuIDAndTsukisuClone
			' Reset for each pair so that a nonzero total left over from the previous pair cannot
			' keep this one.
			shashutsuGoukei = 0

			'行連番分繰り返し
			For Each gyoRenban In GyoRenbanGroupInfo
				'帳票並び順拡張データを行連番で抽出する
				chohyoOrderEx = GetChohyoOrderExByGyoRenban(gyoRenban)

				rowWork.Clear()
				For Each r As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chohyoOrderEx.V_ZaiChohyoOrderEx.Rows
					rowWork.Add(r.InyoKamokuNaibuID.ToString())
				Next
				' The IN list holds the InyoKamokuNaibuID of every layout row of this line; ids
				' 101 and 205 give "101,205".
				joken = String.Join(",", DirectCast(rowWork.ToArray(GetType(String)), String()))

				'発生データから関接費ごとに集計グループがある行を取得
				gokeiHaifuHasseiRows = DirectCast(ProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHassei.Select(String.Format("KansetsuhiNaibuID={0} AND BumonNaibuID={1} AND GokeiNaibuID IN ({2})", _
																						   kansetsuhiNaibuIdTsukisuGroup(0), 0, joken)), _
																					 CZaiProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHasseiRow())

				'この行連番は１つでも対象データの金額が０でない場合は対象とする。
				shashutsuGoukei = GetByGyoRenbanMoney(shutsuKingaku, kansetsuhiNaibuIdTsukisuGroup(1), gokeiHaifuHasseiRows, chohyoOrderEx)
				' BumonNaibuID 0 limits the check to the pair's own rows and leaves out its
				' projects; the first line whose signed total is nonzero keeps the pair and ends
				' the scan.
				If 0 <> shashutsuGoukei Then
					Exit For
				End If
			Next

			'この関接費内部ID&月数は１つの行連番も対象とならない場合は、関接費配賦先プロジェクト情報データより削除する
			If 0 = shashutsuGoukei Then
				'関接費ごとに集計グループがある行を取得

				kansetsuhiHaifusakiPjRows = DirectCast(KansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfo.Select(String.Format(KansetsuhiFilter, kansetsuhiNaibuIdTsukisuGroup(0), kansetsuhiNaibuIdTsukisuGroup(1))), _
						 CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow())

				'対象行削除
				For Each kansetsuhiHaifusakiPjRow In kansetsuhiHaifusakiPjRows
					' Removing the pair's project rows keeps them out of CreateHeaderData and
					' CreateMeisaiData. When GyoRenbanGroupInfo is empty, the total stays 0 and
					' every pair ends up here.
					KansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfo.RemoveC_ZaiKansetsuhiHaifusakiProjectInfoRow(kansetsuhiHaifusakiPjRow)
				Next
				'対象行とならないため、グループから削除
				KansetsuhiNaibuIDAndTsukisuGroupInfo.Remove(kansetsuhiNaibuIdTsukisuGroup)
			End If
		Next

		' Commits the table after the removals so the remaining rows carry no pending row state.
		KansetsuhiHaifusakiProjectInfoData.AcceptChanges()

		'必要なインスタンスを開放
		If Not chohyoOrderEx Is Nothing Then
			chohyoOrderEx.Dispose()
			chohyoOrderEx = Nothing
		End If
		rowWork = Nothing
		gokeiHaifuHasseiRows = Nothing
		kansetsuhiHaifusakiPjRows = Nothing
		kansetsuhiNaibuIDAndTsukisuClone = Nothing
	End Sub

#End Region

#Region "帳票並び順拡張ワークデータより行連番情報取得"
	''' <summary>
	''' 帳票並び順拡張ワークデータより行連番情報取得
	''' </summary>
	''' <param name="gyoRenban"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function GetChohyoOrderExByGyoRenban(ByVal gyoRenban As Integer) As VZaiChohyoOrderExData
		' Returns a new dataset, owned by the caller, holding only the layout rows of one
		' GyoRenban in ChohyoOrderSort order; a GyoRenban with no rows gives an empty table.
		Dim returnData As New VZaiChohyoOrderExData
		Dim chohyoOrderExRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

		chohyoOrderExRows = DirectCast(ChohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban={0}", gyoRenban), ChohyoOrderSort), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

		Dim r As DataRow
		For Each r In chohyoOrderExRows
			returnData.V_ZaiChohyoOrderEx.ImportRow(r)
		Next

		chohyoOrderExRows = Nothing

		Return returnData
	End Function

#End Region

#Region "金額列名取得"
	''' <summary>
	''' 金額列名取得
	''' </summary>
	''' <param name="shutsuKingaku"></param>
	''' <param name="tsukisu"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function GetColumnName(ByVal shutsuKingaku As String, ByVal tsukisu As Integer) As String
		' Returns the per-month amount column name. A shutsuKingaku of "1" picks HaifuHasseiGaku,
		' and any other value, Nothing included, picks HaifuRuikeiGaku: ("1", 3) gives
		' "HaifuHasseiGaku3" and ("2", 12) gives "HaifuRuikeiGaku12". Every amount lookup in this
		' class goes through it, so the amount tables need a column for each Tsukisu used.
		Dim returnData As String = String.Empty

		If "1".Equals(shutsuKingaku) Then
			returnData = String.Format("{0}{1}", "HaifuHasseiGaku", tsukisu)
		Else
			returnData = String.Format("{0}{1}", "HaifuRuikeiGaku", tsukisu)
		End If

		Return returnData
	End Function

#End Region

#Region "行連番より合計金額取得"
	''' <summary>
	''' 行連番より合計金額取得
	''' </summary>
	''' <param name="shutsuKingaku"></param>
	''' <param name="tsukisu"></param>
	''' <param name="checkRows"></param>
	''' <param name="chohyoOrderEx"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function GetByGyoRenbanMoney(ByVal shutsuKingaku As String, _
										 ByVal tsukisu As Integer, _
										 ByVal checkRows() As CZaiProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHasseiRow, _
										 ByVal chohyoOrderEx As VZaiChohyoOrderExData) As Decimal
		' Adds up the rows' amounts for one month, negating those whose layout row is a GyoKbn 0
		' line with KamokuTotalSeifuKbn M, so rows can cancel: 500 plus an M row of 500 gives 0.
		' The lookup at (0) needs a layout row for each GokeiNaibuID; that holds because the
		' caller selected the rows with an IN list built from the same chohyoOrderEx. An empty
		' array returns 0.
		Dim returnDate As Decimal = 0
		Dim kingakuColumnName As String = GetColumnName(shutsuKingaku, tsukisu)
		Dim chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

		For Each cr As CZaiProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHasseiRow In checkRows
			chohyoOrderExRow = DirectCast(chohyoOrderEx.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID={0}", cr.GokeiNaibuID)),  _
										  VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
			If "0".Equals(chohyoOrderExRow(0).GyoKbn) Then
				If "M".Equals(chohyoOrderExRow(0).KamokuTotalSeifuKbn) Then
					returnDate = returnDate + (NullReplace.NDec(cr(kingakuColumnName)) * -1)
				Else
					returnDate = returnDate + NullReplace.NDec(cr(kingakuColumnName))
				End If
			Else
				' GyoKbn 2 lines are added unsigned regardless of any sign flag.
				returnDate = returnDate + NullReplace.NDec(cr(kingakuColumnName))
			End If
		Next

		Return returnDate
	End Function

#End Region
#Region "ヘッダ行データ作成"
	''' <summary>
	''' ヘッダ行データ
	''' </summary>
	''' <param name="kiKbn">期区分</param>
	''' <param name="shutsuKingaku"></param>
	''' <param name="kingakuTanni"></param>
	Private Sub CreateHeaderData(ByVal kiKbn As String, ByVal shutsuKingaku As String, ByVal kingakuTanni As String)
		' Makes one header row per pair and page of eight columns. On page 1, column 1 holds the
		' pair itself and columns 2 to 8 take projects; later pages use all eight columns for
		' projects. A project gets a column only when it has a nonzero amount for the month.
		' Example: nine qualifying projects put seven on page 1 and two on page 2.
		Dim index As Integer = 1
		Dim headerRow As CZaiKansetsuhiHaifugakuOutputHeaderData.C_ZaiKansetsuhiHaifugakuOutputHeaderRow

		'関接費配賦先プロジェクト情報UT取得
		Dim kansetsuhiHaifusakiPjRows() As CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow
		Dim bumonHyojiNaibuID As Integer = 1		'部門表示内部ID
		Dim tsukisuRows() As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow
		For Each haifuHasseiGroup() As Integer In KansetsuhiNaibuIDAndTsukisuGroupInfo
			' index is the next free column on the current header row, and 0 means a new header
			' row must be created first.
			index = 0
			' bumonHyojiNaibuID is the page number; it becomes each header row's Renban and each
			' placed project's Renban.
			bumonHyojiNaibuID = 1

			'関接費内部IDと月数の単位でデータを取得
			kansetsuhiHaifusakiPjRows = DirectCast(KansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfo.Select(String.Format(KansetsuhiFilter, haifuHasseiGroup(0), haifuHasseiGroup(1)), KansetsuhiSort), _
									 CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow())

			'配賦率(編集)(配賦率の合計が100％になるよう端数部分の調整)
			Dim shukeiBumonRatioTotal As Decimal = 100
			For Each haifusakiPj As CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow In kansetsuhiHaifusakiPjRows
				' The remainder left after rounding every project's percentage goes to the project
				' marked HasuFutan "*". The remainder includes projects that are later skipped for
				' zero amounts. Example: three rates that round to 33.33 leave 0.01, so the marked
				' project shows 33.34.
				shukeiBumonRatioTotal = shukeiBumonRatioTotal - Math.RoundDown((haifusakiPj.HaifuRitsu * 100), 2)
			Next

			'必要なヘッダ行データを作成する
			For Each haifusakiPj As CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow In kansetsuhiHaifusakiPjRows
				If index = 0 Then
					' The header row is created when the first project of a page is reached, even
					' if that project then fails the amount check.
					headerRow = HeaderData.C_ZaiKansetsuhiHaifugakuOutputHeader.NewC_ZaiKansetsuhiHaifugakuOutputHeaderRow()

					'列の設定を行う
					headerRow.Tsukisu = haifuHasseiGroup(1)
					headerRow.KansetsuhiNaibuID = haifusakiPj.KansetsuhiNaibuID
					headerRow.Renban = bumonHyojiNaibuID

					' The brackets appear only when ShukeiBumonCode is set, while the code and
					' name are copied either way.
					If Not haifusakiPj.IsShukeiBumonCodeNull Then
						headerRow.BumonKakko1 = "【"
					End If
					headerRow.BumonID = haifusakiPj.ShukeiBumonCode
					headerRow.BumonName = haifusakiPj.ShukeiBumonName
					If Not haifusakiPj.IsShukeiBumonCodeNull Then
						headerRow.BumonKakko2 = "】"
					End If

					headerRow.FromJigyoNendoGGG = OutputJigyoNendoInfoData.FromJigyoNendoEra
					headerRow.FromJigyoNendoYY = OutputJigyoNendoInfoData.FromJigyoNendoYear
					headerRow.FromJigyoNendoMM = OutputJigyoNendoInfoData.FromJigyoNendoMonth
					headerRow.FromJigyoNendoDD = OutputJigyoNendoInfoData.FromJigyoNendoDay

					'提出時点取得
					tsukisuRows = DirectCast(OutputJigyoNendoInfoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select(String.Format("KiKbn={0} AND Tsukisu={1}", kiKbn, haifuHasseiGroup(1))), CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow())
					' Looks up the submission period for this KiKbn and month in the output-year
					' data; when nothing matches, the Teishutsu fields stay unset.
					If 0 < tsukisuRows.Length Then
						headerRow.TeishutsuGengo = tsukisuRows(0).KikanToEra
						headerRow.TeishutsuNen = tsukisuRows(0).KikanToYear
						headerRow.TeishutsuTsuki = tsukisuRows(0).KikanToMonth
					End If
					' Uses the same shutsuKingaku test as GetColumnName, so the label matches the
					' amount columns read.
					If "1".Equals(shutsuKingaku) Then
						headerRow.HaifuGakuKbn = "発生"
					Else
						headerRow.HaifuGakuKbn = "累計"
					End If

					headerRow.ToJigyoNendoGGG = OutputJigyoNendoInfoData.ToJigyoNendoEra
					headerRow.ToJigyoNendoYY = OutputJigyoNendoInfoData.ToJigyoNendoYear
					headerRow.ToJigyoNendoMM = OutputJigyoNendoInfoData.ToJigyoNendoMonth
					headerRow.ToJigyoNendoDD = OutputJigyoNendoInfoData.ToJigyoNendoDay

					'単位コード取得
					If "0".Equals(kingakuTanni) Then
						' Only a kingakuTanni of "0" gives the yen label; every other value gives
						' the thousands label.
						headerRow.Tanni = "  円"
					Else
						headerRow.Tanni = "千円"
					End If

					'配賦基準コード取得
					If bumonHyojiNaibuID = 1 Then
						' The basis name is shown on page 1 only.
						headerRow.HaifuKijunCode = haifusakiPj.KansetsuhiHaifuKijunName
					Else
						headerRow.HaifuKijunCode = String.Empty
					End If



					'ヘッダテーブルにデータを追加
					HeaderData.C_ZaiKansetsuhiHaifugakuOutputHeader.AddC_ZaiKansetsuhiHaifugakuOutputHeaderRow(headerRow)

					' Gives the project that opened the header row a Renban of 1; if this project
					' then qualifies, the assignment further down replaces it with the page
					' number.
					haifusakiPj.Renban = 1					'明細連番(関接費内部ID、月数ごとに採番)
					index = index + 1
				End If

				If index = 1 AndAlso bumonHyojiNaibuID = 1 Then
					'関接費
					headerRow.PjCode1 = haifusakiPj.KansetsuhiCode
					' Column 1 of page 1 holds the pair itself: its code and name, a rate of 0,
					' and the sum of HaifuKijunGaku over all of the pair's remaining project rows
					' for the month.
					headerRow.PjName1 = haifusakiPj.KansetsuhiName

					'関接費の行は配賦率を0とする
					headerRow.Haifuritsu1 = 0
					headerRow.HasuKbn1 = String.Empty

					'関接費部門の配賦基準額を合計し、出力
					headerRow.HaifuKijunGaku1 = NullReplace.NDec(KansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfo.Compute("SUM(HaifuKijunGaku)", _
																											   String.Format("Tsukisu={0} AND KansetsuhiNaibuID = '{1}'", haifuHasseiGroup(1), haifusakiPj.KansetsuhiNaibuID)))
					index = index + 1
				End If

				' Counts the pair's rows for this project (BumonNaibuID equal to the project's
				' ProjectNaibuID) whose month amount is nonzero; a project with none takes no
				' column and keeps its earlier Renban.
				If CInt(ProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHassei.Compute(String.Format("count({0})", GetColumnName(shutsuKingaku, haifuHasseiGroup(1))), _
												   String.Format("KansetsuhiNaibuID={0} AND BumonNaibuID={1} and {2}<>0 ", haifuHasseiGroup(0), haifusakiPj.ProjectNaibuID, GetColumnName(shutsuKingaku, haifuHasseiGroup(1))))) <> 0 Then

					' Columns are addressed by name, so the header table must have PjCode1 to
					' PjCode8 and the matching name, rate, HasuKbn and base-amount columns.
					headerRow(String.Format("PjCode{0}", index)) = haifusakiPj.ProjectCode
					headerRow(String.Format("PjName{0}", index)) = haifusakiPj.ProjectName

					'配賦率(編集)(配賦率の合計が100％になるよう端数部分の調整)
					headerRow(String.Format("Haifuritsu{0}", index)) = Math.RoundDown((haifusakiPj.HaifuRitsu * 100), 2) + If(haifusakiPj.HasuFutan = "*", shukeiBumonRatioTotal, 0D)
					headerRow(String.Format("HasuKbn{0}", index)) = haifusakiPj.HasuFutan

					'基準額(各集計プロジェクト行)
					headerRow(String.Format("HaifuKijunGaku{0}", index)) = haifusakiPj.HaifuKijunGaku

					' CreateMeisaiData later selects each page's projects by this Renban.
					haifusakiPj.Renban = bumonHyojiNaibuID					'明細連番(関接費内部ID、月数ごとに採番)

					index = index + 1
				End If

				' A value of 9 means column 8 was just filled, so the next qualifying project
				' starts a new header row with the next page number.
				If 9 = index Then
					index = 0
					bumonHyojiNaibuID = bumonHyojiNaibuID + 1
				End If
			Next
		Next
	End Sub


#End Region
#Region "OUT 明細データ作成"
	''' <summary>
	''' 明細データ
	''' </summary>
	''' <param name="kiKbn">期区分</param>
	''' <param name="shutsuKingaku"></param>
	''' <param name="kingakuTanni"></param>
	Private Sub CreateMeisaiData(ByVal kiKbn As String, ByVal shutsuKingaku As String, ByVal kingakuTanni As String)
		' For each pair, the first phase merges the month's nonzero rows through CombinedProcess,
		' per report line and per entry in projectNaibuIDList, into haifuHasseiWorkData. The
		' second phase runs once for each page from 1 to MAX(Renban). On each page it writes one
		' detail row per report line whose BumonNaibuID 0 entry has a work row, and puts each
		' project's amount in the Kingaku column whose header PjCode matches.
		Dim meisaiRow As CZaiKansetsuhiHaifugakuOutputMeisaiData.C_ZaiKansetsuhiHaifugakuOutputMeisaiRow

		'関接費内部ID,月数でループ
		Dim kasenKbn As Decimal 'M =-1 or P=1

		'プロジェクトのリスト
		Dim projectNaibuIDList As New ArrayList
		Dim joken As String
		Dim kansetsuhiHaifusakiPjRows() As CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow
		Dim renban As Integer
		Dim chohyoOrderEx As VZaiChohyoOrderExData
		Dim chohyoOrderExRows() As VZaiKansetsuhiChohyoOrderExWorkData.V_ZaiKansetsuhiChohyoOrderExWorkRow
		Dim haifuHasseiWorkRow As CZaiProjectGokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWorkRow
		Dim gokeiHaifuHasseiRows() As CZaiProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHasseiRow
		Dim gokeiHaifuHasseiWorkRows() As CZaiProjectGokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWorkRow
		' Declared Integer because the first phase fills projectNaibuIDList with Integer values;
		' the page phase later refills the same list with strings for an IN list.
		Dim lbumonNaibuID As Integer

		Dim rowWork As New ArrayList
		Dim haifuHasseiWorkData As New CZaiProjectGokeiHaifuHasseiWorkData	'配賦発生ワークデータ
		Dim index As Integer = 1

		' Holds the detail rows of one page so that the KasenKbn pass below sees only that page's
		' rows before they are copied into MeisaiData.
		Dim kiDataWork As New CZaiKansetsuhiHaifugakuOutputMeisaiData

		For Each ym As Integer() In KansetsuhiNaibuIDAndTsukisuGroupInfo
			'出力用帳票並び順のレコードをクリア
			OutputChohyoOrderExData.Clear()

			'関接費内部ID&月数のプロジェクトを取得
			kansetsuhiHaifusakiPjRows = DirectCast(KansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfo.Select(String.Format(KansetsuhiFilter, ym(0), ym(1)), KansetsuhiSort), _
									 CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow())

			'プロジェクトのリストを作成
			projectNaibuIDList.Clear()
			For Each pj As CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow In kansetsuhiHaifusakiPjRows
				' Entry 0, which stands for the pair's own rows, is put first unless the first
				' project already has ProjectNaibuID 0; projects 7 and 9 give {0, 7, 9}.
				If 0 = projectNaibuIDList.Count AndAlso
				   0 <> pj.ProjectNaibuID Then
					projectNaibuIDList.Add(0)
				End If

				projectNaibuIDList.Add(pj.ProjectNaibuID)
			Next
			'使用後クリア
			kansetsuhiHaifusakiPjRows = Nothing

			' Cleared for each pair; it ends up with one row per report line and entry whose
			' merged amount is nonzero.
			haifuHasseiWorkData.Clear()
			'行連番でループ
			For Each gyoRenban As Integer In GyoRenbanGroupInfo
				'行連番の帳票並び順拡張データを取得する
				chohyoOrderEx = GetChohyoOrderExByGyoRenban(gyoRenban)

				'取得した集計行の内部IDを条件にする
				rowWork.Clear()
				For Each chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chohyoOrderEx.V_ZaiChohyoOrderEx.Rows
					rowWork.Add(chohyoRow.InyoKamokuNaibuID.ToString())
				Next
				joken = String.Join(",", DirectCast(rowWork.ToArray(GetType(String)), String()))

				'プロジェクトごとに繰り返し
				For Each lbumonNaibuID In projectNaibuIDList
					'関接費内部ID・プロジェクト・集計行に紐付く
					'金額が０以外のデータを発生データより取得する
					gokeiHaifuHasseiRows = DirectCast(ProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHassei.Select(String.Format("KansetsuhiNaibuID={0} AND BumonNaibuID={1} AND GokeiNaibuID IN ({2}) AND {3}<>0", _
																												ym(0), lbumonNaibuID, joken, GetColumnName(shutsuKingaku, ym(1))), "KansetsuhiCode ASC, BumonCode ASC, GokeiCodeChar ASC"), CZaiProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHasseiRow())

					' Besides returning the merged row, this call appends the line's layout row
					' for this entry to OutputChohyoOrderExData, which the page phase reads back.
					haifuHasseiWorkRow = CombinedProcess(gyoRenban, shutsuKingaku, kingakuTanni, ym(1), gokeiHaifuHasseiRows, chohyoOrderEx)

					' A merged total of 0, such as +200 plus an M row of 200, counts as no data.
					' When the pair's own entry (0, first in the list) has nothing for a line,
					' that line's projects are not read at all.
					If Not haifuHasseiWorkRow Is Nothing AndAlso 0 <> NullReplace.NDec(haifuHasseiWorkRow(GetColumnName(shutsuKingaku, ym(1)))) Then
						'データが取得できた場合は配賦発生ワークデータに追加する
						haifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.LoadDataRow(haifuHasseiWorkRow.ItemArray, True)

					ElseIf 0 = lbumonNaibuID Then
						'関接費の行で0円の場合はこの行連番を抜ける
						Exit For

					Else
						'データが存在しない場合は、次のデータへ
						Continue For
					End If
				Next

			Next

			'「関接費内部ID&月数」の最大連番を取得する
			renban = NullReplace.NInt(KansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfo.Compute(String.Format("MAX({0})", RenbanColumn), _
													 String.Format("KansetsuhiNaibuID={0} AND Tsukisu={1}", ym(0), ym(1))))

			'関接費内部ID&月数の連番ごとに繰り返し
			For ml As Integer = 1 To renban
				' ml is the page number assigned as Renban by CreateHeaderData, and kiDataWork is
				' reset so that each page gets its own KasenKbn pass.
				kiDataWork.Clear()

				'関接費配賦先プロジェクト情報データより該当連番のプロジェクト一覧を作成する
				projectNaibuIDList.Clear()
				' Lists the projects placed on page ml as strings for the IN list below.
				kansetsuhiHaifusakiPjRows = DirectCast(KansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfo.Select(String.Format(KansetsuhiRenbanFilter, ym(0), ym(1), ml), KansetsuhiSort), _
																					 CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow())

				For Each pj As CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow In kansetsuhiHaifusakiPjRows
					' Entry 0 is added on page 1 only, so later pages show project amounts only.
					If 0 = projectNaibuIDList.Count AndAlso
					  1 = ml AndAlso
					  0 <> pj.ProjectNaibuID Then
						projectNaibuIDList.Add("0")
					End If
					projectNaibuIDList.Add(pj.ProjectNaibuID.ToString())
				Next

				For Each gyoRenban As Integer In GyoRenbanGroupInfo
					'各行連番の部門０があるか調べる
					If 0 <> NullReplace.NInt(haifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.Compute("COUNT(BumonNaibuID)", String.Format("GyoRenban={0} AND KansetsuhiNaibuID={1} AND BumonNaibuID={2}", _
																																		  gyoRenban, ym(0), 0))) Then
						' A line is printed on a page only if the pair's own entry (BumonNaibuID
						' 0) has a work row for it, and this test applies even on pages where that
						' entry is not listed.
						index = 1
						gokeiHaifuHasseiWorkRows = DirectCast(haifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.Select(String.Format("GyoRenban={0} AND KansetsuhiNaibuID={1} AND BumonNaibuID IN ({2})", _
																																			gyoRenban, ym(0), String.Join(",", DirectCast(projectNaibuIDList.ToArray(GetType(String)), String()))), _
																					   "KansetsuhiCode ASC, BumonCode ASC, GokeiCodeChar ASC"), CZaiProjectGokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWorkRow())

						For Each rr As CZaiProjectGokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWorkRow In gokeiHaifuHasseiWorkRows

							' index counts the work rows of this line. Only the first one builds
							' the detail row, and the rest add their amounts to other Kingaku
							' columns of that same row.
							If index = 1 Then
								meisaiRow = kiDataWork.C_ZaiKansetsuhiHaifugakuOutputMeisai.NewC_ZaiKansetsuhiHaifugakuOutputMeisaiRow

								meisaiRow.Tsukisu = ym(1)
								meisaiRow.KansetsuhiNaibuID = rr.KansetsuhiNaibuID
								meisaiRow.Renban = ml

								'出力帳票並び順(拡張)のレコード取得
								'行連番 ＋ 集計行 ＋ 関接費内部ID ＋ プロジェクト内部ID=0の行
								chohyoOrderExRows = OutputChohyoOrderExData.V_ZaiKansetsuhiChohyoOrderExWork.Select(String.Format("GyoRenban={0} AND InyoKamokuNaibuID={1} AND KansetsuhiNaibuID={2} AND ProjectNaibuID={3}", _
																											gyoRenban, rr.GokeiNaibuID, ym(0), 0))

								' The layout row is found with ProjectNaibuID 0, which is the row
								' CombinedProcess stored for the pair's own entry, under the first
								' work row's GokeiNaibuID. The (0) index needs such a row to
								' exist.
								meisaiRow.GyoRenban = chohyoOrderExRows(0).GyoRenban
								' NameKakkoKbn values 0 to 3 choose no bracket or one of three
								' bracket pairs; any other value leaves Kakko1 and Kakko2 unset.
								If "0".Equals(chohyoOrderExRows(0).NameKakkoKbn) Then
									meisaiRow.Kakko1 = String.Empty
								ElseIf "1".Equals(chohyoOrderExRows(0).NameKakkoKbn) Then
									meisaiRow.Kakko1 = "【"
								ElseIf "2".Equals(chohyoOrderExRows(0).NameKakkoKbn) Then
									meisaiRow.Kakko1 = "〔"
								ElseIf "3".Equals(chohyoOrderExRows(0).NameKakkoKbn) Then
									meisaiRow.Kakko1 = "（"
								End If

								' NameKbn 0 takes the kamoku or gokei display name according to
								' GyoKbn and passes it through Strings.RemoveSpace; NameKbn 1
								' takes ShiteiHyojiNameH.
								If "0".Equals(chohyoOrderExRows(0).NameKbn) Then
									If "0".Equals(chohyoOrderExRows(0).GyoKbn) Then
										meisaiRow.KamokuName = chohyoOrderExRows(0).KamokuHyojiName
									ElseIf "2".Equals(chohyoOrderExRows(0).GyoKbn) Then
										meisaiRow.KamokuName = chohyoOrderExRows(0).GokeiHyojiName
									End If
									meisaiRow.KamokuName = Strings.RemoveSpace(meisaiRow.KamokuName)
								ElseIf "1".Equals(chohyoOrderExRows(0).NameKbn) Then
									meisaiRow.KamokuName = chohyoOrderExRows(0).ShiteiHyojiNameH
								End If
								If "0".Equals(chohyoOrderExRows(0).NameKakkoKbn) Then
									meisaiRow.Kakko2 = String.Empty
								ElseIf "1".Equals(chohyoOrderExRows(0).NameKakkoKbn) Then
									meisaiRow.Kakko2 = "】"
								ElseIf "2".Equals(chohyoOrderExRows(0).NameKakkoKbn) Then
									meisaiRow.Kakko2 = "〕"
								ElseIf "3".Equals(chohyoOrderExRows(0).NameKakkoKbn) Then
									meisaiRow.Kakko2 = "）"
								End If

								' For merged lines (CombinedFlag), a GyoKbn 0 code shows as ****
								' or as the real code depending on CodeOutputKbn. Unmerged GyoKbn
								' 0 lines always show the code, and GyoKbn 2 lines never do.
								If chohyoOrderExRows(0).CombinedFlag Then
									If "0".Equals(chohyoOrderExRows(0).GyoKbn) Then
										If "0".Equals(chohyoOrderExRows(0).CodeOutputKbn) Then
											meisaiRow.KamokuCode = "****"
										ElseIf "1".Equals(chohyoOrderExRows(0).CodeOutputKbn) Then
											meisaiRow.KamokuCode = chohyoOrderExRows(0).KamokuCodeChar
										End If
									ElseIf "2".Equals(chohyoOrderExRows(0).GyoKbn) Then
										meisaiRow.KamokuCode = String.Empty
									End If
								Else
									If "0".Equals(chohyoOrderExRows(0).GyoKbn) Then
										meisaiRow.KamokuCode = chohyoOrderExRows(0).KamokuCodeChar
									ElseIf "2".Equals(chohyoOrderExRows(0).GyoKbn) Then
										meisaiRow.KamokuCode = String.Empty
									End If
								End If

								meisaiRow.KasenKbn = NullReplace.NInt(chohyoOrderExRows(0).KasenKbn)
								meisaiRow.AmikakeKbn = NullReplace.NInt(chohyoOrderExRows(0).KasenKbn)

								' The sign comes from the first work row's layout row and is
								' applied to every amount on this detail row, on top of any sign
								' CombinedProcess already applied.
								If "M".Equals(chohyoOrderExRows(0).SeifuKbn) Then
									kasenKbn = -1
								Else
									kasenKbn = 1
								End If

								kiDataWork.C_ZaiKansetsuhiHaifugakuOutputMeisai.AddC_ZaiKansetsuhiHaifugakuOutputMeisaiRow(meisaiRow)
							End If

							'ヘッダのプロジェクト列を検索し、金額を設定する列を決める
							Dim indexP As Integer = 1
							' Finds the header row for this pair, month and page. Columns 1 to 8
							' are searched for a PjCode equal to the row's BumonCode, and column 1
							' is used when none matches.
							Dim haifuHeaderRow As CZaiKansetsuhiHaifugakuOutputHeaderData.C_ZaiKansetsuhiHaifugakuOutputHeaderRow = HeaderData.C_ZaiKansetsuhiHaifugakuOutputHeader.FindByTsukisuKansetsuhiNaibuIDRenban(ym(1), rr.KansetsuhiNaibuID, ml)

							For pLoop As Integer = 1 To 8 Step 1
								If NullReplace.NStr(haifuHeaderRow(String.Format("PjCode{0}", pLoop))) = rr.BumonCode Then
									indexP = pLoop
									Exit For
								End If
							Next

							' A kingakuTanni of "0" writes the signed amount, "1" writes
							' Math.Divide of it by 1000 with 0 as the third argument, and any
							' other value leaves the column unset.
							If "0".Equals(kingakuTanni) Then
								meisaiRow(String.Format("Kingaku{0}", indexP)) = NullReplace.NDec(rr(GetColumnName(shutsuKingaku, ym(1)))) * kasenKbn
							ElseIf "1".Equals(kingakuTanni) Then
								meisaiRow(String.Format("Kingaku{0}", indexP)) = Math.Divide(NullReplace.NDec(rr(GetColumnName(shutsuKingaku, ym(1)))) * kasenKbn, 1000, 0)
							End If

							'明細連番
							index = index + 1
						Next
					End If
				Next

				'明細データに追加
				For li As Integer = 0 To kiDataWork.C_ZaiKansetsuhiHaifugakuOutputMeisai.Rows.Count - 1 Step 1
					' Raises each row's KasenKbn to the next row's value when the next value is
					' larger, one step only: 0, 0, 2 becomes 0, 2, 2. Rows are compared in the
					' order they were added, which follows GyoRenbanGroupInfo.
					If 0 < li AndAlso
					   kiDataWork.C_ZaiKansetsuhiHaifugakuOutputMeisai(li - 1).KasenKbn < kiDataWork.C_ZaiKansetsuhiHaifugakuOutputMeisai(li).KasenKbn Then
						kiDataWork.C_ZaiKansetsuhiHaifugakuOutputMeisai(li - 1).KasenKbn = kiDataWork.C_ZaiKansetsuhiHaifugakuOutputMeisai(li).KasenKbn
					End If
				Next

				Dim kh As CZaiKansetsuhiHaifugakuOutputMeisaiData.C_ZaiKansetsuhiHaifugakuOutputMeisaiRow
				' ImportRow copies the page's rows into MeisaiData, so kiDataWork can be cleared
				' for the next page.
				For Each kh In kiDataWork.C_ZaiKansetsuhiHaifugakuOutputMeisai.Rows
					MeisaiData.C_ZaiKansetsuhiHaifugakuOutputMeisai.ImportRow(kh)
				Next
			Next

		Next

	End Sub
#End Region
#Region "合算処理"
	''' <summary>
	''' 合算処理
	''' </summary>
	''' <param name="gyoRenban">行連番</param>
	''' <param name="shutsuKingaku">出力金額</param>
	''' <param name="kingakuTanni">金額単位</param>
	''' <param name="tsukisu">生成対象月数</param>
	''' <param name="checkRows">抽出行配列</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function CombinedProcess(ByVal gyoRenban As Integer, _
									 ByVal shutsuKingaku As String, ByVal kingakuTanni As String, _
									 ByVal tsukisu As Integer, _
									 ByVal checkRows() As CZaiProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHasseiRow, _
									 ByVal chohyoOrderEx As VZaiChohyoOrderExData _
									 ) As CZaiProjectGokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWorkRow

		'集計行の場合の処理管理ワークデータ
		Dim returnRow As CZaiProjectGokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWorkRow = Nothing
		'帳票連番毎のワークデータ格納先
		Dim gokeiHaifuHasseiWorkData As New CZaiProjectGokeiHaifuHasseiWorkData
		' Signs each input row's amount the way GetByGyoRenbanMoney does and copies every nonzero
		' row, tagged with its GyoRenban, into a local work table. It returns a detached row:
		' Nothing when no row is nonzero, a copy when there is one, and for two or more the first
		' row's values carrying the SUM of all signed amounts. Example: 300 plus an M row of 200
		' returns 100, and the layout row is recorded with CombinedFlag True.
		Dim workRow As CZaiProjectGokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWorkRow
		Dim chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
		Dim shashutsuGoukei As Decimal = 0	'出力金額
		Dim kingakuColumnName As String = GetColumnName(shutsuKingaku, tsukisu)

		For Each cr As CZaiProjectGokeiHaifuHasseiData.C_ZaiProjectGokeiHaifuHasseiRow In checkRows
			'キーとなる内部ＩＤで帳票並び順テーブルを検索
			chohyoOrderExRow = DirectCast(chohyoOrderEx.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID={0}", cr.GokeiNaibuID)),  _
										  VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

			'金額項目に値を作成
			If "0".Equals(chohyoOrderExRow(0).GyoKbn) Then
				If "M".Equals(chohyoOrderExRow(0).KamokuTotalSeifuKbn) Then
					shashutsuGoukei = NullReplace.NDec(cr(kingakuColumnName)) * -1
				Else
					shashutsuGoukei = NullReplace.NDec(cr(kingakuColumnName))
				End If
			Else
				shashutsuGoukei = NullReplace.NDec(cr(kingakuColumnName))
			End If

			'対象データ金額が０以外の場合は
			'配賦発生ワークデータに金額を設定し作成する
			If 0 <> shashutsuGoukei Then
				workRow = gokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.NewC_ZaiProjectGokeiHaifuHasseiWorkRow()

				' Copies by the amount table's column captions, so the work table must carry each
				' of them plus GyoRenban; a fresh dataset supplies the column list.
				For Each cl As DataColumn In New CZaiProjectGokeiHaifuHasseiData().C_ZaiProjectGokeiHaifuHassei.Columns
					workRow(cl.Caption) = cr(cl.Caption)
				Next
				workRow.GyoRenban = gyoRenban
				'金額の一時保管

				workRow(kingakuColumnName) = shashutsuGoukei

				gokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.AddC_ZaiProjectGokeiHaifuHasseiWorkRow(workRow)
			End If
		Next

		'合算処理
		If 1 = gokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.Count Then
			'1件の場合は行の設定を行う
			returnRow = gokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.NewC_ZaiProjectGokeiHaifuHasseiWorkRow()

			' The returned row is never added to a table; the caller copies its ItemArray into its
			' own work data.
			returnRow.ItemArray = gokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.Rows(0).ItemArray

			'帳票並び順(出力用)の設定処理
			SetutputChohyoOrderExData(chohyoOrderEx, returnRow.GokeiNaibuID, returnRow.KansetsuhiNaibuID, returnRow.BumonNaibuID, False)
		ElseIf 2 <= gokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.Count Then
			'2件以上の場合は行の設定後金額を合計する
			returnRow = gokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.NewC_ZaiProjectGokeiHaifuHasseiWorkRow()

			returnRow.ItemArray = gokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.Rows(0).ItemArray
			' The other columns, such as GokeiNaibuID and BumonNaibuID, keep the first nonzero
			' row's values. In both branches the layout row is recorded with BumonNaibuID as
			' ProjectNaibuID, so the pair's own entry is stored under 0 for the page phase to
			' find.
			returnRow(kingakuColumnName) = NullReplace.NDec(gokeiHaifuHasseiWorkData.C_ZaiProjectGokeiHaifuHasseiWork.Compute(String.Format("SUM({0})", kingakuColumnName), String.Empty))

			'帳票並び順(出力用)の設定処理
			SetutputChohyoOrderExData(chohyoOrderEx, returnRow.GokeiNaibuID, returnRow.KansetsuhiNaibuID, returnRow.BumonNaibuID, True)
		End If

		Return returnRow
	End Function
#End Region
#Region "帳票並び順(出力用)の設定処理"
	''' <summary>
	''' 帳票並び順(出力用)の設定処理
	''' </summary>
	''' <param name="chohyoOrderEx">帳票並び順(拡張)データ</param>
	''' <param name="inyoKamokuNaibuID">引用科目内部ID</param>
	''' <param name="kansetsuhiNaibuID">関接費内部ID</param>
	''' <param name="projectNaibuID">プロジェクト内部ID</param>
	'''  <param name="combinedFlag">合算行判定</param>
	''' <remarks></remarks>
	Private Sub SetutputChohyoOrderExData(ByVal chohyoOrderEx As VZaiChohyoOrderExData, _
										  ByVal inyoKamokuNaibuID As Integer, _
										  ByVal kansetsuhiNaibuID As Integer, _
										  ByVal projectNaibuID As Integer, _
										  ByVal combinedFlag As Boolean)
		' Copies the layout row whose InyoKamokuNaibuID matches into OutputChohyoOrderExData and
		' sets the three key fields from the arguments. The (0) index needs a match, which holds
		' because the id comes from a row selected with an IN list of the same chohyoOrderEx.
		Dim chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
		Dim outputChohyoOrderExRow As VZaiKansetsuhiChohyoOrderExWorkData.V_ZaiKansetsuhiChohyoOrderExWorkRow

		'帳票並び順拡張データからキーとなる行を抽出
		chohyoOrderExRow = DirectCast(chohyoOrderEx.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID={0}", inyoKamokuNaibuID)),  _
											VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
		outputChohyoOrderExRow = OutputChohyoOrderExData.V_ZaiKansetsuhiChohyoOrderExWork.NewV_ZaiKansetsuhiChohyoOrderExWorkRow()

		'引数にて設定されたものを除き設定する
		For Each cl As DataColumn In OutputChohyoOrderExData.V_ZaiKansetsuhiChohyoOrderExWork.Columns
			' Every other output column is copied by name, so each one must also exist in the
			' input layout table.
			If Not "KansetsuhiNaibuID".Equals(cl.ColumnName) AndAlso
				Not "ProjectNaibuID".Equals(cl.ColumnName) AndAlso
				Not "CombinedFlag".Equals(cl.ColumnName) Then
				outputChohyoOrderExRow(cl.ColumnName) = chohyoOrderExRow(0)(cl.ColumnName)
			End If
		Next

		outputChohyoOrderExRow.KansetsuhiNaibuID = kansetsuhiNaibuID
		outputChohyoOrderExRow.ProjectNaibuID = projectNaibuID
		outputChohyoOrderExRow.CombinedFlag = combinedFlag

		' LoadDataRow with True adds the row as unchanged; if the table has a primary key, an
		' existing row with the same key is updated instead.
		OutputChohyoOrderExData.V_ZaiKansetsuhiChohyoOrderExWork.LoadDataRow(outputChohyoOrderExRow.ItemArray, True)
	End Sub
#End Region

	''' <summary>
	''' 関接費内部ID&月数グループ情報
	''' </summary>
	Private Sub SetKansetsuhiNaibuIDAndTsukisuGroupInfo()
		' Rebuilds the pair list from the remaining project rows, keeping each distinct
		' {KansetsuhiNaibuID, Tsukisu} once in order of first appearance, found by a linear scan
		' of the pairs so far. Rows (5,1), (5,1), (5,2) give {5,1} and {5,2}.
		KansetsuhiNaibuIDAndTsukisuGroupInfo = New ArrayList

		Dim joken As Boolean
		For Each kr As CZaiKansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfoRow In KansetsuhiHaifusakiProjectInfoData.C_ZaiKansetsuhiHaifusakiProjectInfo.Rows
			joken = True
			For Each ym As Integer() In KansetsuhiNaibuIDAndTsukisuGroupInfo
				If ym(0) = kr.KansetsuhiNaibuID AndAlso _
				   ym(1) = kr.Tsukisu Then
					joken = False
					Exit For
				End If
			Next
			If joken Then
				KansetsuhiNaibuIDAndTsukisuGroupInfo.Add(New Integer() {kr.KansetsuhiNaibuID, kr.Tsukisu})
			End If
		Next
	End Sub

End Class
