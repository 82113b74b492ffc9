' Builds the data for a consumption tax breakdown report and its business-category table from
' aggregated voucher totals, computed return tables and stored per-term figures. CreateReportData
' loads the output style, the three terms' stored totals, month rows, filing notices, client and
' basic information and the rates in effect. When the period or client data is missing, it returns
' early with OutputDataFlg False. Otherwise it sets YoshiKbn from the requested format, copies the
' aggregation rows without rate code 0, and hands everything to MekeShohizeigaku1 and
' MekeShohizeigaku2, which each return a dataset holding one row. YoshiKbn must be set before
' those calls, because it decides which computed tables MekeShohizeigaku1 reads; the format also
' decides whether the category data is converted before MekeShohizeigaku2 reads it.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports System.Linq


''' -----------------------------------------------------------------------------
''' <summary>
''' ZaiShZeigakuOutput
''' </summary>
''' -----------------------------------------------------------------------------
Public Class ZaiShZeigakuOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Period codes used to filter both the stored tax totals and the month rows. ToukiKiKbn also
    ''' selects the month data and, through it, the rates. ZenkiKiKbn and ZenzenkiKiKbn only pick
    ''' the stored rows that fill the ZenJisseki and ZenZenJisseki columns.
    ''' </summary>
    Private Const ToukiKiKbn As Integer = 1 '当期
    Private Const ZenkiKiKbn As Integer = 2 '前期
    Private Const ZenzenkiKiKbn As Integer = 3 '前々期
    ''' <summary>
    ''' The two arrays pair up by index; only index 3 is read, as numerator and denominator.
    ''' </summary>
    Private chihoShohizeiReCalc1() As Decimal = _
        {0D, 0D, 1D, 17D, 22D}
    ''' <summary>
    ''' Only chihoShohizeiReCalc1's length is tested before index 3 of both arrays is read. This
    ''' array must therefore hold at least four elements whenever the first one does, or the
    ''' local-tax derivation in MekeShohizeigaku1 fails.
    ''' </summary>
    Private chihoShohizeiReCalc2() As Decimal = _
        {0D, 0D, 4D, 63D, 78D}
    ''' <summary>
    ''' This must match the key given to rate code 0 in MekeShohizeigaku2, because the total row
    ''' is looked up by it.
    ''' </summary>
    Private Const Gokei As String = "D" '合計（かならず使用するため定数化）

#Region "消費税額等の内訳（一般用）作成処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 消費税合計集計結果、消費税計算を元に
    ''' 消費税額等の内訳（一般用）の作成処理を行います。<br/>
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoDs"></param>
    ''' <param name="shShohizeiCalcInfoDs"></param>
    ''' <param name="jigyoBunruiCalcKekkaInfoDs"></param>
    ''' <param name="jigyoBunruiCalcKekkaInfo2Ds"></param>
    ''' <param name="tsukisuFrom"></param>
    ''' <param name="tsukisuTo"></param>
    ''' <param name="shohizeiShinkokushoYosikiKbn"></param>
    ''' <returns></returns>
    ''' -----------------------------------------------------------------------------
    Public Function CreateReportData( _
                        ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
                        ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                        ByVal shShohizeiCalcInfoDs As ZaiShShohizeiCalcInfoData, _
                        ByVal jigyoBunruiCalcKekkaInfoDs As CZaiJigyoBunruiCalcKekkaInfoData, _
                        ByVal jigyoBunruiCalcKekkaInfo2Ds As CZaiJigyoBunruiCalcKekkaInfo2Data, _
                        ByVal tsukisuFrom As Integer, _
                        ByVal tsukisuTo As Integer, _
                        ByVal shohizeiShinkokushoYosikiKbn As ZaiShConst.ShinkokushoYoshikiKbn) As ZaiShZeigakuOutputData
        ' One result object is carried through the whole method. Each early return hands back this
        ' same instance, so any field set before a failed check, such as OutputStyleDs, still
        ' reaches the caller.
        Dim result As ZaiShZeigakuOutputData = New ZaiShZeigakuOutputData

        '出力スタイル取得
        result.OutputStyleDs = New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiOutputStyleDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' Row 0 is read without a count check, so the output-style query has to return at least
        ' one row for processing to get past this point.
        Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = result.OutputStyleDs.M_ZaiOutputStyle(0)

        '前々期・前期・当期の税額合計データ取得
        Dim zenkijisseki As ZaiZenkiZenzenkiShohizeigakuData = New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiZenkiZenzenkiShohizeigakuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' Each Select gives an array that may be empty. MekeShohizeigaku1 tests the length before
        ' reading element 0, so a term with no stored row leaves that term's columns unset instead
        ' of failing.
        Dim tokiShohizeigakuRow As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow() = CType(zenkijisseki.M_ZaiZenkiZenzenkiShohizeigaku.Select(String.Format("KiKbn = {0}", ToukiKiKbn)), ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow())
        Dim zenkiShohizeigakuRow As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow() = CType(zenkijisseki.M_ZaiZenkiZenzenkiShohizeigaku.Select(String.Format("KiKbn = {0}", ZenkiKiKbn)), ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow())
        Dim zenzenkiShohizeigakuRow As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow() = CType(zenkijisseki.M_ZaiZenkiZenzenkiShohizeigaku.Select(String.Format("KiKbn = {0}", ZenzenkiKiKbn)), ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow())

        '会計期間データの取得
        Dim zaiTsukisuInfo As CZaiTsukisuData = New ZaiFwTsukisuCalcLogic().GetTsukiInfo(userContext, ToukiKiKbn)
        ' Without period data for the current term the result goes back with OutputDataFlg
        ' False. OutputStyleDs is already set, and the later output datasets are not filled.
        If zaiTsukisuInfo.C_ZaiTsukisu.Count = 0 Then
            result = MakeErrorResultData(result)
            Return result
        End If

        '消費税届出情報取得
        Dim komonsakiShohizeiTodokeInfo As CmmKomonsakiShohizeiTodokeInfoData = New CmmKomonsakiShohizeiTodokeInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' Rows without a filing name or a submission date are dropped, and the rest come newest
        ' first, with Renban breaking ties on the same date. Because of this filter, every row
        ' that reaches the filing loop in MekeShohizeigaku1 has a TeishutsuDate.
        Dim komonsakiShohizeiTodokeInfoRow As CmmKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow() = CType(komonsakiShohizeiTodokeInfo.M_CmmKomonsakiShohizeiTodokeInfo.Select("TodokedeName <> '' And TeishutsuDate IS NOT NULL", "TeishutsuDate DESC, Renban ASC"), CmmKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow())

        '顧問先情報取得
        Dim zaiBasicInfoKomonsakiInfo As CmmKomonsakiInfoData = New CmmKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' Select with no filter returns every client row. Only element 0 is used, here and in both
        ' builder methods, so a second client row would be ignored.
        Dim zaiBasicInfoKomonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow() = CType(zaiBasicInfoKomonsakiInfo.M_CmmKomonsakiInfo.Select(), CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow())
        ' Missing client info or an empty KazeiKbn ends processing the same way, because
        ' KazeiKbn selects every branch that follows.
        If zaiBasicInfoKomonsakiInfoRow.Length = 0 OrElse zaiBasicInfoKomonsakiInfoRow(0).KazeiKbn.Equals("") Then
            result = MakeErrorResultData(result)
            Return result
        End If

        '基本情報取得
        Dim zaiBasicInfo As ZaiBasicInfoData = New ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' This array can be empty. MekeShohizeigaku1 tests its length before reading
        ' ShohizeiCalcMethodKbn; an empty array leaves JokenSanshutsu, JoKenWariai1 and
        ' JoKenWariai2 null.
        Dim zaiBasicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow() = CType(zaiBasicInfo.M_ZaiBasicInfo.Select(), ZaiBasicInfoData.M_ZaiBasicInfoRow())

        '月数データを取得
        Dim tsukiSuRow As CZaiTsukisuData.C_ZaiTsukisuRow() = DirectCast(zaiTsukisuInfo.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0} AND KiKbn = {1} AND YukoKbn = True", tsukisuFrom, ToukiKiKbn)), CZaiTsukisuData.C_ZaiTsukisuRow())
        Dim tsukiSuRowTo As CZaiTsukisuData.C_ZaiTsukisuRow() = DirectCast(zaiTsukisuInfo.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0} AND KiKbn = {1} AND YukoKbn = True", tsukisuTo, ToukiKiKbn)), CZaiTsukisuData.C_ZaiTsukisuRow())

        ' Both tsukisuFrom and tsukisuTo must match a valid current-term month; the period
        ' dates and the rate lookup come from these rows.
        If tsukiSuRow.Length = 0 OrElse tsukiSuRowTo.Length = 0 Then
            result = MakeErrorResultData(result)
            Return result
        End If

        '消費税率取得
        Dim zeiritsuKbnDs As ZaiZeiritsuData = New ZaiZeiritsuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' Only rates in effect on the last day of the period end are returned. The per-rate
        ' loops sum only these rate codes, so a rate that is not returned contributes nothing.
        Dim zeiritsuKbnRows() As ZaiZeiritsuData.M_ZaiZeiritsuRow = DirectCast(zeiritsuKbnDs.M_ZaiZeiritsu.Select( _
                                String.Format("ZeiritsuKbn<>'0' AND ZeiritsuTekiyoKikanFrom <= '{0}' AND '{0}' <= ZeiritsuTekiyoKikanTo ", tsukiSuRowTo(0).KikanTo.ToString("yyyy/MM/dd"))) _
                    , ZaiZeiritsuData.M_ZaiZeiritsuRow())

        '課税期間（和暦）
        Dim objDateUtil As DateUtil = New DateUtil
        ' The report period runs from the start month's KikanFrom to the end month's KikanTo. Both
        ' dates are converted to eras once here and passed unchanged to both builder methods.
        Dim fromTsukisuJpnEraFr As JapaneseEra = objDateUtil.ToJapaneseEra(tsukiSuRow(0).KikanFrom)
        Dim toTsukisuJpnEraFr As JapaneseEra = objDateUtil.ToJapaneseEra(tsukiSuRowTo(0).KikanTo)

        '申告書様式の設定
        If shohizeiShinkokushoYosikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.yr24_aug OrElse shohizeiShinkokushoYosikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.yr24_sep Then
            ' For these two formats the jigyoBunruiCalcKekkaInfo2Ds argument is replaced by a
            ' conversion of jigyoBunruiCalcKekkaInfoDs, so whatever the caller passed in is
            ' not used.
            result.YoshiKbn = "0"
            '税率別合計
            jigyoBunruiCalcKekkaInfo2Ds = ConvertJigyoBunriCalcKekkaInfo2(jigyoBunruiCalcKekkaInfoDs)
        ElseIf shohizeiShinkokushoYosikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.yr24_nov_26_mar Then
            ' YoshiKbn picks the source tables in MekeShohizeigaku1. With "0", the general and
            ' simplified figures both come from the 8per tables. With "1", the general figures
            ' still come from the 8per tables, but the simplified ones come from the Shz6Shu
            ' table. With "2", the general figures come from the V272 tables and the simplified
            ' ones from Shz6Shu.
            result.YoshiKbn = "1"
        Else
            ' Every format not named above, including yr99_dec, lands here, so that output reads
            ' the V272 and Shz6Shu tables.
            result.YoshiKbn = "2"
        End If

        '特殊処理
        If shohizeiShinkokushoYosikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.yr99_dec AndAlso DateTime.Compare(tsukiSuRow(0).KikanFrom, New DateTime(2015, 4, 1)) < 0 Then
            ' YoshiKbn2 differs from YoshiKbn only for yr99_dec when the start month's KikanFrom
            ' falls before the fixed date in the test. In that case YoshiKbn2 is "0" while
            ' YoshiKbn stays "2".
            result.YoshiKbn2 = "0"
        Else
            result.YoshiKbn2 = result.YoshiKbn
        End If

        '課税区分
        result.KazeiKbn = zaiBasicInfoKomonsakiInfoRow(0).KazeiKbn

        '合計税率以外の集計結果をコピー
        Dim SmShInfoDs As New CZaiTotalShohizeiDenpyoKekkaInfoData
        ' Rows with ZeiritsuKbn "0" are left out of the working copy.
        ' GetSonotaKingakkuByKazeiKbn without a rate code sums every row of a KazeiKbn, so any
        ' "0" rows left in would be added on top of the per-rate rows.
        For i As Integer = 0 To totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Count - 1
            ' ZeiritsuKbn is compared as a string, so only the exact text "0" is dropped; every
            ' other code, including codes not in the rate table, is copied.
            If Not totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo(i).ZeiritsuKbn.Equals("0") Then
                Dim totalShohizeiDenpyoKekkaInfoRow As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow = SmShInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewC_ZaiTotalShohizeiDenpyoKekkaInfoRow
                ' ItemArray copies the column values in order. This works because the source and
                ' the target tables come from the same typed dataset class and so share one column
                ' layout.
                totalShohizeiDenpyoKekkaInfoRow.ItemArray = totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo(i).ItemArray
                ' The rows go into a fresh dataset, and the caller's
                ' totalShohizeiDenpyoKekkaInfoDs is only read. The per-rate and per-KazeiKbn sums
                ' in MekeShohizeigaku1 all read this copy.
                SmShInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.AddC_ZaiTotalShohizeiDenpyoKekkaInfoRow(totalShohizeiDenpyoKekkaInfoRow)
            End If
        Next

        '消費税額等の内訳（一般用）
        result.ShZeigakuOutput1Ds = MekeShohizeigaku1(fromTsukisuJpnEraFr, _
                                                    toTsukisuJpnEraFr, _
                                                    SmShInfoDs, _
                                                    shShohizeiCalcInfoDs, _
                                                    tokiShohizeigakuRow, _
                                                    zenkiShohizeigakuRow, _
                                                    zenzenkiShohizeigakuRow, _
                                                    zaiBasicInfoRow, _
                                                    zaiBasicInfoKomonsakiInfoRow, _
                                                    tsukisuFrom, _
                                                    tsukisuTo, _
                                                    komonsakiShohizeiTodokeInfoRow, _
                                                    zeiritsuKbnRows, _
                                                    result.YoshiKbn)

        '消費税額等の内訳（一般用）(第2表)
        result.ShZeigakuOutput2Ds = MekeShohizeigaku2(fromTsukisuJpnEraFr, _
                                                    toTsukisuJpnEraFr, _
                                                    zaiBasicInfoKomonsakiInfoRow, _
                                                    jigyoBunruiCalcKekkaInfo2Ds, _
                                                    zaiBasicInfoKomonsakiInfo _
                                                    )

        ' MekeShohizeigaku1 always adds its single row, so on this path the flag is always
        ' True.
        If 0 < result.ShZeigakuOutput1Ds.Tables(0).Rows.Count Then
            ' The flag tells the caller that the first table has a row to print. The early-return
            ' paths set it False through MakeErrorResultData instead.
            result.OutputDataFlg = True
        Else
            result.OutputDataFlg = False
        End If

        Return result

    End Function
#End Region

#Region " プロダクトメソッド"

    ''' <summary>
    ''' 消費税額等の内訳（一般用）を作成し、データセットを返します
    ''' </summary>
    ''' <param name="tokiShohizeigakuRow">当期の消費税額等</param>
    ''' <param name="zenkiShohizeigakuRow">前期の消費税額等</param>
    ''' <param name="zenzenkiShohizeigakuRow">前々期の消費税額等</param>
    ''' <returns></returns>
    Private Function MekeShohizeigaku1(ByVal fromTsukisuJpnEraFr As JapaneseEra, _
                                       ByVal toTsukisuJpnEraFr As JapaneseEra, _
                                       ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                                       ByVal shShohizeiCalcInfoDs As ZaiShShohizeiCalcInfoData, _
                                       ByVal tokiShohizeigakuRow() As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow, _
                                       ByVal zenkiShohizeigakuRow() As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow, _
                                       ByVal zenzenkiShohizeigakuRow() As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow, _
                                       ByVal basicInfoRow() As ZaiBasicInfoData.M_ZaiBasicInfoRow, _
                                       ByVal komonsakiInfoRow() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
                                       ByVal tsukisuFrom As Integer, _
                                       ByVal tsukisuTo As Integer, _
                                       ByVal komonsakiShohizeiTodokeInfoRow() As CmmKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow, _
                                       ByVal ZeiritsuKbnData() As ZaiZeiritsuData.M_ZaiZeiritsuRow, _
                                       ByVal yoshiKbn As String _
                                          ) As CZaiShZeigakuOutput1Data

        ' Builds the single output row of the general breakdown. The return tables chosen
        ' depend on KazeiKbn and yoshiKbn, and the prior-period columns are filled only when
        ' their rows exist.
        Dim ShznghyoTableFhyo1 As DataTable = Nothing
        Dim ShznghyoTableV272Fhyo1KaniKani As DataTable = Nothing
        Dim ShznghyoTableFhyo22_2 As DataSet = Nothing
        Dim ShznghyoTableV272Fhyo22_2 As DataSet = Nothing
        Dim ShznghyoTableFhyo4 As DataTable = Nothing
        Dim ShznghyoTableFhyo1IppanKani As DataTable = Nothing
        Dim TableV272Fhyo1IppanKani As DataTable = Nothing
        Dim ShznghyoTableFhyo2_2_2IppanKani As DataTable = Nothing
        Dim ShznghyoTableV272Fhyo2_2_2IppanKani As DataTable = Nothing
        ' The flag and table variables work in pairs, and a table variable stays Nothing
        ' unless its flag is True, so every read must test its own flag first. The names do
        ' not line up: flgFhyo1KaniKani guards ShznghyoTableFhyo2_2_2IppanKani
        ' (Shz8perShinkokushoKanniDs), flgV272Fhyo2_2_2IppanKani guards
        ' ShznghyoTableV272Fhyo2_2_2IppanKani (Shz6ShuShinkokushoKanniDs), and
        ' flgV272Fhyo1KaniKani guards ShznghyoTableV272Fhyo1KaniKani (ShzV272Fhyo1Ds).
        Dim flgFhyo1 As Boolean '検索結果用
        Dim flgV272Fhyo1KaniKani As Boolean '検索結果用
        Dim flgFhyo22_2 As Boolean '検索結果用
        Dim flgV272Fhyo22_2 As Boolean '検索結果用
        Dim flgFhyo4 As Boolean '検索結果用
        Dim flgFhyo1IppanKani As Boolean '検索結果用
        Dim flgV272Fhyo1IppanKani As Boolean '検索結果用
        Dim flgFhyo1KaniKani As Boolean '検索結果用
        Dim flgV272Fhyo2_2_2IppanKani As Boolean '検索結果用
        ' wariaiBunbo is reused as the denominator of four taxable-sales ratios: this run's
        ' Jisseki21, then Yosoku21, ZenJisseki21 and ZenZenJisseki21. It is reassigned before each
        ' one.
        Dim wariaiBunbo As Decimal '割合計算の分母

        ' The row is created detached from its table and filled column by column. It is added to
        ' C_ZaiShZeigakuOutput1 only at the end, so the returned dataset holds exactly one row.
        Dim HonsokuJisseki As New CZaiShZeigakuOutput1Data
        Dim HonsokuJissekiRow As CZaiShZeigakuOutput1Data.C_ZaiShZeigakuOutput1Row = HonsokuJisseki.C_ZaiShZeigakuOutput1.NewC_ZaiShZeigakuOutput1Row

        '月数の補正
        If tsukisuFrom = 13 Then
            ' Month 13 is counted as month 12, so a range ending at 13 adds no extra month to
            ' the divisor tsukisuTo - tsukisuFrom + 1. If both are 13, the count is 1.
            tsukisuFrom = 12
        End If
        ' Example: tsukisuFrom 7 and tsukisuTo 13 become 7 and 12, so the annualising divisor is
        ' 12 - 7 + 1 = 6 and Yosoku14 becomes Jisseki14 * 12 / 6. The adjusted values are used
        ' only for the Yosoku14 and Yosoku15 divisors.
        If tsukisuTo = 13 Then
            tsukisuTo = 12
        End If

        '使用されている税率区分の取得
        Dim ictaxRate_1 As List(Of String) = New List(Of String)
        ' ToTable copies the filtered view into a new table. The two lists below are therefore
        ' plain copies of rate codes and do not change when the filter is reassigned.
        Dim taxView As DataView = totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.DefaultView
        ' This view collects the rate codes used outside the listed KazeiKbn values, skipping
        ' rows where all six amounts are zero. ToTable with distinct gives each ZeiritsuKbn
        ' once.
        taxView.RowFilter = "KazeiKbn not in (0,30,31,32,33,34,35,36,72,80,81,82) and not (ZeikomiKingaku=0 and ZeinukiKingaku=0 and ZeigakuKingaku=0 and FurikaegozeinukiKingaku=0 and FurikaeshohizeiKingaku=0 and SonotaKingakku=0)"
        ' ToTable with the distinct flag and the single ZeiritsuKbn column gives each rate code
        ' once. The lists are only ever asked whether they contain "1" or "2".
        For Each drow As DataRow In taxView.ToTable("ZeiritsuKbn", True, "ZeiritsuKbn").Rows
            ictaxRate_1.Add(NStr(drow.Item("ZeiritsuKbn")))
        Next

        Dim ictaxRate_2 As List(Of String) = New List(Of String)
        ' This view collects the rate codes used by the listed KazeiKbn values, with the same
        ' all-zero exclusion. The result drives the Jisseki15 and Yosoku15 branches.
        taxView.RowFilter = "KazeiKbn in(10,11,12,13,14,15,16,20,21,22,23,24,25,26,37,70) and not (ZeikomiKingaku=0 and ZeinukiKingaku=0 and ZeigakuKingaku=0 and FurikaegozeinukiKingaku=0 and FurikaeshohizeiKingaku=0 and SonotaKingakku=0)"
        ' When neither "1" nor "2" appears in this list, Jisseki15 is derived from Jisseki13 and
        ' Yosoku15 is annualised from Jisseki15. Otherwise both are read from a return table or
        ' from the stored current-term row.
        For Each drow As DataRow In taxView.ToTable("ZeiritsuKbn", True, "ZeiritsuKbn").Rows
            ictaxRate_2.Add(NStr(drow.Item("ZeiritsuKbn")))
        Next
        ' Later lookups use DataTable.Select, which ignores this view's RowFilter.
        taxView.Dispose()

        '消費税計算結果の取得
        flgFhyo1IppanKani = HasRecordCheck(shShohizeiCalcInfoDs.Shz8perShinkokushoIppanDs)
        If flgFhyo1IppanKani Then
            ' Only Tables(0) is kept, and each later read goes through Rows(0), so only the first
            ' row of each source table affects the output.
            ShznghyoTableFhyo1IppanKani = shShohizeiCalcInfoDs.Shz8perShinkokushoIppanDs.Tables(0)
        End If

        flgV272Fhyo1IppanKani = HasRecordCheck(shShohizeiCalcInfoDs.ShzV272ShinkokushoIppanDs)
        If flgV272Fhyo1IppanKani Then
            TableV272Fhyo1IppanKani = shShohizeiCalcInfoDs.ShzV272ShinkokushoIppanDs.Tables(0)
        End If

        flgFhyo1KaniKani = HasRecordCheck(shShohizeiCalcInfoDs.Shz8perShinkokushoKanniDs)
        If flgFhyo1KaniKani Then
            ShznghyoTableFhyo2_2_2IppanKani = shShohizeiCalcInfoDs.Shz8perShinkokushoKanniDs.Tables(0)
        End If

        flgV272Fhyo2_2_2IppanKani = HasRecordCheck(shShohizeiCalcInfoDs.Shz6ShuShinkokushoKanniDs)
        If flgV272Fhyo2_2_2IppanKani Then
            ShznghyoTableV272Fhyo2_2_2IppanKani = shShohizeiCalcInfoDs.Shz6ShuShinkokushoKanniDs.Tables(0)
        End If

        flgFhyo1 = HasRecordCheck(shShohizeiCalcInfoDs.Shz8perFhyo1Ds)
        If flgFhyo1 Then
            ShznghyoTableFhyo1 = shShohizeiCalcInfoDs.Shz8perFhyo1Ds.Tables(0)
        End If

        flgV272Fhyo1KaniKani = HasRecordCheck(shShohizeiCalcInfoDs.ShzV272Fhyo1Ds)
        If flgV272Fhyo1KaniKani Then
            ShznghyoTableV272Fhyo1KaniKani = shShohizeiCalcInfoDs.ShzV272Fhyo1Ds.Tables(0)
        End If

        flgFhyo4 = HasRecordCheck(shShohizeiCalcInfoDs.Shz8perFhyo4Ds)
        If flgFhyo4 Then
            ShznghyoTableFhyo4 = shShohizeiCalcInfoDs.Shz8perFhyo4Ds.Tables(0)
        End If

        ' For the Fhyo22 pair the whole DataSet is kept rather than its first table. The later
        ' reads for Jisseki18, flgWariai and sanshutsu7 go through Tables(0).Rows(0).
        flgFhyo22_2 = HasRecordCheck(shShohizeiCalcInfoDs.Shz8perFhyo22Ds)
        If flgFhyo22_2 Then
            ShznghyoTableFhyo22_2 = shShohizeiCalcInfoDs.Shz8perFhyo22Ds
        End If

        flgV272Fhyo22_2 = HasRecordCheck(shShohizeiCalcInfoDs.ShzV272Fhyo22Ds)
        If flgV272Fhyo22_2 Then
            ShznghyoTableV272Fhyo22_2 = shShohizeiCalcInfoDs.ShzV272Fhyo22Ds
        End If

        '申告が「一般用」か「簡易課税用」か区分
        HonsokuJissekiRow.KazeiKbn = NInt(komonsakiInfoRow(0).KazeiKbn)
        ' Only 1 is treated as simplified; any other value takes the general branches
        ' throughout this method.
        If HonsokuJissekiRow.KazeiKbn = 1 Then
            HonsokuJissekiRow.KazeiKbnName = "【簡易課税用】"
        Else
            HonsokuJissekiRow.KazeiKbnName = "【一　般　用】"
        End If

        '課税期間
        HonsokuJissekiRow.FromKazeiKikanEra = fromTsukisuJpnEraFr.Era
        ' The period header is stored as eight separate parts, taken unchanged from the two eras
        ' CreateReportData built from the start and end month rows.
        HonsokuJissekiRow.FromKazeiKikanYY = fromTsukisuJpnEraFr.Year
        HonsokuJissekiRow.FromKazeiKikanMM = fromTsukisuJpnEraFr.Month
        HonsokuJissekiRow.FromKazeiKikanDD = fromTsukisuJpnEraFr.Day
        HonsokuJissekiRow.ToKazeiKikanEra = toTsukisuJpnEraFr.Era
        HonsokuJissekiRow.ToKazeiKikanYY = toTsukisuJpnEraFr.Year
        HonsokuJissekiRow.ToKazeiKikanMM = toTsukisuJpnEraFr.Month
        HonsokuJissekiRow.ToKazeiKikanDD = toTsukisuJpnEraFr.Day

        '課税標準額
        If HonsokuJissekiRow.KazeiKbn = 1 Then
            ' yoshiKbn is compared as a string, which orders "0" < "1" < "2" correctly for
            ' single digits. The simplified method uses the 8per tables only for "0", while
            ' the general method uses them for "0" and "1".
            If yoshiKbn = "0" Then
                If flgFhyo1KaniKani Then
                    ' For simplified taxation with yoshiKbn "0", KaniKingaku1 of the 8per
                    ' simplified return supplies the taxable base. Any other yoshiKbn reads the
                    ' same column name from the Shz6Shu table.
                    HonsokuJissekiRow.Jisseki1 = NDec(ShznghyoTableFhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku1"))
                Else
                    HonsokuJissekiRow.SetJisseki1Null()
                End If
            Else
                If flgV272Fhyo2_2_2IppanKani Then
                    HonsokuJissekiRow.Jisseki1 = NDec(ShznghyoTableV272Fhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku1"))
                Else
                    HonsokuJissekiRow.SetJisseki1Null()
                End If
            End If
        Else
            ' For the general method, "0" and "1" both read the 8per general return and only "2"
            ' reads V272. In the simplified branch above, "1" already moves to the newer table.
            If yoshiKbn < "2" Then
                If flgFhyo1IppanKani Then
                    HonsokuJissekiRow.Jisseki1 = NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku1"))
                Else
                    HonsokuJissekiRow.SetJisseki1Null()
                End If
            Else
                If flgV272Fhyo1IppanKani Then
                    HonsokuJissekiRow.Jisseki1 = NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku1"))
                Else
                    HonsokuJissekiRow.SetJisseki1Null()
                End If
            End If
        End If

        '課税標準額に対する消費税額
        If HonsokuJissekiRow.KazeiKbn = 1 Then
            If yoshiKbn = "0" Then
                If flgFhyo1KaniKani Then
                    HonsokuJissekiRow.Jisseki2 = NDec(ShznghyoTableFhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku2"))
                Else
                    HonsokuJissekiRow.SetJisseki2Null()
                End If
            Else
                If flgV272Fhyo2_2_2IppanKani Then
                    HonsokuJissekiRow.Jisseki2 = NDec(ShznghyoTableV272Fhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku2"))
                Else
                    HonsokuJissekiRow.SetJisseki2Null()
                End If
            End If
        Else
            If yoshiKbn < "2" Then
                If flgFhyo1IppanKani Then
                    HonsokuJissekiRow.Jisseki2 = NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku2"))
                Else
                    HonsokuJissekiRow.SetJisseki2Null()
                End If
            Else
                If flgV272Fhyo1IppanKani Then
                    HonsokuJissekiRow.Jisseki2 = NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku2"))
                Else
                    HonsokuJissekiRow.SetJisseki2Null()
                End If
            End If
        End If

        '課税売上高
        If yoshiKbn < "2" Then
            ' Jisseki18 does not depend on KazeiKbn. It comes from the Fhyo22 attachment for both
            ' methods and is the first term of the taxable-sales ratio below.
            If flgFhyo22_2 Then
                HonsokuJissekiRow.Jisseki18 = NDec(ShznghyoTableFhyo22_2.Tables(0).Rows(0).Item("Fhyo2_2Kingaku1D"))
            Else
                HonsokuJissekiRow.SetJisseki18Null()
            End If
        Else
            If flgV272Fhyo22_2 Then
                HonsokuJissekiRow.Jisseki18 = NDec(ShznghyoTableV272Fhyo22_2.Tables(0).Rows(0).Item("Fhyo2_2Kingaku1D"))
            Else
                HonsokuJissekiRow.SetJisseki18Null()
            End If
        End If

        ' These amounts have no rate filter, so they are summed over every rate code.
        HonsokuJissekiRow.Jisseki19 = GetSonotaKingakkuByKazeiKbn(30, totalShohizeiDenpyoKekkaInfoDs) _
                                    - GetSonotaKingakkuByKazeiKbn(31, totalShohizeiDenpyoKekkaInfoDs) _
                                    + GetSonotaKingakkuByKazeiKbn(32, totalShohizeiDenpyoKekkaInfoDs) _
                                    - GetSonotaKingakkuByKazeiKbn(33, totalShohizeiDenpyoKekkaInfoDs)
        ' Example: SonotaKingakku 1,000,000 under KazeiKbn 36 adds 50,000.
        HonsokuJissekiRow.Jisseki20 = GetSonotaKingakkuByKazeiKbn(34, totalShohizeiDenpyoKekkaInfoDs) _
                                    - GetSonotaKingakkuByKazeiKbn(35, totalShohizeiDenpyoKekkaInfoDs) _
                                    + Math.RoundDown(GetSonotaKingakkuByKazeiKbn(36, totalShohizeiDenpyoKekkaInfoDs) * 0.05D, 0)

        '課税売上割合
        wariaiBunbo = HonsokuJissekiRow.Jisseki18 + HonsokuJissekiRow.Jisseki19 + HonsokuJissekiRow.Jisseki20
        ' There are three outcomes. A numerator of zero or less leaves the ratio null. A
        ' denominator of zero or less with a positive numerator gives 100. Otherwise the
        ' truncated ratio is used.
        If HonsokuJissekiRow.Jisseki18 + HonsokuJissekiRow.Jisseki19 <= 0 Then
            HonsokuJissekiRow.SetJisseki21Null()
        Else
            If wariaiBunbo <= 0 Then
                HonsokuJissekiRow.Jisseki21 = 100
            Else
                ' The ratio is truncated, not rounded, to two decimals. Example: Jisseki18
                ' 9,000,000, Jisseki19 500,000 and Jisseki20 500,000 give 9,500,000 /
                ' 10,000,000 * 100 = 95.00. A negative Jisseki20 can push the result past 100,
                ' so it is capped.
                HonsokuJissekiRow.Jisseki21 = Math.RoundDown(((HonsokuJissekiRow.Jisseki18 + HonsokuJissekiRow.Jisseki19) / wariaiBunbo) * 100, 2)
                If HonsokuJissekiRow.Jisseki21 > 100 Then
                    HonsokuJissekiRow.Jisseki21 = 100
                End If
            End If
        End If

        ' These start at 0 because the rate loop only adds to them.
        HonsokuJissekiRow.Jisseki3 = 0D
        HonsokuJissekiRow.Jisseki4 = 0D
        HonsokuJissekiRow.Jisseki5 = 0D
        HonsokuJissekiRow.Jisseki7 = 0D
        HonsokuJissekiRow.Jisseki8 = 0D
        HonsokuJissekiRow.Jisseki10 = 0D
        HonsokuJissekiRow.Jisseki11 = 0D

        '税率ごとに集計
        For Each Row As ZaiZeiritsuData.M_ZaiZeiritsuRow In ZeiritsuKbnData

            ' For each rate in effect, the full sums of KazeiKbn 40, 44 and 74 are added and the
            ' sum of 41 is subtracted. For 45, the tax-inclusive part is converted to
            ' tax-exclusive before its tax-exclusive part is added. Jisseki4 and Jisseki5 repeat
            ' this pattern with codes 50 to 55 and 75, and with codes 60 to 65 and 76.
            HonsokuJissekiRow.Jisseki3 = HonsokuJissekiRow.Jisseki3 _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 40, totalShohizeiDenpyoKekkaInfoDs) _
                        - GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 41, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 44, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetShohizeiByKazeiKbn(Row.ZeiritsuKbn, Row.Zeiritsu, 45, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 74, totalShohizeiDenpyoKekkaInfoDs)

            HonsokuJissekiRow.Jisseki4 = HonsokuJissekiRow.Jisseki4 _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 50, totalShohizeiDenpyoKekkaInfoDs) _
                        - GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 51, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 54, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetShohizeiByKazeiKbn(Row.ZeiritsuKbn, Row.Zeiritsu, 55, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 75, totalShohizeiDenpyoKekkaInfoDs)

            HonsokuJissekiRow.Jisseki5 = HonsokuJissekiRow.Jisseki5 _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 60, totalShohizeiDenpyoKekkaInfoDs) _
                        - GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 61, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 64, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetShohizeiByKazeiKbn(Row.ZeiritsuKbn, Row.Zeiritsu, 65, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 76, totalShohizeiDenpyoKekkaInfoDs)

            ' total_7 gathers KazeiKbn 20 to 26 for the current rate code. It is added to Jisseki7
            ' unchanged and also drives the per-rate national tax added to Jisseki10 below.
            Dim total_7 As Decimal = GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 20, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 21, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 22, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 23, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 24, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 25, totalShohizeiDenpyoKekkaInfoDs) _
                        + GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 26, totalShohizeiDenpyoKekkaInfoDs)
            HonsokuJissekiRow.Jisseki7 += total_7

            ' total_8 holds KazeiKbn 70 only. It feeds Jisseki8 and Jisseki11 in the same way that
            ' total_7 feeds Jisseki7 and Jisseki10.
            Dim total_8 As Decimal = GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 70, totalShohizeiDenpyoKekkaInfoDs)
            HonsokuJissekiRow.Jisseki8 += total_8

            ' Truncation happens once per rate, before summing, so the total can differ by a
            ' yen or more from truncating the grand total. Example: total_7 108,000 at rate 8
            ' gives 108,000 * 6.3 / 108 = 6,300.
            HonsokuJissekiRow.Jisseki10 += Math.RoundDown((total_7 * GetKokuzei(Row.Zeiritsu)) / (100 + Row.Zeiritsu), 0)
            ' Example: total_8 of 110,000 at rate 10 gives 110,000 * 7.8 / 110 = 7,800. A rate
            ' that GetKokuzei does not list multiplies by 0 and adds nothing to Jisseki10 or
            ' Jisseki11.
            HonsokuJissekiRow.Jisseki11 += Math.RoundDown((total_8 * GetKokuzei(Row.Zeiritsu)) / (100 + Row.Zeiritsu), 0)

            '課税売上割合が95%未満の場合
            If HonsokuJissekiRow.Jisseki21 < 95 Then
                ' When the ratio is under 95, each rate also adds SonotaKingakku of KazeiKbn 42
                ' minus 43 to Jisseki3, 52 minus 53 to Jisseki4, and 62 minus 63 to Jisseki5, each
                ' filtered by the current rate code.
                HonsokuJissekiRow.Jisseki3 = HonsokuJissekiRow.Jisseki3 + GetSonotaKingakkuByKazeiKbn(42, totalShohizeiDenpyoKekkaInfoDs, Row.ZeiritsuKbn) _
                    - GetSonotaKingakkuByKazeiKbn(43, totalShohizeiDenpyoKekkaInfoDs, Row.ZeiritsuKbn)
                HonsokuJissekiRow.Jisseki4 = HonsokuJissekiRow.Jisseki4 + GetSonotaKingakkuByKazeiKbn(52, totalShohizeiDenpyoKekkaInfoDs, Row.ZeiritsuKbn) _
                    - GetSonotaKingakkuByKazeiKbn(53, totalShohizeiDenpyoKekkaInfoDs, Row.ZeiritsuKbn)
                HonsokuJissekiRow.Jisseki5 = HonsokuJissekiRow.Jisseki5 + GetSonotaKingakkuByKazeiKbn(62, totalShohizeiDenpyoKekkaInfoDs, Row.ZeiritsuKbn) _
                    - GetSonotaKingakkuByKazeiKbn(63, totalShohizeiDenpyoKekkaInfoDs, Row.ZeiritsuKbn)

                ' Only the general method carries the subtracted amounts over. The sums for
                ' KazeiKbn 43, 53 and 63 that were taken off Jisseki3 to Jisseki5 are added to
                ' Jisseki7 and converted into Jisseki10.
                If HonsokuJissekiRow.KazeiKbn <> 1 Then
                    Dim total_7_chosei As Decimal = GetSonotaKingakkuByKazeiKbn(43, _
                                                        totalShohizeiDenpyoKekkaInfoDs, _
                                                        Row.ZeiritsuKbn) _
                                                    + GetSonotaKingakkuByKazeiKbn(53, _
                                                        totalShohizeiDenpyoKekkaInfoDs, _
                                                        Row.ZeiritsuKbn) _
                                                    + GetSonotaKingakkuByKazeiKbn(63, _
                                                        totalShohizeiDenpyoKekkaInfoDs, _
                                                        Row.ZeiritsuKbn)

                    HonsokuJissekiRow.Jisseki7 += total_7_chosei
                    ' This divides by 100, not by 100 + rate as on the line above. The
                    ' adjustment amounts therefore enter as tax-exclusive bases. Example:
                    ' 100,000 at rate 10 adds 100,000 * 7.8 / 100 = 7,800.
                    HonsokuJissekiRow.Jisseki10 += Math.RoundDown((total_7_chosei * GetKokuzei(Row.Zeiritsu)) / 100, 0)
                End If
            End If

        Next
        '合計
        HonsokuJissekiRow.Jisseki6 = HonsokuJissekiRow.Jisseki3 + HonsokuJissekiRow.Jisseki4 + HonsokuJissekiRow.Jisseki5

        '控除対象仕入税額
        If HonsokuJissekiRow.KazeiKbn = 1 Then
            If yoshiKbn = "0" Then
                If flgFhyo1KaniKani Then
                    HonsokuJissekiRow.Jisseki9 = NDec(ShznghyoTableFhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku4"))
                Else
                    HonsokuJissekiRow.SetJisseki9Null()
                End If
            Else
                If flgV272Fhyo2_2_2IppanKani Then
                    HonsokuJissekiRow.Jisseki9 = NDec(ShznghyoTableV272Fhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku4"))
                Else
                    HonsokuJissekiRow.SetJisseki9Null()
                End If
            End If
        Else
            ' Not (yoshiKbn >= "2") is the same test as the yoshiKbn < "2" used elsewhere; both
            ' send "0" and "1" to the 8per general return.
            If Not (yoshiKbn >= "2") Then
                If flgFhyo1IppanKani Then
                    HonsokuJissekiRow.Jisseki9 = NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku4"))
                Else
                    HonsokuJissekiRow.SetJisseki9Null()
                End If
            Else
                If flgV272Fhyo1IppanKani Then
                    HonsokuJissekiRow.Jisseki9 = NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku4"))
                Else
                    HonsokuJissekiRow.SetJisseki9Null()
                End If
            End If

        End If

        '消費税額（一般）
        If Not (yoshiKbn >= "2") Then
            ' Jisseki12 is filled from the general return whatever KazeiKbn is, as IppanKingaku9
            ' minus IppanKingaku8. Jisseki13 below is filled from the simplified return in the
            ' same way, so the report carries both methods' national tax side by side.
            If flgFhyo1IppanKani Then
                HonsokuJissekiRow.Jisseki12 = NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku9")) - NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku8"))
            Else
                HonsokuJissekiRow.SetJisseki12Null()
            End If
        Else
            If flgV272Fhyo1IppanKani Then
                HonsokuJissekiRow.Jisseki12 = NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku9")) - NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku8"))
            Else
                HonsokuJissekiRow.SetJisseki12Null()
            End If
        End If

        '消費税額（簡易）
        If yoshiKbn = "0" Then
            If flgFhyo1KaniKani Then
                HonsokuJissekiRow.Jisseki13 = NDec(ShznghyoTableFhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku9")) - NDec(ShznghyoTableFhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku8"))
            Else
                HonsokuJissekiRow.SetJisseki13Null()
            End If
        Else
            If flgV272Fhyo2_2_2IppanKani Then
                HonsokuJissekiRow.Jisseki13 = NDec(ShznghyoTableV272Fhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku9")) - NDec(ShznghyoTableV272Fhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku8"))
            Else
                HonsokuJissekiRow.SetJisseki13Null()
            End If
        End If

        '地方消費税額（一般）
        If (yoshiKbn = "0" OrElse yoshiKbn = "1" OrElse yoshiKbn = "2") AndAlso _
            Not ictaxRate_1.Contains("1") AndAlso Not ictaxRate_1.Contains("2") Then
            ' The length test only guards index 3. If it failed, Jisseki14 would be left as it
            ' was.
            If 3 < chihoShohizeiReCalc1.Length Then
                ' Only index 3 of the two arrays is read. Example: Jisseki12 1,000,000 gives
                ' 1,000,000 * 17 / 63 = 269,841.26…, cut to 269,800.
                HonsokuJissekiRow.Jisseki14 = CutOffUnder100Yen(HonsokuJissekiRow.Jisseki12 * chihoShohizeiReCalc1(3) / chihoShohizeiReCalc2(3))
            End If
        Else
            ' This branch is reached when rate code "1" or "2" appears in the first list; the
            ' yoshiKbn part of the test above never fails, since CreateReportData only passes "0",
            ' "1" or "2". The local tax is then read from the return table as IppanKingaku20 minus
            ' IppanKingaku19, instead of being derived from Jisseki12.
            If Not (yoshiKbn >= "2") Then
                If flgFhyo1IppanKani Then
                    HonsokuJissekiRow.Jisseki14 = NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku20")) - NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku19"))
                Else
                    HonsokuJissekiRow.SetJisseki14Null()
                End If
            Else
                If flgV272Fhyo1IppanKani Then
                    HonsokuJissekiRow.Jisseki14 = NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku20")) - NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku19"))
                Else
                    HonsokuJissekiRow.SetJisseki14Null()
                End If
            End If

        End If

        '地方消費税額（簡易）
        If (yoshiKbn = "0" OrElse yoshiKbn = "1" OrElse yoshiKbn = "2") AndAlso _
            Not ictaxRate_2.Contains("1") AndAlso Not ictaxRate_2.Contains("2") Then
            ' The derived figure is used only if one of the two simplified return tables has
            ' rows. Otherwise Jisseki15 is null even when the rate condition holds.
            If flgFhyo1KaniKani OrElse flgV272Fhyo2_2_2IppanKani Then
                If 3 < chihoShohizeiReCalc1.Length Then
                    ' Example: Jisseki13 of 630,000 gives 630,000 * 17 / 63 = 170,000, which
                    ' CutOffUnder100Yen leaves at 170,000.
                    HonsokuJissekiRow.Jisseki15 = CutOffUnder100Yen(HonsokuJissekiRow.Jisseki13 * chihoShohizeiReCalc1(3) / chihoShohizeiReCalc2(3))
                End If
            Else
                HonsokuJissekiRow.SetJisseki15Null()
            End If
        Else
            ' As for Jisseki14, this branch turns on the rate codes alone. Here it is the second
            ' list, built from the KazeiKbn values named in its filter, that must contain "1" or
            ' "2". The simplified local tax is then KaniKingaku20 minus KaniKingaku19 of the table
            ' chosen by yoshiKbn.
            If yoshiKbn = "0" Then
                If flgFhyo1KaniKani Then
                    HonsokuJissekiRow.Jisseki15 = NDec(ShznghyoTableFhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku20")) - NDec(ShznghyoTableFhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku19"))
                Else
                    HonsokuJissekiRow.SetJisseki15Null()
                End If
            Else
                If flgV272Fhyo2_2_2IppanKani Then
                    HonsokuJissekiRow.Jisseki15 = NDec(ShznghyoTableV272Fhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku20")) - NDec(ShznghyoTableV272Fhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku19"))
                Else
                    HonsokuJissekiRow.SetJisseki15Null()
                End If
            End If
        End If

        '消費税額計
        HonsokuJissekiRow.Jisseki16 = HonsokuJissekiRow.Jisseki12 + HonsokuJissekiRow.Jisseki14
        ' Jisseki16 pairs the general national and local tax, and Jisseki17 pairs the simplified
        ' ones.
        HonsokuJissekiRow.Jisseki17 = HonsokuJissekiRow.Jisseki13 + HonsokuJissekiRow.Jisseki15

        '当期
        If tokiShohizeigakuRow.Length > 0 Then
            ' The Yosoku columns copy the stored current-term totals, with three exceptions.
            ' Yosoku6, Yosoku16, Yosoku17 and Yosoku21 are recomputed here. Yosoku14 and Yosoku15
            ' may instead be annualised from this run's local-tax figures.
            HonsokuJissekiRow.Yosoku1 = tokiShohizeigakuRow(0).KazeiHyojungaku
            HonsokuJissekiRow.Yosoku2 = tokiShohizeigakuRow(0).KazeiHyojungakuShohizei
            HonsokuJissekiRow.Yosoku3 = tokiShohizeigakuRow(0).KazeiUriageKazeiShiire
            HonsokuJissekiRow.Yosoku4 = tokiShohizeigakuRow(0).HikazeiUriageKazeiShiire
            HonsokuJissekiRow.Yosoku5 = tokiShohizeigakuRow(0).KazeiHikazeiUriageKazeiShiire
            ' Yosoku6 is the sum of the three stored purchase amounts, in the same way that
            ' Jisseki6 sums Jisseki3 to Jisseki5.
            HonsokuJissekiRow.Yosoku6 = HonsokuJissekiRow.Yosoku3 + HonsokuJissekiRow.Yosoku4 + HonsokuJissekiRow.Yosoku5
            HonsokuJissekiRow.Yosoku7 = tokiShohizeigakuRow(0).HenkantoTaika
            HonsokuJissekiRow.Yosoku8 = tokiShohizeigakuRow(0).KashidaoreSonshitsu
            HonsokuJissekiRow.Yosoku9 = tokiShohizeigakuRow(0).KojoTaishoShiireZeigaku
            HonsokuJissekiRow.Yosoku10 = tokiShohizeigakuRow(0).HenkantoTaikaZeigaku
            HonsokuJissekiRow.Yosoku11 = tokiShohizeigakuRow(0).KashidaoreZeigaku
            HonsokuJissekiRow.Yosoku12 = tokiShohizeigakuRow(0).ShohizeiHonsoku
            HonsokuJissekiRow.Yosoku13 = tokiShohizeigakuRow(0).ShohizeiKanni

            ' This uses the same rate test as Jisseki14. Example: Jisseki14 of 300,000 over a
            ' six-month range gives 300,000 * 12 / 6 = 600,000. Over a full twelve months the
            ' value is unchanged.
            If (yoshiKbn = "0" OrElse yoshiKbn = "1" OrElse yoshiKbn = "2") AndAlso _
                Not ictaxRate_1.Contains("1") AndAlso Not ictaxRate_1.Contains("2") Then
                '１２÷課税期間の月数で換算
                HonsokuJissekiRow.Yosoku14 = Math.RoundDown((HonsokuJissekiRow.Jisseki14 * 12) / (tsukisuTo - tsukisuFrom + 1) _
                                                    , 0)
            Else
                HonsokuJissekiRow.Yosoku14 = tokiShohizeigakuRow(0).ChihoShohizeiHonsoku
            End If

            ' This repeats the test above for the simplified local tax, using the second rate list
            ' and Jisseki15.
            If (yoshiKbn = "0" OrElse yoshiKbn = "1" OrElse yoshiKbn = "2") AndAlso _
                Not ictaxRate_2.Contains("1") AndAlso Not ictaxRate_2.Contains("2") Then
                '１２÷課税期間の月数で換算
                HonsokuJissekiRow.Yosoku15 = Math.RoundDown((HonsokuJissekiRow.Jisseki15 * 12) / (tsukisuTo - tsukisuFrom + 1) _
                                                    , 0)
            Else
                HonsokuJissekiRow.Yosoku15 = tokiShohizeigakuRow(0).ChihoShohizeiKanni
            End If

            ' Yosoku16 and Yosoku17 are computed after Yosoku14 and Yosoku15, so they include any
            ' annualisation done above.
            HonsokuJissekiRow.Yosoku16 = HonsokuJissekiRow.Yosoku12 + HonsokuJissekiRow.Yosoku14
            HonsokuJissekiRow.Yosoku17 = HonsokuJissekiRow.Yosoku13 + HonsokuJissekiRow.Yosoku15

            ' Yosoku19 adds YushutuUriagedaka and HiKazeiYushutuUriagedaka together. The ratio
            ' below follows the same null, 100 and truncation rules as Jisseki21.
            HonsokuJissekiRow.Yosoku18 = tokiShohizeigakuRow(0).KazeiUriagedaka
            HonsokuJissekiRow.Yosoku19 = tokiShohizeigakuRow(0).YushutuUriagedaka + tokiShohizeigakuRow(0).HiKazeiYushutuUriagedaka
            HonsokuJissekiRow.Yosoku20 = tokiShohizeigakuRow(0).HiKazeiUriagedaka

            wariaiBunbo = HonsokuJissekiRow.Yosoku18 + HonsokuJissekiRow.Yosoku19 + HonsokuJissekiRow.Yosoku20
            If HonsokuJissekiRow.Yosoku18 + HonsokuJissekiRow.Yosoku19 <= 0 Then
                HonsokuJissekiRow.SetYosoku21Null()
            Else
                If wariaiBunbo <= 0 Then
                    HonsokuJissekiRow.Yosoku21 = 100
                Else
                    HonsokuJissekiRow.Yosoku21 = Math.RoundDown(((HonsokuJissekiRow.Yosoku18 + HonsokuJissekiRow.Yosoku19) / wariaiBunbo) * 100, 2)
                    If HonsokuJissekiRow.Yosoku21 > 100 Then
                        HonsokuJissekiRow.Yosoku21 = 100
                    End If
                End If
            End If

        End If

        '前期
        If zenkiShohizeigakuRow.Length <> 0 Then
            ' The prior-term block copies the stored figures directly, including both local tax
            ' amounts. Unlike the current term, nothing here is annualised or depends on this
            ' run's rate lists; only the sums and the ratio are recomputed.
            HonsokuJissekiRow.ZenJisseki1 = zenkiShohizeigakuRow(0).KazeiHyojungaku
            HonsokuJissekiRow.ZenJisseki2 = zenkiShohizeigakuRow(0).KazeiHyojungakuShohizei
            HonsokuJissekiRow.ZenJisseki3 = zenkiShohizeigakuRow(0).KazeiUriageKazeiShiire
            HonsokuJissekiRow.ZenJisseki4 = zenkiShohizeigakuRow(0).HikazeiUriageKazeiShiire
            HonsokuJissekiRow.ZenJisseki5 = zenkiShohizeigakuRow(0).KazeiHikazeiUriageKazeiShiire
            HonsokuJissekiRow.ZenJisseki6 = HonsokuJissekiRow.ZenJisseki3 + HonsokuJissekiRow.ZenJisseki4 + HonsokuJissekiRow.ZenJisseki5
            HonsokuJissekiRow.ZenJisseki7 = zenkiShohizeigakuRow(0).HenkantoTaika
            HonsokuJissekiRow.ZenJisseki8 = zenkiShohizeigakuRow(0).KashidaoreSonshitsu
            HonsokuJissekiRow.ZenJisseki9 = zenkiShohizeigakuRow(0).KojoTaishoShiireZeigaku
            HonsokuJissekiRow.ZenJisseki10 = zenkiShohizeigakuRow(0).HenkantoTaikaZeigaku
            HonsokuJissekiRow.ZenJisseki11 = zenkiShohizeigakuRow(0).KashidaoreZeigaku
            HonsokuJissekiRow.ZenJisseki12 = zenkiShohizeigakuRow(0).ShohizeiHonsoku
            HonsokuJissekiRow.ZenJisseki13 = zenkiShohizeigakuRow(0).ShohizeiKanni
            HonsokuJissekiRow.ZenJisseki14 = zenkiShohizeigakuRow(0).ChihoShohizeiHonsoku
            HonsokuJissekiRow.ZenJisseki15 = zenkiShohizeigakuRow(0).ChihoShohizeiKanni
            HonsokuJissekiRow.ZenJisseki16 = HonsokuJissekiRow.ZenJisseki12 + HonsokuJissekiRow.ZenJisseki14
            HonsokuJissekiRow.ZenJisseki17 = HonsokuJissekiRow.ZenJisseki13 + HonsokuJissekiRow.ZenJisseki15

            HonsokuJissekiRow.ZenJisseki18 = zenkiShohizeigakuRow(0).KazeiUriagedaka
            HonsokuJissekiRow.ZenJisseki19 = zenkiShohizeigakuRow(0).YushutuUriagedaka + zenkiShohizeigakuRow(0).HiKazeiYushutuUriagedaka
            HonsokuJissekiRow.ZenJisseki20 = zenkiShohizeigakuRow(0).HiKazeiUriagedaka

            wariaiBunbo = HonsokuJissekiRow.ZenJisseki18 + HonsokuJissekiRow.ZenJisseki19 + HonsokuJissekiRow.ZenJisseki20
            If HonsokuJissekiRow.ZenJisseki18 + HonsokuJissekiRow.ZenJisseki19 <= 0 Then
                HonsokuJissekiRow.SetZenJisseki21Null()
            Else
                If wariaiBunbo <= 0 Then
                    HonsokuJissekiRow.ZenJisseki21 = 100
                Else
                    HonsokuJissekiRow.ZenJisseki21 = Math.RoundDown(((HonsokuJissekiRow.ZenJisseki18 + HonsokuJissekiRow.ZenJisseki19) / wariaiBunbo) * 100, 2)
                    If HonsokuJissekiRow.ZenJisseki21 > 100 Then
                        HonsokuJissekiRow.ZenJisseki21 = 100
                    End If
                End If
            End If

        End If

        '前々期
        If zenzenkiShohizeigakuRow.Length <> 0 Then
            ' The second-prior term is handled exactly like the prior term, with the same null,
            ' 100 and truncation outcomes for ZenZenJisseki21.
            HonsokuJissekiRow.ZenZenJisseki1 = zenzenkiShohizeigakuRow(0).KazeiHyojungaku
            HonsokuJissekiRow.ZenZenJisseki2 = zenzenkiShohizeigakuRow(0).KazeiHyojungakuShohizei
            HonsokuJissekiRow.ZenZenJisseki3 = zenzenkiShohizeigakuRow(0).KazeiUriageKazeiShiire
            HonsokuJissekiRow.ZenZenJisseki4 = zenzenkiShohizeigakuRow(0).HikazeiUriageKazeiShiire
            HonsokuJissekiRow.ZenZenJisseki5 = zenzenkiShohizeigakuRow(0).KazeiHikazeiUriageKazeiShiire
            HonsokuJissekiRow.ZenZenJisseki6 = HonsokuJissekiRow.ZenZenJisseki3 + HonsokuJissekiRow.ZenZenJisseki4 + HonsokuJissekiRow.ZenZenJisseki5
            HonsokuJissekiRow.ZenZenJisseki7 = zenzenkiShohizeigakuRow(0).HenkantoTaika
            HonsokuJissekiRow.ZenZenJisseki8 = zenzenkiShohizeigakuRow(0).KashidaoreSonshitsu
            HonsokuJissekiRow.ZenZenJisseki9 = zenzenkiShohizeigakuRow(0).KojoTaishoShiireZeigaku
            HonsokuJissekiRow.ZenZenJisseki10 = zenzenkiShohizeigakuRow(0).HenkantoTaikaZeigaku
            HonsokuJissekiRow.ZenZenJisseki11 = zenzenkiShohizeigakuRow(0).KashidaoreZeigaku
            HonsokuJissekiRow.ZenZenJisseki12 = zenzenkiShohizeigakuRow(0).ShohizeiHonsoku
            HonsokuJissekiRow.ZenZenJisseki13 = zenzenkiShohizeigakuRow(0).ShohizeiKanni
            HonsokuJissekiRow.ZenZenJisseki14 = zenzenkiShohizeigakuRow(0).ChihoShohizeiHonsoku
            HonsokuJissekiRow.ZenZenJisseki15 = zenzenkiShohizeigakuRow(0).ChihoShohizeiKanni
            HonsokuJissekiRow.ZenZenJisseki16 = HonsokuJissekiRow.ZenZenJisseki12 + HonsokuJissekiRow.ZenZenJisseki14
            HonsokuJissekiRow.ZenZenJisseki17 = HonsokuJissekiRow.ZenZenJisseki13 + HonsokuJissekiRow.ZenZenJisseki15

            HonsokuJissekiRow.ZenZenJisseki18 = zenzenkiShohizeigakuRow(0).KazeiUriagedaka
            HonsokuJissekiRow.ZenZenJisseki19 = zenzenkiShohizeigakuRow(0).YushutuUriagedaka + zenzenkiShohizeigakuRow(0).HiKazeiYushutuUriagedaka
            HonsokuJissekiRow.ZenZenJisseki20 = zenzenkiShohizeigakuRow(0).HiKazeiUriagedaka

            wariaiBunbo = HonsokuJissekiRow.ZenZenJisseki18 + HonsokuJissekiRow.ZenZenJisseki19 + HonsokuJissekiRow.ZenZenJisseki20
            If HonsokuJissekiRow.ZenZenJisseki18 + HonsokuJissekiRow.ZenZenJisseki19 <= 0 Then
                HonsokuJissekiRow.SetZenZenJisseki21Null()
            Else
                If wariaiBunbo <= 0 Then
                    HonsokuJissekiRow.ZenZenJisseki21 = 100
                Else
                    HonsokuJissekiRow.ZenZenJisseki21 = Math.RoundDown(((HonsokuJissekiRow.ZenZenJisseki18 + HonsokuJissekiRow.ZenZenJisseki19) / wariaiBunbo) * 100, 2)
                    If HonsokuJissekiRow.ZenZenJisseki21 > 100 Then
                        HonsokuJissekiRow.ZenZenJisseki21 = 100
                    End If
                End If
            End If

        End If


        ' KbnName13 and KbnName33 are filled only for simplified taxation and KbnName23 only for
        ' the general method. The label not used by the current method is set null.
        If HonsokuJissekiRow.KazeiKbn = 1 Then
            HonsokuJissekiRow.KbnName13 = "貸倒回収に係る"
            HonsokuJissekiRow.SetKbnName23Null()
            HonsokuJissekiRow.KbnName33 = "消　費　税　額"
        Else
            HonsokuJissekiRow.SetKbnName13Null()
            HonsokuJissekiRow.KbnName23 = "控除過大調整税額"
            HonsokuJissekiRow.SetKbnName33Null()
        End If

        '区分別金額
        For Each Kbn As String In {"A", "B", "C", "D"}
            ' The four letters and nine indexes give 36 Kingaku cells. Simplified taxation reads
            ' them from Fhyo4, and the general method from the Fhyo1 table that yoshiKbn selects.
            ' When the chosen table has no rows, each cell is DBNull.
            For i As Integer = 1 To 9
                If HonsokuJissekiRow.KazeiKbn = 1 Then
                    If flgFhyo4 Then
                        ' Kbn and i swap places between the two names. Example: Kbn "B" and i
                        ' 3 fill KingakuB3 from Fhyo4Kingaku3B.
                        HonsokuJissekiRow.Item(String.Format("Kingaku{0}{1}", Kbn, i)) = NDec(ShznghyoTableFhyo4.Rows(0).Item(String.Format("Fhyo4Kingaku{1}{0}", Kbn, i)))
                    Else
                        HonsokuJissekiRow.Item(String.Format("Kingaku{0}{1}", Kbn, i)) = DBNull.Value
                    End If
                Else
                    If yoshiKbn < "2" Then
                        If flgFhyo1 Then
                            HonsokuJissekiRow.Item(String.Format("Kingaku{0}{1}", Kbn, i)) = NDec(ShznghyoTableFhyo1.Rows(0).Item(String.Format("Fhyo1Kingaku{1}{0}", Kbn, i)))
                        Else
                            HonsokuJissekiRow.Item(String.Format("Kingaku{0}{1}", Kbn, i)) = DBNull.Value
                        End If
                    Else
                        If flgV272Fhyo1KaniKani Then
                            ' With yoshiKbn "2", the general method reads the V272 Fhyo1 table
                            ' here. That table is held under ShznghyoTableV272Fhyo1KaniKani and
                            ' guarded by flgV272Fhyo1KaniKani.
                            HonsokuJissekiRow.Item(String.Format("Kingaku{0}{1}", Kbn, i)) = NDec(ShznghyoTableV272Fhyo1KaniKani.Rows(0).Item(String.Format("Fhyo1Kingaku{1}{0}", Kbn, i)))
                        Else
                            HonsokuJissekiRow.Item(String.Format("Kingaku{0}{1}", Kbn, i)) = DBNull.Value
                        End If
                    End If
                End If
                '（１）、（５）の内訳
                If ((i = 1) OrElse (i = 5)) Then
                    ' The breakdown cells for items 1 and 5 start as DBNull. They get values only
                    ' for the general method with yoshiKbn "2" and rows in V272 Fhyo1; the 8per
                    ' and Fhyo4 paths leave them DBNull.
                    Dim columns_1 As Object = DBNull.Value
                    Dim columns_2 As Object = DBNull.Value
                    If (HonsokuJissekiRow.KazeiKbn <> 1) AndAlso (yoshiKbn >= "2") Then
                        If flgV272Fhyo1KaniKani Then
                            columns_1 = NDec(ShznghyoTableV272Fhyo1KaniKani.Rows(0).Item(String.Format("Fhyo1Kingaku{1}_1{0}", Kbn, i)))
                            ' The _2 breakdown exists only for C and D. A and B get only the _1
                            ' column, both when the source is read and when the output is written.
                            If (Kbn <> "A") AndAlso (Kbn <> "B") Then
                                columns_2 = NDec(ShznghyoTableV272Fhyo1KaniKani.Rows(0).Item(String.Format("Fhyo1Kingaku{1}_2{0}", Kbn, i)))
                            End If
                        End If
                    End If

                    HonsokuJissekiRow.Item(String.Format("Kingaku{0}{1}_1", Kbn, i)) = columns_1
                    If (Kbn <> "A") AndAlso (Kbn <> "B") Then
                        HonsokuJissekiRow.Item(String.Format("Kingaku{0}{1}_2", Kbn, i)) = columns_2
                    End If
                End If

            Next
        Next

        '合計欄
        If HonsokuJissekiRow.KazeiKbn = 1 Then

            If flgFhyo4 Then
                ' Column 10 exists only as a D total. It is filled outside the letter loop from
                ' the same table as the other Kingaku cells, chosen by the same KazeiKbn and
                ' yoshiKbn tests.
                HonsokuJissekiRow.KingakuD10 = NDec(ShznghyoTableFhyo4.Rows(0).Item("Fhyo4Kingaku10D"))
            Else
                HonsokuJissekiRow.SetKingakuD10Null()
            End If
        Else
            If Not (yoshiKbn >= "2") Then
                If flgFhyo1 Then
                    HonsokuJissekiRow.KingakuD10 = NDec(ShznghyoTableFhyo1.Rows(0).Item("Fhyo1Kingaku10D"))
                Else
                    HonsokuJissekiRow.SetKingakuD10Null()
                End If
            Else
                If flgV272Fhyo1KaniKani Then
                    HonsokuJissekiRow.KingakuD10 = NDec(ShznghyoTableV272Fhyo1KaniKani.Rows(0).Item("Fhyo1Kingaku10D"))
                Else
                    HonsokuJissekiRow.SetKingakuD10Null()
                End If
            End If
        End If

        '処理条件 経理処理
        If komonsakiInfoRow(0).ShohizeiShoriHoho.Equals("0") Then
            ' Any ShohizeiShoriHoho other than "0", "1" or "2" leaves JokenShori unset.
            HonsokuJissekiRow.JokenShori = "税抜き処理"
        ElseIf komonsakiInfoRow(0).ShohizeiShoriHoho.Equals("1") Then
            HonsokuJissekiRow.JokenShori = "税込み処理"
        ElseIf komonsakiInfoRow(0).ShohizeiShoriHoho.Equals("2") Then
            HonsokuJissekiRow.JokenShori = "併用処理"
        End If


        '処理条件 消費税の計算方式
        If basicInfoRow.Length <> 0 Then
            ' ShohizeiCalcMethodKbn values other than "0" to "3" leave JokenSanshutsu unset;
            ' no basic-info row sets it null.
            If basicInfoRow(0).ShohizeiCalcMethodKbn.Equals("0") Then
                HonsokuJissekiRow.JokenSanshutsu = "（積上計算方式）"
            ElseIf basicInfoRow(0).ShohizeiCalcMethodKbn.Equals("1") Then
                HonsokuJissekiRow.JokenSanshutsu = "（売上は積上計算方式、仕入は合計計算方式）"
            ElseIf basicInfoRow(0).ShohizeiCalcMethodKbn.Equals("2") Then
                HonsokuJissekiRow.JokenSanshutsu = "（合計計算方式）"
            ElseIf basicInfoRow(0).ShohizeiCalcMethodKbn.Equals("3") Then
                HonsokuJissekiRow.JokenSanshutsu = "（売上は合計計算方式、仕入は積上計算方式）"
            End If
        Else
            HonsokuJissekiRow.SetJokenSanshutsuNull()
        End If

        '課税区分方式
        If HonsokuJissekiRow.KazeiKbn = 1 Then
            ' KazeiKbn values other than 0, 1 and 2 leave JokenKazeiKbn null, although elsewhere
            ' in this method such values follow the general branches.
            HonsokuJissekiRow.JokenKazeiKbn = "簡易課税制度選択"
        ElseIf (HonsokuJissekiRow.KazeiKbn = 0) OrElse (HonsokuJissekiRow.KazeiKbn = 2) Then
            HonsokuJissekiRow.JokenKazeiKbn = "本則課税制度選択"
        Else
            HonsokuJissekiRow.SetJokenKazeiKbnNull()
        End If

        '課税売上高５億円以下かつ課税売上割合95%以上の判定
        Dim flgWariai As Boolean
        flgWariai = False
        ' flgWariai becomes True only when KazeiUriagedaka + YushutuUriagedaka is 500,000,000
        ' or less and Kingaku4D / Kingaku7D is at least 0.95. Example: 9,600,000 / 10,000,000
        ' = 0.96. A zero Kingaku7D leaves it False instead of dividing.
        If tokiShohizeigakuRow.Length > 0 AndAlso (tokiShohizeigakuRow(0).KazeiUriagedaka + tokiShohizeigakuRow(0).YushutuUriagedaka) <= 500000000 Then
            ' yoshiKbn picks the Fhyo22 table here in the same way as for Jisseki18. A table
            ' without rows leaves flgWariai False, as does a missing current-term row or a sales
            ' total above the limit.
            If yoshiKbn < "2" Then
                If flgFhyo22_2 Then
                    With ShznghyoTableFhyo22_2.Tables(0).Rows(0)
                        'ゼロ割対応
                        If NDec(.Item("Fhyo2_2Kingaku7D")) <> 0 AndAlso _
                            CDbl(NDec(.Item("Fhyo2_2Kingaku4D")) / NDec(.Item("Fhyo2_2Kingaku7D"))) >= 0.95 Then
                            flgWariai = True
                        End If
                    End With

                End If
            Else
                If flgV272Fhyo22_2 Then
                    With ShznghyoTableV272Fhyo22_2.Tables(0).Rows(0)
                        'ゼロ割対応
                        If NDec(.Item("Fhyo2_2Kingaku7D")) <> 0 AndAlso _
                            CDbl(NDec(.Item("Fhyo2_2Kingaku4D")) / NDec(.Item("Fhyo2_2Kingaku7D"))) >= 0.95 Then
                            flgWariai = True
                        End If
                    End With

                End If
            End If
        End If

        '処理条件 業種・仕入控除税額の計算方式
        If HonsokuJissekiRow.KazeiKbn = 1 Then
            ' The two methods put the same facts in different columns. For simplified taxation,
            ' the business name goes in JokenAnbunKbn1 and the text chosen by ShirekojoAnbunKbn
            ' goes in JokenAnbunKbn2. The general method puts that text in JokenAnbunKbn1 and the
            ' name in JokenGyoshu.
            HonsokuJissekiRow.JokenAnbunKbn1 = GetKomonsakiInfoJigyoName(komonsakiInfoRow(0))
            HonsokuJissekiRow.SetJokenGyoshuNull()
            If flgWariai Then
                ' When flgWariai is True, no method text is printed for simplified taxation.
                HonsokuJissekiRow.SetJokenAnbunKbn2Null()
            Else
                If komonsakiInfoRow(0).ShirekojoAnbunKbn = False Then
                    HonsokuJissekiRow.JokenAnbunKbn2 = "一括比例配分方式を採用"
                Else
                    HonsokuJissekiRow.JokenAnbunKbn2 = "個別対応方式を採用"
                End If
            End If
        Else
            ' For the general method, flgWariai True sets JokenAnbunKbn1 null, while JokenGyoshu
            ' is filled in both cases.
            If flgWariai Then
                HonsokuJissekiRow.SetJokenAnbunKbn1Null()
            Else
                If komonsakiInfoRow(0).ShirekojoAnbunKbn = False Then
                    HonsokuJissekiRow.JokenAnbunKbn1 = "一括比例配分方式を採用"
                Else
                    HonsokuJissekiRow.JokenAnbunKbn1 = "個別対応方式を採用"
                End If
            End If
            HonsokuJissekiRow.JokenGyoshu = GetKomonsakiInfoJigyoName(komonsakiInfoRow(0))
            HonsokuJissekiRow.SetJokenAnbunKbn2Null()
        End If

        '課税売上割合に準ずる割合【一般】
        If HonsokuJissekiRow.KazeiKbn <> 1 AndAlso Not flgWariai AndAlso komonsakiInfoRow(0).ShirekojoAnbunKbn = True Then
            ' The ratio text appears only when basic info exists and JunzuruWariai is nonzero.
            ' ShutsuKbnC is still set to 1 when the text is null, so the consumption-tax condition
            ' below is computed either way.
            If basicInfoRow.Length <> 0 AndAlso komonsakiInfoRow(0).JunzuruWariai <> 0 Then
                HonsokuJissekiRow.JoKenWariai1 = ("（課税売上割合に準ずる割合：" & Strings.RSetFormat(komonsakiInfoRow(0).JunzuruWariai, "##0.00", 6)) & "％）"
            Else
                HonsokuJissekiRow.SetJoKenWariai1Null()
            End If
            HonsokuJissekiRow.ShutsuKbnC = 1
        Else
            HonsokuJissekiRow.SetJoKenWariai1Null()
            HonsokuJissekiRow.SetShutsuKbnCNull()
        End If

        '処理条件 消費税額
        If HonsokuJissekiRow.ShutsuKbnC = 1 Then

            ' sanshutsu7 stays 0 when the chosen Fhyo22 table has no rows or its Kingaku7D is
            ' zero. The 0 is then used as it is in the difference with Jisseki9.
            Dim sanshutsu7 As Decimal = 0
            '課税売上割合に準ずる割合の適用を受ける場合
            If yoshiKbn < "2" Then
                If flgFhyo22_2 Then
                    With ShznghyoTableFhyo22_2.Tables(0).Rows(0)
                        If NDec(.Item("Fhyo2_2Kingaku7D")) <> 0 Then
                            ' Example: Kingaku12D 1,000,000, Kingaku4D 800,000 and Kingaku7D
                            ' 1,000,000 give 800,000. The V272 branch below uses Kingaku14D in
                            ' place of Kingaku12D.
                            sanshutsu7 = Math.RoundDown(((NDec(.Item("Fhyo2_2Kingaku12D")) * NDec(.Item("Fhyo2_2Kingaku4D"))) / NDec(.Item("Fhyo2_2Kingaku7D"))), 0)
                        End If
                    End With
                End If
            Else
                If flgV272Fhyo22_2 Then
                    With ShznghyoTableV272Fhyo22_2.Tables(0).Rows(0)
                        If NDec(.Item("Fhyo2_2Kingaku7D")) <> 0 Then
                            sanshutsu7 = Math.RoundDown(((NDec(.Item("Fhyo2_2Kingaku14D")) * NDec(.Item("Fhyo2_2Kingaku4D"))) / NDec(.Item("Fhyo2_2Kingaku7D"))), 0)
                        End If
                    End With
                End If

            End If

            ' Example: IppanKingaku2 1,000,000, IppanKingaku3 20,000, IppanKingaku7 5,000,
            ' sanshutsu7 300,000 and Jisseki9 280,050 give 1,015,000 - 19,950 = 995,050. That is
            ' truncated to 995,000.
            If yoshiKbn < "2" Then
                If flgFhyo1IppanKani Then
                    ' The result is truncated to hundreds only when positive; zero and
                    ' negative results keep their exact yen.
                    HonsokuJissekiRow.JokenShohizei = NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku2")) _
                                                        + NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku3")) _
                                                        - NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku7")) _
                                                        - (sanshutsu7 - HonsokuJissekiRow.Jisseki9)
                    If 0 < HonsokuJissekiRow.JokenShohizei Then
                        HonsokuJissekiRow.JokenShohizei = Math.RoundDown(HonsokuJissekiRow.JokenShohizei, -2)
                    End If
                Else
                    HonsokuJissekiRow.SetJokenShohizeiNull()
                End If
            Else
                If flgV272Fhyo1IppanKani Then
                    HonsokuJissekiRow.JokenShohizei = NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku2")) _
                                                        + NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku3")) _
                                                        - NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku7")) _
                                                        - (sanshutsu7 - HonsokuJissekiRow.Jisseki9)
                    If 0 < HonsokuJissekiRow.JokenShohizei Then
                        HonsokuJissekiRow.JokenShohizei = Math.RoundDown(HonsokuJissekiRow.JokenShohizei, -2)
                    End If
                Else
                    HonsokuJissekiRow.SetJokenShohizeiNull()
                End If
            End If
        Else
            ' Without ShutsuKbnC, simplified taxation gets the KazeiKbn 37 sums converted rate by
            ' rate, and the general method gets null.
            If HonsokuJissekiRow.KazeiKbn = 1 Then
                Dim JokenShohizeiKaniKani As Decimal = 0
                For Each Row As ZaiZeiritsuData.M_ZaiZeiritsuRow In ZeiritsuKbnData
                    ' For simplified taxation the KazeiKbn 37 amounts are converted rate by
                    ' rate, with the same per-rate truncation as Jisseki10.
                    JokenShohizeiKaniKani += Math.RoundDown((GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 37, totalShohizeiDenpyoKekkaInfoDs) * GetKokuzei(Row.Zeiritsu)) / (100 + Row.Zeiritsu), 0)
                Next
                HonsokuJissekiRow.JokenShohizei = JokenShohizeiKaniKani
            Else
                HonsokuJissekiRow.SetJokenShohizeiNull()
            End If
        End If

        '課税売上割合に準ずる割合【簡易】
        If basicInfoRow.Length <> 0 AndAlso HonsokuJissekiRow.KazeiKbn = 1 AndAlso Not flgWariai AndAlso komonsakiInfoRow(0).ShirekojoAnbunKbn = True AndAlso komonsakiInfoRow(0).JunzuruWariai <> 0 Then
            ' This is the same text as JoKenWariai1, but for simplified taxation. It also requires
            ' basic info to exist and flgWariai to be False.
            HonsokuJissekiRow.JoKenWariai2 = ("（課税売上割合に準ずる割合：" & Strings.RSetFormat(komonsakiInfoRow(0).JunzuruWariai, "##0.00", 6)) & "％）"
        Else
            HonsokuJissekiRow.SetJoKenWariai2Null()
        End If

        ' With KazeiKbn 1 the general-method purchase tax is filled and the simplified figures
        ' are null. Otherwise the simplified ones are filled and the general one is null.
        If HonsokuJissekiRow.KazeiKbn = 1 Then
            If yoshiKbn < "2" Then
                If flgFhyo1IppanKani Then
                    HonsokuJissekiRow.JokenHonsokuShiireZeigaku = NDec(ShznghyoTableFhyo1IppanKani.Rows(0).Item("IppanKingaku4"))
                Else
                    HonsokuJissekiRow.SetJokenHonsokuShiireZeigakuNull()
                End If
            Else
                If flgV272Fhyo1IppanKani Then
                    HonsokuJissekiRow.JokenHonsokuShiireZeigaku = NDec(TableV272Fhyo1IppanKani.Rows(0).Item("IppanKingaku4"))
                Else
                    HonsokuJissekiRow.SetJokenHonsokuShiireZeigakuNull()
                End If
            End If

            HonsokuJissekiRow.SetJokenKanniShohizeiNull()
            HonsokuJissekiRow.SetJokenKanniShiireZeigakuNull()
        Else
            HonsokuJissekiRow.SetJokenHonsokuShiireZeigakuNull()
            ' JokenKanniShohizei uses the same per-rate KazeiKbn 37 conversion as
            ' JokenShohizeiKaniKani above, here for the general method.
            Dim JokenKanniShohizei As Decimal = 0
            For Each Row As ZaiZeiritsuData.M_ZaiZeiritsuRow In ZeiritsuKbnData
                JokenKanniShohizei += Math.RoundDown((GetTotalShohizeiByKazeiKbn(Row.ZeiritsuKbn, 37, totalShohizeiDenpyoKekkaInfoDs) * GetKokuzei(Row.Zeiritsu)) / (100 + Row.Zeiritsu), 0)
            Next
            HonsokuJissekiRow.JokenKanniShohizei = JokenKanniShohizei

            '簡易課税用
            If yoshiKbn = "0" Then
                If flgFhyo1KaniKani Then
                    HonsokuJissekiRow.JokenKanniShiireZeigaku = NDec(ShznghyoTableFhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku4"))
                Else
                    HonsokuJissekiRow.SetJokenKanniShiireZeigakuNull()
                End If
            Else
                If flgV272Fhyo2_2_2IppanKani Then
                    HonsokuJissekiRow.JokenKanniShiireZeigaku = NDec(ShznghyoTableV272Fhyo2_2_2IppanKani.Rows(0).Item("KaniKingaku4"))
                Else
                    HonsokuJissekiRow.SetJokenKanniShiireZeigakuNull()
                End If
            End If
        End If

        '届出書の提出状況（最大５件）
        Dim RowCount As Integer
        ' Rows arrive sorted by TeishutsuDate descending and then Renban, so at most the five
        ' latest filings are printed.
        RowCount = komonsakiShohizeiTodokeInfoRow.Length
        ' With no filings, no Sanko column is written and ShutsuKbnG is set null.
        If RowCount <> 0 Then
            If RowCount > 5 Then
                RowCount = 5
            End If
            ' One DateUtil and one era variable are reused for both dates of every filing.
            Dim objDateUtil As DateUtil
            Dim dateEnra As JapaneseEra
            objDateUtil = New DateUtil
            ' pi runs from 0 and each column suffix is pi + 1. The first filing therefore fills
            ' SankoNo1, SankoShurui1, SankoTeishutsubi1 and SankoKaishibi1, and slots past
            ' RowCount are not written.
            For pi As Integer = 0 To RowCount - 1
                ' Example: pi 0 prints "１." (full-width digit, half-width dot).
                HonsokuJissekiRow.Item(String.Format("SankoNo{0}", pi + 1)) = StrConv(CStr(pi + 1), VbStrConv.Wide) + "."
                HonsokuJissekiRow.Item(String.Format("SankoShurui{0}", pi + 1)) = komonsakiShohizeiTodokeInfoRow(pi).TodokedeName
                If Not (komonsakiShohizeiTodokeInfoRow(pi).IsTeishutsuDateNull) Then
                    dateEnra = objDateUtil.ToJapaneseEra(komonsakiShohizeiTodokeInfoRow(pi).TeishutsuDate)
                    ' Era year 1 prints as "元". Other years, months and days are padded to
                    ' width 2, so year 5 prints " 5".
                    HonsokuJissekiRow.Item(String.Format("SankoTeishutsubi{0}", pi + 1)) = String.Format("税務署提出日：{0}{1}年{2,2}月{3,2}日", dateEnra.Era, If(dateEnra.Year = 1, "元", String.Format("{0,2}", dateEnra.Year)), dateEnra.Month, dateEnra.Day)
                Else
                    ' A missing date still writes its caption, so each filled slot has both date
                    ' lines.
                    HonsokuJissekiRow.Item(String.Format("SankoTeishutsubi{0}", pi + 1)) = "税務署提出日："
                End If
                If Not (komonsakiShohizeiTodokeInfoRow(pi).IsTekiyoDateNull) Then
                    dateEnra = objDateUtil.ToJapaneseEra(komonsakiShohizeiTodokeInfoRow(pi).TekiyoDate)
                    ' Example: era year 12, month 4 and day 1 print the caption, then the era
                    ' name, then "12年 4月 1日".
                    HonsokuJissekiRow.Item(String.Format("SankoKaishibi{0}", pi + 1)) = String.Format("適用開始日：{0}{1}年{2,2}月{3,2}日", dateEnra.Era, If(dateEnra.Year = 1, "元", String.Format("{0,2}", dateEnra.Year)), dateEnra.Month, dateEnra.Day)
                Else
                    HonsokuJissekiRow.Item(String.Format("SankoKaishibi{0}", pi + 1)) = "適用開始日："
                End If
            Next
            ' ShutsuKbnG marks that at least one filing slot is filled.
            HonsokuJissekiRow.ShutsuKbnG = 1
        Else
            HonsokuJissekiRow.SetShutsuKbnGNull()
        End If

        HonsokuJisseki.C_ZaiShZeigakuOutput1.Rows.Add(HonsokuJissekiRow)

        Return HonsokuJisseki

    End Function

    ''' <summary>
    ''' 消費税額等の内訳（一般用）を作成し、データセットを返します(第2表)
    ''' </summary>
    ''' <returns></returns>
    Private Function MekeShohizeigaku2(ByVal fromTsukisuJpnEraFr As JapaneseEra, _
                                       ByVal toTsukisuJpnEraFr As JapaneseEra, _
                                       ByVal komonsakiInfoRow() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
                                       ByVal jigyoBunruiCalcKekkaInfo2Ds As CZaiJigyoBunruiCalcKekkaInfo2Data, _
                                       ByVal komonsakiInfo As CmmKomonsakiInfoData _
                                       ) As CZaiShZeigakuOutput2Data

        ' Builds the single row of the business-category table. Columns A to C come from rate
        ' codes 1 to 3, and every D total comes from the rate-code-0 row.
        Dim dictRow As Hashtable
        ' preRow is the rate-code-0 row. It is the source of each D value and of the dispKbn
        ' decision, while curRow is reused for each letter in the two loops.
        Dim preRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row
        ' sKeyJigyoKbn is first the key built for each rate code, and later the loop variable of
        ' both letter loops.
        Dim sKeyJigyoKbn As String
        Dim curRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row
        Dim sJigyoKbn2D As String
        Dim uriageCount As Integer '売上金額のある事業の数
        ' dispKbn, from 1 to 4, decides LineCount, Tokurei, the minashi amounts and both text
        ' columns.
        Dim dispKbn As Integer '出力エリアの表示区分

        Dim HonsokuJisseki As New CZaiShZeigakuOutput2Data
        ' As in the first table, one detached row is built and added to the table just before each
        ' of the two returns.
        Dim HonsokuJissekiRow As CZaiShZeigakuOutput2Data.C_ZaiShZeigakuOutput2Row = HonsokuJisseki.C_ZaiShZeigakuOutput2.NewC_ZaiShZeigakuOutput2Row

        '課税区分
        HonsokuJissekiRow.KazeiKbn = NInt(komonsakiInfoRow(0).KazeiKbn)
        ' Only 2 gets the general label here. KazeiKbn 0 leaves the name unset, unlike the
        ' first table, where any value other than 1 is labelled general.
        If HonsokuJissekiRow.KazeiKbn = 1 Then
            HonsokuJissekiRow.KazeiKbnName = "【簡易課税用】"
        ElseIf HonsokuJissekiRow.KazeiKbn = 2 Then
            HonsokuJissekiRow.KazeiKbnName = "【一　般　用】"
        End If

        HonsokuJissekiRow.FromKazeiKikanEra = fromTsukisuJpnEraFr.Era
        HonsokuJissekiRow.FromKazeiKikanYY = fromTsukisuJpnEraFr.Year
        HonsokuJissekiRow.FromKazeiKikanMM = fromTsukisuJpnEraFr.Month
        HonsokuJissekiRow.FromKazeiKikanDD = fromTsukisuJpnEraFr.Day
        HonsokuJissekiRow.ToKazeiKikanEra = toTsukisuJpnEraFr.Era
        HonsokuJissekiRow.ToKazeiKikanYY = toTsukisuJpnEraFr.Year
        HonsokuJissekiRow.ToKazeiKikanMM = toTsukisuJpnEraFr.Month
        HonsokuJissekiRow.ToKazeiKikanDD = toTsukisuJpnEraFr.Day

        '事業名
        HonsokuJissekiRow.JigyoName1 = komonsakiInfoRow(0).JigyoName1
        ' The six business names are copied before the category data is checked, so they are
        ' present even on the early return.
        HonsokuJissekiRow.JigyoName2 = komonsakiInfoRow(0).JigyoName2
        HonsokuJissekiRow.JigyoName3 = komonsakiInfoRow(0).JigyoName3
        HonsokuJissekiRow.JigyoName4 = komonsakiInfoRow(0).JigyoName4
        HonsokuJissekiRow.JigyoName5 = komonsakiInfoRow(0).JigyoName5
        HonsokuJissekiRow.JigyoName6 = komonsakiInfoRow(0).JigyoName6


        ' dictRow maps A, B, C and D to the category row of rate codes 1, 2, 3 and 0. A letter is
        ' missing when its code had no row or more than one.
        dictRow = New Hashtable
        If Not (jigyoBunruiCalcKekkaInfo2Ds Is Nothing) AndAlso Not (jigyoBunruiCalcKekkaInfo2Ds.C_ZaiJigyoBunruiCalcKekkaInfo2.Count = 0) Then

            ' Rate code 0 maps to "D", the total column, and codes 1 to 3 map to A to C.
            For Each zeiritsuKbn As Integer In {1, 2, 3, 0} '①②③⑤
                ' The filter quotes the code, so each integer is matched as text against
                ' ZeiritsuKbn. Code 0 is looked up last.
                Dim kekkaRows As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row() = _
                 DirectCast(jigyoBunruiCalcKekkaInfo2Ds.C_ZaiJigyoBunruiCalcKekkaInfo2.Select(String.Format("ZeiritsuKbn = '{0}'", zeiritsuKbn)), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row())
                ' A rate code is used only when it has exactly one row; none or several leaves
                ' its column empty. Each code is visited once, so Add never meets a duplicate
                ' key.
                If kekkaRows.Length = 1 Then
                    ' The key is reset for each code, so a code without a Case cannot reuse the
                    ' previous letter.
                    sKeyJigyoKbn = String.Empty
                    Select Case zeiritsuKbn
                        Case 0 '⑤
                            sKeyJigyoKbn = "D"
                        Case 1 '①
                            sKeyJigyoKbn = "A"
                        Case 2 '②
                            sKeyJigyoKbn = "B"
                        Case 3 '③
                            sKeyJigyoKbn = "C"
                    End Select
                    ' Each of the four codes in the loop has a Case, so this test holds for all of
                    ' them. A code added to the list without a Case would be skipped here.
                    If Not (sKeyJigyoKbn.Equals(String.Empty)) Then
                        dictRow.Add(sKeyJigyoKbn, kekkaRows(0))
                    End If
                End If
            Next

        End If

        ' Without any category data, the row is returned with only header fields and business
        ' names.
        If dictRow.Count = 0 Then
            HonsokuJisseki.C_ZaiShZeigakuOutput2.Rows.Add(HonsokuJissekiRow)
            Return HonsokuJisseki
        End If

        '課税売上高
        HonsokuJissekiRow.Shohizei1D = 0
        ' Each of these six zero values is later overwritten or set null by the display checks
        ' further down.
        HonsokuJissekiRow.Shohizei2D = 0
        HonsokuJissekiRow.Shohizei3D = 0
        HonsokuJissekiRow.Shohizei4D = 0
        HonsokuJissekiRow.Shohizei5D = 0
        HonsokuJissekiRow.Shohizei6D = 0
        ' The "D" row supplies every total below. If there is none, a new row is used that is
        ' never added to the table.
        preRow = DirectCast(dictRow.Item(Gokei), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)
        If preRow Is Nothing Then
            preRow = jigyoBunruiCalcKekkaInfo2Ds.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row
        End If

        ' Only letters present in dictRow are written; a letter whose rate code had no single row
        ' is not touched here.
        For Each sKeyJigyoKbn In {"A", "B", "C"}
            If dictRow.ContainsKey(sKeyJigyoKbn) Then
                curRow = DirectCast(dictRow.Item(sKeyJigyoKbn), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)
                '合計
                If curRow.GokeiKazeiUriage = 0 Then
                    ' A zero total is stored as DBNull, but the six per-category amounts that
                    ' follow are copied even when they are zero. The nonzero tests below read
                    ' these copies.
                    HonsokuJissekiRow.Item(String.Format("UriageGokei{0}", sKeyJigyoKbn)) = DBNull.Value
                Else
                    HonsokuJissekiRow.Item(String.Format("UriageGokei{0}", sKeyJigyoKbn)) = curRow.GokeiKazeiUriage
                End If
                '１～６
                HonsokuJissekiRow.Item(String.Format("Uriage1{0}", sKeyJigyoKbn)) = curRow.KazeiUriage1
                HonsokuJissekiRow.Item(String.Format("Uriage2{0}", sKeyJigyoKbn)) = curRow.KazeiUriage2
                HonsokuJissekiRow.Item(String.Format("Uriage3{0}", sKeyJigyoKbn)) = curRow.KazeiUriage3
                HonsokuJissekiRow.Item(String.Format("Uriage4{0}", sKeyJigyoKbn)) = curRow.KazeiUriage4
                HonsokuJissekiRow.Item(String.Format("Uriage5{0}", sKeyJigyoKbn)) = curRow.KazeiUriage5
                HonsokuJissekiRow.Item(String.Format("Uriage6{0}", sKeyJigyoKbn)) = curRow.KazeiUriage6
                '合計消費税額
                If curRow.GokeiShouhizei = 0 Then
                    ' This follows the same rule as the sales total: a zero tax total is stored as
                    ' DBNull.
                    HonsokuJissekiRow.Item(String.Format("ShohizeiGokei{0}", sKeyJigyoKbn)) = DBNull.Value
                Else
                    HonsokuJissekiRow.Item(String.Format("ShohizeiGokei{0}", sKeyJigyoKbn)) = curRow.GokeiShouhizei
                End If
                '１～６
                HonsokuJissekiRow.Item(String.Format("Shohizei1{0}", sKeyJigyoKbn)) = curRow.Shohizei1
                HonsokuJissekiRow.Item(String.Format("Shohizei2{0}", sKeyJigyoKbn)) = curRow.Shohizei2
                HonsokuJissekiRow.Item(String.Format("Shohizei3{0}", sKeyJigyoKbn)) = curRow.Shohizei3
                HonsokuJissekiRow.Item(String.Format("Shohizei4{0}", sKeyJigyoKbn)) = curRow.Shohizei4
                HonsokuJissekiRow.Item(String.Format("Shohizei5{0}", sKeyJigyoKbn)) = curRow.Shohizei5
                HonsokuJissekiRow.Item(String.Format("Shohizei6{0}", sKeyJigyoKbn)) = curRow.Shohizei6

            End If
        Next


        ' Negative A/B/C tax amounts count as zero for this test, so the D total is shown only
        ' when some category has a positive amount.
        If CheckUnderZero(HonsokuJissekiRow.Shohizei1A) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei1B) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei1C) <> 0 Then

            ' The D value is the total row's own Shohizei1, not the sum of A to C; A to C only
            ' decide whether it is shown. Example: Shohizei1A -5,000 with Shohizei1B and
            ' Shohizei1C at 0 counts as all zero, so Shohizei1D is null.
            HonsokuJissekiRow.Shohizei1D = preRow.Shohizei1
        Else
            HonsokuJissekiRow.SetShohizei1DNull()
        End If

        If CheckUnderZero(HonsokuJissekiRow.Shohizei2A) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei2B) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei2C) <> 0 Then

            HonsokuJissekiRow.Shohizei2D = preRow.Shohizei2
        Else
            HonsokuJissekiRow.SetShohizei2DNull()
        End If

        If CheckUnderZero(HonsokuJissekiRow.Shohizei3A) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei3B) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei3C) <> 0 Then

            HonsokuJissekiRow.Shohizei3D = preRow.Shohizei3
        Else
            HonsokuJissekiRow.SetShohizei3DNull()
        End If

        If CheckUnderZero(HonsokuJissekiRow.Shohizei4A) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei4B) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei4C) <> 0 Then

            HonsokuJissekiRow.Shohizei4D = preRow.Shohizei4
        Else
            HonsokuJissekiRow.SetShohizei4DNull()
        End If

        If CheckUnderZero(HonsokuJissekiRow.Shohizei5A) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei5B) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei5C) <> 0 Then

            HonsokuJissekiRow.Shohizei5D = preRow.Shohizei5
        Else
            HonsokuJissekiRow.SetShohizei5DNull()
        End If

        If CheckUnderZero(HonsokuJissekiRow.Shohizei6A) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei6B) <> 0 OrElse _
            CheckUnderZero(HonsokuJissekiRow.Shohizei6C) <> 0 Then

            HonsokuJissekiRow.Shohizei6D = preRow.Shohizei6
        Else
            HonsokuJissekiRow.SetShohizei6DNull()
        End If


        ' UriageGokeiD is null when none of A, B and C holds a sales total. Otherwise it takes the
        ' total row's GokeiKazeiUriage, even if only one letter had sales.
        If HonsokuJissekiRow.IsUriageGokeiANull AndAlso _
            HonsokuJissekiRow.IsUriageGokeiBNull AndAlso _
            HonsokuJissekiRow.IsUriageGokeiCNull Then

            HonsokuJissekiRow.SetUriageGokeiDNull()
        Else
            HonsokuJissekiRow.UriageGokeiD = preRow.GokeiKazeiUriage
        End If

        ' Unlike the tax checks above, sales are not clamped, so a negative amount in A, B or
        ' C still makes the D column show.
        If HonsokuJissekiRow.Uriage1A <> 0 OrElse _
            HonsokuJissekiRow.Uriage1B <> 0 OrElse _
            HonsokuJissekiRow.Uriage1C <> 0 Then

            HonsokuJissekiRow.Uriage1D = preRow.KazeiUriage1
        Else
            HonsokuJissekiRow.SetUriage1DNull()
        End If

        If HonsokuJissekiRow.Uriage2A <> 0 OrElse _
            HonsokuJissekiRow.Uriage2B <> 0 OrElse _
            HonsokuJissekiRow.Uriage2C <> 0 Then

            HonsokuJissekiRow.Uriage2D = preRow.KazeiUriage2
        Else
            HonsokuJissekiRow.SetUriage2DNull()
        End If

        If HonsokuJissekiRow.Uriage3A <> 0 OrElse _
            HonsokuJissekiRow.Uriage3B <> 0 OrElse _
            HonsokuJissekiRow.Uriage3C <> 0 Then

            HonsokuJissekiRow.Uriage3D = preRow.KazeiUriage3
        Else
            HonsokuJissekiRow.SetUriage3DNull()
        End If

        If HonsokuJissekiRow.Uriage4A <> 0 OrElse _
            HonsokuJissekiRow.Uriage4B <> 0 OrElse _
            HonsokuJissekiRow.Uriage4C <> 0 Then

            HonsokuJissekiRow.Uriage4D = preRow.KazeiUriage4
        Else
            HonsokuJissekiRow.SetUriage4DNull()
        End If

        If HonsokuJissekiRow.Uriage5A <> 0 OrElse _
            HonsokuJissekiRow.Uriage5B <> 0 OrElse _
            HonsokuJissekiRow.Uriage5C <> 0 Then

            HonsokuJissekiRow.Uriage5D = preRow.KazeiUriage5
        Else
            HonsokuJissekiRow.SetUriage5DNull()
        End If

        If HonsokuJissekiRow.Uriage6A <> 0 OrElse _
            HonsokuJissekiRow.Uriage6B <> 0 OrElse _
            HonsokuJissekiRow.Uriage6C <> 0 Then

            HonsokuJissekiRow.Uriage6D = preRow.KazeiUriage6
        Else
            HonsokuJissekiRow.SetUriage6DNull()
        End If

        ' Ratios are copied from the total row only for a nonzero sales total; otherwise all
        ' six are 0.
        If HonsokuJissekiRow.UriageGokeiD <> 0 Then
            ' The six ratios are copied from the total row as stored; nothing is recomputed from
            ' the A to C sales.
            HonsokuJissekiRow.UriWariai1 = preRow.UriageRate1
            HonsokuJissekiRow.UriWariai2 = preRow.UriageRate2
            HonsokuJissekiRow.UriWariai3 = preRow.UriageRate3
            HonsokuJissekiRow.UriWariai4 = preRow.UriageRate4
            HonsokuJissekiRow.UriWariai5 = preRow.UriageRate5
            HonsokuJissekiRow.UriWariai6 = preRow.UriageRate6
        Else
            HonsokuJissekiRow.UriWariai1 = 0
            HonsokuJissekiRow.UriWariai2 = 0
            HonsokuJissekiRow.UriWariai3 = 0
            HonsokuJissekiRow.UriWariai4 = 0
            HonsokuJissekiRow.UriWariai5 = 0
            HonsokuJissekiRow.UriWariai6 = 0
        End If


        '消費税額
        If HonsokuJissekiRow.IsShohizei1DNull AndAlso _
        HonsokuJissekiRow.IsShohizei2DNull AndAlso _
        HonsokuJissekiRow.IsShohizei3DNull AndAlso _
        HonsokuJissekiRow.IsShohizei4DNull AndAlso _
        HonsokuJissekiRow.IsShohizei5DNull AndAlso _
        HonsokuJissekiRow.IsShohizei6DNull Then

            ' ShohizeiGokeiD is null only when all six D tax values were set null above.
            HonsokuJissekiRow.SetShohizeiGokeiDNull()
        Else
            HonsokuJissekiRow.ShohizeiGokeiD = preRow.GokeiShouhizei
        End If

        '売上のある事業の数
        uriageCount = 0

        ' This counts categories 1 to 6 with nonzero sales in any of A/B/C, from 0 to 6. The
        ' count feeds dispKbn.
        If HonsokuJissekiRow.Uriage1A <> 0 OrElse _
            HonsokuJissekiRow.Uriage1B <> 0 OrElse _
            HonsokuJissekiRow.Uriage1C <> 0 Then
            ' Example: sales only in categories 1, 2 and 4, in any of A, B or C, give uriageCount
            ' 3.
            uriageCount = uriageCount + 1
        End If
        If HonsokuJissekiRow.Uriage2A <> 0 OrElse _
            HonsokuJissekiRow.Uriage2B <> 0 OrElse _
            HonsokuJissekiRow.Uriage2C <> 0 Then
            uriageCount = uriageCount + 1
        End If
        If HonsokuJissekiRow.Uriage3A <> 0 OrElse _
            HonsokuJissekiRow.Uriage3B <> 0 OrElse _
            HonsokuJissekiRow.Uriage3C <> 0 Then
            uriageCount = uriageCount + 1
        End If
        If HonsokuJissekiRow.Uriage4A <> 0 OrElse _
            HonsokuJissekiRow.Uriage4B <> 0 OrElse _
            HonsokuJissekiRow.Uriage4C <> 0 Then
            uriageCount = uriageCount + 1
        End If
        If HonsokuJissekiRow.Uriage5A <> 0 OrElse _
            HonsokuJissekiRow.Uriage5B <> 0 OrElse _
            HonsokuJissekiRow.Uriage5C <> 0 Then
            uriageCount = uriageCount + 1
        End If
        If HonsokuJissekiRow.Uriage6A <> 0 OrElse _
            HonsokuJissekiRow.Uriage6B <> 0 OrElse _
            HonsokuJissekiRow.Uriage6C <> 0 Then
            uriageCount = uriageCount + 1
        End If

        '特例計算の表示区分
        dispKbn = 1
        ' The order of the tests matters. 4 needs Sanshutsu21 and KojoShohizei both nonzero
        ' with at least 3 categories. 3 needs Sanshutsu21 zero and KojoShohizei nonzero with
        ' at least 3. 2 needs Sanshutsu21 nonzero with at least 2. Anything else stays 1.
        If preRow.Sanshutsu21 <> 0 AndAlso preRow.KojoShohizei <> 0 AndAlso
           3 <= uriageCount Then
            ' Example: Sanshutsu21 2, KojoShohizei 150,000 and uriageCount 3 give dispKbn 4. The
            ' same row with uriageCount 2 fails the first two tests and gets 2.
            dispKbn = 4
        ElseIf preRow.Sanshutsu21 = 0 AndAlso preRow.KojoShohizei <> 0 AndAlso
           3 <= uriageCount Then
            ' Example: Sanshutsu21 0, KojoShohizei 150,000 and uriageCount 2 fail every test and
            ' leave dispKbn at 1.
            dispKbn = 3
        ElseIf preRow.Sanshutsu21 <> 0 AndAlso
           2 <= uriageCount Then
            dispKbn = 2
        End If

        HonsokuJissekiRow.HyojiKbn = dispKbn
        ' dispKbn 1 gives 1 line, 2 and 3 give 2 lines, and 4 gives 3 lines. Tokurei is "１"
        ' for dispKbn 2 and 4 and "２" for 3.
        If dispKbn = 1 Then
            HonsokuJissekiRow.LineCount = 1
        ElseIf dispKbn = 2 OrElse
                dispKbn = 3 Then
            HonsokuJissekiRow.LineCount = 2
        Else
            HonsokuJissekiRow.LineCount = 3
        End If

        If HonsokuJissekiRow.LineCount = 2 Then
            If dispKbn = 2 Then
                HonsokuJissekiRow.Tokurei = "１"
            Else
                HonsokuJissekiRow.Tokurei = "２"
            End If
        ElseIf HonsokuJissekiRow.LineCount = 3 Then
            HonsokuJissekiRow.Tokurei = "１"
        Else
            ' On the one-line layout, Tokurei is an empty string. The minashi and text branches
            ' below then fall through to 0 and empty strings.
            HonsokuJissekiRow.Tokurei = String.Empty
        End If

        For Each sKeyJigyoKbn In {"A", "B", "C", "D"}
            ' D is included here, so the total row's own GensokuKeisanZeigaku, minashi amounts and
            ' selectable tax fill the D column.
            If dictRow.ContainsKey(sKeyJigyoKbn) Then
                curRow = DirectCast(dictRow.Item(sKeyJigyoKbn), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)

                '原則計算
                HonsokuJissekiRow.Item(String.Format("MinashiKingaku1{0}", sKeyJigyoKbn)) = curRow.GensokuKeisanZeigaku

                ' The net effect is as follows. MinashiKingaku2 holds Sanshutsu21 for dispKbn
                ' 2 and 4 and KojoShohizei for dispKbn 3. MinashiKingaku3 holds KojoShohizei
                ' only for dispKbn 4. Every other case writes 0.
                Dim minashi2 As Decimal = 0
                If HonsokuJissekiRow.LineCount = 2 Then
                    If HonsokuJissekiRow.Tokurei = "１" AndAlso dispKbn = 2 Then
                        ' Each letter takes its own Sanshutsu21 and KojoShohizei, although dispKbn
                        ' was decided from the total row alone.
                        minashi2 = curRow.Sanshutsu21
                    ElseIf HonsokuJissekiRow.Tokurei = "２" AndAlso dispKbn = 3 Then
                        minashi2 = curRow.KojoShohizei
                    End If
                ElseIf HonsokuJissekiRow.LineCount = 3 Then
                    If dispKbn = 2 OrElse dispKbn = 4 Then
                        minashi2 = curRow.Sanshutsu21
                    End If
                End If
                HonsokuJissekiRow.Item(String.Format("MinashiKingaku2{0}", sKeyJigyoKbn)) = minashi2

                Dim minashi3 As Decimal = 0
                If HonsokuJissekiRow.LineCount = 3 Then
                    If dispKbn = 3 OrElse dispKbn = 4 Then
                        minashi3 = curRow.KojoShohizei
                    End If
                End If
                HonsokuJissekiRow.Item(String.Format("MinashiKingaku3{0}", sKeyJigyoKbn)) = minashi3


                '選択可能な計算式区分の税額
                HonsokuJissekiRow.Item(String.Format("SelectZeigaku{0}", sKeyJigyoKbn)) = curRow.TekiyoKojoTaishoShiireZeigaku

            End If

        Next

        Dim jigyo1 As String
        Dim jigyo2 As String
        jigyo1 = String.Empty
        ' The text follows minashi2. It uses TekiyoMinashiShiireRate for dispKbn 2 and 4 and
        ' Jigyo1/Jigyo2 for dispKbn 3. Example: TekiyoMinashiShiireRate 2 prints
        ' "第2種事業が75%以上".
        If HonsokuJissekiRow.LineCount = 2 Then
            If HonsokuJissekiRow.Tokurei = "１" AndAlso dispKbn = 2 Then
                ' The texts read the total row only, so one line describes all letters.
                jigyo1 = String.Format("第{0}種事業が75%以上", preRow.TekiyoMinashiShiireRate)
            ElseIf HonsokuJissekiRow.Tokurei = "２" AndAlso dispKbn = 3 Then
                ' Example: Jigyo1 1 and Jigyo2 4 print "第1種,第4種事業が75%以上".
                jigyo1 = String.Format("第{0}種,第{1}種事業が75%以上", preRow.Jigyo1, preRow.Jigyo2)
            End If
        ElseIf HonsokuJissekiRow.LineCount = 3 Then
            If dispKbn = 2 OrElse dispKbn = 4 Then
                jigyo1 = String.Format("第{0}種事業が75%以上", preRow.TekiyoMinashiShiireRate)
            End If
        End If
        ' JigyoKbn2D stays an empty string on the one-line layout.
        HonsokuJissekiRow.JigyoKbn2D = jigyo1


        ' JigyoKbn3D gets text only on the three-line layout (dispKbn 4). Otherwise it is an
        ' empty string.
        jigyo2 = String.Empty
        If HonsokuJissekiRow.LineCount = 3 Then
            If dispKbn = 3 OrElse dispKbn = 4 Then
                jigyo2 = String.Format("第{0}種,第{1}種事業が75%以上", preRow.Jigyo1, preRow.Jigyo2)
            End If
        End If
        HonsokuJissekiRow.JigyoKbn3D = jigyo2

        sJigyoKbn2D = "①"
        ' Code "3" prints "②" on a two-line layout, because only two lines are printed there,
        ' and "③" otherwise, including the one-line layout. Any code other than "2" or "3"
        ' prints "①".
        If preRow.TekiyoKojoTaishoShiireZeigakuKbn = "2" Then
            sJigyoKbn2D = "②"
        ElseIf preRow.TekiyoKojoTaishoShiireZeigakuKbn = "3" Then
            If HonsokuJissekiRow.LineCount = 2 Then
                sJigyoKbn2D = "②"
            Else
                sJigyoKbn2D = "③"
            End If
        End If
        HonsokuJissekiRow.SelectCalcKbnD = sJigyoKbn2D

        HonsokuJisseki.C_ZaiShZeigakuOutput2.Rows.Add(HonsokuJissekiRow)

        Return HonsokuJisseki

    End Function

    ''' <summary>
    ''' This sums ZeikomiKingaku, ZeinukiKingaku and ZeigakuKingaku of all rows with the given
    ''' rate code and KazeiKbn. It gives 0 when no row matches.
    ''' </summary>
    Private Function GetTotalShohizeiByKazeiKbn(ByVal zeiritsuKbn As String, ByVal kazeiKbn As Integer, ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData) As Decimal

        Dim total As Decimal = 0
        ' The filter quotes the rate code and leaves KazeiKbn unquoted.
        ' GetSonotaKingakkuByKazeiKbn and GetShohizeiByKazeiKbn build the same filter.
        Dim rows() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow = _
            DirectCast(totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("ZeiritsuKbn = '{0}' and KazeiKbn = {1}", zeiritsuKbn, kazeiKbn)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

        If rows.Length <> 0 Then
            Dim Zeikomi As Decimal = 0
            Dim Zeinuki As Decimal = 0
            Dim Zeigaku As Decimal = 0

            For i As Integer = 0 To rows.Length - 1
                Zeikomi += rows(i).ZeikomiKingaku
                Zeinuki += rows(i).ZeinukiKingaku
                Zeigaku += rows(i).ZeigakuKingaku
            Next
            ' The three amount columns are added into one figure, so each matching row counts with
            ' all three amounts. GetShohizeiByKazeiKbn is the helper that converts tax-inclusive
            ' amounts instead.
            total = Zeikomi + Zeinuki + Zeigaku
        End If

        Return total

    End Function

    ''' <summary>
    ''' An empty zeiritsuKbn sums SonotaKingakku across every rate code of the KazeiKbn.
    ''' </summary>
    Private Function GetSonotaKingakkuByKazeiKbn(ByVal kazeiKbn As Integer, ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData, Optional ByVal zeiritsuKbn As String = "") As Decimal

        Dim total As Decimal = 0
        Dim rows() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
        ' The Optional default "" takes the unfiltered branch. The calls inside the rate loop pass
        ' Row.ZeiritsuKbn, while the Jisseki19 and Jisseki20 calls pass nothing.
        If zeiritsuKbn = "" Then
            rows = DirectCast(totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("KazeiKbn = {0}", kazeiKbn)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
        Else
            rows = DirectCast(totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("ZeiritsuKbn = '{0}' and KazeiKbn = {1}", zeiritsuKbn, kazeiKbn)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
        End If


        If rows.Length <> 0 Then
            For i As Integer = 0 To rows.Length - 1
                total += rows(i).SonotaKingakku
            Next
        End If

        Return total

    End Function


    ''' <summary>
    ''' When JigyobunruiKbn is False, the name of the first flagged JigyoKbn1 to 6 is used. With
    ''' none flagged the result is an empty string.
    ''' </summary>
    Private Function GetKomonsakiInfoJigyoName(ByVal komonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow) As String
        Dim result As String = ""
        If komonsakiInfoRow.JigyobunruiKbn = False Then
            For i As Integer = 1 To 6
                If NBool(komonsakiInfoRow.Item(String.Format("JigyoKbn{0}", i))) Then
                    result = NStr(komonsakiInfoRow.Item(String.Format("JigyoName{0}", i)))
                    Exit For
                End If
            Next
        Else
            ' With JigyobunruiKbn True, this fixed text is returned and the six flags are not
            ' read.
            result = "複数事業を選択"
        End If

        Return result
    End Function

    ''' <summary>
    ''' This tests only the first table. A null DataSet, no tables or an empty first table all
    ''' give False.
    ''' </summary>
    Private Function HasRecordCheck(ByVal ds As DataSet) As Boolean
        Dim result As Boolean = False
        With ds
            ' The null test comes first and AndAlso stops there, so no member of a null ds is read
            ' inside the With block.
            If ds IsNot Nothing AndAlso _
                .Tables IsNot Nothing AndAlso _
                .Tables.Count <> 0 AndAlso _
                .Tables(0).Rows IsNot Nothing AndAlso _
                .Tables(0).Rows.Count <> 0 Then
                result = True
            End If
        End With
        Return result
    End Function

    ''' <summary>
    ''' Only OutputDataFlg is changed; every other field already set on the result is kept.
    ''' </summary>
    Private Function MakeErrorResultData(ByVal resultData As ZaiShZeigakuOutputData) As ZaiShZeigakuOutputData
        resultData.OutputDataFlg = False
        Return resultData
    End Function

    ''' <summary>
    ''' Returns the tax-exclusive amount of one KazeiKbn for one rate code, or 0 when no row
    ''' matches. Tax-inclusive sums are converted once with truncation, and tax-exclusive sums are
    ''' added unchanged. MekeShohizeigaku1 uses it only for KazeiKbn 45, 55 and 65.
    ''' </summary>
    Private Function GetShohizeiByKazeiKbn(ByVal zeiritsuKbn As String, _
                                           ByVal zeiritsu As Decimal, _
                                           ByVal kazeiKbn As Integer, _
                                           ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData) As Decimal

        Dim total As Decimal = 0
        Dim rows() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow = _
            DirectCast(totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("ZeiritsuKbn = '{0}' and KazeiKbn = {1}", zeiritsuKbn, kazeiKbn)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

        If rows.Length <> 0 Then
            Dim Zeinuki As Decimal = 0
            Dim Zeikomi As Decimal = 0

            For i As Integer = 0 To rows.Length - 1
                Zeinuki += rows(i).ZeinukiKingaku
                Zeikomi += rows(i).ZeikomiKingaku
            Next
            ' Tax-inclusive amounts of all matching rows are summed first and then converted
            ' once with truncation. ZeigakuKingaku is not used here. Example: Zeikomi 10,800
            ' at rate 8 gives 10,000; Zeinuki is added unchanged.
            total = Math.RoundDown(((Zeikomi * 100) / (100 + zeiritsu)), 0) + Zeinuki
        End If

        Return total

    End Function

    ''' <summary>
    ''' Rates 3, 5, 8 and 10 map to 3, 4, 6.3 and 7.8. Any other rate gives 0, so its tax term
    ''' becomes 0.
    ''' </summary>
    Private Function GetKokuzei(ByVal zeiritsu As Decimal) As Decimal
        Dim kokuzeiRate As Decimal = 0
        ' Select Case compares the Decimal by value, so a rate stored as 8.0 still matches Case 8.
        Select Case zeiritsu
            Case 3
                kokuzeiRate = 3
            Case 5
                kokuzeiRate = 4
            Case 8
                kokuzeiRate = 6.3D
            Case 10
                kokuzeiRate = 7.8D
        End Select
        Return kokuzeiRate
    End Function

    ''' <summary>
    ''' Converts the older business-category result into the newer table shape. It is used only
    ''' for the yr24_aug and yr24_sep formats.
    ''' </summary>
    Private Function ConvertJigyoBunriCalcKekkaInfo2(ByVal jigyoBunruiCalcKekkaInfoDs As CZaiJigyoBunruiCalcKekkaInfoData) As CZaiJigyoBunruiCalcKekkaInfo2Data
        ' A new typed dataset is built, and the input is only read. In CreateReportData the result
        ' replaces whatever jigyoBunruiCalcKekkaInfo2Ds the caller passed.
        Dim ret As New CZaiJigyoBunruiCalcKekkaInfo2Data
        'Sanshutsu で始まるカラムはそのままコピーしない
        Dim columns() As DataColumn = jigyoBunruiCalcKekkaInfoDs.Tables(0).Columns.Cast(Of DataColumn).Where(Function(clm) clm.ColumnName.StartsWith("Sanshutsu") = False).ToArray()
        Dim outRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row

        For Each row As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow In jigyoBunruiCalcKekkaInfoDs.C_ZaiJigyoBunruiCalcKekkaInfo

            ' One output row is made for each source row, in the same order. ZeiritsuKbn is among
            ' the copied columns, so MekeShohizeigaku2 can still select rows by rate code.
            outRow = ret.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row

            ' Every column copied here by name must also exist in the target table; the
            ' DataRow indexer throws on an unknown column name. Sanshutsu columns are left out
            ' of this copy and mapped one by one below.
            For Each clm As DataColumn In columns
                ' The source value is copied as it is, including DBNull.
                outRow(clm.ColumnName) = row(clm.ColumnName)
            Next

            ' Category 6 has no source value in this conversion, so its sales, tax and ratio
            ' are zeroed.
            outRow.KazeiUriage6 = 0
            outRow.Shohizei6 = 0
            outRow.UriageRate6 = 0

            '項目位置の変更
            outRow.Sanshutsu21 = row.Sanshutsu19
            ' This block moves source Sanshutsu19 to 23 into 21 to 25, 24 to 26 into 27 to 29, 27
            ' and 28 into 31 and 32, and 29 into 34. Columns 26, 30, 33, 35 and 36 have no source
            ' and are zeroed. Sanshutsu21 therefore comes from the old Sanshutsu19 and decides
            ' dispKbn in MekeShohizeigaku2.
            outRow.Sanshutsu22 = row.Sanshutsu20
            outRow.Sanshutsu23 = row.Sanshutsu21
            outRow.Sanshutsu24 = row.Sanshutsu22
            outRow.Sanshutsu25 = row.Sanshutsu23
            outRow.Sanshutsu26 = 0
            outRow.Sanshutsu27 = row.Sanshutsu24
            outRow.Sanshutsu28 = row.Sanshutsu25
            outRow.Sanshutsu29 = row.Sanshutsu26
            outRow.Sanshutsu30 = 0
            outRow.Sanshutsu31 = row.Sanshutsu27
            outRow.Sanshutsu32 = row.Sanshutsu28
            outRow.Sanshutsu33 = 0
            outRow.Sanshutsu34 = row.Sanshutsu29
            outRow.Sanshutsu35 = 0
            outRow.Sanshutsu36 = 0

            ret.C_ZaiJigyoBunruiCalcKekkaInfo2.AddC_ZaiJigyoBunruiCalcKekkaInfo2Row(outRow)
        Next

        Return ret

    End Function

    ''' <summary>
    ''' Negatives are read as 0 so that a negative amount does not count as "present" in the
    ''' D-column tests.
    ''' </summary>
    Private Function CheckUnderZero(ByVal value As Decimal) As Decimal
        ' Example: -3,000 becomes 0 and 3,000 stays 3,000. Only the D-column display tests in
        ' MekeShohizeigaku2 call this.
        If value < 0 Then
            Return 0
        End If
        Return value
    End Function

    ''' <summary>
    ''' Negative values only lose their fraction. Positive values lose the part below 100; for
    ''' example 269,841.26 becomes 269,800.
    ''' </summary>
    Private Function CutOffUnder100Yen(ByVal value As Decimal) As Decimal
        If value < 0 Then
            Return Math.RoundDown(value, 0)
        Else
            ' Example: 170,099 becomes 170,000. The only callers are the two derived local-tax
            ' amounts, Jisseki14 and Jisseki15.
            Return Math.RoundDown(value, -2)
        End If
    End Function
#End Region

End Class
