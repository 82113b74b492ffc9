' Builds general-ledger rows for one own account, optionally narrowed by sub-account, department
' and up to ten description filters, for display, print or CSV output. GetMotochoList and
' IsMotochoList both call CreateSearchMotochoData. That method loads the client's master data sets
' and turns the search conditions into a SQL WHERE fragment that it hands to the journal query.
' Unless it is only checking whether data exists, it then walks the fetched rows once per
' description filter and per month, keeping a running balance and adding carry-forward,
' tax-transfer, monthly-total and cumulative rows through MeisaiDataOutput. For print, PageControl
' then numbers pages, assigns sort keys and inserts break rows, and the rows are finally copied
' into the result in output order.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess

''' <summary>
''' Holds no instance fields, only constants, so each call works on the data sets it loads for
''' itself.
''' </summary>
Public Class ZaiGtSearchMotochoLogic
	Inherits BusinessLogicBase

#Region "定数"

	''' <summary>
	''' Selects which counterpart columns the search filters on: 0 uses the AiteKamoku columns, 1
	''' the Kari (debit) columns, 2 the Kashi (credit) columns; any other value adds no
	''' counterpart-account clause.
	''' </summary>
	Private Const AiteKariKashi As Integer = 0
	Private Const AiteKari As Integer = 1
	Private Const AiteKashi As Integer = 2

	''' <summary>
	''' Compared with outputKbn by plain equality; print adds paging and cumulative rows, display
	''' hides unused columns and tax-separation rows, and CSV only shares the display sort order.
	''' </summary>
	Private Const OutputKbnDisplay As Integer = 1
	Private Const OutputKbnPrint As Integer = 2
	Private Const OutputKbnCSV As Integer = 4

	''' <summary>
	''' The own account's KariKashiKbn decides the sign of the balance: for "0" the balance moves by
	''' debit minus credit, for "1" by credit minus debit.
	''' </summary>
	Private Const KariKashiKbnKarikata As String = "0"
	Private Const KariKashiKbnKashikata As String = "1"
	''' <summary>
	''' Getsusho and Getsumatsu are the EndOperationFlg values PageControl sets when the next row
	''' starts a new description block (1) or a new month (2).
	''' </summary>
	Private Const NoChange As Integer = 0
	Private Const Getsusho As Integer = 1
	Private Const Getsumatsu As Integer = 2

	''' <summary>
	''' Passed as ShoriKbn to the tax-separation input for every separation call in this class.
	''' </summary>
	Private Const BunriShoriKbn As Integer = 0

	'消費税等振替用摘要
	Private Const TekiyoShohizeiTouFurikae As String = "　消費税等振替分"

	Private Const SyubetsuKariuke As Integer = 15     '種別：仮受消費税等振替
	Private Const SyubetsuKaribarai As Integer = 16   '種別：仮払消費税等振替

	''' <summary>
	''' A FusenColorKbn equal to this value filters for rows that have any sticky-note colour,
	''' instead of one particular colour.
	''' </summary>
	Private Const FusenColorTypeAll As String = "8"

#End Region

	'''' <summary>
	'''' 総勘定元帳データの取得処理
	'''' </summary>
	'''' <param name="userContext">ユーザーコンテキストデータ</param>
	'''' <param name="outputKbn">出力区分</param>
	'''' <param name="pageGyosuu">頁行数</param>
	'''' <param name="searchMotochoLogicData">検索条件データ</param>
	'''' <returns>CZaiMotochoResultDataオブジェクト</returns>
	Public Function GetMotochoList(ByVal userContext As UserContextData, ByVal outputKbn As Integer, ByVal pageGyosuu As Integer, ByVal searchMotochoLogicData As ZaiGtSearchMotochoLogicData) As CZaiMotochoResultData
		' Passing False runs the full ledger build; the result is Nothing when a master load fails
		' or no journal row matches.
		Dim dataFlg As Boolean = False
		Dim result As CZaiMotochoResultData = Me.CreateSearchMotochoData(userContext, outputKbn, pageGyosuu, searchMotochoLogicData, dataFlg)
		Return result
	End Function


	'''' <summary>
	'''' 総勘定元帳にデータがあるかを返却する処理
	'''' </summary>
	'''' <param name="userContext">ユーザーコンテキストデータ</param>
	'''' <param name="outputKbn">出力区分</param>
	'''' <param name="pageGyosuu">頁行数</param>
	'''' <param name="searchMotochoLogicData">検索条件データ</param>
	'''' <returns>総勘定元帳にデータが存在した場合True</returns>
	Public Function IsMotochoList(ByVal userContext As UserContextData, ByVal outputKbn As Integer, ByVal pageGyosuu As Integer, ByVal searchMotochoLogicData As ZaiGtSearchMotochoLogicData) As Boolean
		' Passing True skips balances, synthetic rows and paging, so the check only runs the
		' search and copies the matched rows.
		Dim dataFlg As Boolean = True
		Dim result As CZaiMotochoResultData = Me.CreateSearchMotochoData(userContext, outputKbn, pageGyosuu, searchMotochoLogicData, dataFlg)
		If result Is Nothing Then
			Return False
		Else
			' In display mode, rows flagged IsZeinukiSeparation are dropped from the result, so a
			' search that matches only such rows still yields False here.
			If result.C_ZaiMotochoResult.Count = 0 Then
				Return False
			Else
				Return True
			End If
		End If
	End Function


#Region "Privateメソッド"

	'''' <summary>
	'''' 総勘定元帳データの作成処理
	'''' </summary>
	'''' <param name="userContext">ユーザーコンテキストデータ</param>
	'''' <param name="outputKbn">出力区分</param>
	'''' <param name="pageGyosuu">頁行数</param>
	'''' <param name="searchMotochoLogicData">検索条件データ</param>
	'''' <param name="dataFlg">データ有無の判定のみ行う場合True</param>
	'''' <returns>総勘定元帳データ</returns>
	Private Function CreateSearchMotochoData(ByVal userContext As UserContextData, ByVal outputKbn As Integer, ByVal pageGyosuu As Integer, ByVal searchMotochoLogicData As ZaiGtSearchMotochoLogicData, ByVal dataFlg As Boolean) As CZaiMotochoResultData

		' The office ID and client internal ID key every master and journal lookup in this method.
		Dim JimushoID As String = userContext.JimushoID
		Dim NaibuID As Integer = userContext.Komonsaki.NaibuID
		Dim KomonsakiDs As CmmKomonsakiInfoData
		Dim komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData
		Dim ZaiBasicInfoDs As ZaiBasicInfoData
		Dim ZaiOutputStyleDs As ZaiOutputStyleData

		Dim ZaiHojoKamokuDs As ZaiHojoKamokuData
		Dim ZaiKanjoKamokuDs As ZaiKanjoKamokuData
		Dim ZaiKazeiKbnDs As ZaiKazeiKbnData
		Dim ZaiKomonsakiBumonInfoDs As CmmZaiKomonsakiBumonInfoData

		'税率データ
		Dim ZaiZeiritsuDs As ZaiZeiritsuData
		Dim zeiritsuDac As ZaiZeiritsuDac
		'要素識別データ
		Dim ZaiYosoShikibetsuDs As ZaiYosoShikibetsuData
		Dim yosoShikibetsuDac As ZaiYosoShikibetsuDac

		'仮受消費税勘定内部ID
		Dim KariukeShohizeiNaibuID As Integer
		'仮払消費税勘定内部ID
		Dim karibaraiShohizeiNaibuID As Integer

		' Any exception in these loads makes the method return Nothing, which GetMotochoList
		' passes on and IsMotochoList turns into False; the month table loaded below sits outside
		' this Try, so its failures propagate.
		Try
			KomonsakiDs = New CmmKomonsakiInfoDac().SelectInfo(JimushoID, NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
			komonsakiEarlyShohizeiInfoData = New ZaiFwKomonsakiEarlyShohizeiInfoLogic().GetKomonsakiEarlyShohizeiInfoData(userContext)
			ZaiBasicInfoDs = New ZaiBasicInfoDac().SelectInfo(JimushoID, NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
			ZaiOutputStyleDs = New ZaiOutputStyleDac().SelectInfo(JimushoID, NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
			ZaiKanjoKamokuDs = New ZaiKanjoKamokuDac().SelectInfo(JimushoID, NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
			ZaiHojoKamokuDs = New ZaiHojoKamokuDac().SelectInfo(JimushoID, NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
			ZaiKazeiKbnDs = New ZaiKazeiKbnDac().SelectInfo(JimushoID, NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
			ZaiKomonsakiBumonInfoDs = New CmmZaiKomonsakiBumonInfoDac().SelectInfo(JimushoID, NaibuID, Nothing, Nothing, 0)

			zeiritsuDac = New ZaiZeiritsuDac
			ZaiZeiritsuDs = zeiritsuDac.SelectInfo(JimushoID, NaibuID, Nothing, Nothing, 0)
			zeiritsuDac = Nothing

			yosoShikibetsuDac = New ZaiYosoShikibetsuDac
			ZaiYosoShikibetsuDs = yosoShikibetsuDac.SelectInfo(JimushoID, NaibuID, Nothing, Nothing, 0)
			yosoShikibetsuDac = Nothing
		Catch ex As Exception
			Return Nothing
		End Try

		' The month table for period KiKbn maps dates to month numbers (Tsukisu) and supplies each
		' month's start and end dates and displayed month (Tsuki).
		Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic()
		Dim ZaiTsukisuDs As CZaiTsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext, searchMotochoLogicData.KiKbn)

		' Collects the fetched detail rows and the synthetic rows for every description block;
		' only its copies survive in the returned result.
		Dim CZaiShiwakeDenpyoDs As New CZaiMotochoShiwakeDenpyoData         '総勘定元帳出力データセット

		' One input object serves every tax-separation call; its shiwake table is cleared and
		' refilled with a single row each time.
		Dim NoSoriZeigakuShiwakeBunriInputData As ZaiFw2ZeigakuShiwakeBunriInputData    '税額分離処理用の受け渡しデータ
		NoSoriZeigakuShiwakeBunriInputData = New ZaiFw2ZeigakuShiwakeBunriInputData      '税額分離処理用の受け渡しデータ

		NoSoriZeigakuShiwakeBunriInputData.KazeiKbnDs = ZaiKazeiKbnDs                   '課税区分データセット
		NoSoriZeigakuShiwakeBunriInputData.CmmKomonsakiDs = KomonsakiDs                 '顧問先データセット
		NoSoriZeigakuShiwakeBunriInputData.ZaiBasicInfoDs = ZaiBasicInfoDs              '財務基本情報データセット
		NoSoriZeigakuShiwakeBunriInputData.ZaiZeiritsuDs = ZaiZeiritsuDs                '税率情報データセット

		NoSoriZeigakuShiwakeBunriInputData.ShoriKbn = BunriShoriKbn                     '処理区分（常に0を入れる）

		Dim YosoShikibetsuResult() As DataRow
		Dim YosoKbn As String   '要素区分
		Dim KanjoKamokuResult() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

		'仮払消費税勘定内部IDを取得
		YosoShikibetsuResult = ZaiYosoShikibetsuDs.M_ZaiYosoShikibetsu.Select("KamokuKbn = '0' AND YosoShikibetsuID = 'KaribaraiShohizei'")
		' If either lookup finds nothing the ID stays 0, and the comparisons against it later
		' never match a real account.
		If YosoShikibetsuResult.Length <> 0 Then
			YosoKbn = DirectCast(YosoShikibetsuResult(0), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow).YosoKbn
			KanjoKamokuResult = DirectCast(ZaiKanjoKamokuDs.M_ZaiKanjoKamoku.Select(String.Format("YosoKbn = '{0}'", YosoKbn)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
			If KanjoKamokuResult.Length <> 0 Then

				karibaraiShohizeiNaibuID = KanjoKamokuResult(0).KamokuNaibuID

			End If
		End If

		'仮受消費税勘定内部IDを取得
		YosoShikibetsuResult = ZaiYosoShikibetsuDs.M_ZaiYosoShikibetsu.Select("KamokuKbn = '0' AND YosoShikibetsuID = 'KariukeShohizei'")
		If YosoShikibetsuResult.Length <> 0 Then
			YosoKbn = DirectCast(YosoShikibetsuResult(0), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow).YosoKbn
			KanjoKamokuResult = DirectCast(ZaiKanjoKamokuDs.M_ZaiKanjoKamoku.Select(String.Format("YosoKbn = '{0}'", YosoKbn)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
			If KanjoKamokuResult.Length <> 0 Then

				KariukeShohizeiNaibuID = KanjoKamokuResult(0).KamokuNaibuID

			End If
		End If

		' Built from the client, basic-info and early-tax data, this resolves the per-date
		' consumption tax setting (IsMenzei, DirectDebitKbn) used for transfer rows and
		' separation.
		Dim shohizeiSetting As New Fw.Data.ZaiShohizeiSetting(KomonsakiDs, ZaiBasicInfoDs, komonsakiEarlyShohizeiInfoData)

		If ZaiZeiritsuDs IsNot Nothing Then
			ZaiZeiritsuDs.Dispose()
			ZaiZeiritsuDs = Nothing
		End If
		' The element-identification data is not read again after the two account-ID lookups
		' above.
		If ZaiYosoShikibetsuDs IsNot Nothing Then
			ZaiYosoShikibetsuDs.Dispose()
			ZaiYosoShikibetsuDs = Nothing
		End If

		Dim keyKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
		Dim keyHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Nothing
		Dim keyBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing

		Dim ReturnMotochoResultData As CZaiMotochoResultData

		'摘要の検索条件
		Dim shiwakeWhereTekiyo As New List(Of String)
		' Index 0 is always filled from Tekiyo1, and each later non-empty description takes the
		' next free slot, so at most 10 of the 11 slots are used.
		Dim shiwakeWhereTekiyo_Al(10) As String
		Dim zandata_al(10) As Decimal
		Dim andWhere As String = ""
		Dim i_TekiyoWhere As Integer = 0
		Dim TekiyoWhereCnt As Integer

		' Tekiyo1 only adds a SQL clause when non-empty, but it always occupies slot 0 with its
		' opening balance, so at least one ledger block is built; an empty slot 0 means that block
		' takes every fetched row.
		If (searchMotochoLogicData.Tekiyo1 <> "") Then
			shiwakeWhereTekiyo.Add("Tekiyo Like '%" & EscapeQ(searchMotochoLogicData.Tekiyo1) & "%' ")
		End If
		shiwakeWhereTekiyo_Al(i_TekiyoWhere) = searchMotochoLogicData.Tekiyo1
		zandata_al(i_TekiyoWhere) = searchMotochoLogicData.KaishiZandaka1
		i_TekiyoWhere = i_TekiyoWhere + 1

		' Later descriptions are packed together: if only Tekiyo1 and Tekiyo3 are set, Tekiyo3
		' goes into slot 1 with KaishiZandaka3.
		If (searchMotochoLogicData.Tekiyo2 <> "") Then
			shiwakeWhereTekiyo.Add("Tekiyo Like '%" & EscapeQ(searchMotochoLogicData.Tekiyo2) & "%' ")
			shiwakeWhereTekiyo_Al(i_TekiyoWhere) = searchMotochoLogicData.Tekiyo2
			zandata_al(i_TekiyoWhere) = searchMotochoLogicData.KaishiZandaka2
			i_TekiyoWhere = i_TekiyoWhere + 1
		End If
		If (searchMotochoLogicData.Tekiyo3 <> "") Then
			shiwakeWhereTekiyo.Add("Tekiyo Like '%" & EscapeQ(searchMotochoLogicData.Tekiyo3) & "%' ")
			shiwakeWhereTekiyo_Al(i_TekiyoWhere) = searchMotochoLogicData.Tekiyo3
			zandata_al(i_TekiyoWhere) = searchMotochoLogicData.KaishiZandaka3
			i_TekiyoWhere = i_TekiyoWhere + 1
		End If
		If (searchMotochoLogicData.Tekiyo4 <> "") Then
			shiwakeWhereTekiyo.Add("Tekiyo Like '%" & EscapeQ(searchMotochoLogicData.Tekiyo4) & "%' ")
			shiwakeWhereTekiyo_Al(i_TekiyoWhere) = searchMotochoLogicData.Tekiyo4
			zandata_al(i_TekiyoWhere) = searchMotochoLogicData.KaishiZandaka4
			i_TekiyoWhere = i_TekiyoWhere + 1
		End If
		If (searchMotochoLogicData.Tekiyo5 <> "") Then
			shiwakeWhereTekiyo.Add("Tekiyo Like '%" & EscapeQ(searchMotochoLogicData.Tekiyo5) & "%' ")
			shiwakeWhereTekiyo_Al(i_TekiyoWhere) = searchMotochoLogicData.Tekiyo5
			zandata_al(i_TekiyoWhere) = searchMotochoLogicData.KaishiZandaka5
			i_TekiyoWhere = i_TekiyoWhere + 1
		End If
		If (searchMotochoLogicData.Tekiyo6 <> "") Then
			shiwakeWhereTekiyo.Add("Tekiyo Like '%" & EscapeQ(searchMotochoLogicData.Tekiyo6) & "%' ")
			shiwakeWhereTekiyo_Al(i_TekiyoWhere) = searchMotochoLogicData.Tekiyo6
			zandata_al(i_TekiyoWhere) = searchMotochoLogicData.KaishiZandaka6
			i_TekiyoWhere = i_TekiyoWhere + 1
		End If
		If (searchMotochoLogicData.Tekiyo7 <> "") Then
			shiwakeWhereTekiyo.Add("Tekiyo Like '%" & EscapeQ(searchMotochoLogicData.Tekiyo7) & "%' ")
			shiwakeWhereTekiyo_Al(i_TekiyoWhere) = searchMotochoLogicData.Tekiyo7
			zandata_al(i_TekiyoWhere) = searchMotochoLogicData.KaishiZandaka7
			i_TekiyoWhere = i_TekiyoWhere + 1
		End If
		If (searchMotochoLogicData.Tekiyo8 <> "") Then
			shiwakeWhereTekiyo.Add("Tekiyo Like '%" & EscapeQ(searchMotochoLogicData.Tekiyo8) & "%' ")
			shiwakeWhereTekiyo_Al(i_TekiyoWhere) = searchMotochoLogicData.Tekiyo8
			zandata_al(i_TekiyoWhere) = searchMotochoLogicData.KaishiZandaka8
			i_TekiyoWhere = i_TekiyoWhere + 1
		End If
		If (searchMotochoLogicData.Tekiyo9 <> "") Then
			shiwakeWhereTekiyo.Add("Tekiyo Like '%" & EscapeQ(searchMotochoLogicData.Tekiyo9) & "%' ")
			shiwakeWhereTekiyo_Al(i_TekiyoWhere) = searchMotochoLogicData.Tekiyo9
			zandata_al(i_TekiyoWhere) = searchMotochoLogicData.KaishiZandaka9
			i_TekiyoWhere = i_TekiyoWhere + 1
		End If
		If (searchMotochoLogicData.Tekiyo10 <> "") Then
			shiwakeWhereTekiyo.Add("Tekiyo Like '%" & EscapeQ(searchMotochoLogicData.Tekiyo10) & "%' ")
			shiwakeWhereTekiyo_Al(i_TekiyoWhere) = searchMotochoLogicData.Tekiyo10
			zandata_al(i_TekiyoWhere) = searchMotochoLogicData.KaishiZandaka10
			i_TekiyoWhere = i_TekiyoWhere + 1
		End If
		' Index of the last used slot; with Tekiyo1 and Tekiyo2 set, i_TekiyoWhere ends at 2 and
		' this is 1, so blocks 0 and 1 are built.
		TekiyoWhereCnt = i_TekiyoWhere - 1

		' Each clause ends in " AND " and the chain is closed by the DeleteKbn clause, so clauses
		' can be added or removed independently; the account code is numeric and goes in unquoted.
		andWhere = andWhere & "JiKamokuCode = " & searchMotochoLogicData.JiKamokuCode.ToString() & " AND "

		' A whitespace-only JiHojoCode adds no clause because it is trimmed first, while any
		' non-empty JiBumonCode adds one.
		If Not searchMotochoLogicData.JiHojoCode.Trim = "" Then
			andWhere = andWhere & "JiHojoCode = '" & EscapeSqlString(searchMotochoLogicData.JiHojoCode) & "' AND "
		End If
		If Not searchMotochoLogicData.JiBumonCode = "" Then
			andWhere = andWhere & "JiBumonCode = '" & EscapeSqlString(searchMotochoLogicData.JiBumonCode) & "' AND "
		End If

		'決算仕訳の区分による絞り込み
		If searchMotochoLogicData.KessanShiwakeKbn = 1 Then

			If searchMotochoLogicData.TsukiTo <> 13 Then
				'終わりの月が決算月でない場合
				andWhere = andWhere & "KessanKbn = '0' AND "
			ElseIf searchMotochoLogicData.TsukiFrom <> 13 Then
				'始まりの月が決算月でない場合
				andWhere = andWhere & "KessanKbn <> '1' AND "
			Else
				'始まりと終わりの月が決算月の場合期末のみ検索する
				andWhere = andWhere & "KessanKbn = '2' AND "
			End If
		Else

			' Otherwise an end month other than 13 excludes '2', 13 to 13 keeps only '2', and a
			' range from an earlier month to 13 adds no KessanKbn clause.
			If searchMotochoLogicData.TsukiTo <> 13 Then
				'終わりの月が決算月でない場合
				andWhere = andWhere & "KessanKbn <> '2' AND "
			ElseIf searchMotochoLogicData.TsukiFrom = 13 Then
				'始まりの月が決算月の場合
				andWhere = andWhere & "KessanKbn = '2' AND "
			End If

		End If

		' BETWEEN makes both date bounds inclusive.
		andWhere = andWhere & "( DenpyoDate Between '" & searchMotochoLogicData.DenpyoDateFrom & "' AND '" & searchMotochoLogicData.DenpyoDateTo & "') AND "


		' A DenpyoNumberFrom of 0 means no number filter; DenpyoNumberTo is only used when From is
		' non-zero.
		If searchMotochoLogicData.DenpyoNumberFrom <> 0 Then
			andWhere = andWhere & "( DenpyoNumber Between " & searchMotochoLogicData.DenpyoNumberFrom.ToString() & " AND " & searchMotochoLogicData.DenpyoNumberTo.ToString() & ") AND "
		End If
		' All description conditions go into one parenthesised OR group; each clause already ends
		' in a space, so joining with "OR " keeps the SQL well spaced.
		If shiwakeWhereTekiyo.Count <> 0 Then
			andWhere = andWhere & "( " & String.Join("OR ", shiwakeWhereTekiyo.ToArray()) & " ) AND "
		End If
		Dim ziAiteFrom As String
		Dim ziAiteTo As String

		' A counterpart account code of 0 means no counterpart filter, and the sub-account codes
		' are then ignored.
		If (searchMotochoLogicData.AiteKamokuCodeFrom <> 0) Then
			' A From sub-account that is non-empty but blank selects the single From account with
			' a blank three-character sub-account.
			If (searchMotochoLogicData.AiteHojoCodeFrom <> String.Empty) AndAlso searchMotochoLogicData.AiteHojoCodeFrom.Trim = String.Empty Then
				If searchMotochoLogicData.AiteKariKashiKbn = AiteKariKashi Then
					andWhere = andWhere & "AiteKamokuCode=" & searchMotochoLogicData.AiteKamokuCodeFrom.ToString & " AND AiteHojoCode=SPACE(3) AND "
				ElseIf searchMotochoLogicData.AiteKariKashiKbn = AiteKari Then
					andWhere = andWhere & "(KariKamokuCode=" & searchMotochoLogicData.AiteKamokuCodeFrom.ToString & " AND KariHojoCode=SPACE(3)) AND "
				ElseIf searchMotochoLogicData.AiteKariKashiKbn = AiteKashi Then
					andWhere = andWhere & "(KashiKamokuCode=" & searchMotochoLogicData.AiteKamokuCodeFrom.ToString & " AND KashiHojoCode=SPACE(3)) AND "
				End If
			ElseIf (searchMotochoLogicData.AiteHojoCodeFrom = String.Empty) AndAlso searchMotochoLogicData.AiteHojoCodeTo = String.Empty Then
				If searchMotochoLogicData.AiteKariKashiKbn = AiteKariKashi Then
					andWhere = andWhere & "AiteKamokuCodeChar Between '" & searchMotochoLogicData.AiteKamokuCodeFrom.ToString & "' AND '" & searchMotochoLogicData.AiteKamokuCodeTo.ToString & "' AND "
				ElseIf searchMotochoLogicData.AiteKariKashiKbn = AiteKari Then
					andWhere = andWhere & "CONVERT(CHAR(4),KariKamokuCode) Between '" & searchMotochoLogicData.AiteKamokuCodeFrom.ToString & "' AND '" & searchMotochoLogicData.AiteKamokuCodeTo.ToString & "' AND "
				ElseIf searchMotochoLogicData.AiteKariKashiKbn = AiteKashi Then
					andWhere = andWhere & "CONVERT(CHAR(4),KashiKamokuCode) Between '" & searchMotochoLogicData.AiteKamokuCodeFrom.ToString & "' AND '" & searchMotochoLogicData.AiteKamokuCodeTo.ToString & "' AND "
				End If
			Else
				' Otherwise account and sub-account form one seven-character key: account 1110
				' with sub-account "1" gives "11101  " (padded to 4, then sub-account padded to
				' 3).
				ziAiteFrom = searchMotochoLogicData.AiteKamokuCodeFrom.ToString.PadRight(4) & Left(searchMotochoLogicData.AiteHojoCodeFrom & Space(3), 3)
				' An empty To sub-account gives an upper bound of "zzz", so every sub-account of
				' the To account is included, e.g. "1120zzz".
				If searchMotochoLogicData.AiteHojoCodeTo.ToString.TrimEnd().Equals("") Then
					ziAiteTo = searchMotochoLogicData.AiteKamokuCodeTo.ToString.PadRight(4) & "zzz"
				Else
					ziAiteTo = searchMotochoLogicData.AiteKamokuCodeTo.ToString.PadRight(4) & Left(searchMotochoLogicData.AiteHojoCodeTo & Space(3), 3)
				End If

				If searchMotochoLogicData.AiteKariKashiKbn = AiteKariKashi Then
					andWhere = andWhere & "( AiteKamokuHojoCode Between '" & EscapeSqlString(ziAiteFrom) & "' AND '" & EscapeSqlString(ziAiteTo) & "') AND "
				ElseIf searchMotochoLogicData.AiteKariKashiKbn = AiteKari Then
					andWhere = andWhere & "( KariKamokuHojoCode Between '" & EscapeSqlString(ziAiteFrom) & "' AND '" & EscapeSqlString(ziAiteTo) & "') AND "
				ElseIf searchMotochoLogicData.AiteKariKashiKbn = AiteKashi Then
					andWhere = andWhere & "( KashiKamokuHojoCode Between '" & EscapeSqlString(ziAiteFrom) & "' AND '" & EscapeSqlString(ziAiteTo) & "') AND "
				End If
			End If

		End If

		' A blank but non-empty From department selects rows whose counterpart department is three
		' spaces; otherwise the From and To departments form an inclusive range.
		If searchMotochoLogicData.AiteBumonCodeFrom <> "" Then
			If (searchMotochoLogicData.AiteBumonCodeFrom.Trim = String.Empty) Then
				andWhere = andWhere & "AiteBumonCode=SPACE(3) AND "
			Else
				andWhere = andWhere & "( AiteBumonCode Between '" & EscapeSqlString(searchMotochoLogicData.AiteBumonCodeFrom) & "' AND '" & EscapeSqlString(searchMotochoLogicData.AiteBumonCodeTo) & "') AND "
			End If
		End If
		' KingakuFrom is Nothing when no amount range is given; the range is only added when it is
		' set.
		If Not searchMotochoLogicData.KingakuFrom Is Nothing Then
			andWhere = andWhere & "( Kingaku Between " & searchMotochoLogicData.KingakuFrom.ToString() & " AND " & searchMotochoLogicData.KingakuTo.ToString() & ") AND "
		End If

		If searchMotochoLogicData.InputKbn <> "" Then
			andWhere = andWhere & "( JiInputKbn = '" & EscapeSqlString(searchMotochoLogicData.InputKbn) & "') AND "
		End If
		If searchMotochoLogicData.ZeiritsuKbn <> "" Then
			andWhere = andWhere & "( JiZeiritsuKbn = '" & EscapeSqlString(searchMotochoLogicData.ZeiritsuKbn) & "') AND "
		End If
		' A KazeiKbnFrom of -1 means no tax-class filter.
		If searchMotochoLogicData.KazeiKbnFrom <> -1 Then
			andWhere = andWhere & "( JiKazeiKbn  Between " & searchMotochoLogicData.KazeiKbnFrom.ToString() & " AND " & searchMotochoLogicData.KazeiKbnTo.ToString() & ") AND "
		End If
		If searchMotochoLogicData.SeikyuKbn <> "" Then
			andWhere = andWhere & "( JiSeikyuKbn = '" & EscapeSqlString(searchMotochoLogicData.SeikyuKbn) & "') AND "
		End If
		Dim ZeikomiSanmanKbn As String

		' Values 1 to 4 set a threshold on ZeikomiKingaku, and every one of them also excludes
		' rows whose KariSeikyuKbn is '2'.
		If searchMotochoLogicData.ZeikomiSanmanKbn <> 0 Then

			Select Case searchMotochoLogicData.ZeikomiSanmanKbn

				Case 1
					ZeikomiSanmanKbn = ">=30000"
				Case 2
					ZeikomiSanmanKbn = "<30000"
				Case 3
					ZeikomiSanmanKbn = ">=10000"
				Case 4
					ZeikomiSanmanKbn = "<10000"
			End Select
			' For any other non-zero value the local stays Nothing, which VB string comparison
			' treats as equal to String.Empty, so no clause is added.
			If ZeikomiSanmanKbn <> String.Empty Then
				andWhere = andWhere & "(ZeikomiKingaku" & ZeikomiSanmanKbn & " AND KariSeikyuKbn<>'2') AND "
			End If
		End If

		' The clause opens with "((" and each branch below closes it. It first keeps rows where
		' either side's SeikyuKbn is among the kinds with ControlKbn "1" valid at DenpyoDateTo.
		If searchMotochoLogicData.TokureiName <> String.Empty Then

			Dim seikyuKbnList As ReadOnlyCollection(Of Fw.Data.ZaiFwSeikyuKbnData)
			seikyuKbnList = New Fw.BusinessLogic.ZaiFwSeikyuKbnLogic().GetSeikyuKbn(userContext, searchMotochoLogicData.DenpyoDateTo, True, True)

			Dim seikyuKbn As List(Of String) = New List(Of String)
			For Each seikyuKbnRow As Fw.Data.ZaiFwSeikyuKbnData In seikyuKbnList.Where(Function(kbn) kbn.ControlKbn = "1")
				seikyuKbn.Add(String.Format("'{0}'", EscapeSqlString(seikyuKbnRow.SeikyuKbn)))
			Next
			' IN('') keeps the SQL valid when no kind qualifies, and then the group matches no
			' real kind.
			If seikyuKbn.Count = 0 Then
				seikyuKbn.Add("''")
			End If
			andWhere = andWhere & String.Format("((KariSeikyuKbn IN({0}) OR KashiSeikyuKbn IN({0})) AND ", String.Join(",", seikyuKbn.ToArray))

			' "*" keeps rows whose TokureiName is set but not among the registered names; the same
			' IN('') fallback applies when none are registered.
			If searchMotochoLogicData.TokureiName = "*" Then
				' 特例選択は「*」
				' 取引入力で有効な特例名以外の特例を印字

				Dim invoiceTokureiInfoDs As Fw.Data.ZaiInvoiceTokureiInfoData
				invoiceTokureiInfoDs = New Fw.DataAccess.ZaiInvoiceTokureiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

				Dim invoiceTokureiList As New List(Of String)
				For Each invoiceTokureiRow As Fw.Data.ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In invoiceTokureiInfoDs.M_ZaiInvoiceTokureiInfo
					invoiceTokureiList.Add(String.Format("'{0}'", EscapeSqlString(invoiceTokureiRow.TokureiName)))
				Next
				If invoiceTokureiList.Count = 0 Then
					invoiceTokureiList.Add("''")
				End If
				andWhere = andWhere & String.Format("ISNULL(TokureiName,'')<>'' AND TokureiName NOT IN({0})) AND ", String.Join(",", invoiceTokureiList.ToArray))

			ElseIf searchMotochoLogicData.TokureiName = Space(1) Then
				' 特例選択は「 」
				' 特例未設定の取引を印字
				andWhere = andWhere & "ISNULL(TokureiName,'')='') AND "
			Else
				' 特例選択は設定された特例名
				andWhere = andWhere & String.Format("TokureiName='{0}') AND ", EscapeSqlString(searchMotochoLogicData.TokureiName))

			End If

		End If

		' A KakuninMarkNaibuID of 0 means no confirmation-mark filter.
		If (searchMotochoLogicData.KakuninMarkNaibuID <> 0) Then
			andWhere = andWhere & "( KakuninMarkNaibuID = " & searchMotochoLogicData.KakuninMarkNaibuID.ToString & ") AND "
		End If

		Dim FusenColor As String
		' An empty FusenColorKbn adds nothing, the value held in FusenColorTypeAll keeps any
		' non-null colour, and any other value must match exactly.
		If (Not searchMotochoLogicData.FusenColorKbn = "") AndAlso (Not FusenColorTypeAll.Equals(searchMotochoLogicData.FusenColorKbn)) Then
			FusenColor = searchMotochoLogicData.FusenColorKbn
			andWhere = andWhere & "( FusenColorKbn = '" & EscapeSqlString(FusenColor) & "') AND "
		ElseIf FusenColorTypeAll.Equals(searchMotochoLogicData.FusenColorKbn) Then
			andWhere = andWhere & "( FusenColorKbn IS NOT NULL) AND "
		End If
		If (searchMotochoLogicData.FusenText <> "") Then
			andWhere = andWhere & "( FusenText Like '%" & EscapeQ(searchMotochoLogicData.FusenText) & "%') AND "
		End If
		' The search value is offset by one from the column: 1 keeps NaibuTorihikiKbn 0, 2 keeps
		' NaibuTorihikiKbn 1, and 0 adds no filter.
		If searchMotochoLogicData.NaibuTorihikiKbn <> 0 Then
			If searchMotochoLogicData.NaibuTorihikiKbn = 1 Then
				andWhere = andWhere & "NaibuTorihikiKbn = 0 AND "
			ElseIf searchMotochoLogicData.NaibuTorihikiKbn = 2 Then
				andWhere = andWhere & "NaibuTorihikiKbn = 1 AND "
			End If
		End If

		' The subquery names @JimushoID and @NaibuID, so the query that receives this fragment
		' must define those parameters.
		If Not searchMotochoLogicData.ImportShiwake = 0 Then
			andWhere = andWhere & "(SerialNumber IN (SELECT SerialNumber FROM M_ZaiShiwakeDenpyoExtension WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND AnalysisPositionX = " & searchMotochoLogicData.ImportShiwake & ")) AND "
		End If

		' The last clause has no trailing AND, so it terminates the chain.
		andWhere = andWhere & "DeleteKbn = 0 "

		'総勘定元帳仕訳伝票の検索
		Dim searchResultDs As DataSet = Nothing
		Dim motochoShiwakeDenpyoDs As CZaiMotochoShiwakeDenpyoData
		Try
			Dim motochoShiwakeDenpyoDac As New ZaiFw2VMotochoShiwakeDenpyoDac
			searchResultDs = motochoShiwakeDenpyoDac.SelectInfoFw2SearchMotocho(userContext, andWhere, Nothing, Nothing, userContext.SubSystemVersion, False)
			motochoShiwakeDenpyoDs = DirectCast(searchResultDs, CZaiMotochoShiwakeDenpyoData)
			' Returning Nothing here, before the dataFlg split, means neither caller ever gets an
			' empty result built from zero fetched rows.
			If motochoShiwakeDenpyoDs.C_ZaiMotochoShiwakeDenpyo.Count = 0 Then
				Return Nothing
			End If
		Catch ex As Exception
			Throw
		Finally
			If searchResultDs IsNot Nothing Then
				searchResultDs.Dispose()
				searchResultDs = Nothing
			End If
		End Try

		keyKamokuRow = Nothing
		keyHojoRow = Nothing
		keyBumonRow = Nothing

		' Full ledger path: balances, carry-forward rows, tax transfers and month totals are
		' produced per description block.
		If Not dataFlg Then
			Dim i As Integer
			Dim tsukisuResult() As CZaiTsukisuData.C_ZaiTsukisuRow
			Dim kaishiTsukisu As Integer
			Dim searchMotochoOutData As ZaiGtSearchMotochoOutData
			Dim KariKashiKbn As String
			Dim KazeiKbn As Integer
			Dim jiHojoNaibuID As Integer
			Dim zeigakuShiwakeBunriLogic As ZaiFw2ZeigakuShiwakeBunriLogic

			Dim nowTsukisu As Integer
			Dim jikamokuNaibuId As Integer
			Dim kurikoshiFlg As Boolean
			Dim wsMotoKariKingakuRuikei As Decimal
			Dim wsMotoKashiKingakuRuikei As Decimal
			Dim shiwakeZandaka As Decimal
			Dim wsMotoKariKingakuGetsukei As Decimal
			Dim wsMotoKashiKingakuGetsukei As Decimal
			Dim karibaraiKariShohizei As Decimal
			Dim karibaraiKashiShohizei As Decimal
			Dim kariukeKariShohizei As Decimal
			Dim kariukeKashiShohizei As Decimal
			Dim tekiyoString_Now As String
			Dim cntRecord As Integer
			Dim maxcntRecord As Integer
			Dim wDateUtil As DateUtil
			Dim tsukiChangeFlg As Boolean
			Dim shohizeiDate As Date
			Dim outKariKingaku As Object
			Dim outKashiKingaku As Object
			Dim kurikoshiZandaka As Decimal
			Dim outTekiyo As String
			Dim ruikeiTsuki As Integer
			Dim drZeigakuBunriShiwakeDenpyo As CZaiMotochoShiwakeDenpyoData.C_ZaiMotochoShiwakeDenpyoRow
			Dim ZeigakuShiwakeCheckData As ZaiFw2ZeigakuShiwakeBunriOutputData     '税額分離結果のチェック用データ

			' i_TekiyoWhere is reused as the block counter, running from 0 to TekiyoWhereCnt.
			i_TekiyoWhere = 0

			'検索開始日の月数を取得
			tsukisuResult = DirectCast(ZaiTsukisuDs.C_ZaiTsukisu.Select("KikanFrom <= '" & searchMotochoLogicData.DenpyoDateFrom & "' AND KikanTo >= '" & searchMotochoLogicData.DenpyoDateFrom & "' AND YukoKbn = 1 "), CZaiTsukisuData.C_ZaiTsukisuRow())
			If tsukisuResult.Length = 0 Then
				kaishiTsukisu = 0
			Else
				kaishiTsukisu = tsukisuResult(0).Tsukisu
			End If
			searchMotochoOutData = New ZaiGtSearchMotochoOutData

			'自科目の取得
			Dim jiKamokuResult() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
			' Takes the first chart-of-accounts row for the own account code; its KariKashiKbn
			' fixes the balance sign and its KazeiKbn feeds the tax-class display below.
			jiKamokuResult = DirectCast(ZaiKanjoKamokuDs.M_ZaiKanjoKamoku.Select("KamokuCode = " & searchMotochoLogicData.JiKamokuCode), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
			KariKashiKbn = jiKamokuResult(0).KariKashiKbn
			KazeiKbn = jiKamokuResult(0).KazeiKbn
			keyKamokuRow = jiKamokuResult(0)
			zeigakuShiwakeBunriLogic = New ZaiFw2ZeigakuShiwakeBunriLogic

			'自補助の取得
			If searchMotochoLogicData.JiHojoCode <> "" Then
				Dim jiHojoResult() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
				jiHojoResult = DirectCast(ZaiHojoKamokuDs.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID={0} AND HojoCode='{1}'", keyKamokuRow.KamokuNaibuID, searchMotochoLogicData.JiHojoCode)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
				If jiHojoResult.Length <> 0 Then
					keyHojoRow = jiHojoResult(0)
					jiHojoNaibuID = jiHojoResult(0).HojoNaibuID
				End If
			End If

			'自部門の取得
			If searchMotochoLogicData.JiBumonCode <> "" Then
				Dim jiBumonResult() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
				jiBumonResult = DirectCast(ZaiKomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode='{0}'", searchMotochoLogicData.JiBumonCode)), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
				If jiBumonResult.Length <> 0 Then
					keyBumonRow = jiBumonResult(0)
				End If
			End If

			'摘要ごとに元帳を作成
			While TekiyoWhereCnt >= i_TekiyoWhere
				Dim drMotochoShiwakeDenpyo() As CZaiMotochoShiwakeDenpyoData.C_ZaiMotochoShiwakeDenpyoRow

				nowTsukisu = 0
				jikamokuNaibuId = 0
				i = 0
				kurikoshiFlg = False
				wsMotoKariKingakuRuikei = 0
				wsMotoKashiKingakuRuikei = 0
				shiwakeZandaka = 0

				'開始残高の設定
				If (0 < zandata_al(i_TekiyoWhere) AndAlso KariKashiKbn = KariKashiKbnKarikata) OrElse (zandata_al(i_TekiyoWhere) < 0 AndAlso KariKashiKbn = KariKashiKbnKashikata) Then
					wsMotoKariKingakuRuikei = Math.Abs(zandata_al(i_TekiyoWhere))
					wsMotoKashiKingakuRuikei = 0
					shiwakeZandaka = zandata_al(i_TekiyoWhere)
				ElseIf (zandata_al(i_TekiyoWhere) < 0 AndAlso KariKashiKbn = KariKashiKbnKarikata) OrElse (0 < zandata_al(i_TekiyoWhere) AndAlso KariKashiKbn = KariKashiKbnKashikata) Then
					wsMotoKariKingakuRuikei = 0
					wsMotoKashiKingakuRuikei = Math.Abs(zandata_al(i_TekiyoWhere))
					shiwakeZandaka = zandata_al(i_TekiyoWhere)
				End If

				If shiwakeWhereTekiyo_Al(i_TekiyoWhere) = "" Then
					tekiyoString_Now = ""
				Else
					' Both the filter and each row's Tekiyo are widened to full-width before
					' InStr, so half-width and full-width input match each other.
					tekiyoString_Now = StrConv(shiwakeWhereTekiyo_Al(i_TekiyoWhere), VbStrConv.Wide)
				End If

				' Month detection below relies on rows of one month being adjacent, which this
				' ordering by closing flag, date and number provides.
				drMotochoShiwakeDenpyo = DirectCast(motochoShiwakeDenpyoDs.C_ZaiMotochoShiwakeDenpyo.Select("", "KessanTsukiKbn, DenpyoDate, DenpyoNumber, InputSortNumber, SerialNumber, IsZeinukiSeparation, AiteKamokuCode, AiteHojoCode"), CZaiMotochoShiwakeDenpyoData.C_ZaiMotochoShiwakeDenpyoRow())
				cntRecord = drMotochoShiwakeDenpyo.Length
				maxcntRecord = cntRecord

				wsMotoKariKingakuGetsukei = 0
				wsMotoKashiKingakuGetsukei = 0
				karibaraiKariShohizei = 0
				karibaraiKashiShohizei = 0
				kariukeKariShohizei = 0
				kariukeKashiShohizei = 0
				' The era year of each detail row is taken from its month's end date through this
				' helper.
				wDateUtil = New DateUtil()

				'最終行の次の回で最後の月の計を出力する
				While cntRecord >= i

					'摘要が指定されていない、または摘要が一致する場合
					If tekiyoString_Now.Equals(String.Empty) OrElse maxcntRecord - 1 < i OrElse (i <= maxcntRecord - 1 AndAlso InStr(StrConv(drMotochoShiwakeDenpyo(i).Tekiyo, VbStrConv.Wide), tekiyoString_Now) <> 0) Then

						'月数の設定
						If i <= maxcntRecord - 1 Then
							' Rows with KessanKbn "2" go in month 13; other rows take the month
							' whose valid range contains their date, or 0 if none does.
							If drMotochoShiwakeDenpyo(i).KessanKbn = "2" Then
								'期末の場合月数は13を入れる
								drMotochoShiwakeDenpyo(i).Tsukisuu = 13
							Else
								tsukisuResult = DirectCast(ZaiTsukisuDs.C_ZaiTsukisu.Select(
								  "KikanFrom <= '" & drMotochoShiwakeDenpyo(i).DenpyoDate & "' AND KikanTo >= '" & drMotochoShiwakeDenpyo(i).DenpyoDate & "' AND YukoKbn = 1 "), CZaiTsukisuData.C_ZaiTsukisuRow())
								If tsukisuResult.Length = 0 Then
									drMotochoShiwakeDenpyo(i).Tsukisuu = 0
								Else
									drMotochoShiwakeDenpyo(i).Tsukisuu = tsukisuResult(0).Tsukisu
								End If
							End If
						End If

						'月が変わったかの判定
						tsukiChangeFlg = False
						' nowTsukisu starts at 0, so the first matching row always counts as a
						' month change; kurikoshiFlg is still False then, so no closing rows are
						' written for the empty month 0.
						If (i > maxcntRecord - 1) Then
							tsukiChangeFlg = True
						ElseIf drMotochoShiwakeDenpyo(i).Tsukisuu <> nowTsukisu Then
							tsukiChangeFlg = True
						End If

						If tsukiChangeFlg Then
							' kurikoshiFlg is True once a month has been opened, so its closing
							' rows (tax transfers, month total, cumulative) are written here
							' before the next month starts.
							If kurikoshiFlg Then

								'消費税等振替行の出力
								shohizeiDate = userContext.Komonsaki.ToJigyoNendo
								tsukisuResult = DirectCast(ZaiTsukisuDs.C_ZaiTsukisu.Select(String.Format("KiKbn='{0}' AND Tsukisu={1} AND YukoKbn = 1 ", searchMotochoLogicData.KiKbn, nowTsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())
								If tsukisuResult.Length <> 0 Then
									shohizeiDate = tsukisuResult(0).KikanTo
								End If

								' Transfer rows are skipped when the own account is itself one of
								' the two provisional tax accounts, or when the client is
								' tax-exempt at that date.
								If jikamokuNaibuId <> KariukeShohizeiNaibuID AndAlso jikamokuNaibuId <> karibaraiShohizeiNaibuID AndAlso Not shohizeiSetting.GetShohizeiSetting(shohizeiDate).IsMenzei Then

									'仮受消費税への振替
									If kariukeKariShohizei <> 0 OrElse kariukeKashiShohizei <> 0 Then
										' The month's separated tax is reversed out of this
										' account. For a credit-natured sales account with a
										' balance of 10800 and 800 of accumulated credit-side tax,
										' the credit column gets -800 and the balance becomes
										' 10000.
										outKariKingaku = kariukeKariShohizei * -1
										outKashiKingaku = kariukeKashiShohizei * -1
										If KariKashiKbn.Equals(KariKashiKbnKarikata) Then
											shiwakeZandaka = shiwakeZandaka + (NullReplace.NDec(outKariKingaku) - NullReplace.NDec(outKashiKingaku))
										ElseIf KariKashiKbn.Equals(KariKashiKbnKashikata) Then
											shiwakeZandaka = shiwakeZandaka + (NullReplace.NDec(outKashiKingaku) - NullReplace.NDec(outKariKingaku))
										End If
										wsMotoKariKingakuGetsukei = wsMotoKariKingakuGetsukei + NullReplace.NDec(outKariKingaku)
										wsMotoKashiKingakuGetsukei = wsMotoKashiKingakuGetsukei + NullReplace.NDec(outKashiKingaku)
										wsMotoKariKingakuRuikei = wsMotoKariKingakuRuikei + NullReplace.NDec(outKariKingaku)
										wsMotoKashiKingakuRuikei = wsMotoKashiKingakuRuikei + NullReplace.NDec(outKashiKingaku)
										' Zero amounts become DBNull only after the totals have
										' used them, so MeisaiDataOutput leaves those columns null
										' and the side with no amount prints blank.
										If NullReplace.NDec(outKariKingaku) = 0 Then
											outKariKingaku = DBNull.Value
										End If
										If NullReplace.NDec(outKashiKingaku) = 0 Then
											outKashiKingaku = DBNull.Value
										End If

										' The output object is reused for every synthetic row, so
										' each field that row needs is set again; DateChangeFlg 2
										' makes MeisaiDataOutput replace the placeholder date with
										' the month's end date.
										With searchMotochoOutData
											.Syubetsu = SyubetsuKariuke
											.DenpyoDate = Date.Parse("1900/1/1")
											.Tsukisuu = nowTsukisu
											.JiKamokuNaibuID = jikamokuNaibuId
											.JiHojoNaibuID = jiHojoNaibuID
											.AiteKamokuNaibuID = KariukeShohizeiNaibuID
											.AiteHojoNaibuID = 0
											.KariKingaku = outKariKingaku
											.KashiKingaku = outKashiKingaku
											.Zandaka = shiwakeZandaka
											.Tekiyo = TekiyoShohizeiTouFurikae
											.MotochoSortKey = 0
											.DateChangeFlg = 2
											.Page = 0
											.TekiyoMotochoNo = i_TekiyoWhere
										End With

										CZaiShiwakeDenpyoDs = MeisaiDataOutput(userContext, searchMotochoLogicData, searchMotochoOutData,
										   CZaiShiwakeDenpyoDs, ZaiKanjoKamokuDs, ZaiHojoKamokuDs, ZaiTsukisuDs,
										   keyKamokuRow, keyHojoRow, keyBumonRow)
									End If

									'仮払消費税への振替
									If karibaraiKariShohizei <> 0 OrElse karibaraiKashiShohizei <> 0 Then
										outKariKingaku = karibaraiKariShohizei * -1
										outKashiKingaku = karibaraiKashiShohizei * -1
										If KariKashiKbn.Equals(KariKashiKbnKarikata) Then
											shiwakeZandaka = shiwakeZandaka + (NullReplace.NDec(outKariKingaku) - NullReplace.NDec(outKashiKingaku))
										ElseIf KariKashiKbn.Equals(KariKashiKbnKashikata) Then
											shiwakeZandaka = shiwakeZandaka + (NullReplace.NDec(outKashiKingaku) - NullReplace.NDec(outKariKingaku))
										End If
										wsMotoKariKingakuGetsukei = wsMotoKariKingakuGetsukei + NullReplace.NDec(outKariKingaku)
										wsMotoKashiKingakuGetsukei = wsMotoKashiKingakuGetsukei + NullReplace.NDec(outKashiKingaku)
										wsMotoKariKingakuRuikei = wsMotoKariKingakuRuikei + NullReplace.NDec(outKariKingaku)
										wsMotoKashiKingakuRuikei = wsMotoKashiKingakuRuikei + NullReplace.NDec(outKashiKingaku)
										If NullReplace.NDec(outKariKingaku) = 0 Then
											outKariKingaku = DBNull.Value
										End If
										If NullReplace.NDec(outKashiKingaku) = 0 Then
											outKashiKingaku = DBNull.Value
										End If

										With searchMotochoOutData
											.Syubetsu = SyubetsuKaribarai
											.DenpyoDate = Date.Parse("1900/1/1")
											.Tsukisuu = nowTsukisu
											.JiKamokuNaibuID = jikamokuNaibuId
											.JiHojoNaibuID = jiHojoNaibuID
											.AiteKamokuNaibuID = karibaraiShohizeiNaibuID
											.AiteHojoNaibuID = 0
											.KariKingaku = outKariKingaku
											.KashiKingaku = outKashiKingaku
											.Zandaka = shiwakeZandaka
											.Tekiyo = TekiyoShohizeiTouFurikae
											.MotochoSortKey = 0
											.DateChangeFlg = 2
											.Page = 0
											.TekiyoMotochoNo = i_TekiyoWhere
										End With

										CZaiShiwakeDenpyoDs = MeisaiDataOutput(userContext, searchMotochoLogicData, searchMotochoOutData,
										   CZaiShiwakeDenpyoDs, ZaiKanjoKamokuDs, ZaiHojoKamokuDs, ZaiTsukisuDs,
										   keyKamokuRow, keyHojoRow, keyBumonRow)
									End If
								End If

								'月計
								If wsMotoKariKingakuGetsukei <> 0 OrElse wsMotoKashiKingakuGetsukei <> 0 Then
									' Month 13 has no calendar month of its own, so its total is
									' labelled with the Tsuki of month 12.
									If nowTsukisu = 13 Then
										'期末の場合は最終月を取得
										tsukisuResult = DirectCast(ZaiTsukisuDs.C_ZaiTsukisu.Select("KiKbn = " & searchMotochoLogicData.KiKbn & " AND Tsukisu = 12  AND YukoKbn = 1 "), CZaiTsukisuData.C_ZaiTsukisuRow())
									Else
										tsukisuResult = DirectCast(ZaiTsukisuDs.C_ZaiTsukisu.Select("KiKbn = " & searchMotochoLogicData.KiKbn & " AND Tsukisu = " & nowTsukisu & " AND YukoKbn = 1 "), CZaiTsukisuData.C_ZaiTsukisuRow())
									End If

									If tsukisuResult.Length = 0 Then
										ruikeiTsuki = 0
									Else
										ruikeiTsuki = tsukisuResult(0).Tsuki
									End If

									' Seven full-width spaces and a space precede the two-wide
									' month: Tsuki 4 gives " 4 月 計".
									outTekiyo = "　" & "　" & "　" & "　" & "　" & "　" & "　" & " " & ruikeiTsuki.ToString.PadLeft(2) & " 月 計"

									' Syubetsu 20 marks the month total; it carries the month's
									' debit and credit sums and no balance.
									With searchMotochoOutData
										.Syubetsu = 20
										.DenpyoDate = Date.Parse("1900/1/1")
										.Tsukisuu = nowTsukisu
										.JiKamokuNaibuID = jikamokuNaibuId
										.JiHojoNaibuID = jiHojoNaibuID

										.AiteKamokuNaibuID = 0

										.AiteHojoNaibuID = 0

										If wsMotoKariKingakuGetsukei <> 0 Then
											.KariKingaku = wsMotoKariKingakuGetsukei
										Else
											.KariKingaku = DBNull.Value
										End If

										If wsMotoKashiKingakuGetsukei <> 0 Then
											.KashiKingaku = wsMotoKashiKingakuGetsukei
										Else
											.KashiKingaku = DBNull.Value
										End If

										.Zandaka = DBNull.Value
										.Tekiyo = outTekiyo

										.MotochoSortKey = 0
										.DateChangeFlg = 2
										.Page = 0
										.TekiyoMotochoNo = i_TekiyoWhere
									End With

									CZaiShiwakeDenpyoDs = MeisaiDataOutput(userContext, searchMotochoLogicData, searchMotochoOutData,
																		   CZaiShiwakeDenpyoDs, ZaiKanjoKamokuDs, ZaiHojoKamokuDs, ZaiTsukisuDs,
																		   keyKamokuRow, keyHojoRow, keyBumonRow)
								End If

								'累計（印刷時のみ）
								If outputKbn = OutputKbnPrint Then
									If wsMotoKariKingakuGetsukei <> 0 OrElse wsMotoKashiKingakuGetsukei <> 0 Then
										If NullReplace.NBool(ZaiOutputStyleDs.M_ZaiOutputStyle(0).MotoRuikeiKbn) Then

											With searchMotochoOutData

												.Syubetsu = 30
												.DenpyoDate = Date.Parse("1900/1/1")
												.Tsukisuu = nowTsukisu
												.JiKamokuNaibuID = jikamokuNaibuId
												.JiHojoNaibuID = jiHojoNaibuID

												.AiteKamokuNaibuID = 0

												.AiteHojoNaibuID = 0
												If wsMotoKariKingakuRuikei <> 0 Then
													.KariKingaku = wsMotoKariKingakuRuikei
												Else
													.KariKingaku = DBNull.Value
												End If

												If wsMotoKashiKingakuRuikei <> 0 Then
													.KashiKingaku = wsMotoKashiKingakuRuikei
												Else
													.KashiKingaku = DBNull.Value
												End If

												.Zandaka = shiwakeZandaka
												.Tekiyo = "　" & "　" & "　" & "　" & "　" & "　" & "　" & " 累　　計"

												.MotochoSortKey = 0
												.DateChangeFlg = 2
												.TekiyoMotochoNo = i_TekiyoWhere
											End With

											CZaiShiwakeDenpyoDs = MeisaiDataOutput(userContext, searchMotochoLogicData, searchMotochoOutData,
																				  CZaiShiwakeDenpyoDs, ZaiKanjoKamokuDs, ZaiHojoKamokuDs, ZaiTsukisuDs,
																				  keyKamokuRow, keyHojoRow, keyBumonRow)

										End If
									End If
								End If
							End If
						End If

						'月の切り替え
						If tsukiChangeFlg AndAlso i <= maxcntRecord - 1 Then
							jikamokuNaibuId = drMotochoShiwakeDenpyo(i).JiKamokuNaibuID
							nowTsukisu = drMotochoShiwakeDenpyo(i).Tsukisuu
							wsMotoKariKingakuGetsukei = 0
							wsMotoKashiKingakuGetsukei = 0
							karibaraiKariShohizei = 0
							karibaraiKashiShohizei = 0
							kariukeKariShohizei = 0
							kariukeKashiShohizei = 0
							kurikoshiFlg = False
						End If

						'繰越行の出力
						If tsukiChangeFlg AndAlso i <= maxcntRecord - 1 AndAlso Not kurikoshiFlg Then
							' Month 1 is labelled as carried from the previous period and later
							' months as carried from the previous month.
							If nowTsukisu = 1 Then
								outTekiyo = "　" & "　" & "　" & "　" & "　" & " 前期より繰り越し"
							ElseIf 1 < nowTsukisu Then
								outTekiyo = "　" & "　" & "　" & "　" & "　" & " 前月より繰り越し"
							End If

							' The balance is placed on the debit or credit side by the same rule
							' used for the opening balance; a debit-natured balance of -300 shows
							' 300 on the credit side.
							If (0 < shiwakeZandaka AndAlso KariKashiKbn = KariKashiKbnKarikata) OrElse (shiwakeZandaka < 0 AndAlso KariKashiKbn = KariKashiKbnKashikata) Then
								outKariKingaku = Math.Abs(shiwakeZandaka)
								outKashiKingaku = DBNull.Value
								kurikoshiZandaka = shiwakeZandaka
							ElseIf (shiwakeZandaka < 0 AndAlso KariKashiKbn = KariKashiKbnKarikata) OrElse (0 < shiwakeZandaka AndAlso KariKashiKbn = KariKashiKbnKashikata) Then
								outKariKingaku = DBNull.Value
								outKashiKingaku = Math.Abs(shiwakeZandaka)
								kurikoshiZandaka = shiwakeZandaka
							End If
							kurikoshiFlg = True

							If shiwakeZandaka <> 0 Then
								' A zero balance writes no carry-forward row; otherwise it is
								' written when cumulative output is on, or when the month is not
								' later than the search start month (e.g. start month 3 with
								' cumulative off shows it for months up to 3 only).
								If NullReplace.NBool(ZaiOutputStyleDs.M_ZaiOutputStyle(0).MotoRuikeiKbn) OrElse kaishiTsukisu >= nowTsukisu Then
									With searchMotochoOutData
										.Syubetsu = 1
										.DenpyoDate = Date.Parse("1900/1/1")
										.Tsukisuu = nowTsukisu
										.JiKamokuNaibuID = jikamokuNaibuId
										.JiHojoNaibuID = jiHojoNaibuID
										.AiteKamokuNaibuID = 0
										.AiteHojoNaibuID = 0
										.KariKingaku = outKariKingaku
										.KashiKingaku = outKashiKingaku
										.Zandaka = kurikoshiZandaka
										.Tekiyo = outTekiyo
										.MotochoSortKey = 0
										.DateChangeFlg = 1
										.Page = 0
										.TekiyoMotochoNo = i_TekiyoWhere
									End With

									CZaiShiwakeDenpyoDs = MeisaiDataOutput(userContext, searchMotochoLogicData, searchMotochoOutData,
																		   CZaiShiwakeDenpyoDs, ZaiKanjoKamokuDs, ZaiHojoKamokuDs, ZaiTsukisuDs,
																		   keyKamokuRow, keyHojoRow, keyBumonRow)
								End If
							End If
						End If

						'明細行の出力
						If i <= maxcntRecord - 1 Then
							'月計金額に足す
							wsMotoKariKingakuGetsukei = wsMotoKariKingakuGetsukei + drMotochoShiwakeDenpyo(i).MotoKariKingaku
							wsMotoKashiKingakuGetsukei = wsMotoKashiKingakuGetsukei + drMotochoShiwakeDenpyo(i).MotoKashiKingaku
							'累計金額に足す
							wsMotoKariKingakuRuikei = wsMotoKariKingakuRuikei + drMotochoShiwakeDenpyo(i).MotoKariKingaku
							wsMotoKashiKingakuRuikei = wsMotoKashiKingakuRuikei + drMotochoShiwakeDenpyo(i).MotoKashiKingaku

							If KariKashiKbn = KariKashiKbnKarikata Then

								shiwakeZandaka = shiwakeZandaka + (drMotochoShiwakeDenpyo(i).MotoKariKingaku - drMotochoShiwakeDenpyo(i).MotoKashiKingaku)

							ElseIf KariKashiKbn = KariKashiKbnKashikata Then

								shiwakeZandaka = shiwakeZandaka + (drMotochoShiwakeDenpyo(i).MotoKashiKingaku - drMotochoShiwakeDenpyo(i).MotoKariKingaku)
							End If

							'仮経理の仕訳の場合、税額分離して消費税額を集計する
							If jikamokuNaibuId <> karibaraiShohizeiNaibuID AndAlso jikamokuNaibuId <> KariukeShohizeiNaibuID AndAlso drMotochoShiwakeDenpyo(i).JiInputKbn.Equals("2") AndAlso Not drMotochoShiwakeDenpyo(i).IsMenzei Then
								drZeigakuBunriShiwakeDenpyo = drMotochoShiwakeDenpyo(i)

								' The single row is separated in memory; the checks below read the
								' first output row as the own-account line and the second as the
								' tax line.
								NoSoriZeigakuShiwakeBunriInputData.CShiwakeDs.M_ZaiShiwakeDenpyo.Clear()
								NoSoriZeigakuShiwakeBunriInputData.CShiwakeDs.M_ZaiShiwakeDenpyo.ImportRow(drZeigakuBunriShiwakeDenpyo)
								ZeigakuShiwakeCheckData = zeigakuShiwakeBunriLogic.ZeigakuShiwakeBunriDBLess(userContext, NoSoriZeigakuShiwakeBunriInputData, ZaiKanjoKamokuDs, komonsakiEarlyShohizeiInfoData, KariukeShohizeiNaibuID, karibaraiShohizeiNaibuID)

								' Tax is accumulated only when separation actually split the row
								' and DirectDebitKbn at the row's date is "1"; the amounts added
								' are the original row's tax amounts, chosen by which side and
								' which provisional account the tax line uses.
								If ZeigakuShiwakeCheckData.BunriKbn AndAlso shohizeiSetting.GetShohizeiSetting(drMotochoShiwakeDenpyo(i).DenpyoDate).DirectDebitKbn = "1" Then
									'仮払消費税（借方）
									If ZeigakuShiwakeCheckData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KariKamokuNaibuID = karibaraiShohizeiNaibuID AndAlso ZeigakuShiwakeCheckData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID = jikamokuNaibuId AndAlso drZeigakuBunriShiwakeDenpyo.MotoKariKingaku <> 0 Then
										karibaraiKariShohizei = karibaraiKariShohizei + drZeigakuBunriShiwakeDenpyo.MotoKariShohizeiKingaku
									End If
									'仮払消費税（貸方）
									If ZeigakuShiwakeCheckData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KashiKamokuNaibuID = karibaraiShohizeiNaibuID AndAlso ZeigakuShiwakeCheckData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID = jikamokuNaibuId AndAlso drZeigakuBunriShiwakeDenpyo.MotoKashiKingaku <> 0 Then
										karibaraiKashiShohizei = karibaraiKashiShohizei + drZeigakuBunriShiwakeDenpyo.MotoKashiShohizeiKingaku
									End If
									'仮受消費税（借方）
									If ZeigakuShiwakeCheckData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KariKamokuNaibuID = KariukeShohizeiNaibuID AndAlso ZeigakuShiwakeCheckData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID = jikamokuNaibuId AndAlso drZeigakuBunriShiwakeDenpyo.MotoKariKingaku <> 0 Then
										kariukeKariShohizei = kariukeKariShohizei + drZeigakuBunriShiwakeDenpyo.MotoKariShohizeiKingaku
									End If
									'仮受消費税（貸方）
									If ZeigakuShiwakeCheckData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KashiKamokuNaibuID = KariukeShohizeiNaibuID AndAlso ZeigakuShiwakeCheckData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID = jikamokuNaibuId AndAlso drZeigakuBunriShiwakeDenpyo.MotoKashiKingaku <> 0 Then
										kariukeKashiShohizei = kariukeKashiShohizei + drZeigakuBunriShiwakeDenpyo.MotoKashiShohizeiKingaku
									End If
								End If
							End If

							' Tags the row with its block so the final sort and PageControl keep
							' the blocks apart.
							drMotochoShiwakeDenpyo(i).TekiyoMotochoNo = i_TekiyoWhere

							'年の設定
							tsukisuResult = DirectCast(ZaiTsukisuDs.C_ZaiTsukisu.Select(
										   "KiKbn = " & searchMotochoLogicData.KiKbn & " AND Tsukisu = " & nowTsukisu & " AND YukoKbn = 1 "), CZaiTsukisuData.C_ZaiTsukisuRow())

							If tsukisuResult.Length = 0 Then
								drMotochoShiwakeDenpyo(i).MotoYY = 0
							Else
								drMotochoShiwakeDenpyo(i).MotoYY = wDateUtil.ToJapaneseEra(tsukisuResult(0).KikanTo).Year
							End If

							'月日の設定
							drMotochoShiwakeDenpyo(i).MotoMMDD = Framework.Library.Strings.Right(Space(1) & Month(drMotochoShiwakeDenpyo(i).DenpyoDate), 2) & "." & Framework.Library.Strings.Right(Space(1) & Day(drMotochoShiwakeDenpyo(i).DenpyoDate), 2)

							' The fetched rows are shared by every block, so this balance and the
							' other fields set here are overwritten when the next block revisits
							' the same row.
							drMotochoShiwakeDenpyo(i).Zandaka = shiwakeZandaka

							'免税事業者の場合は税区分を表示しない
							If drMotochoShiwakeDenpyo(i).IsMenzei Then
								drMotochoShiwakeDenpyo(i).JiZeiritsuKbnName = ""
								drMotochoShiwakeDenpyo(i).JiZeiritsuKbn = ""
								drMotochoShiwakeDenpyo(i).JiInputKbn = ""
								drMotochoShiwakeDenpyo(i).JiInputKbnName = ""

								drMotochoShiwakeDenpyo(i).JiKazeiKbn = 0
								drMotochoShiwakeDenpyo(i).JiKazeiKbnName = ""
							End If

							'仕入控除按分を行わない場合の課税区分名の置き換え
							If Not NullReplace.NBool(KomonsakiDs.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn) Then
								If drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("＊") OrElse
								   drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("＃") OrElse
								   drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("＄") Then
									drMotochoShiwakeDenpyo(i).JiKazeiKbnName = "課"
								End If
								If drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("＆") OrElse
								   drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("∬") OrElse
								   drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("§") Then
									drMotochoShiwakeDenpyo(i).JiKazeiKbnName = "特"
								End If
							End If

							'科目の課税区分の表示名を取得
							Dim hikazei As String = String.Empty
							If drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("不") _
									OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("輸") _
									OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("ヒ") _
									OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("非") Then
								Dim selectTax As ZaiKazeiKbnData.M_ZaiKazeiKbnRow()
								selectTax = DirectCast(ZaiKazeiKbnDs.M_ZaiKazeiKbn.Select("KazeiKbn = " & KazeiKbn), ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
								If selectTax.Length <> 0 Then
									hikazei = selectTax(0).HyojiName2
								End If
							End If

							'上段（入力区分・課税区分）の設定
							If ZaiOutputStyleDs.M_ZaiOutputStyle(0).MotoKazeiKbnOutputKbn.Equals("0") Then
								If drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("不") _
									OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("輸") _
									OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("ヒ") _
									OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("非") _
									OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("") Then
									' With the abbreviated style ("1"), a name equal to the
									' account's default display name is left blank; otherwise the
									' name is padded with three spaces.
									If drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals(hikazei) _
										AndAlso ZaiOutputStyleDs.M_ZaiOutputStyle(0).MotoKazeiKbnRyakuShikiOutputKbn.Equals("1") Then
										drMotochoShiwakeDenpyo(i).JiJodanInputKazeiKbnName = String.Empty
									Else
										drMotochoShiwakeDenpyo(i).JiJodanInputKazeiKbnName = drMotochoShiwakeDenpyo(i).JiKazeiKbnName & Space(3)
									End If
								Else
									drMotochoShiwakeDenpyo(i).JiJodanInputKazeiKbnName = drMotochoShiwakeDenpyo(i).JiInputKbnName & Space(1) & drMotochoShiwakeDenpyo(i).JiKazeiKbnName
								End If
							Else
								If drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("不") _
										OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("輸") _
										OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("ヒ") _
										OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("非") _
										OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("") Then
									' In code style the blank case needs the row's tax class and
									' the own account's tax class both to be 0; otherwise the code
									' is right-aligned in five characters, e.g. "    0".
									If drMotochoShiwakeDenpyo(i).JiKazeiKbn.Equals(0) _
										AndAlso drMotochoShiwakeDenpyo(i).JiKazeiKbn.Equals(KazeiKbn) _
										AndAlso ZaiOutputStyleDs.M_ZaiOutputStyle(0).MotoKazeiKbnRyakuShikiOutputKbn.Equals("1") Then
										drMotochoShiwakeDenpyo(i).JiJodanInputKazeiKbnName = String.Empty
									Else
										drMotochoShiwakeDenpyo(i).JiJodanInputKazeiKbnName = drMotochoShiwakeDenpyo(i).JiKazeiKbn.ToString.PadLeft(5)
									End If
								Else
									' Taxable rows show the input-kind name, a space and the tax
									' class right-aligned in two characters, e.g. class 5 as " 5".
									drMotochoShiwakeDenpyo(i).JiJodanInputKazeiKbnName = drMotochoShiwakeDenpyo(i).JiInputKbnName & Space(1) & drMotochoShiwakeDenpyo(i).JiKazeiKbn.ToString.PadLeft(2)
								End If
							End If

							'下段（税率区分）の設定
							If drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("不") _
								OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("輸") _
								OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("ヒ") _
								OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("非") _
								OrElse drMotochoShiwakeDenpyo(i).JiKazeiKbnName.Equals("") Then
								drMotochoShiwakeDenpyo(i).JiGedanZeiritsuKbnName = ""
							Else

								'請求区分を取得
								Dim shiwakeSeikyuKbnList As ReadOnlyCollection(Of Fw.Data.ZaiFwSeikyuKbnData)
								shiwakeSeikyuKbnList = New Fw.BusinessLogic.ZaiFwSeikyuKbnLogic().GetSeikyuKbn(userContext, drMotochoShiwakeDenpyo(i).DenpyoDate, ZaiBasicInfoDs.M_ZaiBasicInfo(0).UseKeikasochiOutSide, ZaiBasicInfoDs.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

								Dim zaiFwSeikyuKbnRow As Fw.Data.ZaiFwSeikyuKbnData = shiwakeSeikyuKbnList.FirstOrDefault(Function(kbnRow) kbnRow.SeikyuKbn = drMotochoShiwakeDenpyo(i).JiSeikyuKbn)
								drMotochoShiwakeDenpyo(i).JiGedanZeiritsuKbnName = drMotochoShiwakeDenpyo(i).JiZeiritsuKbnName.Replace("0%", "%").Replace(".0%", "%") _
																	& If(zaiFwSeikyuKbnRow Is Nothing OrElse zaiFwSeikyuKbnRow.ControlKbn = "0", "", zaiFwSeikyuKbnRow.Ryakusho)

							End If

							' ImportRow copies the row's current values, which is why it runs
							' last: the same source row is changed again when the next description
							' block processes it.
							CZaiShiwakeDenpyoDs.C_ZaiMotochoShiwakeDenpyo.ImportRow(drMotochoShiwakeDenpyo(i))
						End If
					End If

					i = i + 1
				End While

				i_TekiyoWhere = i_TekiyoWhere + 1
			End While
		Else
			' The existence check just copies the fetched rows, with no balances, block tags or
			' synthetic rows.
			For cnt As Integer = 0 To motochoShiwakeDenpyoDs.C_ZaiMotochoShiwakeDenpyo.Count - 1
				CZaiShiwakeDenpyoDs.C_ZaiMotochoShiwakeDenpyo.ImportRow(motochoShiwakeDenpyoDs.C_ZaiMotochoShiwakeDenpyo(cnt))
			Next
		End If

		'ページコントロール
		If outputKbn = OutputKbnPrint AndAlso Not dataFlg Then
			' Paging only runs for print; it adds break rows and sets the MotochoSortKey that the
			' print sort below depends on.
			CZaiShiwakeDenpyoDs = PageControl(userContext, searchMotochoLogicData, outputKbn, CZaiShiwakeDenpyoDs,
											  pageGyosuu, ZaiKanjoKamokuDs, ZaiHojoKamokuDs, ZaiTsukisuDs, keyKamokuRow, keyHojoRow, keyBumonRow)
		End If

		'表示の場合、使用しない項目をNullにする
		If outputKbn = OutputKbnDisplay Then
			' Only rows with Syubetsu 10 are touched; none of the rows built by MeisaiDataOutput
			' in this class use that value.
			For Each dr As Fw2.Data.CZaiMotochoShiwakeDenpyoData.C_ZaiMotochoShiwakeDenpyoRow In CZaiShiwakeDenpyoDs.C_ZaiMotochoShiwakeDenpyo
				If dr.Syubetsu = 10 Then
					' Sub-account, department and note fields are nulled when the account does not
					' use them, so the screen shows empty cells instead of stored defaults; a
					' department is kept if either department or project use is on.
					If dr.JiHojoShiyoKbn = False Then
						dr.SetJiHojoCodeNull()
						dr.SetJiHojoHyojiNameNull()
					End If
					If dr.AiteHojoShiyoKbn = False Then
						dr.SetAiteHojoCodeNull()
						dr.SetAiteHojoHyojiNameNull()
					End If
					If dr.JiBumonShiyoKbn = False AndAlso dr.JiProjectShiyoKbn = False Then
						dr.SetJiBumonNaibuIDNull()
						dr.SetJiBumonCodeNull()
						dr.SetJiBumonNameNull()
					End If
					If dr.AiteBumonShiyoKbn = False AndAlso dr.AiteProjectShiyoKbn = False Then
						dr.SetAiteBumonNaibuIDNull()
						dr.SetAiteBumonCodeNull()
						dr.SetAiteBumonNameNull()
					End If
					If dr.FusenColorKbn.Trim = String.Empty Then
						dr.SetFusenColorKbnNull()
					End If
					If dr.FusenColorKbnName.Trim = String.Empty Then
						dr.SetFusenColorKbnNameNull()
					End If
					If dr.KakuninMarkName.Trim = String.Empty Then
						dr.SetKakuninMarkNameNull()
					End If
				End If
			Next
		End If

		'不要な列の削除
		Dim colNames() As String = _
		  New String() {"DeleteKbn", _
						"KariKamokuNaibuID", "KariHojoNaibuID", "KariBumonNaibuID", _
						"KariKingaku", "KariInputKbn", "KariZeiritsuKbn", _
						"KariKazeiKbn", "KariSeikyuKbn", _
						"KashiKamokuNaibuID", "KashiHojoNaibuID", "KashiBumonNaibuID", _
						"KashiKingaku", "KashiInputKbn", "KashiZeiritsuKbn", _
						"KashiKazeiKbn", "KashiSeikyuKbn", _
						"Kingaku", "RowVersion", "LastUpdateUserID", "LastUpdateTime"}

		' Removes raw journal columns before the rows are imported into the result;
		' DataColumnCollection.Remove throws if a listed column is absent.
		For e As Integer = 0 To colNames.Length - 1
			CZaiShiwakeDenpyoDs.C_ZaiMotochoShiwakeDenpyo.Columns.Remove(colNames(e))
		Next
		Dim sort As String
		Dim wSelectedDrs() As DataRow

		' Display and CSV sort by block, month and then Syubetsu, so a month's carry-forward (1)
		' comes before its details and its totals (20, 30) come after them; print follows the sort
		' keys from PageControl.
		If outputKbn = OutputKbnDisplay OrElse outputKbn = OutputKbnCSV Then

			sort = "TekiyoMotochoNo, Tsukisuu, Syubetsu, DenpyoDate, DenpyoNumber, InputSortNumber, SerialNumber, IsZeinukiSeparation, AiteKamokuCodeChar, AiteHojoCode, JiKariKashiFlg "
			wSelectedDrs = CZaiShiwakeDenpyoDs.C_ZaiMotochoShiwakeDenpyo.Select("", sort)
		Else
			sort = "MotochoSortKey"
			wSelectedDrs = CZaiShiwakeDenpyoDs.C_ZaiMotochoShiwakeDenpyo.Select("", sort)
		End If
		ReturnMotochoResultData = New CZaiMotochoResultData

		For Each row As DataRow In wSelectedDrs
			'表示の場合は税抜分離行を除く
			If outputKbn = OutputKbnDisplay AndAlso NullReplace.NBool(row("IsZeinukiSeparation")) Then
				Continue For
			End If
			' The result holds imported copies, so disposing the working data sets below leaves it
			' intact.
			ReturnMotochoResultData.C_ZaiMotochoResult.ImportRow(row)

		Next


		' Every master data set this method loaded is released before returning, together with the
		' working ledger set.
		If KomonsakiDs IsNot Nothing Then
			KomonsakiDs.Dispose()
			KomonsakiDs = Nothing
		End If
		If ZaiBasicInfoDs IsNot Nothing Then
			ZaiBasicInfoDs.Dispose()
			ZaiBasicInfoDs = Nothing
		End If
		If ZaiOutputStyleDs IsNot Nothing Then
			ZaiOutputStyleDs.Dispose()
			ZaiOutputStyleDs = Nothing
		End If
		If ZaiKanjoKamokuDs IsNot Nothing Then
			ZaiKanjoKamokuDs.Dispose()
			ZaiKanjoKamokuDs = Nothing
		End If
		If ZaiHojoKamokuDs IsNot Nothing Then
			ZaiHojoKamokuDs.Dispose()
			ZaiHojoKamokuDs = Nothing
		End If
		If ZaiKazeiKbnDs IsNot Nothing Then
			ZaiKazeiKbnDs.Dispose()
			ZaiKazeiKbnDs = Nothing
		End If
		If ZaiTsukisuDs IsNot Nothing Then
			ZaiTsukisuDs.Dispose()
			ZaiTsukisuDs = Nothing
		End If
		If CZaiShiwakeDenpyoDs IsNot Nothing Then
			CZaiShiwakeDenpyoDs.Dispose()
			CZaiShiwakeDenpyoDs = Nothing
		End If
		Return ReturnMotochoResultData
	End Function

	''' <summary>
	''' Walks the ledger rows in display order, numbering them with MotochoSortKey and Page, and
	''' inserts break rows through MeisaiDataOutput. Each inserted row takes the sort key straight
	''' after the row that caused it. gyo counts lines used on the current page against pageGyosuu.
	''' Rows added here are not in the dr snapshot, so they are never revisited.
	''' </summary>
	Private Function PageControl(ByVal userContext As UserContextData,
				ByVal zaiGtSearchMotochoLogicData As ZaiGtSearchMotochoLogicData,
				ByVal outputKbn As Integer,
				ByVal motochoShiwakeDenpyoData As CZaiMotochoShiwakeDenpyoData,
				ByVal pageGyosuu As Integer,
				ByVal kanjoKamokuData As ZaiKanjoKamokuData,
				ByVal hojoKamokuData As ZaiHojoKamokuData,
				ByVal tsukisuData As CZaiTsukisuData,
				ByVal keyKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow,
				ByVal keyHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow,
				ByVal keyBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow) As CZaiMotochoShiwakeDenpyoData

		Dim gyo As Integer                              '行数
		Dim TekiyoMotochoNo As Integer                  '摘要番号
		Dim Tsukisuu As Integer                         '月数
		Dim BeforeEndOperationFlg As Integer            '前の行の処理区分
		Dim Page As Integer                             '頁
		Dim i As Integer
		Dim max As Integer
		Dim searchMotochoOutData As ZaiGtSearchMotochoOutData
		Dim SortKey As Integer                          'ソートキー
		Dim liGetsumatsu As Integer

		Dim dr() As CZaiMotochoShiwakeDenpyoData.C_ZaiMotochoShiwakeDenpyoRow
		' Uses the same order as the display sort, so the numbering follows the ledger's reading
		' order.
		dr = DirectCast(motochoShiwakeDenpyoData.C_ZaiMotochoShiwakeDenpyo.Select("", "TekiyoMotochoNo, Tsukisuu, Syubetsu, DenpyoDate, DenpyoNumber, InputSortNumber, SerialNumber, IsZeinukiSeparation, AiteKamokuCodeChar, AiteHojoCode, JiKariKashiFlg "), CZaiMotochoShiwakeDenpyoData.C_ZaiMotochoShiwakeDenpyoRow())
		max = dr.Length
		gyo = 1
		Page = 1
		SortKey = 1
		i = 0
		Dim motoBufKariKingaku As Decimal       '頁内の借方金額
		motoBufKariKingaku = 0
		Dim motoBufKashiKingaku As Decimal      '頁内の貸方金額
		motoBufKashiKingaku = 0
		BeforeEndOperationFlg = 0

		' The loop tracks the current block and month starting from those of the first row.
		TekiyoMotochoNo = dr(0).TekiyoMotochoNo
		Tsukisuu = dr(0).Tsukisuu
		searchMotochoOutData = New ZaiGtSearchMotochoOutData
		Dim EndOperationFlg As Integer

		' データ件数分ループ
		While max - 1 >= i
			dr(i).MotochoSortKey = SortKey
			dr(i).Page = Page

			'頁内の金額を集計
			If 9 < dr(i).Syubetsu AndAlso dr(i).Syubetsu < 20 Then
				motoBufKariKingaku = motoBufKariKingaku + dr(i).MotoKariKingaku
				motoBufKashiKingaku = motoBufKashiKingaku + dr(i).MotoKashiKingaku
			End If
			'次の行が無い場合は何もしない
			If i <> max - 1 Then

				' A month change only counts when the next row is below Syubetsu 20, so a month's
				' own total rows stay with it and the break falls after them.
				If dr(i + 1).TekiyoMotochoNo <> TekiyoMotochoNo Then
					'摘要が変わる場合
					EndOperationFlg = 1
				ElseIf dr(i + 1).Tsukisuu <> Tsukisuu AndAlso dr(i + 1).Syubetsu < 20 Then
					'月が変わる場合
					EndOperationFlg = 2
				Else
					EndOperationFlg = 0
				End If

				'頁の最終行の場合は改頁する
				If EndOperationFlg.Equals(0) AndAlso gyo = pageGyosuu - 1 AndAlso dr(i).Syubetsu < 20 Then
					EndOperationFlg = 3
				End If

				'次の行と日付が同じ明細は残高を表示しない
				If (dr(i).DenpyoDate = dr(i + 1).DenpyoDate) AndAlso (EndOperationFlg = 0) AndAlso (9 < dr(i).Syubetsu) _
					AndAlso (dr(i).Syubetsu < 19) AndAlso (dr(i + 1).Syubetsu < 19) Then
					dr(i).SetZandakaNull()
				End If

				'前の行と日付が同じ明細は日付を「〃」にする
				If 1 < gyo AndAlso i > 0 AndAlso dr(i).Syubetsu < 20 AndAlso
				  dr(i).DenpyoDate = dr(i - 1).DenpyoDate AndAlso 1 < dr(i - 1).Syubetsu AndAlso
				  dr(i - 1).Syubetsu < 20 AndAlso BeforeEndOperationFlg <> 3 Then
					dr(i).MotoMMDD = "〃"
				End If

				' A new block writes a break row with Syubetsu 71 and restarts at page 1. A new
				' month writes 71 and starts a new page when within four lines of the end
				' (pageGyosuu 50, gyo 46), and otherwise writes 60 and uses one more line (gyo 30
				' becomes 31).
				If EndOperationFlg.Equals(Getsusho) OrElse EndOperationFlg.Equals(Getsumatsu) Then
					If EndOperationFlg.Equals(Getsusho) Then
						liGetsumatsu = 71
					ElseIf EndOperationFlg.Equals(Getsumatsu) Then
						If pageGyosuu - 4 <= gyo Then
							liGetsumatsu = 71
						Else
							liGetsumatsu = 60
						End If
					End If

					SortKey = SortKey + 1
					' Break rows are only written for print; the sort key still advances either
					' way.
					If outputKbn = OutputKbnPrint Then

						searchMotochoOutData.Syubetsu = liGetsumatsu
						If Not dr(i).IsDenpyoDateNull Then
							searchMotochoOutData.DenpyoDate = dr(i).DenpyoDate
						End If
						searchMotochoOutData.Tsukisuu = Tsukisuu
						searchMotochoOutData.JiKamokuNaibuID = dr(i).JiKamokuNaibuID
						searchMotochoOutData.JiHojoNaibuID = dr(i).JiHojoNaibuID

						searchMotochoOutData.AiteKamokuNaibuID = 0
						searchMotochoOutData.AiteHojoNaibuID = 0

						searchMotochoOutData.KariKingaku = DBNull.Value
						searchMotochoOutData.KashiKingaku = DBNull.Value
						searchMotochoOutData.Zandaka = DBNull.Value
						searchMotochoOutData.Tekiyo = ""

						searchMotochoOutData.MotochoSortKey = SortKey
						searchMotochoOutData.DateChangeFlg = 0
						searchMotochoOutData.Page = Page
						searchMotochoOutData.TekiyoMotochoNo = TekiyoMotochoNo
						motochoShiwakeDenpyoData = MeisaiDataOutput(userContext, zaiGtSearchMotochoLogicData, searchMotochoOutData, motochoShiwakeDenpyoData, kanjoKamokuData,
							hojoKamokuData, tsukisuData, keyKamokuRow, keyHojoRow, keyBumonRow)
					End If
					' The page totals restart only at block or month breaks, not at page breaks.
					motoBufKariKingaku = 0
					motoBufKashiKingaku = 0
					If EndOperationFlg.Equals(Getsusho) Then
						gyo = 0
						Page = 1
					ElseIf EndOperationFlg.Equals(Getsumatsu) Then
						If liGetsumatsu = 60 Then
							gyo = gyo + 1
						ElseIf liGetsumatsu = 71 Then
							gyo = 0
							Page = Page + 1
						End If
					End If
				End If

				' A full page gets a Syubetsu 81 row on the current page and a Syubetsu 99 row on
				' the next, both carrying the page buffers; since these are not reset here, they
				' hold totals since the last month or block break.
				If EndOperationFlg.Equals(3) Then
					'次頁へ繰り越し
					SortKey = SortKey + 1
					searchMotochoOutData.Syubetsu = 81
					If Not dr(i).IsDenpyoDateNull Then
						searchMotochoOutData.DenpyoDate = dr(i).DenpyoDate
					End If
					searchMotochoOutData.Tsukisuu = Tsukisuu
					searchMotochoOutData.JiKamokuNaibuID = dr(i).JiKamokuNaibuID
					searchMotochoOutData.JiHojoNaibuID = dr(i).JiHojoNaibuID

					searchMotochoOutData.AiteKamokuNaibuID = 0
					searchMotochoOutData.AiteHojoNaibuID = 0

					If motoBufKariKingaku <> 0 Then
						searchMotochoOutData.KariKingaku = motoBufKariKingaku
					Else
						searchMotochoOutData.KariKingaku = DBNull.Value
					End If
					If motoBufKashiKingaku <> 0 Then
						searchMotochoOutData.KashiKingaku = motoBufKashiKingaku
					Else
						searchMotochoOutData.KashiKingaku = DBNull.Value
					End If
					searchMotochoOutData.Zandaka = DBNull.Value

					searchMotochoOutData.Tekiyo = "　" & "　" & "　" & "　" & "　" & "　" & "次頁へ繰り越し"

					searchMotochoOutData.MotochoSortKey = SortKey
					searchMotochoOutData.DateChangeFlg = 0

					searchMotochoOutData.Page = Page
					searchMotochoOutData.TekiyoMotochoNo = TekiyoMotochoNo
					motochoShiwakeDenpyoData = MeisaiDataOutput(userContext, zaiGtSearchMotochoLogicData, searchMotochoOutData, motochoShiwakeDenpyoData, kanjoKamokuData,
						hojoKamokuData, tsukisuData, keyKamokuRow, keyHojoRow, keyBumonRow)

					'前頁より繰り越し
					SortKey = SortKey + 1
					Page = Page + 1
					searchMotochoOutData.Syubetsu = 99
					If Not dr(i).IsDenpyoDateNull Then
						searchMotochoOutData.DenpyoDate = dr(i).DenpyoDate
					End If
					searchMotochoOutData.Tsukisuu = Tsukisuu
					searchMotochoOutData.JiKamokuNaibuID = dr(i).JiKamokuNaibuID
					searchMotochoOutData.JiHojoNaibuID = dr(i).JiHojoNaibuID

					searchMotochoOutData.AiteKamokuNaibuID = 0
					searchMotochoOutData.AiteHojoNaibuID = 0

					If motoBufKariKingaku <> 0 Then
						searchMotochoOutData.KariKingaku = motoBufKariKingaku
					Else
						searchMotochoOutData.KariKingaku = DBNull.Value
					End If
					If motoBufKashiKingaku <> 0 Then
						searchMotochoOutData.KashiKingaku = motoBufKashiKingaku
					Else
						searchMotochoOutData.KashiKingaku = DBNull.Value
					End If
					searchMotochoOutData.Zandaka = DBNull.Value
					searchMotochoOutData.Tekiyo = "　" & "　" & "　" & "　" & "　" & " " & "前頁より繰り越し"

					searchMotochoOutData.MotochoSortKey = SortKey
					searchMotochoOutData.DateChangeFlg = 0

					searchMotochoOutData.Page = Page
					searchMotochoOutData.TekiyoMotochoNo = TekiyoMotochoNo
					' searchMotochoOutData is reused, so this IsMenzei value stays on it for later
					' break rows written by this method.
					searchMotochoOutData.IsMenzei = dr(i).IsMenzei                    '免税事業者の判定

					motochoShiwakeDenpyoData = MeisaiDataOutput(userContext, zaiGtSearchMotochoLogicData, searchMotochoOutData, motochoShiwakeDenpyoData, kanjoKamokuData,
								hojoKamokuData, tsukisuData, keyKamokuRow, keyHojoRow, keyBumonRow)

					gyo = 1
				End If

			End If

			' With sort key 5 on this row, a month break takes 6 and the next row 7; a page break
			' takes 6 and 7 and the next row 8.
			gyo = gyo + 1

			SortKey = SortKey + 1
			i = i + 1
			'摘要、月が変わった場合は摘要番号、月数をセットする
			If EndOperationFlg = 1 OrElse EndOperationFlg = 2 Then
				TekiyoMotochoNo = dr(i).TekiyoMotochoNo
				Tsukisuu = dr(i).Tsukisuu
			End If
			BeforeEndOperationFlg = EndOperationFlg
			EndOperationFlg = 0
		End While
		Return motochoShiwakeDenpyoData
	End Function

	''' <summary>
	''' Builds one synthetic ledger row from searchMotochoOutData, taking codes and names from the
	''' key rows and master tables and the date from the month table, then appends it to the table
	''' it was given and returns that same data set.
	''' </summary>
	Private Function MeisaiDataOutput(ByVal userContext As UserContextData,
			ByVal searchMotochoLogicData As ZaiGtSearchMotochoLogicData,
			ByVal searchMotochoOutData As ZaiGtSearchMotochoOutData,
				ByVal motochoShiwakeDenpyoData As CZaiMotochoShiwakeDenpyoData,
				ByVal kanjoKamokuData As ZaiKanjoKamokuData,
				ByVal hojoKamokuData As ZaiHojoKamokuData,
				ByVal tsukisuData As CZaiTsukisuData,
				ByVal keyKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow,
				ByVal keyHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow,
				ByVal keyBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow) As CZaiMotochoShiwakeDenpyoData

		Dim JimushoID As String = userContext.JimushoID
		Dim NaibuID As Integer = userContext.Komonsaki.NaibuID
		Dim hasTorihikiDate As Boolean = False
		Dim AiteHasTorihikiDate As Boolean = False

		Dim ziJikamokuCode As Integer
		Dim ziJikamokuName As String
		' hasTorihikiDate takes the own account's HojoShiyoKbn and gates whether the key
		' sub-account's code and name are filled in below.
		If searchMotochoOutData.JiKamokuNaibuID <> 0 AndAlso keyKamokuRow IsNot Nothing Then
			ziJikamokuCode = keyKamokuRow.KamokuCode
			ziJikamokuName = keyKamokuRow.HyojiName
			hasTorihikiDate = keyKamokuRow.HojoShiyoKbn
		Else
			ziJikamokuCode = 0
			ziJikamokuName = String.Empty
		End If
		Dim ziAitekamokuCode As Integer
		Dim ziAitekamokuName As String
		Dim strWhere As String
		Dim selectKanjoKamokuRow As DataRow()

		' Only the tax-transfer rows set a counterpart account; this path reads the first
		' chart-of-accounts row with that internal ID.
		If searchMotochoOutData.AiteKamokuNaibuID <> 0 Then
			strWhere = "KamokuNaibuID = " + searchMotochoOutData.AiteKamokuNaibuID.ToString
			selectKanjoKamokuRow = kanjoKamokuData.M_ZaiKanjoKamoku.Select(strWhere)
			ziAitekamokuCode = (NullReplace.NInt(selectKanjoKamokuRow(0)("KamokuCode")))
			ziAitekamokuName = (NullReplace.NStr(selectKanjoKamokuRow(0)("HyojiName")))
			AiteHasTorihikiDate = NullReplace.NBool(selectKanjoKamokuRow(0)("HojoShiyoKbn"))
		Else
			ziAitekamokuCode = 0
			ziAitekamokuName = String.Empty
		End If

		Dim ziJihojoCode As String
		Dim ziJihojoName As String
		' The sub-account code and name stay Nothing unless the account uses sub-accounts and a
		' key sub-account row was found.
		If searchMotochoOutData.JiKamokuNaibuID <> 0 Then
			If hasTorihikiDate AndAlso keyHojoRow IsNot Nothing Then
				ziJihojoCode = keyHojoRow.HojoCode
				ziJihojoName = keyHojoRow.HyojiName
			End If
		End If

		Dim ziAitehojoCode As String
		Dim ziAitehojoName As String
		' The counterpart sub-account is looked up by the HojoNaibuID the caller passed, which
		' every caller in this class sets to 0.
		If searchMotochoOutData.AiteKamokuNaibuID <> 0 Then
			If AiteHasTorihikiDate Then
				strWhere = "KamokuNaibuID = " + searchMotochoOutData.AiteKamokuNaibuID.ToString + " AND HojoNaibuID = " + searchMotochoOutData.AiteHojoNaibuID.ToString
				selectKanjoKamokuRow = hojoKamokuData.M_ZaiHojoKamoku.Select(strWhere)
				ziAitehojoCode = NullReplace.NStr(selectKanjoKamokuRow(0)("HojoCode"))
				ziAitehojoName = NullReplace.NStr(selectKanjoKamokuRow(0)("HyojiName"))
			End If
		End If
		Dim ziJibumonNaibuID As Integer = 0
		Dim ziJibumonCode As String
		Dim ziJibumonName As String
		If keyBumonRow IsNot Nothing Then
			ziJibumonNaibuID = keyBumonRow.BumonNaibuID
			ziJibumonCode = keyBumonRow.BumonCode
			ziJibumonName = keyBumonRow.BumonName
		End If

		' DateChangeFlg 1 dates the row at its month's start (carry-forward rows) and 2 at its
		' month's end (transfers and totals); 0 keeps the passed date, as the page-break rows do.
		Dim tekiyoDate As Date = searchMotochoOutData.DenpyoDate
		strWhere = "KiKbn = " + searchMotochoLogicData.KiKbn.ToString + " AND Tsukisu = " + searchMotochoOutData.Tsukisuu.ToString + " AND Tsuki <> 0"
		selectKanjoKamokuRow = tsukisuData.C_ZaiTsukisu.Select(strWhere)
		If searchMotochoOutData.DateChangeFlg = 1 Then
			'月初日
			tekiyoDate = Date.Parse(NullReplace.NStr(selectKanjoKamokuRow(0)("KikanFrom")))
		ElseIf searchMotochoOutData.DateChangeFlg = 2 Then
			'月末日
			tekiyoDate = Date.Parse(NullReplace.NStr(selectKanjoKamokuRow(0)("KikanTo")))
		End If
		Dim ziYY As Integer
		' The era year comes from the month's end date, or is 0 when the month has no row with a
		' non-zero Tsuki.
		If selectKanjoKamokuRow.Length = 0 Then
			ziYY = 0
		Else
			Dim wDateUtil = New DateUtil()
			ziYY = wDateUtil.ToJapaneseEra(Date.Parse(NullReplace.NStr(selectKanjoKamokuRow(0)("KikanTo")))).Year
		End If

		Dim ziMMDD As String
		' No month-day is shown for Syubetsu below 10, 20, 27, or above 29, so carry-forward,
		' month-total, cumulative and break rows print no date, while tax transfers (15, 16) show
		' the month-end date.
		If searchMotochoOutData.Syubetsu < 10 OrElse
		  searchMotochoOutData.Syubetsu = 20 OrElse
		  searchMotochoOutData.Syubetsu = 27 OrElse
		  29 < searchMotochoOutData.Syubetsu Then
			ziMMDD = ""
		Else
			ziMMDD = Framework.Library.Strings.Right(Space(1) & Month(tekiyoDate).ToString, 2) + "." + Framework.Library.Strings.Right(Space(1) & Day(tekiyoDate).ToString, 2)
		End If
		Dim rowout As CZaiMotochoShiwakeDenpyoData.C_ZaiMotochoShiwakeDenpyoRow
		rowout = motochoShiwakeDenpyoData.C_ZaiMotochoShiwakeDenpyo.NewC_ZaiMotochoShiwakeDenpyoRow

		rowout.DenpyoDate = tekiyoDate                                          '伝票日付
		rowout.Tekiyo = searchMotochoOutData.Tekiyo                             '摘要
		rowout.JiKamokuNaibuID = searchMotochoOutData.JiKamokuNaibuID           '自科目内部ID
		rowout.JiKamokuCode = ziJikamokuCode                                    '自科目コード
		rowout.JiHyojiName = ziJikamokuName                                     '自科目表示名
		rowout.JiHojoNaibuID = searchMotochoOutData.JiHojoNaibuID               '自補助内部ID
		rowout.JiHojoCode = ziJihojoCode                                        '自補助コード
		rowout.JiHojoHyojiName = ziJihojoName                                   '自補助表示名
		rowout.JiBumonNaibuID = ziJibumonNaibuID                                '自部門内部ID
		rowout.JiBumonCode = ziJibumonCode                                      '自部門コード
		rowout.JiBumonName = ziJibumonName                                      '自部門名
		rowout.AiteKamokuNaibuID = searchMotochoOutData.AiteKamokuNaibuID       '相手科目内部ID
		rowout.AiteKamokuCode = ziAitekamokuCode                                '相手科目コード
		rowout.AiteHyojiName = ziAitekamokuName                                 '相手科目表示名
		rowout.AiteHojoNaibuID = searchMotochoOutData.AiteHojoNaibuID           '相手補助内部ID
		rowout.AiteHojoCode = ziAitehojoCode                                    '相手補助コード
		rowout.AiteHojoHyojiName = ziAitehojoName                               '相手補助表示名
		' Synthetic rows never carry a counterpart department.
		rowout.SetAiteBumonNaibuIDNull()
		rowout.SetAiteBumonCodeNull()
		rowout.SetAiteBumonNameNull()

		' DBNull amounts become null columns, which is why callers turn zero amounts into DBNull
		' before calling.
		If IsDBNull(searchMotochoOutData.KariKingaku) Then
			rowout.SetMotoKariKingakuNull()
		Else
			rowout.MotoKariKingaku = NullReplace.NDec(searchMotochoOutData.KariKingaku)
		End If
		If IsDBNull(searchMotochoOutData.KashiKingaku) Then
			rowout.SetMotoKashiKingakuNull()
		Else
			rowout.MotoKashiKingaku = NullReplace.NDec(searchMotochoOutData.KashiKingaku)
		End If
		If IsDBNull(searchMotochoOutData.Zandaka) Then
			rowout.SetZandakaNull()
		Else
			rowout.Zandaka = NullReplace.NDec(searchMotochoOutData.Zandaka)
		End If

		rowout.Syubetsu = searchMotochoOutData.Syubetsu             '種別
		rowout.MotoYY = ziYY
		rowout.MotoMMDD = ziMMDD
		rowout.Tsukisuu = searchMotochoOutData.Tsukisuu             '月数
		rowout.AnMatchKbn = ""
		rowout.Page = searchMotochoOutData.Page                     '頁
		rowout.MotochoSortKey = searchMotochoOutData.MotochoSortKey     'ソートキー
		rowout.TekiyoMotochoNo = searchMotochoOutData.TekiyoMotochoNo   '摘要番号
		' "{0:####}" formats 0 as an empty string, so rows with no counterpart get four spaces in
		' AiteKamokuCodeChar, which is part of the display sort.
		rowout.JiKamokuCodeChar = ziJikamokuCode.ToString.PadRight(4)               '内部処理用４桁コード
		rowout.AiteKamokuCodeChar = String.Format("{0:####}", ziAitekamokuCode).PadRight(4)            '内部処理用４桁コード
		rowout.IsMenzei = searchMotochoOutData.IsMenzei                 '免税事業者
		rowout.JiInvoceAddName = String.Empty
		motochoShiwakeDenpyoData.C_ZaiMotochoShiwakeDenpyo.AddC_ZaiMotochoShiwakeDenpyoRow(rowout)
		Return motochoShiwakeDenpyoData
	End Function

	' エスケープ処理
	' SQLServer用
	Private Function EscapeQ(ByVal [str] As String) As String
		' Prepares user text for a LIKE pattern: quotes are doubled and "[", "%" and "_" are each
		' wrapped in brackets so they match literally, e.g. "50%_a'b" becomes "50[%][_]a''b" and
		' "a[b" becomes "a[[]b".
		Dim rtn As String = [str]
		' '
		rtn = Replace(rtn, "'", "''")
		' [
		rtn = Replace(rtn, "[", "$escapeL$[$escapeR$")
		' %
		rtn = Replace(rtn, "%", "$escapeL$%$escapeR$")
		' _
		rtn = Replace(rtn, "_", "$escapeL$_$escapeR$")
		' 置き換え用の文字を括弧に戻す
		rtn = Replace(rtn, "$escapeL$", "[")
		' The brackets are written as placeholder tokens first and turned into "[" and "]" only
		' here, so no later replacement step can wrap brackets that were added as escapes.
		rtn = Replace(rtn, "$escapeR$", "]")

		Return rtn
	End Function

	' 文字列リテラル用のエスケープ処理
	' SQLServer用
	Private Function EscapeSqlString(ByVal [str] As String) As String
		' Used for "=", IN and BETWEEN literals, where only the quote is special: "ab'c" becomes
		' "ab''c".
		Return Replace([str], "'", "''")
	End Function

#End Region

End Class
