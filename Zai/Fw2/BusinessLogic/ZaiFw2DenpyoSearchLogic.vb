' Runs journal-entry (shiwake) searches for the logged-in office and client and reshapes the
' results for list, journal-book and per-account summary outputs. GetQueryShiwakeSearch turns a
' ZaiFw2SearchJyokenData into a WHERE fragment with named placeholders (@jimushoID, @tekiyo1,
' @bumonCodeFrom and so on). IsShiwakeSearchData and ShiwakeNikkiChoBumonUse send that fragment to
' a data-access class, passing the parameter values in a fixed order. After a query, the rows get
' a period flag (KiKbn), a month number (Tsukisu, 13 for final-settlement entries) and upper/lower
' tax labels from SetJoGedanShohizeiKbn, and are copied in sorted order into a fresh dataset.
' ShiwakeTsukibetsuTotal takes such an ordered result and adds amounts for up to five chosen
' accounts into per-month or per-department blocks of 13 rows each.
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 伝票検索で使用されるロジッククラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFw2DenpyoSearchLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>通期</summary>
    Private Const Touki As Integer = 1

    ''' <summary>入力日順</summary>
    Private Const SortByDate As String = "0"

    Private Const NoCalc As Boolean = False

    ''' <summary>
    ''' GetRonriEnzanshi compares the logical-operator kind against this value, and a match selects
    ''' OR.
    ''' </summary>
    Private Const Menzei As String = "0"

    ''' <summary>本決算</summary>
    Private Const HonKessanKbn As String = "2"

    ''' <summary>決算月</summary>
    Private Const KessanTsuki As Integer = 13

    ''' <summary>付箋：色指定有り</summary>
    Private Const FusenColorType As String = "8"

    ''' <summary>消費税率：ゼロ</summary>
    Private Const ZeiritsuZero As Decimal = 0D

#Region "仕訳検索"
    ''' <summary>
    ''' 検索処理（単位仕訳）
    ''' </summary>
    ''' <param name="userContext">ログインユーザコンテキストデータ</param>
    ''' <param name="searchJyoken">検索条件</param>
    ''' <param name="isPrintout">印刷用フラグ</param>
    ''' <remarks></remarks>
    Public Function ShiwakeSearch(ByVal userContext As UserContextData, ByVal searchJyoken As ZaiFw2SearchJyokenData, ByVal isPrintout As Boolean) As CZaiShiwakeSearchKekkaInfoData
        ' Hands isPrintout to ShiwakeBunriSearch as its isZeinukiOmitSeparate argument and always
        ' passes False for furikaeZeikomiDenKbn. The sort kind comes from the condition object
        ' itself, not from a separate argument.
        Return ShiwakeBunriSearch(userContext, searchJyoken, isPrintout, False, searchJyoken.SortNumberKbn)
    End Function

    ''' <summary>
    ''' 該当データの有無チェック
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="searchJyoken"></param>
    ''' <returns>True：該当データあり</returns>
    ''' <remarks></remarks>
    Public Function IsShiwakeSearchData(ByVal userContext As UserContextData, _
                                        ByVal searchJyoken As ZaiFw2SearchJyokenData) As Boolean

        Dim denpyoCount As Integer
        ' The count uses the same WHERE fragment as the list searches, so the yes/no answer here
        ' follows exactly the same filter rules as the rows a real search would return.
        Dim sql As String = "SELECT COUNT(*) FROM V_ZaiShiwakeDenpyoInput WHERE " & Me.GetQueryShiwakeSearch(userContext, searchJyoken)
        Dim Dac As New ZaiFw2VShiwakeDenpyoInputBaseDac

        ' The values are positional and must line up with the placeholders that
        ' GetQueryShiwakeSearch may emit. Values for placeholders absent from the fragment are
        ' passed anyway. The three memo texts and the sticky-note text are null-to-empty replaced
        ' and then LIKE-escaped, because the SQL wraps them as '%' + @param + '%' and a raw % or _
        ' would act as a wildcard.
        denpyoCount = Dac.SelectInfoFw2ShiwakeSearchKekkaCount(sql, _
            searchJyoken.DenpyoNumberFrom, _
            searchJyoken.DenpyoNumberTo, _
            searchJyoken.KingakuFrom, _
            searchJyoken.KingakuTo, _
            EscForLikeOperator(NullReplace.NStr(searchJyoken.Tekiyo1)), _
            EscForLikeOperator(NullReplace.NStr(searchJyoken.Tekiyo2)), _
            EscForLikeOperator(NullReplace.NStr(searchJyoken.Tekiyo3)), _
             searchJyoken.BumonCodeFrom, _
             searchJyoken.BumonCodeTo, _
             searchJyoken.InputKbn, _
             searchJyoken.ZeiritsuKbn, _
             searchJyoken.KazeiKbnFrom, _
             searchJyoken.KazeiKbnTo, _
             searchJyoken.SeikyuKbn, _
             searchJyoken.KakuninMarkNaibuID, _
             searchJyoken.FusenColorKbn, _
             EscForLikeOperator(NullReplace.NStr(searchJyoken.FusenText)), _
             userContext.JimushoID, _
             userContext.Komonsaki.NaibuID, _
             Nothing, _
             Nothing, _
             0)


        ' Any positive count means at least one matching entry exists. Zero gives False.
        If 0 < denpyoCount Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' 仕訳入力チェックリストの仕訳検索結果を返す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kiKbn"></param>
    ''' <param name="tsukiFrom"></param>
    ''' <param name="tsukiTo"></param>
    ''' <param name="kessanShiwakeKbn"></param>
    ''' <param name="sortNumberKbn"></param>
    ''' <param name="shiwakeInputDate"></param>
    ''' <param name="tantoshaID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ShiwakeSearchInputCheckListUse(ByVal userContext As UserContextData, _
                                                   ByVal kiKbn As Integer, _
                                                   ByVal tsukiFrom As Integer, _
                                                   ByVal tsukiTo As Integer, _
                                                   ByVal kessanShiwakeKbn As String, _
                                                   ByVal sortNumberKbn As String, _
                                                   ByVal shiwakeInputDate As DateTime, _
                                                   ByVal tantoshaID As String) As CZaiShiwakeSearchKekkaInfoData
        Dim Dac As ZaiFw2VShiwakeDenpyoInputBaseDac
        Dim result As CZaiShiwakeSearchKekkaInfoData

        'SQL文字生成(決算仕訳区分)
        Dim whereQueryKessan As String
        ' Chooses the settlement-kind filter from whether month 13 appears at either end of the
        ' range. For example, tsukiFrom 4 and tsukiTo 13 with kessanShiwakeKbn "1" selects
        ' KessanKbn '0' or '2'. When kessanShiwakeKbn is not "0", "1" or "2", whereQueryKessan
        ' stays Nothing, and the Append further down then adds no text.
        If Not KessanTsuki.Equals(tsukiFrom) AndAlso Not KessanTsuki.Equals(tsukiTo) Then
            '開始月・終了月とも決算月以外
            If "1".Equals(kessanShiwakeKbn) Then
                ' Inside ordinary months, kind "1" keeps only KessanKbn '0' and kind "2" keeps
                ' only '1'. Kind "0" keeps both.
                whereQueryKessan = " AND (LastDenpyoInfo.KessanKbn = '0') "
            ElseIf "2".Equals(kessanShiwakeKbn) Then
                whereQueryKessan = " AND (LastDenpyoInfo.KessanKbn = '1') "
            ElseIf "0".Equals(kessanShiwakeKbn) Then
                whereQueryKessan = " AND (LastDenpyoInfo.KessanKbn = '0' OR LastDenpyoInfo.KessanKbn = '1') "
            End If
        ElseIf KessanTsuki.Equals(tsukiFrom) AndAlso KessanTsuki.Equals(tsukiTo) Then
            '開始月・終了月とも決算月
            If "1".Equals(kessanShiwakeKbn) OrElse "2".Equals(kessanShiwakeKbn) OrElse "0".Equals(kessanShiwakeKbn) Then
                ' When both ends are month 13, all three kinds collapse to final-settlement rows
                ' only (KessanKbn '2').
                whereQueryKessan = " AND (LastDenpyoInfo.KessanKbn = '2') "
            End If
        ElseIf KessanTsuki.Equals(tsukiFrom) OrElse KessanTsuki.Equals(tsukiTo) Then
            '開始月・終了月のどちらかが決算月
            If "1".Equals(kessanShiwakeKbn) Then
                ' When exactly one end is month 13, the chosen ordinary kinds are widened with
                ' KessanKbn '2'. That way final-settlement entries in the closing month are still
                ' included.
                whereQueryKessan = " AND (LastDenpyoInfo.KessanKbn = '0' OR LastDenpyoInfo.KessanKbn = '2') "
            ElseIf "2".Equals(kessanShiwakeKbn) Then
                whereQueryKessan = " AND (LastDenpyoInfo.KessanKbn = '1' OR LastDenpyoInfo.KessanKbn = '2') "
            ElseIf "0".Equals(kessanShiwakeKbn) Then
                whereQueryKessan = " AND (LastDenpyoInfo.KessanKbn = '0' OR LastDenpyoInfo.KessanKbn = '1' OR LastDenpyoInfo.KessanKbn = '2') "
            End If
        End If


        Dim tsukibunriLogic As New ZaiFwTsukisuCalcLogic
        ' The month numbers become actual calendar dates for the chosen period kind, and the
        ' BETWEEN on DenpyoDate further down uses them.
        Dim targetKikanFromDate As DateTime = tsukibunriLogic.GetTsukiFromDate(userContext, kiKbn, tsukiFrom)
        Dim targetKikanToDate As DateTime = tsukibunriLogic.GetTsukiToDate(userContext, kiKbn, tsukiTo)


        ' The innermost query finds, for each entry serial, user and calendar day, the latest
        ' history timestamp. It joins back to M_ZaiHistory for that full history row, then to the
        ' input view, so each entry carries the user and time of its last action on a given day.
        Dim sql As New StringBuilder
        sql.Append("SELECT LastDenpyoInfo.* ")
        sql.Append("FROM (")
        sql.Append("	SELECT	T0.*, LSH.UserID, LSH.ActionKbn, LSH.TimeStampDate ")
        sql.Append("	FROM (")
        sql.Append("		SELECT	H.JimushoID, H.NaibuID, H.SerialNumber, ")
        sql.Append("				H.Renban, H.ActionKbn, H.UserID, H.TimeStampDate, ")
        sql.Append("				H.LastUpdateUserID, H.LastUpdateTime ")
        sql.Append("		FROM	M_ZaiHistory AS H ")
        sql.Append("		INNER JOIN (")
        sql.Append("			SELECT	JimushoID, NaibuID, SerialNumber, UserID, MAX(TimeStampDate) AS TimeStampDate ")
        sql.Append("			FROM	M_ZaiHistory ")
        sql.Append("			WHERE	JimushoID = @jimushoID AND NaibuID = @naibuID ")
        ' Grouping on CONVERT style 111 (yyyy/mm/dd) yields one maximum per day rather than one
        ' per entry overall. This matches the day comparison added to the WHERE clause further
        ' down.
        sql.Append("			GROUP BY JimushoID, NaibuID, SerialNumber, UserID, CONVERT(VARCHAR, TimeStampDate, 111) ")
        sql.Append("		) AS LastHistory ON ")
        sql.Append("			H.JimushoID = LastHistory.JimushoID AND H.NaibuID = LastHistory.NaibuID AND ")
        sql.Append("			H.TimeStampDate = LastHistory.TimeStampDate AND H.SerialNumber = LastHistory.SerialNumber ")
        sql.Append("	) AS LSH ")
        sql.Append("	INNER JOIN V_ZaiShiwakeDenpyoInput AS T0 ON ")
        sql.Append("		T0.JimushoID = LSH.JimushoID AND T0.NaibuID = LSH.NaibuID AND ")
        sql.Append("		T0.SerialNumber = LSH.SerialNumber ")
        sql.Append(") AS LastDenpyoInfo ")
        sql.Append("WHERE ")
        ' The period bounds are placed into the text as yyyy/MM/dd literals. The office, client
        ' and person in charge travel as parameters.
        sql.AppendFormat("LastDenpyoInfo.DenpyoDate BETWEEN '{0}' AND '{1}' AND ", targetKikanFromDate.ToString("yyyy/MM/dd"), targetKikanToDate.ToString("yyyy/MM/dd"))
        ' Keeps only history actions made on shiwakeInputDate, compared at day granularity with
        ' the same style-111 text used in the grouping.
        sql.AppendFormat("CONVERT(VARCHAR, LastDenpyoInfo.TimeStampDate, 111) = '{0}' AND ", shiwakeInputDate.ToString("yyyy/MM/dd"))
        sql.Append("LastDenpyoInfo.UserID = @tantoshaID ")
        ' The settlement fragment begins with " AND", so it must come last, after the user
        ' condition.
        sql.Append(whereQueryKessan)

        Dac = New ZaiFw2VShiwakeDenpyoInputBaseDac
        ' This overload takes only the office, client and person-in-charge values, because this
        ' SQL uses only @jimushoID, @naibuID and @tantoshaID.
        Dim resultDs As DataSet = Dac.SelectInfoFw2ShiwakeSearchKekka(sql.ToString, _
                                                                      userContext.JimushoID, _
                                                                      userContext.Komonsaki.NaibuID, _
                                                                      tantoshaID, _
                                                                      Nothing, _
                                                                      Nothing, _
                                                                      0)
        ' The implicit conversion needs the returned object to actually be a
        ' CZaiShiwakeSearchKekkaInfoData; a plain DataSet instance would raise a cast exception
        ' here.
        result = resultDs


        '該当データがある場合
        If Not (0).Equals(result.C_ZaiShiwakeSearchKekkaInfo.Count) Then
            ' Clears the derived columns before they are recalculated. BumonKey stays null in this
            ' output because rows are not split per department here.
            For Each resultRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In result.C_ZaiShiwakeSearchKekkaInfo.Rows
                resultRow.SetTsukisuNull()
                resultRow.SetKiKbnNull()
                resultRow.SetBumonKeyNull()
            Next

            '■期情報
            '期間の起点・終点日付
            Dim fromTouki As DateTime = userContext.Komonsaki.FromJigyoNendo
            Dim toTouki As DateTime = userContext.Komonsaki.ToJigyoNendo

            ' The basic settings, client settings, output style and billing-kind logic are fetched
            ' once, outside the row loop. Index 0 of each table is read later, so each must hold
            ' at least one row.
            Dim zaiBasicInfoLogic As New ZaiFwBasicInfoLogic
            Dim basicInfoData As ZaiBasicInfoData = zaiBasicInfoLogic.GetBasicInfoData(userContext)

            Dim zaiKomonsakiInfoLogic As New ZaiFwKomonsakiInfoLogic
            Dim komonsakiInfoData As CmmKomonsakiInfoData = zaiKomonsakiInfoLogic.GetKomonsakiInfoData(userContext)

            Dim outputStyleData As ZaiOutputStyleData
            ' 出力スタイルの取得 
            Dim outputStyleDac As New ZaiOutputStyleDac
            outputStyleData = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

            '請求区分ビジネスロジック
            Dim seikyuKbnLogic As New ZaiFwSeikyuKbnLogic

            For Each resultRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In result.C_ZaiShiwakeSearchKekkaInfo.Rows

                '期区分の設定
                If fromTouki <= resultRow.DenpyoDate AndAlso resultRow.DenpyoDate <= toTouki Then
                    resultRow.KiKbn = "1" '当期
                Else
                    resultRow.KiKbn = "0" '前期
                End If

                '本決算の場合は決算月を設定
                If resultRow.KessanKbn.Equals(HonKessanKbn) Then
                    ' Final-settlement entries get month 13 whatever their date, so the sort on
                    ' Tsukisu puts them after month 12.
                    resultRow.Tsukisu = KessanTsuki
                Else
                    '月数の設定
                    resultRow.Tsukisu = tsukibunriLogic.ConvertNengetsuToTsukisu(userContext, resultRow.DenpyoDate)
                End If

                '免税事業者の場合は上下段の課税区分を空にする
                If basicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn.Equals(False) AndAlso komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") Then
                    resultRow.KariJodanInputKazeiKbnName = String.Empty
                    resultRow.KariGedanZeiritsuKbnName = String.Empty
                    resultRow.KashiJodanInputKazeiKbnName = String.Empty
                    resultRow.KashiGedanZeiritsuKbnName = String.Empty
                Else
                    ' The debit side is labelled first and the credit side next, with the same
                    ' routine. The target column names are passed as strings so one routine can
                    ' write either side's pair of columns.
                    Call SetJoGedanShohizeiKbn(userContext, _
                                                 resultRow, _
                                                 "KariJodanInputKazeiKbnName", _
                                                 "KariGedanZeiritsuKbnName", _
                                                 outputStyleData, _
                                                 resultRow.DenpyoDate, _
                                                 resultRow.KariInputKbnName2, _
                                                 resultRow.KariZeiritsuKbn, _
                                                 resultRow.KariZeiritsu, _
                                                 resultRow.KariZeiritsuName, _
                                                 resultRow.KariKazeiKbn, _
                                                 resultRow.KariKazeiKbnName2, _
                                                 resultRow.KariSeikyuKbn, _
                                                 seikyuKbnLogic)
                    Call SetJoGedanShohizeiKbn(userContext, _
                                                 resultRow, _
                                                 "KashiJodanInputKazeiKbnName", _
                                                 "KashiGedanZeiritsuKbnName", _
                                                 outputStyleData, _
                                                 resultRow.DenpyoDate, _
                                                 resultRow.KashiInputKbnName2, _
                                                 resultRow.KashiZeiritsuKbn, _
                                                 resultRow.KashiZeiritsu, _
                                                 resultRow.KashiZeiritsuName, _
                                                 resultRow.KashiKazeiKbn, _
                                                 resultRow.KashiKazeiKbnName2, _
                                                 resultRow.KashiSeikyuKbn, _
                                                 seikyuKbnLogic)
                End If
            Next

            'ソートを基本的にかける。
            Dim sortString As String
            ' Sort kind "0" adds DenpyoDate and DenpyoNumber before the input order. KiKbn DESC
            ' puts current-period rows ("1") ahead of prior-period rows ("0").
            If SortByDate.Equals(sortNumberKbn) Then
                sortString = "Kikbn DESC, Tsukisu, DenpyoDate, DenpyoNumber, InputSortNumber,SerialNumber ,IsZeinukiSeparation "
            Else
                sortString = "Kikbn DESC, Tsukisu, InputSortNumber,SerialNumber ,IsZeinukiSeparation "
            End If

            ' Select with an empty filter returns every row in sort order. Importing them into a
            ' new dataset makes the physical row order follow that sort, which later row-by-row
            ' consumers depend on.
            Dim newResult As New CZaiShiwakeSearchKekkaInfoData
            For Each sortedRow As DataRow In result.C_ZaiShiwakeSearchKekkaInfo.Select("", sortString)
                newResult.C_ZaiShiwakeSearchKekkaInfo.ImportRow(sortedRow)
            Next

            Return newResult

        End If

        ' An empty result is returned as fetched, without sorting or derived columns.
        Return result

    End Function

    ''' <summary>
    ''' 仕訳日記帳（部門別）の仕訳検索結果を返す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="searchJyoken"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ShiwakeNikkiChoBumonUse(ByVal userContext As UserContextData, _
                                            ByVal searchJyoken As ZaiFw2SearchJyokenData) As CZaiShiwakeSearchKekkaInfoData

        Dim result As CZaiShiwakeSearchKekkaInfoData

        'SQL文字生成(検索部分)
        Dim whereQuery As String = Me.GetQueryShiwakeSearch(userContext, searchJyoken)

        Dim sql As New StringBuilder
        ' Each entry appears once per department side. A debit-department copy and a
        ' credit-department copy are stacked with UNION ALL and tagged with BumonKey. DISTINCT
        ' then merges copies that end up identical, for example when KariBumonCode and
        ' KashiBumonCode are the same code.
        sql.Append("select distinct *,")
        sql.Append("ltrim(")
        ' InvoceAddName starts with TokureiName when either side's billing control is '1'. It then
        ' adds each side's billing name, prefixed by two spaces, when that side's control is '2'
        ' or '3'. LTRIM strips the leading spaces left when the first part is empty.
        sql.Append("case when t.KariSeikyuControlKbn='1' or t.KashiSeikyuControlKbn='1' then t.TokureiName collate Japanese_BIN else '' end + ")
        sql.Append("case when t.KariSeikyuControlKbn  in('2','3') then space(2)+t.KariSeikyuKbnName2  else '' end +")
        sql.Append("case when t.KashiSeikyuControlKbn in('2','3') then space(2)+t.KashiSeikyuKbnName2 else '' end ")
        sql.Append(") as InvoceAddName ")
        sql.Append("from(")
        sql.Append("select *,kariBumonCode as BumonKey from V_ZaiShiwakeDenpyoOutput where ")
        sql.Append(whereQuery)
        sql.Append(" and (KariBumonCode IS NOT  NULL)")
        sql.Append(" union all ")
        ' No space follows "where" here, but the fragment begins with "(", so the text still
        ' parses.
        sql.Append("select *,kashiBumonCode as BumonKey from V_ZaiShiwakeDenpyoOutput where")
        sql.Append(whereQuery)
        sql.Append(" and (KashiBumonCode IS NOT  NULL)")
        sql.Append(") as t")

        Dim dac As New ZaiFw2VShiwakeDenpyoOutputBaseDac
        ' The parameter order matches IsShiwakeSearchData because both run the same WHERE
        ' fragment.
        Dim resultDs As DataSet = dac.SelectInfoFw2ShiwakeSearchKekka(sql.ToString, _
                                                                      searchJyoken.DenpyoNumberFrom, _
                                                                      searchJyoken.DenpyoNumberTo, _
                                                                      searchJyoken.KingakuFrom, _
                                                                      searchJyoken.KingakuTo, _
                                                                      EscForLikeOperator(NullReplace.NStr(searchJyoken.Tekiyo1)), _
                                                                      EscForLikeOperator(NullReplace.NStr(searchJyoken.Tekiyo2)), _
                                                                      EscForLikeOperator(NullReplace.NStr(searchJyoken.Tekiyo3)), _
                                                                      searchJyoken.BumonCodeFrom, _
                                                                      searchJyoken.BumonCodeTo, _
                                                                      searchJyoken.InputKbn, _
                                                                      searchJyoken.ZeiritsuKbn, _
                                                                      searchJyoken.KazeiKbnFrom, _
                                                                      searchJyoken.KazeiKbnTo, _
                                                                      searchJyoken.SeikyuKbn, _
                                                                      searchJyoken.KakuninMarkNaibuID, _
                                                                      searchJyoken.FusenColorKbn, _
                                                                      EscForLikeOperator(NullReplace.NStr(searchJyoken.FusenText)), _
                                                                      userContext.JimushoID, _
                                                                      userContext.Komonsaki.NaibuID, _
                                                                      Nothing, _
                                                                      Nothing, _
                                                                      0)

        result = resultDs

        Dim tsukiInfo As CZaiTsukisuData
        ' The month table is loaded once. Each row's date is then matched against its period
        ' ranges.
        tsukiInfo = (New ZaiFwTsukisuCalcLogic).GetTsukiInfo(userContext, 1)
        Dim zaiBasicInfoLogic As New ZaiFwBasicInfoLogic

        Dim basicInfoData As ZaiBasicInfoData = zaiBasicInfoLogic.GetBasicInfoData(userContext)

        Dim zaiKomonsakiInfoLogic As New ZaiFwKomonsakiInfoLogic
        Dim komonsakiInfoData As CmmKomonsakiInfoData = zaiKomonsakiInfoLogic.GetKomonsakiInfoData(userContext)

        Dim outputStyleData As ZaiOutputStyleData

        ' 出力スタイルの取得 
        Dim outputStyleDac As New ZaiOutputStyleDac
        outputStyleData = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '請求区分ビジネスロジック
        Dim seikyuKbnLogic As New ZaiFwSeikyuKbnLogic

        For Each resultRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In result.C_ZaiShiwakeSearchKekkaInfo.Rows
            ' The lookup compares yyyy/MM/dd text against KikanFrom/KikanTo. Every DenpyoDate must
            ' fall inside some period of this table, because rows(0) is read without a length
            ' check.
            Dim rows() As CZaiTsukisuData.C_ZaiTsukisuRow = tsukiInfo.C_ZaiTsukisu.Select(String.Format("KikanFrom <= '{0}' AND '{0}' <= KikanTo ", resultRow.DenpyoDate.ToString("yyyy/MM/dd")))

            '本決算の場合は決算月を設定
            If resultRow.KessanKbn.Equals(HonKessanKbn) Then
                resultRow.Tsukisu = KessanTsuki
            Else
                '月数の設定
                resultRow.Tsukisu = NullReplace.NInt(rows(0).Tsukisu)
            End If

            ' KiKbn comes straight from the matched month row, unlike the checklist search, which
            ' compares against the fiscal-year bounds.
            resultRow.KiKbn = rows(0).KiKbn.ToString

            '免税事業者の場合は上下段の課税区分を空にする
            If basicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn.Equals(False) AndAlso komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") Then
                resultRow.KariJodanInputKazeiKbnName = String.Empty
                resultRow.KariGedanZeiritsuKbnName = String.Empty
                resultRow.KashiJodanInputKazeiKbnName = String.Empty
                resultRow.KashiGedanZeiritsuKbnName = String.Empty
            Else
                '上下段用課税区分設定
                Call SetJoGedanShohizeiKbn(userContext, _
                                             resultRow, _
                                             "KariJodanInputKazeiKbnName", _
                                             "KariGedanZeiritsuKbnName", _
                                             outputStyleData, _
                                             resultRow.DenpyoDate, _
                                             resultRow.KariInputKbnName2, _
                                             resultRow.KariZeiritsuKbn, _
                                             resultRow.KariZeiritsu, _
                                             resultRow.KariZeiritsuName, _
                                             resultRow.KariKazeiKbn, _
                                             resultRow.KariKazeiKbnName2, _
                                             resultRow.KariSeikyuKbn, _
                                             seikyuKbnLogic)

                '上下段用課税区分設定
                Call SetJoGedanShohizeiKbn(userContext, _
                                             resultRow, _
                                             "KashiJodanInputKazeiKbnName", _
                                             "KashiGedanZeiritsuKbnName", _
                                             outputStyleData, _
                                             resultRow.DenpyoDate, _
                                             resultRow.KashiInputKbnName2, _
                                             resultRow.KashiZeiritsuKbn, _
                                             resultRow.KashiZeiritsu, _
                                             resultRow.KashiZeiritsuName, _
                                             resultRow.KashiKazeiKbn, _
                                             resultRow.KashiKazeiKbnName2, _
                                             resultRow.KashiSeikyuKbn, _
                                             seikyuKbnLogic)
            End If
        Next

        'ソートを基本的にかける。
        Dim sortString As String
        ' BumonKey sorts first so each department's rows are contiguous. ShiwakeTsukibetsuTotal's
        ' department mode starts a new block of 13 rows whenever BumonKey changes from the
        ' previous row.
        If SortByDate.Equals(searchJyoken.SortNumberKbn) Then
            sortString = "BumonKey, Kikbn DESC, Tsukisu, DenpyoDate, DenpyoNumber, InputSortNumber, SerialNumber ,IsZeinukiSeparation"
        Else
            sortString = "BumonKey, Kikbn DESC, Tsukisu, InputSortNumber, SerialNumber ,IsZeinukiSeparation"
        End If

        Dim newResult As New CZaiShiwakeSearchKekkaInfoData
        For Each sortedRow As DataRow In result.C_ZaiShiwakeSearchKekkaInfo.Select("", sortString)
            newResult.C_ZaiShiwakeSearchKekkaInfo.ImportRow(sortedRow)
        Next

        Return newResult

    End Function
#End Region

#Region "科目別集計"
    ''' <summary>
    ''' 科目別集計の事業実績データをロードする
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shukeiKbn"></param>
    ''' <param name="shiteiKamoku1"></param>
    ''' <param name="shiteiKamoku2"></param>
    ''' <param name="shiteiKamoku3"></param>
    ''' <param name="shiteiKamoku4"></param>
    ''' <param name="shiteiKamoku5"></param>
    ''' <param name="karibaraiShohizeiNaibuID"></param>
    ''' <param name="kariukeShohizeiNaibuID"></param>
    ''' <param name="shiwakeSearchKekkaInfoDs"></param>
    ''' <param name="komonsakiInfoData"></param>
    ''' <param name="basicInfoData"></param>
    ''' <param name="komonsakiEarlyShohizeiInfoData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ShiwakeTsukibetsuTotal(ByVal userContext As UserContextData, _
                                    ByVal shukeiKbn As Integer, _
                                    ByVal shiteiKamoku1 As Integer, _
                                    ByVal shiteiKamoku2 As Integer, _
                                    ByVal shiteiKamoku3 As Integer, _
                                    ByVal shiteiKamoku4 As Integer, _
                                    ByVal shiteiKamoku5 As Integer, _
                                    ByVal karibaraiShohizeiNaibuID As Integer, _
                                    ByVal kariukeShohizeiNaibuID As Integer, _
                                    ByVal shiwakeSearchKekkaInfoDs As CZaiShiwakeSearchKekkaInfoData, _
                                    ByVal komonsakiInfoData As CmmKomonsakiInfoData, _
                                    ByVal basicInfoData As ZaiBasicInfoData, _
                                    ByVal komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData) As ZaiFw2KamokuShukeiInfoData

        '仮払消費税・仮受消費税の科目内部IDが指定されていなければ、科目設定から取得する。
        If karibaraiShohizeiNaibuID = 0 OrElse kariukeShohizeiNaibuID = 0 Then
            ' If either tax-account ID is missing, both are looked up again from the account and
            ' element tables, which overwrites a value supplied for the other one. The datasets
            ' are disposed right after the two lookups.
            Dim kamokuDac As New ZaiKanjoKamokuDac
            Dim kamokuData As ZaiKanjoKamokuData = kamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            Dim yosoDac As New ZaiYosoShikibetsuDac
            Dim yosoData As ZaiYosoShikibetsuData = yosoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

            karibaraiShohizeiNaibuID = GetKamokuNaibuID("KaribaraiShohizei", yosoData, kamokuData)
            kariukeShohizeiNaibuID = GetKamokuNaibuID("KariukeShohizei", yosoData, kamokuData)
            kamokuData.Dispose()
            yosoData.Dispose()
        End If

        ' Consumption-tax settings are resolved per entry date through this object, so entries on
        ' either side of a settings change are treated differently.
        Dim shohizeiSetting As New ZaiShohizeiSetting(komonsakiInfoData, basicInfoData, komonsakiEarlyShohizeiInfoData)

        Dim kamokuShukeiData As New ZaiFw2KamokuShukeiInfoData()
        ' calcTsukisu is the row index into the summary table. calcTsukisu2 counts how many
        ' department blocks of 13 rows have been created so far.
        Dim calcTsukisu As Integer = 0
        Dim calcTsukisu2 As Integer = 0

        ' The header totals start at zero and grow only through the first chosen account and the
        ' row count.
        kamokuShukeiData.KariGokei = 0
        kamokuShukeiData.KashiGokei = 0
        kamokuShukeiData.Gokei = 0
        kamokuShukeiData.SoDenpyoCount = 0


        Dim bumonDac As New ZaiFwBumonLogic
        Dim bumonInfo As CmmZaiKomonsakiBumonInfoData = bumonDac.GetKomonsakiBumonInfo(userContext)

        ' Rows are read by index because department mode needs to look at the previous row.
        For i As Integer = 0 To shiwakeSearchKekkaInfoDs.C_ZaiShiwakeSearchKekkaInfo.Rows.Count - 1
            Dim currentRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = shiwakeSearchKekkaInfoDs.C_ZaiShiwakeSearchKekkaInfo(i)
            Dim shohizeiData As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetting.GetShohizeiSetting(currentRow.DenpyoDate)

            ' The billing-kind list depends on the entry date and the two transitional-measure
            ' flags from the basic settings, so it is fetched again for every row.
            Dim seikyuKbnLogic As New ZaiFwSeikyuKbnLogic
            Dim seikyuKbnList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuKbnLogic.GetSeikyuKbn(userContext, currentRow.DenpyoDate, basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

            ' Kind 0 builds one block of 13 monthly rows. Kind 1 builds a block per department.
            Select Case shukeiKbn
                Case 0
                    '月別
                    If 0 = i Then
                        ' Builds months 1 to 13 once, on the first row, so the row index is
                        ' Tsukisu minus 1.
                        For j As Integer = 1 To KessanTsuki
                            Dim newRow As CZaiTsukibetsuKamokuBetsuShukeiData.C_ZaiTsukibetsuKamokuBetsuShukeiRow = kamokuShukeiData.TsukibetsuKamokuBetsuShukeiDs.C_ZaiTsukibetsuKamokuBetsuShukei.NewC_ZaiTsukibetsuKamokuBetsuShukeiRow
                            newRow.Tsukisu = j
                            newRow.BumonNaibuID = 0
                            newRow.DenpyoCount = 0
                            newRow.KariHojoCount = 0
                            newRow.KashiHojoCount = 0
                            newRow.SoGokei = 0
                            newRow.Kamoku1KariHassei = 0
                            newRow.Kamoku1KashiHassei = 0
                            newRow.Kamoku1Sogokei = 0
                            newRow.Kamoku2KariHassei = 0
                            newRow.Kamoku2KashiHassei = 0
                            newRow.Kamoku2Sogokei = 0
                            newRow.Kamoku3KariHassei = 0
                            newRow.Kamoku3KashiHassei = 0
                            newRow.Kamoku3Sogokei = 0
                            newRow.Kamoku4KariHassei = 0
                            newRow.Kamoku4KashiHassei = 0
                            newRow.Kamoku4Sogokei = 0
                            newRow.Kamoku5KariHassei = 0
                            newRow.Kamoku5KashiHassei = 0
                            newRow.Kamoku5Sogokei = 0


                            kamokuShukeiData.TsukibetsuKamokuBetsuShukeiDs.C_ZaiTsukibetsuKamokuBetsuShukei.AddC_ZaiTsukibetsuKamokuBetsuShukeiRow(newRow)
                        Next
                    End If

                    ' Example: Tsukisu 13 maps to index 12. A Tsukisu of 0 leaves calcTsukisu at
                    ' the previous row's index, or 0 on the first row.
                    If 0 <> currentRow.Tsukisu Then
                        calcTsukisu = currentRow.Tsukisu - 1
                    End If
                Case 1
                    '部門別
                    Dim prevRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow

                    ' On the first row the current row stands in for the previous one. The 0 = i
                    ' test in the next condition still forces a new block.
                    If 0 <> i Then
                        prevRow = shiwakeSearchKekkaInfoDs.C_ZaiShiwakeSearchKekkaInfo(i - 1)
                    Else
                        prevRow = shiwakeSearchKekkaInfoDs.C_ZaiShiwakeSearchKekkaInfo(i)
                    End If

                    ' A new block is built whenever BumonKey differs from the previous row. Input
                    ' not grouped by department would therefore get several blocks for the same
                    ' department.
                    If 0 = i OrElse Not prevRow.BumonKey.Equals(currentRow.BumonKey) Then
                        '部門が変わった場合
                        Dim bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() = bumonInfo.M_CmmZaiKomonsakiBumonInfo.Select( _
                                String.Format("BumonCode='{0}'", currentRow.BumonKey))

                        For j As Integer = 1 To KessanTsuki
                            Dim newRow As CZaiTsukibetsuKamokuBetsuShukeiData.C_ZaiTsukibetsuKamokuBetsuShukeiRow = kamokuShukeiData.TsukibetsuKamokuBetsuShukeiDs.C_ZaiTsukibetsuKamokuBetsuShukei.NewC_ZaiTsukibetsuKamokuBetsuShukeiRow
                            newRow.Tsukisu = j
                            ' A non-zero Length counts as True here. If no department row matches,
                            ' the block's BumonNaibuID is 0.
                            If bumonRow.Length Then
                                newRow.BumonNaibuID = bumonRow(0).BumonNaibuID
                            Else
                                newRow.BumonNaibuID = 0
                            End If
                            newRow.DenpyoCount = 0
                            newRow.KariHojoCount = 0
                            newRow.KashiHojoCount = 0
                            newRow.SoGokei = 0
                            newRow.Kamoku1KariHassei = 0
                            newRow.Kamoku1KashiHassei = 0
                            newRow.Kamoku1Sogokei = 0
                            newRow.Kamoku2KariHassei = 0
                            newRow.Kamoku2KashiHassei = 0
                            newRow.Kamoku2Sogokei = 0
                            newRow.Kamoku3KariHassei = 0
                            newRow.Kamoku3KashiHassei = 0
                            newRow.Kamoku3Sogokei = 0
                            newRow.Kamoku4KariHassei = 0
                            newRow.Kamoku4KashiHassei = 0
                            newRow.Kamoku4Sogokei = 0
                            newRow.Kamoku5KariHassei = 0
                            newRow.Kamoku5KashiHassei = 0
                            newRow.Kamoku5Sogokei = 0

                            kamokuShukeiData.TsukibetsuKamokuBetsuShukeiDs.C_ZaiTsukibetsuKamokuBetsuShukei.AddC_ZaiTsukibetsuKamokuBetsuShukeiRow(newRow)
                        Next
                        calcTsukisu2 += 1
                    End If

                    ' Offsets into the current department's block. Example: the second department
                    ' (calcTsukisu2 = 2) with Tsukisu 4 gives (2 - 1) * 13 + 3 = 16.
                    calcTsukisu = (calcTsukisu2 - 1) * KessanTsuki + (currentRow.Tsukisu - 1)
            End Select

            ' The header totals follow only the first chosen account and use the raw Kingaku. If
            ' that account is on both sides, Gokei receives the amount twice.
            If shiteiKamoku1.Equals(currentRow.KariKamokuNaibuID) Then
                kamokuShukeiData.KariGokei += currentRow.Kingaku
                kamokuShukeiData.Gokei += currentRow.Kingaku
            End If

            If shiteiKamoku1.Equals(currentRow.KashiKamokuNaibuID) Then
                kamokuShukeiData.KashiGokei += currentRow.Kingaku
                kamokuShukeiData.Gokei += currentRow.Kingaku
            End If

            kamokuShukeiData.SoDenpyoCount += 1
            ' The row found by the computed index takes this entry's counts and amounts.
            Dim shukeiRow As CZaiTsukibetsuKamokuBetsuShukeiData.C_ZaiTsukibetsuKamokuBetsuShukeiRow = CType(kamokuShukeiData.TsukibetsuKamokuBetsuShukeiDs.C_ZaiTsukibetsuKamokuBetsuShukei.Rows(calcTsukisu), CZaiTsukibetsuKamokuBetsuShukeiData.C_ZaiTsukibetsuKamokuBetsuShukeiRow)


            With shukeiRow
                .DenpyoCount += 1

                ' An auxiliary-code count goes up only when that side has a non-zero auxiliary
                ' internal ID.
                If 0 <> currentRow.KariHojoNaibuID Then
                    .KariHojoCount += 1
                End If

                If 0 <> currentRow.KashiHojoNaibuID Then
                    .KashiHojoCount += 1
                End If

                .SoGokei += currentRow.Kingaku

                ' FirstOrDefault gives Nothing when the entry's billing kind is not in the list.
                ' GetHasseigaku and GetZeinukiHasseigaku both check for Nothing before reading
                ' ControlKbn.
                Dim kariSeikyu As ZaiFwSeikyuKbnData = (From x In seikyuKbnList _
                   Where x.SeikyuKbn = currentRow.KariSeikyuKbn).FirstOrDefault

                Dim kashiSeikyu As ZaiFwSeikyuKbnData = (From x In seikyuKbnList _
                   Where x.SeikyuKbn = currentRow.KashiSeikyuKbn).FirstOrDefault

                Dim hasseigaku As Decimal

                '科目1
                If Not 0 = shiteiKamoku1 Then
                    If shiteiKamoku1.Equals(currentRow.KariKamokuNaibuID) Then
                        hasseigaku = GetHasseigaku(True, currentRow, shohizeiData, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku1KariHassei += hasseigaku
                        .Kamoku1Sogokei += hasseigaku
                    Else
                        hasseigaku = GetZeinukiHasseigaku(True, shiteiKamoku1, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, currentRow, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku1KariHassei += hasseigaku
                        .Kamoku1Sogokei += hasseigaku
                    End If

                    If shiteiKamoku1.Equals(currentRow.KashiKamokuNaibuID) Then
                        hasseigaku = GetHasseigaku(False, currentRow, shohizeiData, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku1KashiHassei += hasseigaku
                        .Kamoku1Sogokei += hasseigaku
                    Else
                        hasseigaku = GetZeinukiHasseigaku(False, shiteiKamoku1, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, currentRow, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku1KashiHassei += hasseigaku
                        .Kamoku1Sogokei += hasseigaku
                    End If

                End If

                '科目2
                If Not 0 = shiteiKamoku2 Then
                    If shiteiKamoku2.Equals(currentRow.KariKamokuNaibuID) Then
                        hasseigaku = GetHasseigaku(True, currentRow, shohizeiData, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku2KariHassei += hasseigaku
                        .Kamoku2Sogokei += hasseigaku
                    Else
                        hasseigaku = GetZeinukiHasseigaku(True, shiteiKamoku2, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, currentRow, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku2KariHassei += hasseigaku
                        .Kamoku2Sogokei += hasseigaku
                    End If

                    If shiteiKamoku2.Equals(currentRow.KashiKamokuNaibuID) Then
                        hasseigaku = GetHasseigaku(False, currentRow, shohizeiData, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku2KashiHassei += hasseigaku
                        .Kamoku2Sogokei += hasseigaku
                    Else
                        hasseigaku = GetZeinukiHasseigaku(False, shiteiKamoku2, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, currentRow, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku2KashiHassei += hasseigaku
                        .Kamoku2Sogokei += hasseigaku
                    End If

                End If

                '科目3
                If Not 0 = shiteiKamoku3 Then
                    If shiteiKamoku3.Equals(currentRow.KariKamokuNaibuID) Then
                        hasseigaku = GetHasseigaku(True, currentRow, shohizeiData, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku3KariHassei += hasseigaku
                        .Kamoku3Sogokei += hasseigaku
                    Else
                        hasseigaku = GetZeinukiHasseigaku(True, shiteiKamoku3, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, currentRow, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku3KariHassei += hasseigaku
                        .Kamoku3Sogokei += hasseigaku
                    End If

                    If shiteiKamoku3.Equals(currentRow.KashiKamokuNaibuID) Then
                        hasseigaku = GetHasseigaku(False, currentRow, shohizeiData, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku3KashiHassei += hasseigaku
                        .Kamoku3Sogokei += hasseigaku
                    Else
                        hasseigaku = GetZeinukiHasseigaku(False, shiteiKamoku3, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, currentRow, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku3KashiHassei += hasseigaku
                        .Kamoku3Sogokei += hasseigaku
                    End If

                End If

                '科目4
                If Not 0 = shiteiKamoku4 Then
                    If shiteiKamoku4.Equals(currentRow.KariKamokuNaibuID) Then
                        hasseigaku = GetHasseigaku(True, currentRow, shohizeiData, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku4KariHassei += hasseigaku
                        .Kamoku4Sogokei += hasseigaku
                    Else
                        hasseigaku = GetZeinukiHasseigaku(True, shiteiKamoku4, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, currentRow, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku4KariHassei += hasseigaku
                        .Kamoku4Sogokei += hasseigaku
                    End If

                    If shiteiKamoku4.Equals(currentRow.KashiKamokuNaibuID) Then
                        hasseigaku = GetHasseigaku(False, currentRow, shohizeiData, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku4KashiHassei += hasseigaku
                        .Kamoku4Sogokei += hasseigaku
                    Else
                        hasseigaku = GetZeinukiHasseigaku(False, shiteiKamoku4, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, currentRow, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku4KashiHassei += hasseigaku
                        .Kamoku4Sogokei += hasseigaku
                    End If

                End If

                '科目5
                If Not 0 = shiteiKamoku5 Then
                    If shiteiKamoku5.Equals(currentRow.KariKamokuNaibuID) Then
                        hasseigaku = GetHasseigaku(True, currentRow, shohizeiData, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku5KariHassei += hasseigaku
                        .Kamoku5Sogokei += hasseigaku
                    Else
                        hasseigaku = GetZeinukiHasseigaku(True, shiteiKamoku5, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, currentRow, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku5KariHassei += hasseigaku
                        .Kamoku5Sogokei += hasseigaku
                    End If

                    If shiteiKamoku5.Equals(currentRow.KashiKamokuNaibuID) Then
                        hasseigaku = GetHasseigaku(False, currentRow, shohizeiData, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku5KashiHassei += hasseigaku
                        .Kamoku5Sogokei += hasseigaku
                    Else
                        hasseigaku = GetZeinukiHasseigaku(False, shiteiKamoku5, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, currentRow, kariSeikyu, kashiSeikyu) '発生額取得(科目別集計用)
                        .Kamoku5KashiHassei += hasseigaku
                        .Kamoku5Sogokei += hasseigaku
                    End If

                End If

            End With

        Next

        Return kamokuShukeiData

    End Function

    ''' <summary>
    ''' Gives the amount credited to a chosen account that sits on the given side of the entry.
    ''' Depending on input kinds and the other side's billing control, that is the gross Kingaku,
    ''' the side's own occurrence amount, or that amount plus the other side's tax amounts.
    ''' </summary>
    Private Function GetHasseigaku(ByVal isKarikata As Boolean, _
                                   ByVal currentRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow, _
                                   ByVal shohizeiData As ZaiShohizeiSetting.ShohizeiInfo, _
                                   ByVal kariSeikyuData As ZaiFwSeikyuKbnData, _
                                   ByVal kashiSeikyuData As ZaiFwSeikyuKbnData) As Decimal
        ' 免税、または入力区分が2の場合は金額を発生額とする

        If shohizeiData.IsMenzei OrElse currentRow.KariInputKbn = "2" OrElse currentRow.KashiInputKbn = "2" Then
            Return currentRow.Kingaku
        End If

        ' The flag is true when either side has input kind "1". Combined with IsZeigakuDenpyoOmit,
        ' it decides whether tax amounts recorded on the opposite side are folded in.
        Dim IsKyotsunofuhikiage As Integer
        If currentRow.KariInputKbn = "1" OrElse currentRow.KashiInputKbn = "1" Then
            IsKyotsunofuhikiage = 1
        Else
            IsKyotsunofuhikiage = 0
        End If

        Dim kyotsuno As Boolean = CBool(IsKyotsunofuhikiage)

        If isKarikata Then
            '借方は本体発生額+仮払消費税額+仮受消費税額
            If currentRow.KariInputKbn = "0" Then
                ' Example: debit input "0", credit input "1", IsZeigakuDenpyoOmit True,
                ' KariHasseigaku 1000, KashiKariBaraiShohizei 0 and KashiKariUkeShohizei 100
                ' return 1100. The same addition happens when the credit side's billing control is
                ' "2".
                If ((currentRow.IsZeigakuDenpyoOmit) AndAlso kyotsuno) OrElse (kashiSeikyuData IsNot Nothing AndAlso kashiSeikyuData.ControlKbn = "2") Then
                    Return currentRow.KariHasseigaku + currentRow.KashiKariBaraiShohizei + currentRow.KashiKariUkeShohizei
                End If
            End If
            ' Otherwise a side with input "0" takes the gross Kingaku, and any other input kind
            ' takes that side's own occurrence amount.
            If currentRow.KariInputKbn = "0" Then
                Return currentRow.Kingaku
            Else
                Return currentRow.KariHasseigaku
            End If
        Else
            '貸方は本体発生額+仮払消費税額+仮受消費税額
            If currentRow.KashiInputKbn = "0" Then
                ' Mirror of the debit rule: the credit occurrence amount plus the debit side's two
                ' tax amounts.
                If ((currentRow.IsZeigakuDenpyoOmit) AndAlso kyotsuno) OrElse (kariSeikyuData IsNot Nothing AndAlso kariSeikyuData.ControlKbn = "2") Then
                    Return currentRow.KashiHasseigaku + currentRow.KariKariBaraiShohizei + currentRow.KariKariUkeShohizei
                End If
            End If
            If currentRow.KashiInputKbn = "0" Then
                Return currentRow.Kingaku
            Else
                Return currentRow.KashiHasseigaku
            End If
        End If
    End Function

    ''' <summary>
    ''' Gives the tax-only amount that a consumption-tax account receives when it is not itself on
    ''' the side being summed. Anything else yields 0.
    ''' </summary>
    Private Function GetZeinukiHasseigaku(ByVal isKarikata As Boolean, _
                                           ByVal shiteiKamoku As Integer, _
                                           ByVal karibaraiShohizeiNaibuID As Integer, _
                                           ByVal kariukeShohizeiNaibuID As Integer, _
                                           ByVal currentRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow, _
                                           ByVal kariSeikyuData As ZaiFwSeikyuKbnData, _
                                           ByVal kashiSeikyuData As ZaiFwSeikyuKbnData) As Decimal
        ' Applies only when the side being summed has input kind "1". Inside this block kyotsuno
        ' is therefore always True, so the later test reduces to IsGaikaisaki or
        ' IsZeigakuDenpyoOmit.
        If (isKarikata AndAlso currentRow.KariInputKbn = "1") OrElse (Not isKarikata AndAlso currentRow.KashiInputKbn = "1") Then
            Dim IsGaikaisaki As Boolean = False
            ' Billing control "2" on either side is enough, regardless of which side is being
            ' summed.
            If (kariSeikyuData IsNot Nothing AndAlso kariSeikyuData.ControlKbn = "2") OrElse (kashiSeikyuData IsNot Nothing AndAlso kashiSeikyuData.ControlKbn = "2") Then
                IsGaikaisaki = True
            End If

            Dim IsKyotsunofuhikiage As Integer
            If currentRow.KariInputKbn = "1" OrElse currentRow.KashiInputKbn = "1" Then
                IsKyotsunofuhikiage = 1
            Else
                IsKyotsunofuhikiage = 0
            End If

            Dim kyotsuno As Boolean = CBool(IsKyotsunofuhikiage)
            If IsGaikaisaki OrElse ((currentRow.IsZeigakuDenpyoOmit) AndAlso kyotsuno) Then
                ' The amount returned matches whichever tax account was chosen, taken from the
                ' side being summed. A chosen account matching neither ID falls through to 0.
                If shiteiKamoku = karibaraiShohizeiNaibuID Then
                    If isKarikata Then
                        Return currentRow.KariKariBaraiShohizei
                    Else
                        Return currentRow.KashiKariBaraiShohizei
                    End If
                ElseIf shiteiKamoku = kariukeShohizeiNaibuID Then
                    If isKarikata Then
                        Return currentRow.KariKariUkeShohizei
                    Else
                        Return currentRow.KashiKariUkeShohizei
                    End If
                End If
            End If
        End If

        Return 0
    End Function

    ''' <summary>
    ''' 該当科目の内部Idを返す(YosoShikibetsuIDから）
    ''' </summary>
    ''' <param name="yosShikibetsuID"></param>
    ''' <param name="yosoShikibetsuData"></param>
    ''' <param name="kamokuData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKamokuNaibuID(ByVal yosShikibetsuID As String, _
                                          ByVal yosoShikibetsuData As ZaiYosoShikibetsuData, _
                                          ByVal kamokuData As ZaiKanjoKamokuData) As Integer

        ' Two-step lookup: first the element row with KamokuKbn '0' and the given identifier, then
        ' the first account whose YosoKbn equals that element's YosoKbn. The caller passes
        ' "KaribaraiShohizei" and "KariukeShohizei".
        Dim yosoShikibetsuRows() As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow = _
            CType(yosoShikibetsuData.M_ZaiYosoShikibetsu.Select( _
                  String.Format("KamokuKbn='0' AND YosoShikibetsuID='{0}'", yosShikibetsuID)), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())

        ' A non-zero Length counts as True. If either lookup finds nothing, the result is 0, and
        ' GetZeinukiHasseigaku then never matches that tax account.
        If yosoShikibetsuRows.Length Then
            Dim kanjiKamokuRows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = _
            CType(kamokuData.M_ZaiKanjoKamoku.Select( _
                  String.Format("YosoKbn='{0}'", yosoShikibetsuRows(0).YosoKbn)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

            If kanjiKamokuRows.Length Then
                Return kanjiKamokuRows(0).KamokuNaibuID
            End If
        End If

        Return 0

    End Function

#End Region

    Private Function PaddingKamokuCode(ByVal value As Integer) As String
        ' Right-pads the account code to four characters, for example 111 becomes "111 ". Longer
        ' codes are not cut, which would shift the auxiliary part.
        Return value.ToString.PadRight(4, " "c)
    End Function

    Private Function PaddingHojoCode(ByVal value As String) As String
        ' Pads the auxiliary code to three characters and doubles single quotes, because the
        ' combined code is placed inside a quoted SQL literal.
        Return value.PadRight(3, " "c).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Maps the logical-operator kind to SQL: "0" gives OR and "1" gives AND. Any other value
    ''' returns Nothing.
    ''' </summary>
    Private Function GetRonriEnzanshi(ByVal ronriKbn As String) As String
        Dim res As String = Nothing
        If Menzei.Equals(ronriKbn) Then
            res = "OR"
        ElseIf "1".Equals(ronriKbn) Then
            res = "AND"
        End If
        Return res
    End Function

    ''' <summary>
    ''' 検索用の WHERE 句の 1=1 の 1 の部分を作成する.
    ''' </summary>
    ''' <param name="userContext">ログインユーザコンテキストデータ</param>
    ''' <param name="searchJyoken">検索条件</param>
    ''' <returns>検索用の WHERE 句の 1=1 の 1 の部分</returns>
    ''' <remarks></remarks>
    Private Function GetQueryShiwakeSearch(ByVal userContext As UserContextData, ByVal searchJyoken As ZaiFw2SearchJyokenData) As String
        ' Returns a fragment that is appended directly after WHERE. Every later condition is added
        ' with a leading " AND", and only the placeholders needed for the chosen conditions
        ' appear.
        Dim sql As New StringBuilder

        '事務所ID、内部ID
        sql.Append("(JimushoID=@jimushoID AND NaibuID=@naibuID) AND ")

        Dim tsukiCalc As ZaiFwTsukisuCalcLogic
        Try
            tsukiCalc = New ZaiFwTsukisuCalcLogic

            Dim basicInfoLogic As New ZaiFwBasicInfoLogic
            Dim basicInfoData As ZaiBasicInfoData = basicInfoLogic.GetBasicInfoData(userContext)
            ' The month table is built without a database read, starting from the basic settings'
            ' input start month. Rows 12 and 13 supply the date bounds used below.
            Dim tsukiInfo As CZaiTsukisuData = (New ZaiFwTsukisuCalcLogic).GetTsukiInfoDBLess(userContext, 1, basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)


            ' Month 12's KikanTo is the end of the ordinary months, used as the upper bound for
            ' non-settlement entries when the range runs into month 13.
            Dim ks As CZaiTsukisuData.C_ZaiTsukisuRow() = CType(tsukiInfo.C_ZaiTsukisu.Select("Tsukisu = 12"), CZaiTsukisuData.C_ZaiTsukisuRow())
            Dim touki_s As DateTime = ks(0).KikanFrom
            Dim touki_e As DateTime = ks(0).KikanTo

            ' Month 13's start and end dates are split into parts so calendar dates can be built
            ' from the condition's day numbers.
            ks = CType(tsukiInfo.C_ZaiTsukisu.Select("Tsukisu = 13"), CZaiTsukisuData.C_ZaiTsukisuRow())
            Dim y_s As Integer = ks(0).KikanFrom.Year
            Dim m_s As Integer = ks(0).KikanFrom.Month
            Dim d_s As Integer = ks(0).KikanFrom.Day
            Dim y_e As Integer = ks(0).KikanTo.Year
            Dim m_e As Integer = ks(0).KikanTo.Month
            Dim d_e As Integer = ks(0).KikanTo.Day

            '決算月の判定
            If searchJyoken.DenpyoDateDayTo >= d_s Then
                m_e = m_s
            End If

            Dim stDate As DateTime
            Dim edDate As DateTime

            ' 終了月のみが決算月の場合
            If Not searchJyoken.DenpyoDateMonthFrom = KessanTsuki AndAlso searchJyoken.DenpyoDateMonthTo.Equals(KessanTsuki) Then
                ' Kind "0" keeps both ordinary kinds from the requested start date through the end
                ' of month 12.
                If searchJyoken.KessanShiwakeKbn.Equals("0") Then
                    stDate = New DateTime(searchJyoken.DenpyoDateYearFrom, searchJyoken.DenpyoDateMonthFrom, searchJyoken.DenpyoDateDayFrom)
                    edDate = touki_e

                    sql.AppendFormat("((DenpyoDate BETWEEN '{0}' AND '{1}'", stDate.ToString("yyyy/MM/dd"), edDate.ToString("yyyy/MM/dd"))
                    sql.Append(" AND (KessanKbn = '0' OR KessanKbn = '1')) ")
                End If

                ' Kind "1" keeps only KessanKbn '0' over the same dates.
                If searchJyoken.KessanShiwakeKbn.Equals("1") Then
                    stDate = New DateTime(searchJyoken.DenpyoDateYearFrom, searchJyoken.DenpyoDateMonthFrom, searchJyoken.DenpyoDateDayFrom)
                    edDate = touki_e

                    sql.AppendFormat("((DenpyoDate BETWEEN '{0}' AND '{1}'", stDate.ToString("yyyy/MM/dd"), edDate.ToString("yyyy/MM/dd"))
                    sql.Append(" AND (KessanKbn = '0')) ")
                End If

                ' Kind "2" keeps only KessanKbn '1' over the same dates.
                If searchJyoken.KessanShiwakeKbn.Equals("2") Then
                    stDate = New DateTime(searchJyoken.DenpyoDateYearFrom, searchJyoken.DenpyoDateMonthFrom, searchJyoken.DenpyoDateDayFrom)
                    edDate = touki_e

                    sql.AppendFormat("((DenpyoDate BETWEEN '{0}' AND '{1}'", stDate.ToString("yyyy/MM/dd"), edDate.ToString("yyyy/MM/dd"))
                    sql.Append(" AND (KessanKbn = '1')) ")
                End If

                ' This closes the two open parentheses left by the ordinary part. It only runs for
                ' the same three kinds that open them, so the text stays balanced.
                If searchJyoken.KessanShiwakeKbn.Equals("0") OrElse searchJyoken.KessanShiwakeKbn.Equals("1") OrElse searchJyoken.KessanShiwakeKbn.Equals("2") Then
                    'OR 決算月の本決算仕訳
                    stDate = New DateTime(y_s, m_s, d_s)
                    ' The settlement range starts at month 13's start and ends at the requested
                    ' year and day within month m_e.
                    edDate = New DateTime(searchJyoken.DenpyoDateYearTo, m_e, searchJyoken.DenpyoDateDayTo)

                    sql.AppendFormat("OR (DenpyoDate BETWEEN '{0}' AND '{1}'", stDate.ToString("yyyy/MM/dd"), edDate.ToString("yyyy/MM/dd"))
                    sql.Append(" AND (KessanKbn = '2' ))) ")
                End If


            Else
                '通常月

                '決算月の場合は日にちで開始月・終了月を決める
                Dim m_s_ok As Integer
                Dim m_e_ok As Integer

                ' If the start month is 13, a day before month 13's start day maps to m_e;
                ' otherwise it maps to month 13's start month. Any other start month is used as
                ' given.
                If KessanTsuki = searchJyoken.DenpyoDateMonthFrom Then
                    If searchJyoken.DenpyoDateDayFrom < d_s Then
                        m_s_ok = m_e
                    Else
                        m_s_ok = m_s
                    End If
                Else
                    m_s_ok = searchJyoken.DenpyoDateMonthFrom
                End If

                stDate = New DateTime(searchJyoken.DenpyoDateYearFrom, m_s_ok, searchJyoken.DenpyoDateDayFrom)

                ' An end month of 13 maps to m_e, which the day test above may already have set to
                ' month 13's start month.
                If KessanTsuki = searchJyoken.DenpyoDateMonthTo Then
                    m_e_ok = m_e
                Else
                    m_e_ok = searchJyoken.DenpyoDateMonthTo
                End If

                edDate = New DateTime(searchJyoken.DenpyoDateYearTo, m_e_ok, searchJyoken.DenpyoDateDayTo)

                ' A date equal to 1900-01-01 is treated as not entered, and no date condition is
                ' added.
                If stDate <> #1/1/1900# AndAlso edDate <> #1/1/1900# Then
                    '伝票日付が未入力の場合は条件に含めない
                    sql.AppendFormat("(DenpyoDate BETWEEN '{0}' AND '{1}')", stDate.ToString("yyyy/MM/dd"), edDate.ToString("yyyy/MM/dd"))
                End If

                ' 決算区分
                If KessanTsuki <> searchJyoken.DenpyoDateMonthFrom AndAlso KessanTsuki <> searchJyoken.DenpyoDateMonthTo Then
                    If "1".Equals(searchJyoken.KessanShiwakeKbn) Then
                        sql.Append(" AND (KessanKbn = '0') ")
                    ElseIf "2".Equals(searchJyoken.KessanShiwakeKbn) Then
                        sql.Append(" AND (KessanKbn = '1') ")
                    ElseIf "0".Equals(searchJyoken.KessanShiwakeKbn) Then
                        sql.Append(" AND (KessanKbn = '0' OR KessanKbn = '1') ")
                    End If
                    ' 開始月・終了月とも決算月の場合
                ElseIf KessanTsuki = searchJyoken.DenpyoDateMonthFrom AndAlso KessanTsuki = searchJyoken.DenpyoDateMonthTo Then
                    If "1".Equals(searchJyoken.KessanShiwakeKbn) OrElse "2".Equals(searchJyoken.KessanShiwakeKbn) OrElse "0".Equals(searchJyoken.KessanShiwakeKbn) Then
                        sql.Append(" AND (KessanKbn = '2') ")
                    End If

                End If


            End If

        Finally
            tsukiCalc = Nothing
        End Try

        '科目コード
        ' 科目コードエントリ画面で科目コードが指定されていない場合、科目内部 ID が -1 となる
        Dim kariKamokuCodeFrom As String = Nothing
        Dim kariKamokuCodeTo As String = Nothing
        Dim kashiKamokuCodeFrom As String = Nothing
        Dim kashiKamokuCodeTo As String = Nothing
        Dim bKariCode As Boolean
        Dim bKashiCode As Boolean

        ' Example: account 111 with auxiliary "01" gives "111 01 " as the lower bound.
        If -1 <> searchJyoken.KariKamokuCodeFrom Then kariKamokuCodeFrom = PaddingKamokuCode(searchJyoken.KariKamokuCodeFrom) & PaddingHojoCode(searchJyoken.KariHojoCodeFrom)
        If -1 <> searchJyoken.KariKamokuCodeTo Then
            ' 補助コードが入力されていない場合は ZZZ を設定する（全件を検索する）
            If String.Empty.Equals(searchJyoken.KariHojoCodeTo.Trim) Then
                kariKamokuCodeTo = PaddingKamokuCode(searchJyoken.KariKamokuCodeTo) & "ZZZ"
            Else
                kariKamokuCodeTo = PaddingKamokuCode(searchJyoken.KariKamokuCodeTo) & PaddingHojoCode(searchJyoken.KariHojoCodeTo)
            End If
        End If

        If -1 <> searchJyoken.KashiKamokuCodeFrom Then kashiKamokuCodeFrom = PaddingKamokuCode(searchJyoken.KashiKamokuCodeFrom) & PaddingHojoCode(searchJyoken.KashiHojoCodeFrom)
        If -1 <> searchJyoken.KashiKamokuCodeTo Then
            ' 補助コードが入力されていない場合は ZZZ を設定する（全件を検索する）
            If String.Empty.Equals(searchJyoken.KashiHojoCodeTo.Trim) Then
                kashiKamokuCodeTo = PaddingKamokuCode(searchJyoken.KashiKamokuCodeTo) & "ZZZ"
            Else
                kashiKamokuCodeTo = PaddingKamokuCode(searchJyoken.KashiKamokuCodeTo) & PaddingHojoCode(searchJyoken.KashiHojoCodeTo)
            End If
        End If


        ' A side's range is used only when both its ends are set. A lone From or To code on a side
        ' is ignored.
        bKariCode = (Not searchJyoken.KariKamokuCodeFrom = -1 AndAlso Not searchJyoken.KariKamokuCodeTo = -1)
        bKashiCode = (Not searchJyoken.KashiKamokuCodeFrom = -1 AndAlso Not searchJyoken.KashiKamokuCodeTo = -1)

        If bKariCode OrElse bKashiCode Then
            sql.Append(" AND (")

            ' When SearchJyokenKbn is False, the debit and credit ranges are tested on their own
            ' columns and joined by the chosen operator. When it is True, each range may match
            ' either column.
            If Not searchJyoken.SearchJyokenKbn Then
                If bKariCode Then
                    sql.AppendFormat("(KariSearchCode BETWEEN '{0}' AND '{1}')", kariKamokuCodeFrom, kariKamokuCodeTo)
                End If

                If bKariCode AndAlso bKashiCode Then
                    sql.AppendFormat(" {0} ", GetRonriEnzanshi(searchJyoken.KariRonriKbn))
                End If

                If bKashiCode Then
                    sql.AppendFormat("(KashiSearchCode BETWEEN '{0}' AND '{1}')", kashiKamokuCodeFrom, kashiKamokuCodeTo)
                End If
            Else
                If bKariCode AndAlso bKashiCode Then
                    '借方・貸方を入れ替えた組み合わせも対象とする
                    sql.AppendFormat("((KariSearchCode BETWEEN '{0}' AND '{1}') AND (KashiSearchCode BETWEEN '{2}' AND '{3}')) OR ((KariSearchCode BETWEEN '{2}' AND '{3}') AND (KashiSearchCode BETWEEN '{0}' AND '{1}'))", kariKamokuCodeFrom, kariKamokuCodeTo, kashiKamokuCodeFrom, kashiKamokuCodeTo)
                ElseIf bKariCode AndAlso Not bKashiCode Then
                    ' With only one side's range given, that range matches an entry on either the
                    ' debit or the credit column.
                    sql.AppendFormat("(KariSearchCode BETWEEN '{0}' AND '{1}') OR (KashiSearchCode BETWEEN '{0}' AND '{1}')", kariKamokuCodeFrom, kariKamokuCodeTo)
                ElseIf Not bKariCode Then
                    If bKashiCode Then
                        sql.AppendFormat("(KariSearchCode BETWEEN '{0}' AND '{1}') OR (KashiSearchCode BETWEEN '{0}' AND '{1}')", kashiKamokuCodeFrom, kashiKamokuCodeTo)
                    End If
                End If
            End If
            sql.Append(")")
        End If

        '伝票番号
        If 0 <> searchJyoken.DenpyoNumberFrom Then
            sql.Append(" AND (")
            If 0 <> searchJyoken.DenpyoNumberTo Then
                sql.Append("DenpyoNumber BETWEEN @denpyoNumberFrom AND @denpyoNumberTo")
            Else
                sql.Append("DenpyoNumber = @denpyoNumberFrom")
            End If
            sql.Append(")")
        End If

        ' 金額
        If Not searchJyoken.KingakuFrom Is Nothing Then
            sql.Append(" AND (")
            If Not searchJyoken.KingakuTo Is Nothing Then
                sql.Append("(Kingaku BETWEEN @kingakuFrom AND @kingakuTo)")
            Else
                sql.Append("(Kingaku = @kingakuFrom)")
            End If
            sql.Append(")")
        End If

        ' 摘要
        Dim bTekiyo1 As Boolean = False
        Dim bTekiyo2 As Boolean = False
        Dim bTekiyo3 As Boolean = False
        Dim strTekiyoEnzanshi As String

        ' Tekiyo1 to Tekiyo3 must not be Nothing, because Trim is called on them. Blank texts add
        ' no condition.
        bTekiyo1 = Not String.Empty.Equals(searchJyoken.Tekiyo1.Trim)
        bTekiyo2 = Not String.Empty.Equals(searchJyoken.Tekiyo2.Trim)
        bTekiyo3 = Not String.Empty.Equals(searchJyoken.Tekiyo3.Trim)

        ' The operator goes only between texts that are present. Example: with only texts 1 and 3
        ' and kind "0", the result is "(... @tekiyo1 ...) OR (... @tekiyo3 ...)".
        If bTekiyo1 OrElse bTekiyo2 OrElse bTekiyo3 Then
            strTekiyoEnzanshi = GetRonriEnzanshi(searchJyoken.TekiyoRonriKbn)
            sql.Append(" AND (")
            If bTekiyo1 Then
                sql.Append("(Tekiyo LIKE '%' + @tekiyo1 + '%' )")
            End If

            If bTekiyo1 AndAlso bTekiyo2 Then
                sql.AppendFormat(" {0} ", strTekiyoEnzanshi)
            End If

            If bTekiyo2 Then
                sql.Append("(Tekiyo LIKE '%' + @tekiyo2 + '%' )")
            End If

            If bTekiyo1 OrElse bTekiyo2 Then
                If bTekiyo3 Then
                    sql.AppendFormat(" {0} ", strTekiyoEnzanshi)
                End If
            End If

            If bTekiyo3 Then
                sql.Append("(Tekiyo LIKE '%' + @tekiyo3 + '%' )")
            End If
            sql.Append(")")
        End If

        ' 部門コード
        Dim bumonCodeFrom As Boolean = False
        Dim bumonCodeTo As Boolean = False
        ' A department condition needs both From and To codes. Kind 1 tests debit, 2 credit, 0
        ' either side and 3 both sides. The input, tax-rate, tax-class and billing blocks below
        ' use the same side scheme.
        bumonCodeFrom = Not String.Empty.Equals(searchJyoken.BumonCodeFrom.Trim)
        bumonCodeTo = Not String.Empty.Equals(searchJyoken.BumonCodeTo.Trim)

        If bumonCodeFrom AndAlso bumonCodeTo Then
            sql.Append(" AND (")

            If "1".Equals(searchJyoken.BumonKariKashiKbn) Then
                sql.Append("KariBumonCode BETWEEN @bumonCodeFrom AND @bumonCodeTo")
            ElseIf "2".Equals(searchJyoken.BumonKariKashiKbn) Then
                sql.Append("KashiBumonCode BETWEEN @bumonCodeFrom AND @bumonCodeTo")
            ElseIf "0".Equals(searchJyoken.BumonKariKashiKbn) Then
                sql.AppendFormat("{0} OR {1}", _
                                 "KariBumonCode BETWEEN @bumonCodeFrom AND @bumonCodeTo", _
                                 "KashiBumonCode BETWEEN @bumonCodeFrom AND @bumonCodeTo")
            ElseIf "3".Equals(searchJyoken.BumonKariKashiKbn) Then
                sql.AppendFormat("{0} AND {1}", _
                                 "KariBumonCode BETWEEN @bumonCodeFrom AND @bumonCodeTo", _
                                 "KashiBumonCode BETWEEN @bumonCodeFrom AND @bumonCodeTo")
            End If

            sql.Append(")")
        End If


        ' 入力区分
        If Not String.Empty.Equals(searchJyoken.InputKbn.Trim) Then
            sql.Append(" AND (")
            If "1".Equals(searchJyoken.InputKariKashiKbn) Then
                If "0".Equals(searchJyoken.InputMatchKbn) Then
                    sql.Append("KariInputKbn = @inputKbn")
                ElseIf "1".Equals(searchJyoken.InputMatchKbn) Then
                    sql.Append("KariInputKbn <> @inputKbn")
                End If

            ElseIf "2".Equals(searchJyoken.InputKariKashiKbn) Then
                If "0".Equals(searchJyoken.InputMatchKbn) Then
                    sql.Append("KashiInputKbn = @inputKbn")
                ElseIf "1".Equals(searchJyoken.InputMatchKbn) Then
                    sql.Append("KashiInputKbn <> @inputKbn")
                End If

            ElseIf "0".Equals(searchJyoken.InputKariKashiKbn) Then
                If "0".Equals(searchJyoken.InputMatchKbn) Then
                    sql.AppendFormat("{0} OR {1}", _
                                     "KariInputKbn = @inputKbn", _
                                     "KashiInputKbn = @inputKbn")
                ElseIf "1".Equals(searchJyoken.InputMatchKbn) Then
                    sql.AppendFormat("{0} OR {1}", _
                                     "KariInputKbn <> @inputKbn", _
                                     "KashiInputKbn <> @inputKbn")
                End If
            ElseIf "3".Equals(searchJyoken.InputKariKashiKbn) Then
                If "0".Equals(searchJyoken.InputMatchKbn) Then
                    sql.AppendFormat("{0} AND {1}", _
                                     "KariInputKbn = @inputKbn", _
                                     "KashiInputKbn = @inputKbn")
                ElseIf "1".Equals(searchJyoken.InputMatchKbn) Then
                    sql.AppendFormat("{0} AND {1}", _
                                     "KariInputKbn <> @inputKbn", _
                                     "KashiInputKbn <> @inputKbn")
                End If
            End If
            sql.Append(")")
        End If

        ' 消費税率
        If Not String.Empty.Equals(searchJyoken.ZeiritsuKbn.Trim) Then
            sql.Append(" AND (")
            If "1".Equals(searchJyoken.ZeiritsuKariKashiKbn) Then
                If "0".Equals(searchJyoken.ZeiritsuMatchKbn) Then
                    sql.Append("KariZeiritsuKbn = @zeiritsuKbn")
                ElseIf "1".Equals(searchJyoken.ZeiritsuMatchKbn) Then
                    sql.Append("KariZeiritsuKbn <> @zeiritsuKbn")
                End If
            ElseIf "2".Equals(searchJyoken.ZeiritsuKariKashiKbn) Then
                If "0".Equals(searchJyoken.ZeiritsuMatchKbn) Then
                    sql.Append("KashiZeiritsuKbn = @zeiritsuKbn")
                ElseIf "1".Equals(searchJyoken.ZeiritsuMatchKbn) Then
                    sql.Append("KashiZeiritsuKbn <> @zeiritsuKbn")
                End If
            ElseIf "0".Equals(searchJyoken.ZeiritsuKariKashiKbn) Then
                If "0".Equals(searchJyoken.ZeiritsuMatchKbn) Then
                    sql.AppendFormat("{0} OR {1}", _
                                     "KariZeiritsuKbn = @zeiritsuKbn", _
                                     "KashiZeiritsuKbn = @zeiritsuKbn")
                ElseIf "1".Equals(searchJyoken.ZeiritsuMatchKbn) Then
                    sql.AppendFormat("{0} OR {1}", _
                                     "KariZeiritsuKbn <> @zeiritsuKbn", _
                                     "KashiZeiritsuKbn <> @zeiritsuKbn")
                End If
            ElseIf "3".Equals(searchJyoken.ZeiritsuKariKashiKbn) Then
                If "0".Equals(searchJyoken.ZeiritsuMatchKbn) Then
                    sql.AppendFormat("{0} AND {1}", _
                                     "KariZeiritsuKbn = @zeiritsuKbn", _
                                     "KashiZeiritsuKbn = @zeiritsuKbn")
                ElseIf "1".Equals(searchJyoken.ZeiritsuMatchKbn) Then
                    sql.AppendFormat("{0} AND {1}", _
                                     "KariZeiritsuKbn <> @zeiritsuKbn", _
                                     "KashiZeiritsuKbn <> @zeiritsuKbn")
                End If
            End If
            sql.Append(")")
        End If

        ' 課税区分
        If -1 <> searchJyoken.KazeiKbnFrom AndAlso -1 <> searchJyoken.KazeiKbnTo Then
            sql.Append(" AND (")
            If searchJyoken.KazeiKariKashiKbn.Equals("1") Then
                If searchJyoken.KazeiMatchKbn.Equals("0") Then
                    sql.Append("KariKazeiKbn BETWEEN @kazeiKbnFrom AND @kazeiKbnTo")
                ElseIf searchJyoken.KazeiMatchKbn.Equals("1") Then
                    sql.Append("KariKazeiKbn NOT BETWEEN @kazeiKbnFrom AND @kazeiKbnTo")
                End If
            ElseIf searchJyoken.KazeiKariKashiKbn.Equals("2") Then
                If searchJyoken.KazeiMatchKbn.Equals("0") Then
                    sql.Append("KashiKazeiKbn BETWEEN @kazeiKbnFrom AND @kazeiKbnTo")
                ElseIf searchJyoken.KazeiMatchKbn.Equals("1") Then
                    sql.Append("KashiKazeiKbn NOT BETWEEN @kazeiKbnFrom AND @kazeiKbnTo")
                End If
            ElseIf searchJyoken.KazeiKariKashiKbn.Equals("0") Then
                If searchJyoken.KazeiMatchKbn.Equals("0") Then
                    sql.AppendFormat("{0} OR {1}", _
                                     "KariKazeiKbn BETWEEN @kazeiKbnFrom AND @kazeiKbnTo", _
                                     "KashiKazeiKbn BETWEEN @kazeiKbnFrom AND @kazeiKbnTo")
                ElseIf searchJyoken.KazeiMatchKbn.Equals("1") Then
                    sql.AppendFormat("{0} OR {1}", _
                                     "KariKazeiKbn NOT BETWEEN @kazeiKbnFrom AND @kazeiKbnTo", _
                                     "KashiKazeiKbn NOT BETWEEN @kazeiKbnFrom AND @kazeiKbnTo")
                End If
            ElseIf searchJyoken.KazeiKariKashiKbn.Equals("3") Then
                If searchJyoken.KazeiMatchKbn.Equals("0") Then
                    sql.AppendFormat("{0} AND {1}", _
                                     "KariKazeiKbn BETWEEN @kazeiKbnFrom AND @kazeiKbnTo", _
                                     "KashiKazeiKbn BETWEEN @kazeiKbnFrom AND @kazeiKbnTo")
                ElseIf searchJyoken.KazeiMatchKbn.Equals("1") Then
                    sql.AppendFormat("{0} AND {1}", _
                                     "KariKazeiKbn NOT BETWEEN @kazeiKbnFrom AND @kazeiKbnTo", _
                                     "KashiKazeiKbn NOT BETWEEN @kazeiKbnFrom AND @kazeiKbnTo")
                End If
            End If
            sql.Append(")")
        End If

        ' 請求区分
        If Not String.Empty.Equals(searchJyoken.SeikyuKbn.Trim) Then
            sql.Append(" AND (")
            If "1".Equals(searchJyoken.SeikyuKariKashiKbn) Then
                If "0".Equals(searchJyoken.SeikyuMatchKbn) Then
                    sql.Append("KariSeikyuKbn = @seikyuKbn")
                ElseIf "1".Equals(searchJyoken.SeikyuMatchKbn) Then
                    sql.Append("KariSeikyuKbn <> @seikyuKbn")
                End If
            ElseIf "2".Equals(searchJyoken.SeikyuKariKashiKbn) Then
                If "0".Equals(searchJyoken.SeikyuMatchKbn) Then
                    sql.Append("KashiSeikyuKbn = @seikyuKbn")
                ElseIf "1".Equals(searchJyoken.SeikyuMatchKbn) Then
                    sql.Append("KashiSeikyuKbn <> @seikyuKbn")
                End If
            ElseIf "0".Equals(searchJyoken.SeikyuKariKashiKbn) Then
                If "0".Equals(searchJyoken.SeikyuMatchKbn) Then
                    sql.AppendFormat("{0} OR {1}", _
                                     "KariSeikyuKbn = @seikyuKbn", _
                                     "KashiSeikyuKbn = @seikyuKbn")
                ElseIf "1".Equals(searchJyoken.SeikyuMatchKbn) Then
                    sql.AppendFormat("{0} OR {1}", _
                                     "KariSeikyuKbn <> @seikyuKbn", _
                                     "KashiSeikyuKbn <> @seikyuKbn")
                End If
            ElseIf "3".Equals(searchJyoken.SeikyuKariKashiKbn) Then
                If "0".Equals(searchJyoken.SeikyuMatchKbn) Then
                    sql.AppendFormat("{0} AND {1}", _
                                     "KariSeikyuKbn = @seikyuKbn", _
                                     "KashiSeikyuKbn = @seikyuKbn")
                ElseIf "1".Equals(searchJyoken.SeikyuMatchKbn) Then
                    sql.AppendFormat("{0} AND {1}", _
                                     "KariSeikyuKbn <> @seikyuKbn", _
                                     "KashiSeikyuKbn <> @seikyuKbn")
                End If
            End If
            sql.Append(")")
        End If

        ' 確認マーク
        If Not 0 = searchJyoken.KakuninMarkNaibuID Then
            sql.Append(" AND (KakuninMarkNaibuID = @kakuninMarkNaibuID)")
        End If

        ' 付箋
        If Not String.Empty.Equals(searchJyoken.FusenColorKbn.Trim) AndAlso _
           Not FusenColorType.Equals(searchJyoken.FusenColorKbn.Trim) Then
            sql.Append(" AND (FusenColorKbn = @fusenColorKbn)")
        ElseIf FusenColorType.Equals(searchJyoken.FusenColorKbn.Trim) Then
            ' 付箋で「色指定有り」が選択された場合
            sql.Append(" AND (FusenColorKbn IS NOT NULL)")
        End If
        ' 付箋コメント
        If Not String.Empty.Equals(searchJyoken.FusenText.Trim) Then
            sql.Append(" AND (FusenText LIKE '%' + @fusenText + '%')")
        End If

        ' 内部取引区分
        If "1".Equals(searchJyoken.NaibuTorihikiKbn) Then
            '内部取引を除く
            sql.Append(" AND (NaibuTorihikiKbn = 0 )")
        ElseIf "2".Equals(searchJyoken.NaibuTorihikiKbn) Then
            '内部取引のみ
            sql.Append(" AND (NaibuTorihikiKbn = 1 )")
        End If

        ' 削除区分
        If "0".Equals(searchJyoken.DeleteKbn) Then
            '削除されていない仕訳のみ
            sql.Append(" AND (DeleteKbn = 0 )")
        ElseIf "2".Equals(searchJyoken.DeleteKbn) Then
            '削除された仕訳のみ
            sql.Append(" AND (DeleteKbn = 1 )")
        End If


        '税込金額区分
        Dim zeikomiSanmanQuery As String = Nothing

        ' Kinds 1 to 4 select a threshold on ZeikomiKingaku. For any other kind the string stays
        ' Nothing, which VB string comparison treats as equal to String.Empty, so no condition is
        ' added.
        If Not searchJyoken.ZeikomiSanmanKbn = 0 Then
            Select Case searchJyoken.ZeikomiSanmanKbn
                Case 1
                    zeikomiSanmanQuery = ">=30000"
                Case 2
                    zeikomiSanmanQuery = "<30000"
                Case 3
                    zeikomiSanmanQuery = ">=10000"
                Case 4
                    zeikomiSanmanQuery = "<10000"
            End Select
            ' Entries whose debit billing kind is '2' are excluded whenever a threshold applies.
            If zeikomiSanmanQuery <> String.Empty Then
                '借方請求区分が2のものは対象外とする
                sql.AppendFormat(" AND (KariSeikyuKbn<>'2' AND ZeikomiKingaku{0})", zeikomiSanmanQuery)
            End If
        End If

        ' The fragment is not wrapped in parentheses. Callers that add more conditions append them
        ' with AND.
        Return sql.ToString
    End Function

    Private Function EscForLikeOperator(ByVal target As String) As String
        ' Wraps [, _ and % in brackets so LIKE treats them literally. For example, "10%_off"
        ' becomes "10[%][_]off". The input must not be Nothing, which is why callers pass it
        ' through NullReplace.NStr first.
        Return Regex.Replace(target, "([\[_%])", "[$1]")
    End Function

    ''' <summary>
    ''' 単位仕訳の検索を行う
    ''' </summary>
    ''' <param name="userContext">ログインユーザコンテキストデータ</param>
    ''' <param name="searchJyoken">検索条件</param>
    ''' <param name="isZeinukiOmitSeparate">税抜省略時に分割して検索するフラグ</param>
    ''' <param name="furikaeZeikomiDenKbn">振替伝票を税込み入力するフラグ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ShiwakeBunriSearch(ByVal userContext As UserContextData _
                                       , ByVal searchJyoken As ZaiFw2SearchJyokenData _
                                       , ByVal isZeinukiOmitSeparate As Boolean _
                                       , ByVal furikaeZeikomiDenKbn As Boolean _
                                       , ByVal sortNumberKbn As String) As CZaiShiwakeSearchKekkaInfoData
        ' All query building and execution happen in ZaiFw2DenpyoSearchDac. This method passes the
        ' flags and sort kind through unchanged.
        Return New ZaiFw2DenpyoSearchDac().DenpyoSearch(userContext, searchJyoken, isZeinukiOmitSeparate, furikaeZeikomiDenKbn, sortNumberKbn, Nothing, Nothing, 0)
    End Function

    ''' <summary>
    ''' 上下段用課税区分設定
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="jodanColumnName"></param>
    ''' <param name="gedanColumnName"></param>
    ''' <param name="outputstyle"></param>
    ''' <param name="denpyoDate"></param>
    ''' <param name="inputKbnName"></param>
    ''' <param name="zeiritsuKbn"></param>
    ''' <param name="zeiritsu"></param>
    ''' <param name="zeiritsuName"></param>
    ''' <param name="kazeikbn"></param>
    ''' <param name="kazeikbnName"></param>
    ''' <param name="seikyuKbn"></param>
    ''' <remarks></remarks>
    Private Sub SetJoGedanShohizeiKbn(ByVal usercontext As UserContextData, _
                                      ByVal row As DataRow, _
                                      ByVal jodanColumnName As String, _
                                      ByVal gedanColumnName As String, _
                                      ByVal outputstyle As ZaiOutputStyleData, _
                                      ByVal denpyoDate As DateTime, _
                                      ByVal inputKbnName As String, _
                                      ByVal zeiritsuKbn As String, _
                                      ByVal zeiritsu As Decimal, _
                                      ByVal zeiritsuName As String, _
                                      ByVal kazeikbn As Integer, _
                                      ByVal kazeikbnName As String, _
                                      ByVal seikyuKbn As String, _
                                      ByVal seikyuKbnLogic As ZaiFwSeikyuKbnLogic)

        ' Output kinds "0" and "2" label with tax-class names; any other kind labels with numeric
        ' tax-class codes. In both modes the lower label is written only for a non-zero rate or
        ' rate kind "9".
        If outputstyle.M_ZaiOutputStyle(0).NikkiKazeiKbnOutputKbn.Equals("0") _
                OrElse outputstyle.M_ZaiOutputStyle(0).NikkiKazeiKbnOutputKbn.Equals("2") Then
            ' Blank or "不" names are written to the upper column only when the style's
            ' NikkiKazeiKbnFukazeiOutputKbn is set. No lower label is written.
            If kazeikbnName.Equals("不") OrElse kazeikbnName.Equals(String.Empty) Then
                If outputstyle.M_ZaiOutputStyle(0).NikkiKazeiKbnFukazeiOutputKbn Then
                    row(jodanColumnName) = String.Format("{0}   ", kazeikbnName)
                End If
            Else
                ' These three names are written alone, padded with three spaces, and get no lower
                ' label.
                If kazeikbnName.Equals("輸") _
                        OrElse kazeikbnName.Equals("ヒ") _
                        OrElse kazeikbnName.Equals("非") Then
                    row(jodanColumnName) = String.Format("{0}   ", kazeikbnName)
                Else
                    ' The upper label is the input-kind name and the tax-class name separated by a
                    ' space.
                    row(jodanColumnName) = String.Format("{0} {1}", inputKbnName, kazeikbnName)
                    If (Not zeiritsu.Equals(ZeiritsuZero)) OrElse zeiritsuKbn = "9" Then
                        ' The billing-kind list is fetched with both transitional flags True,
                        ' independent of the basic settings, and once per call.
                        Dim seikyuKbnList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuKbnLogic.GetSeikyuKbn(usercontext, denpyoDate, True, True)
                        Dim seikyuKbnData As ZaiFwSeikyuKbnData
                        seikyuKbnData = (From x In seikyuKbnList Where x.SeikyuKbn = seikyuKbn).FirstOrDefault

                        ' A billing kind not found in the list is replaced by a new default
                        ' object, so the ControlKbn read below never sees Nothing.
                        If seikyuKbnData Is Nothing Then
                            seikyuKbnData = New ZaiFwSeikyuKbnData
                        End If

                        ' The lower label is the rate name after the two text replacements,
                        ' followed by the billing kind's short name unless its ControlKbn is "0".
                        row(gedanColumnName) = zeiritsuName.Replace("0%", "%").Replace(".0%", "%") _
                        & (If(seikyuKbnData.ControlKbn = "0", "", seikyuKbnData.Ryakusho))
                    End If
                End If
            End If
        Else
            '仕訳日記帳課税区分出力区分が0,2以外の処理
            Dim seikyuKbnData As ZaiFwSeikyuKbnData
            ' In code mode, non-taxable names and blanks write only the numeric code,
            ' right-aligned in five characters; for example, code 3 becomes "    3".
            If kazeikbnName.Equals("不") OrElse kazeikbnName.Equals("輸") _
                OrElse kazeikbnName.Equals("ヒ") OrElse kazeikbnName.Equals("非") _
                OrElse kazeikbnName.Equals(String.Empty) Then
                row(jodanColumnName) = kazeikbn.ToString.PadLeft(5)
            Else
                ' The upper label is the input-kind name, a space and the code right-aligned in
                ' two characters; for example, code 5 becomes " 5".
                row(jodanColumnName) = String.Format("{0} {1}", inputKbnName, kazeikbn.ToString.PadLeft(2))
                If Not zeiritsu.Equals(ZeiritsuZero) OrElse zeiritsuKbn = "9" Then
                    Dim seikyuKbnList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuKbnLogic.GetSeikyuKbn(usercontext, denpyoDate, True, True)
                    seikyuKbnData = (From x In seikyuKbnList Where x.SeikyuKbn = seikyuKbn).FirstOrDefault

                    ' As in name mode, a missing billing kind becomes a default object before
                    ' ControlKbn is read.
                    If seikyuKbnData Is Nothing Then
                        seikyuKbnData = New ZaiFwSeikyuKbnData
                    End If

                    row(gedanColumnName) = zeiritsuName.Replace("0%", "%").Replace(".0%", "%") _
                            & (If(seikyuKbnData.ControlKbn = "0", "", seikyuKbnData.Ryakusho))
                End If
            End If
        End If

    End Sub

End Class
